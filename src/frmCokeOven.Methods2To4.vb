' Three radio-button handlers fill the same 57-row table in ListView2 for the battery picked by
' rdBtnA to rdBtnD. Each handler uses its own order to copy the fourth field of the
' comma-separated records in readTempArray into the table's two reading columns. Each one hides
' the other list views, rebuilds the row labels through a FillForBattery routine, adds two blank
' subitems per row, places the readings and then appends an AVERAGE row. The one-cycle option
' reads records 0 to 56 and the two-cycle option reads records 0 to 113, so readTempArray must be
' loaded before a method button is clicked. Every click overwrites the shared fields SplitLine,
' noOfItem, temp1 and temp2.
Option Strict Off
Option Explicit On
Partial Public Class frmCokeOven
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Method 2 layout for one cycle: records 0 to 27 go down column 2 of the odd rows, records 28
    ''' to 55 go up column 1 of even rows 56 to 2, and record 56 goes into row 0. Two cycles then
    ''' fill the remaining cells from records 57 to 113.
    ''' </summary>
    Private Sub rdMethod2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdMethod2.Click
        rdBtnMethod1DobBattery.Checked = False
        rdBtnMethod3DobBattery.Checked = False
        rdBtnMethod4DobBattery.Checked = False
        ' Only ListView2 inside XpPanelListView2 stays visible, and all three methods give that
        ' panel the same position and size.
        ListView2.Visible = True
        ListView3.Visible = False
        ListView4.Visible = False
        ListView1.Visible = False
        XpPanel2.Visible = False
        XpPanelListView2.Visible = True
        XpPanelListView3.Visible = False
        XpPanelListView4.Visible = False

        XpPanelListView2.Location = New Point(350, 10)
        ListView2.Location = New Point(10, 40)
        ' Size is built from a Point, which Option Strict Off converts implicitly. The 600-pixel
        ' list starts at y 40 and fits inside the 650-pixel panel.
        XpPanelListView2.Size = New Point(350, 650)
        ListView2.Size = New Point(320, 600)

        Dim j As Integer
        Dim sum1 As Integer
        Dim sum2 As Integer
        Dim sum3 As Integer
        Dim sum4 As Integer
        Dim avg As Integer
        Dim avg1 As Integer

        ' The fill routines clear the list again. When no battery button is checked, nothing is
        ' added and the list stays empty.
        ListView2.Items.Clear()
        If rdBtnA.Checked Then
            FillForBatteryA()
            XpPanelListView2.Caption = "CVT Battery #A"
        ElseIf rdBtnB.Checked Then
            XpPanelListView2.Caption = "CVT Battery #B"
            FillForBatteryB()
        ElseIf rdBtnC.Checked Then
            FillForBatteryC()
            XpPanelListView2.Caption = "CVT Battery #C"
        ElseIf rdBtnD.Checked Then
            FillForBatteryD()
            XpPanelListView2.Caption = "CVT Battery #D"
        End If

        ' Rows 0 to 56 each get two blank subitems, which become columns 1 and 2 for the loops
        ' below. This needs the fill routine to have produced at least 57 rows.
        For j = 0 To 56
            ListView2.Items(j).SubItems.Add("")
            ListView2.Items(j).SubItems.Add("")
        Next
        Dim i As Integer
        Dim k As Integer
        Dim t As Integer
        Dim q As Integer
        Dim dtx As Integer
        Dim yt As Integer
        Dim dty As Integer
        Dim jk As Integer

        If rdBtn1Cycle.Checked Then
            ' With fewer than 57 records, only the message appears, every reading cell stays blank
            ' and the AVERAGE row shows 0 and 0.
            If readTempArray.Count >= 57 Then
                i = 0
                ' Items.Count is 57 here, so t visits the 28 odd rows 1 to 55. Record 0 lands in
                ' row 1 and record 27 in row 55, both in column 2.
                For t = 1 To ListView2.Items.Count - 1 Step 2
                    ' Element 3 of the split record is the displayed value, so each record needs
                    ' at least four comma-separated fields.
                    SplitLine = Split(readTempArray.Item(i), ",")
                    ListView2.Items(t).SubItems(2).Text = SplitLine(3)
                    i = i + 1
                Next

                i = 28
                ' q runs from 55 down to 1, so row q+1 steps through 56, 54 and on to 2. Record 28
                ' lands in row 56 and record 55 in row 2.
                For q = 55 To 0 Step -2
                    SplitLine = Split(readTempArray.Item(i), ",")
                    ListView2.Items(q + 1).SubItems(1).Text = SplitLine(3)
                    i = i + 1
                Next

                ' Record 56 fills row 0, the one even row the loop above skips in column 1.
                SplitLine = Split(readTempArray.Item(56), ",")
                ListView2.Items(0).SubItems(1).Text = SplitLine(3)

            Else
                MsgBox("The Number of Data Single Battery for Two Cycles must be 57 ")
            End If
        ElseIf rdBtn2Cycle.Checked Then
            ' The first 57 of the 114 records are placed exactly as in the one-cycle branch.
            If readTempArray.Count >= 114 Then
                i = 0
                For t = 1 To ListView2.Items.Count - 1 Step 2
                    SplitLine = Split(readTempArray.Item(i), ",")
                    ListView2.Items(t).SubItems(2).Text = SplitLine(3)
                    i = i + 1
                Next

                i = 28
                For q = 55 To 0 Step -2
                    SplitLine = Split(readTempArray.Item(i), ",")
                    ListView2.Items(q + 1).SubItems(1).Text = SplitLine(3)
                    i = i + 1
                Next

                SplitLine = Split(readTempArray.Item(56), ",")
                ListView2.Items(0).SubItems(1).Text = SplitLine(3)

                k = 0
                k = 57
                ' Records 57 to 85 fill the cells the first cycle left empty: column 2 of the 29
                ' even rows 0 to 56.
                For dtx = 0 To ListView2.Items.Count - 1 Step 2
                    SplitLine = Split(readTempArray.Item(k), ",")
                    ListView2.Items(dtx).SubItems(2).Text = SplitLine(3)
                    k = k + 1
                Next

                k = 113
                ' Records 113 down to 86 fill column 1 of the odd rows, so row 1 gets record 113
                ' and row 55 gets record 86.
                For yt = 1 To 56 Step 2
                    SplitLine = Split(readTempArray.Item(k), ",")
                    ListView2.Items(yt).SubItems(1).Text = SplitLine(3)
                    k = k - 1
                Next


            Else
                MsgBox("The Number of Data Single Battery for Two Cycles must be 114 ")
            End If
        End If

        'Calculate average
        noOfItem = 0
        sum1 = 0
        avg = 0
        avg1 = 0
        sum3 = 0
        ' Cells that do not parse as decimals, blanks included, are skipped instead of being
        ' counted as zero. After one cycle, column 1 holds values only on the 29 even rows, so its
        ' mean is taken over 29 readings.
        For jk = 0 To ListView2.Items.Count - 1
            If Decimal.TryParse(ListView2.Items(jk).SubItems(1).Text, temp1) Then
                sum3 += temp1
                noOfItem += 1
            End If
        Next

        If noOfItem > 0 Then
            ' The / operator yields a fractional result, and CInt rounds halves to the even
            ' neighbour, so a sum of 2505 over 2 readings gives 1252.
            avg = CInt(sum3 / noOfItem)
        End If

        ''''''''''''

        noOfItem = 0
        sum4 = 0
        avg1 = 0
        For dty = 0 To ListView2.Items.Count - 1
            ' Column 2 is averaged separately. After one cycle it has values only on the 28 odd
            ' rows.
            If Decimal.TryParse(ListView2.Items(dty).SubItems(2).Text, temp2) Then
                sum4 += temp2
                noOfItem += 1
            End If
        Next

        If noOfItem > 0 Then
            avg1 = CInt(sum4 / noOfItem)
        End If

        ' The AVERAGE row is added after both loops so it is not counted in its own mean. Index 57
        ' assumes exactly 57 data rows, and the Integer averages become subitem text by implicit
        ' conversion.
        ListView2.Items.Add("AVERAGE")
        ListView2.Items(57).SubItems.Add(avg)
        ListView2.Items(57).SubItems.Add(avg1)

    End Sub
    ''' <summary>
    ''' Method 3 layout for one cycle: records 29 to 56 go down column 1 of the odd rows, and
    ''' records 0 to 28 go up column 2 of the even rows from 56 to 0. Two cycles then place records
    ''' 57 to 113 into the remaining cells.
    ''' </summary>
    Private Sub rdMethod3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdMethod3.Click
        rdBtnMethod2DobBattery.Checked = False
        rdBtnMethod1DobBattery.Checked = False
        rdBtnMethod4DobBattery.Checked = False

        ListView2.Visible = True
        ListView3.Visible = False
        ListView4.Visible = False
        ListView1.Visible = False
        XpPanel2.Visible = False
        XpPanelListView2.Visible = True
        XpPanelListView3.Visible = False
        XpPanelListView4.Visible = False

        XpPanelListView2.Location = New Point(350, 10)
        ListView2.Location = New Point(10, 40)
        XpPanelListView2.Size = New Point(350, 650)
        ListView2.Size = New Point(320, 600)


        Dim j As Integer
        Dim sum1 As Integer
        Dim sum2 As Integer
        Dim sum3 As Integer
        Dim sum4 As Integer
        Dim avg As Integer
        Dim avg1 As Integer

        ListView2.Items.Clear()
        If rdBtnA.Checked Then
            FillForBatteryA()
            XpPanelListView2.Caption = "CVT Battery #A"
        ElseIf rdBtnB.Checked Then
            XpPanelListView2.Caption = "CVT Battery #B"
            FillForBatteryB()
        ElseIf rdBtnC.Checked Then
            FillForBatteryC()
            XpPanelListView2.Caption = "CVT Battery #C"
        ElseIf rdBtnD.Checked Then
            FillForBatteryD()
            XpPanelListView2.Caption = "CVT Battery #D"
        End If


        For j = 0 To 56
            ListView2.Items(j).SubItems.Add("")
            ListView2.Items(j).SubItems.Add("")
        Next
        Dim i As Integer
        Dim k As Integer
        Dim t As Integer
        Dim q As Integer
        If rdBtn1Cycle.Checked Then
            If readTempArray.Count >= 57 Then
                i = 0
                i = 29
                ' The fixed bound 56 covers the 28 odd rows, so record 29 lands in row 1 and
                ' record 56 in row 55.
                For t = 1 To 56 Step 2
                    SplitLine = Split(readTempArray.Item(i), ",")
                    ListView2.Items(t).SubItems(1).Text = SplitLine(3)
                    i = i + 1
                Next
                i = 0
                ' q counts down over the 29 even rows, so record 0 goes to row 56 and record 28 to
                ' row 0.
                For q = 56 To 0 Step -2
                    SplitLine = Split(readTempArray.Item(i), ",")
                    ListView2.Items(q).SubItems(2).Text = SplitLine(3)
                    i = i + 1
                Next

            Else
                MsgBox("The Number of Data Single Battery for Two Cycles must be 57 ")
            End If
        ElseIf rdBtn2Cycle.Checked Then

            If readTempArray.Count >= 114 Then
                i = 0
                i = 29
                For t = 1 To 56 Step 2
                    SplitLine = Split(readTempArray.Item(i), ",")
                    ListView2.Items(t).SubItems(1).Text = SplitLine(3)
                    i = i + 1
                Next
                i = 0
                For q = 56 To 0 Step -2
                    SplitLine = Split(readTempArray.Item(i), ",")
                    ListView2.Items(q).SubItems(2).Text = SplitLine(3)
                    i = i + 1
                Next
                k = 0
                k = 85
                ' Records 85 to 113 fill column 1 of even rows 0 to 56 in ascending order.
                For j = 0 To 56 Step 2
                    SplitLine = Split(readTempArray.Item(k), ",")
                    ListView2.Items(j).SubItems(1).Text = SplitLine(3)
                    k = k + 1
                Next
                k = 84
                ' Records 84 down to 57 fill column 2 of the odd rows, so row 1 gets record 84 and
                ' row 55 gets record 57.
                For q = 1 To 56 Step 2
                    SplitLine = Split(readTempArray.Item(k), ",")
                    ListView2.Items(q).SubItems(2).Text = SplitLine(3)
                    k = k - 1
                Next

            Else
                MsgBox("The Number of Data Single Battery for Two Cycles must be 114 ")
            End If
        End If

        'Calculate average
        noOfItem = 0
        sum1 = 0
        avg = 0
        avg1 = 0
        sum3 = 0
        ' Averaging works as in method 2: only cells that parse are counted, and a column with
        ' none keeps an average of 0.
        For y As Integer = 0 To ListView2.Items.Count - 1
            If Decimal.TryParse(ListView2.Items(y).SubItems(1).Text, temp1) Then
                sum3 += temp1
                noOfItem += 1
            End If
        Next

        If noOfItem > 0 Then
            avg = CInt(sum3 / noOfItem)
        End If

        ''''''''''''

        noOfItem = 0
        sum4 = 0
        avg1 = 0
        For x As Integer = 0 To ListView2.Items.Count - 1
            If Decimal.TryParse(ListView2.Items(x).SubItems(2).Text, temp2) Then
                sum4 += temp2
                noOfItem += 1
            End If
        Next

        If noOfItem > 0 Then
            avg1 = CInt(sum4 / noOfItem)
        End If

        ListView2.Items.Add("AVERAGE")
        ListView2.Items(57).SubItems.Add(avg)
        ListView2.Items(57).SubItems.Add(avg1)


    End Sub
    ''' <summary>
    ''' Method 4 layout for one cycle: records 27 down to 0 fill column 2 of the odd rows, and
    ''' records 28 to 56 fill column 1 of the even rows. Two cycles add records 85 down to 57 in
    ''' column 2 of the even rows and records 86 to 113 in column 1 of the odd rows.
    ''' </summary>
    Private Sub rdMethod4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdMethod4.Click
        rdBtnMethod2DobBattery.Checked = False
        rdBtnMethod3DobBattery.Checked = False
        rdBtnMethod1DobBattery.Checked = False
        ListView2.Visible = True
        ListView3.Visible = False
        ListView4.Visible = False
        ListView1.Visible = False
        XpPanel2.Visible = False
        XpPanelListView2.Visible = True
        XpPanelListView3.Visible = False
        XpPanelListView4.Visible = False


        XpPanelListView2.Location = New Point(350, 10)
        ListView2.Location = New Point(10, 40)
        XpPanelListView2.Size = New Point(350, 650)
        ListView2.Size = New Point(320, 600)


        Dim j As Integer
        Dim sum1 As Integer
        Dim sum2 As Integer
        Dim sum3 As Integer
        Dim sum4 As Integer
        Dim avg As Integer
        Dim avg1 As Integer

        ListView2.Items.Clear()
        If rdBtnA.Checked Then
            FillForBatteryA()
            XpPanelListView2.Caption = "CVT  Battery #A"
        ElseIf rdBtnB.Checked Then
            XpPanelListView2.Caption = "CVT  Battery #B"
            FillForBatteryB()
        ElseIf rdBtnC.Checked Then
            FillForBatteryC()
            XpPanelListView2.Caption = "CVT  Battery #C"
        ElseIf rdBtnD.Checked Then
            FillForBatteryD()
            XpPanelListView2.Caption = "CVT  Battery #D"
        End If

        For j = 0 To 56
            ListView2.Items(j).SubItems.Add("")
            ListView2.Items(j).SubItems.Add("")
        Next
        Dim i As Integer
        Dim k As Integer
        Dim t As Integer
        Dim q As Integer
        Dim y As Integer
        Dim z As Integer
        Dim jk As Integer
        Dim fg As Integer
        If rdBtn1Cycle.Checked Then
            If readTempArray.Count >= 57 Then
                i = 0
                i = 27
                ' i decreases, so row 1 gets record 27 and row 55 gets record 0.
                For t = 1 To 56 Step 2
                    SplitLine = Split(readTempArray.Item(i), ",")
                    ListView2.Items(t).SubItems(2).Text = SplitLine(3)
                    i = i - 1
                Next
                i = 28
                ' Record 28 starts column 1 at row 0, and record 56 ends it at row 56.
                For q = 0 To 56 Step 2
                    SplitLine = Split(readTempArray.Item(i), ",")
                    ListView2.Items(q).SubItems(1).Text = SplitLine(3)
                    i = i + 1
                Next
            Else
                MsgBox("The Number of Data Single Battery for Two Cycles must be 57 ")
            End If
        ElseIf rdBtn2Cycle.Checked Then
            If readTempArray.Count >= 114 Then
                i = 0
                i = 27
                For t = 1 To 56 Step 2
                    SplitLine = Split(readTempArray.Item(i), ",")
                    ListView2.Items(t).SubItems(2).Text = SplitLine(3)
                    i = i - 1
                Next
                i = 28
                For q = 0 To 56 Step 2
                    SplitLine = Split(readTempArray.Item(i), ",")
                    ListView2.Items(q).SubItems(1).Text = SplitLine(3)
                    i = i + 1
                Next
                k = 0
                k = 85
                ' k decreases from 85, so row 0 gets record 85 and row 56 gets record 57.
                For j = 0 To 56 Step 2
                    SplitLine = Split(readTempArray.Item(k), ",")
                    ListView2.Items(j).SubItems(2).Text = SplitLine(3)
                    k = k - 1
                Next
                k = 86
                ' k rises from 86, so row 1 gets record 86 and row 55 gets record 113, the last
                ' record the two-cycle check requires.
                For q = 1 To 56 Step 2
                    SplitLine = Split(readTempArray.Item(k), ",")
                    ListView2.Items(q).SubItems(1).Text = SplitLine(3)
                    k = k + 1
                Next
            Else
                MsgBox("The Number of Data Single Battery for Two Cycles must be 114 ")
            End If
        End If

        'Calculate average
        noOfItem = 0
        sum1 = 0
        avg = 0
        avg1 = 0
        sum3 = 0
        For jk = 0 To ListView2.Items.Count - 1
            If Decimal.TryParse(ListView2.Items(jk).SubItems(1).Text, temp1) Then
                sum3 += temp1
                noOfItem += 1
            End If
        Next

        If noOfItem > 0 Then
            avg = CInt(sum3 / noOfItem)
        End If

        ''''''''''''
        noOfItem = 0
        sum4 = 0
        avg1 = 0
        For fg = 0 To ListView2.Items.Count - 1
            If Decimal.TryParse(ListView2.Items(fg).SubItems(2).Text, temp2) Then
                sum4 += temp2
                noOfItem += 1
            End If
        Next

        If noOfItem > 0 Then
            avg1 = CInt(sum4 / noOfItem)
        End If

        ListView2.Items.Add("AVERAGE")
        ListView2.Items(57).SubItems.Add(avg)
        ListView2.Items(57).SubItems.Add(avg1)

    End Sub
    ''' <summary>
    ''' Builds the 57 row labels for battery A. Each block from 101 to 159 gives nine numbers and
    ''' skips the multiple of ten, and 161 to 163 end the list. Row 0 is 101, row 9 is 111 and row
    ''' 56 is 163.
    ''' </summary>
    Private Sub FillForBatteryA()

        ' Clearing here keeps the row count at exactly 57 even when the caller did not clear the
        ' list first.
        ListView2.Items.Clear()

        For i As Integer = 101 To 109
            ListView2.Items.Add(i)
        Next
        For j As Integer = 111 To 119
            ListView2.Items.Add(j)
        Next
        For k As Integer = 121 To 129
            ListView2.Items.Add(k)
        Next
        For q As Integer = 131 To 139
            ListView2.Items.Add(q)
        Next
        For t As Integer = 141 To 149
            ListView2.Items.Add(t)
        Next
        For y As Integer = 151 To 159
            ListView2.Items.Add(y)
        Next
        For f As Integer = 161 To 163
            ListView2.Items.Add(f)
        Next

    End Sub
    ''' <summary>
    ''' Battery B uses the same 57-row pattern with labels 201 to 263, so the handlers' row indices
    ''' line up the same way.
    ''' </summary>
    Private Sub FillForBatteryB()

        ListView2.Items.Clear()

        For i As Integer = 201 To 209
            ListView2.Items.Add(i)
        Next
        For j As Integer = 211 To 219
            ListView2.Items.Add(j)
        Next
        For k As Integer = 221 To 229
            ListView2.Items.Add(k)
        Next
        For q As Integer = 231 To 239
            ListView2.Items.Add(q)
        Next
        For t As Integer = 241 To 249
            ListView2.Items.Add(t)
        Next
        For y As Integer = 251 To 259
            ListView2.Items.Add(y)
        Next
        For f As Integer = 261 To 263
            ListView2.Items.Add(f)
        Next

    End Sub
    ''' <summary>
    ''' Battery C uses the same pattern with labels 301 to 363. The handlers depend on every fill
    ''' routine producing exactly 57 rows.
    ''' </summary>
    Private Sub FillForBatteryC()

        ListView2.Items.Clear()

        For i As Integer = 301 To 309
            ListView2.Items.Add(i)
        Next
        For j As Integer = 311 To 319
            ListView2.Items.Add(j)
        Next
        For k As Integer = 321 To 329
            ListView2.Items.Add(k)
        Next
        For q As Integer = 331 To 339
            ListView2.Items.Add(q)
        Next
        For t As Integer = 341 To 349
            ListView2.Items.Add(t)
        Next
        For y As Integer = 351 To 359
            ListView2.Items.Add(y)
        Next
        For f As Integer = 361 To 363
            ListView2.Items.Add(f)
        Next

    End Sub


End Class
