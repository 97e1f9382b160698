' Shows two battery temperature lists side by side, fills them from comma-separated records in
' readTempArray, and appends per-column averages to each list and to a combined list. The click
' handler hides the single-list panel, lays out and clears ListView3 and ListView4, calls
' FillForBatteryAB or FillForBatteryCD depending on the selected battery pair, and gives every row
' two blank cells. It then writes the fourth field of each record into those cells, walking odd
' and even rows in separate passes. One cycle needs 114 records and leaves one cell per row blank,
' while two cycles need 228 and fill both. Averages skip blank or non-numeric cells, and ListView5
' is rebuilt last from the two finished lists.
Partial Public Class frmCokeOven
    Inherits System.Windows.Forms.Form

    Private Sub rdBtnMethod3DobBattery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBtnMethod3DobBattery.Click
        XpPanel2.Visible = False
        ListView2.Visible = False
        XpPanelListView2.Visible = False
        XpPanelListView3.Visible = True
        XpPanelListView4.Visible = True
        ListView3.Visible = True
        ListView4.Visible = True

        ' The panels start 400 pixels apart and are 340 wide, which leaves a 60-pixel gap between
        ' them.
        XpPanelListView3.Location = New Point(350, 10)
        ListView3.Location = New Point(10, 40)
        XpPanelListView3.Size = New Point(340, 600)
        ListView3.Size = New Point(300, 550)

        XpPanelListView4.Location = New Point(750, 10)
        ListView4.Location = New Point(10, 40)
        XpPanelListView4.Size = New Point(340, 600)
        ListView4.Size = New Point(300, 550)

        ' Clearing first means a repeated click rebuilds the lists instead of adding rows to the
        ' old ones.
        ListView3.Items.Clear()
        ListView4.Items.Clear()

        ' If neither pair option is checked, nothing fills the lists, and the row loops below fail
        ' on the missing rows.
        If rdBtnBtoA.Checked = True Then
            FillForBatteryAB()
            XpPanelListView3.Caption = "DRAVIVIO Battery #A"
            XpPanelListView4.Caption = "DRAVIVIO Battery #B"
        ElseIf rdBtnDtoC.Checked = True Then
            FillForBatteryCD()
            XpPanelListView3.Caption = "DRAVIVIO Battery #C"
            XpPanelListView4.Caption = "DRAVIVIO Battery #D"
        End If


        Dim i, j As Integer
        ' Rows 0 to 56 must already exist in both lists. Each row gets cells 1 and 2 as empty
        ' placeholders, so the writes below can address them by index.
        For i = 0 To 56
            ListView3.Items(i).SubItems.Add("")
            ListView3.Items(i).SubItems.Add("")
        Next
        For j = 0 To 56
            ListView4.Items(j).SubItems.Add("")
            ListView4.Items(j).SubItems.Add("")
        Next
        If rdBtn1Cycle.Checked = True Then
            ' Records are consumed in blocks. Indices 0 to 56 feed ListView4 and indices 57 to 113
            ' feed ListView3.
            If readTempArray.Count >= 114 Then
                Dim q, g, a, b As Integer
                q = 0
                q = 29
                g = 1
                ' Runs 28 times (i = 1, 3, ... 55). Records 29 to 56 go in ascending order to odd
                ' rows 1 to 55, cell 1.
                For i = 1 To 56 Step 2
                    ' SplitLine(3) is the fourth comma-separated field, so every record needs at
                    ' least four fields.
                    SplitLine = Split(readTempArray(q), ",")  'thermo1
                    ListView4.Items(g).SubItems(1).Text = SplitLine(3)
                    q = q + 1
                    g = g + 2
                Next
                q = 28
                a = 0
                ' Runs 29 times. Records 28 down to 0 go to even rows 0 to 56, cell 2. Each
                ' ListView4 row therefore gets only one value in one-cycle mode.
                For i = 0 To 56 Step 2
                    SplitLine = Split(readTempArray(q), ",")  'thermo2
                    ListView4.Items(a).SubItems(2).Text = SplitLine(3)
                    q = q - 1
                    a = a + 2
                Next

                q = 57
                b = 0
                ' Records 57 to 85 go to ListView3 even rows, cell 2. Records 113 down to 86 then
                ' fill its odd rows, cell 1.
                For i = 0 To 56 Step 2
                    SplitLine = Split(readTempArray(q), ",")  'thermo3
                    ListView3.Items(b).SubItems(2).Text = SplitLine(3)
                    q = q + 1
                    b = b + 2
                Next
                q = 113
                g = 1
                For i = 1 To 56 Step 2
                    SplitLine = Split(readTempArray(q), ",")  'thermo4
                    ListView3.Items(g).SubItems(1).Text = SplitLine(3)
                    q = q - 1
                    g = g + 2
                Next
            Else
                MsgBox("The Number of Data Single Battery for Two Cycles must be 114 ")
            End If
        ElseIf rdBtn2Cycle.Checked = True Then
            ' The first four passes repeat the one-cycle placement. The last four fill the cells
            ' those passes leave empty, using records 114 to 227.
            If readTempArray.Count >= 228 Then
                Dim q As Integer
                Dim g As Integer
                Dim a As Integer
                Dim b As Integer

                q = 28
                a = 0
                For i = 0 To 56 Step 2
                    SplitLine = Split(readTempArray(q), ",")  'thermo1
                    ListView4.Items(a).SubItems(2).Text = SplitLine(3)
                    q = q - 1
                    a = a + 2
                Next
                q = 29
                g = 1
                For i = 1 To 56 Step 2
                    SplitLine = Split(readTempArray(q), ",")  'thermo2
                    ListView4.Items(g).SubItems(1).Text = SplitLine(3)
                    q = q + 1
                    g = g + 2
                Next
                q = 0
                q = 57
                b = 0
                For i = 0 To 56 Step 2
                    SplitLine = Split(readTempArray(q), ",")  'thermo3
                    ListView3.Items(b).SubItems(2).Text = SplitLine(3)
                    q = q + 1
                    b = b + 2
                Next
                q = 113
                g = 1
                For i = 1 To 56 Step 2
                    SplitLine = Split(readTempArray(q), ",")  'thermo4
                    ListView3.Items(g).SubItems(1).Text = SplitLine(3)
                    q = q - 1
                    g = g + 2
                Next
                q = 0
                q = 227
                b = 0
                ' Records 227 down to 199 go to ListView3 even rows, cell 1.
                For i = 0 To 56 Step 2
                    SplitLine = Split(readTempArray(q), ",") ' thermo5
                    ListView3.Items(b).SubItems(1).Text = SplitLine(3)
                    q = q - 1
                    b = b + 2
                Next
                q = 171
                g = 1
                ' Records 171 to 198 go to ListView3 odd rows, cell 2.
                For i = 1 To 56 Step 2
                    SplitLine = Split(readTempArray(q), ",") ' thermo6
                    ListView3.Items(g).SubItems(2).Text = SplitLine(3)
                    q = q + 1
                    g = g + 2
                Next
                q = 142
                a = 0
                ' Records 142 to 170 go to ListView4 even rows, cell 1. The next pass puts records
                ' 141 down to 114 into its odd rows, cell 2.
                For i = 0 To 56 Step 2
                    SplitLine = Split(readTempArray(q), ",")  'thermo7
                    ListView4.Items(a).SubItems(1).Text = SplitLine(3)
                    q = q + 1
                    a = a + 2
                Next
                q = 141
                b = 1
                For i = 1 To 56 Step 2
                    SplitLine = Split(readTempArray(q), ",") ' thermo8
                    ListView4.Items(b).SubItems(2).Text = SplitLine(3)
                    q = q - 1
                    b = b + 2
                Next
            Else
                MsgBox("The Number of Data Double Battery for Two Cycles must be 228 ")
            End If

        End If

        ' Each column is averaged over only the cells that parse as Decimal. In one-cycle mode,
        ' blank cells are skipped rather than counted as zero. For example, 1200.5 and 1201 with
        ' blanks elsewhere give 2401.5 / 2 = 1200.75.
        noOfItem = 0
        Dim sum_thermo5, sum_thermo6, sum_thermo7, sum_thermo8 As Decimal
        Dim avg_thermo6, avg_thermo5, avg_thermo7, avg_thermo8 As Decimal
        sum_thermo5 = 0
        sum_thermo6 = 0
        sum_thermo7 = 0
        sum_thermo8 = 0


        ' Cell 1 of ListView3 accumulates into avg_thermo6, and cell 2 accumulates into
        ' avg_thermo5.
        For i = 0 To ListView3.Items.Count - 1
            If Decimal.TryParse(ListView3.Items(i).SubItems(1).Text, temp1) Then  '5,1
                sum_thermo6 += temp1
                noOfItem += 1
            End If
        Next
        ' If no cell parses, the average keeps its Decimal default of 0 and the division is never
        ' reached.
        If noOfItem > 0 Then
            avg_thermo6 = sum_thermo6 / noOfItem
        End If
        noOfItem = 0
        For i = 0 To ListView3.Items.Count - 1
            If Decimal.TryParse(ListView3.Items(i).SubItems(2).Text, temp2) Then '5,2
                sum_thermo5 += temp2
                noOfItem += 1
            End If
        Next
        If noOfItem > 0 Then
            avg_thermo5 = sum_thermo5 / noOfItem
        End If
        ' Index 57 refers to the new AVERAGE row only because the list held exactly rows 0 to 56
        ' before it was added.
        ListView3.Items.Add("AVERAGE")
        ListView3.Items(57).SubItems.Add(Math.Round((avg_thermo6), 4))
        ListView3.Items(57).SubItems.Add(Math.Round((avg_thermo5), 4))



        noOfItem = 0
        ' The AVERAGE row is added only after these loops, so it never feeds into its own average.
        For i = 0 To ListView4.Items.Count - 1
            If Decimal.TryParse(ListView4.Items(i).SubItems(1).Text, temp3) Then '6,1
                sum_thermo7 += temp3
                noOfItem += 1
            End If
        Next
        If noOfItem > 0 Then
            avg_thermo7 = sum_thermo7 / noOfItem
        End If
        noOfItem = 0
        For i = 0 To ListView4.Items.Count - 1
            If Decimal.TryParse(ListView4.Items(i).SubItems(2).Text, temp4) Then '6,2
                sum_thermo8 += temp4
                noOfItem += 1
            End If
        Next
        If noOfItem > 0 Then
            avg_thermo8 = sum_thermo8 / noOfItem
        End If
        noOfItem = 0
        ListView4.Items.Add("AVERAGE")
        ListView4.Items(57).SubItems.Add(Math.Round((avg_thermo7), 4))
        ListView4.Items(57).SubItems.Add(Math.Round((avg_thermo8), 4))

        ' ListView5 is rebuilt as 57 numbered rows with six placeholder cells each, giving seven
        ' cells per row, which the copy below overwrites.
        ListView5.Items.Clear()
        Dim j1 As Integer
        For j1 = 0 To 56
            ListView5.Items.Add(j1)
        Next
        Dim k As Integer
        For k = 0 To 56
            ListView5.Items(k).SubItems.Add(0)
            ListView5.Items(k).SubItems.Add(0)
            ListView5.Items(k).SubItems.Add(0)
            ListView5.Items(k).SubItems.Add(0)
            ListView5.Items(k).SubItems.Add(0)
            ListView5.Items(k).SubItems.Add(0)
        Next
        ' ListView4 already holds its AVERAGE row here, so Count - 2 stops at row 56. Cells 0 to 2
        ' come from ListView3, cell 3 is a blank separator, and cells 4 to 6 come from ListView4.
        For i = 0 To ListView4.Items.Count - 2
            ListView5.Items(i).SubItems(0).Text = ListView3.Items(i).SubItems(0).Text
            ListView5.Items(i).SubItems(1).Text = ListView3.Items(i).SubItems(1).Text
            ListView5.Items(i).SubItems(2).Text = ListView3.Items(i).SubItems(2).Text
            ListView5.Items(i).SubItems(3).Text = ""
            ListView5.Items(i).SubItems(4).Text = ListView4.Items(i).SubItems(0).Text
            ListView5.Items(i).SubItems(5).Text = ListView4.Items(i).SubItems(1).Text
            ListView5.Items(i).SubItems(6).Text = ListView4.Items(i).SubItems(2).Text
        Next
        ' The combined AVERAGE row repeats both lists' rounded averages in the same column layout
        ' as the rows above.
        ListView5.Items.Add("AVERAGE")
        ListView5.Items(57).SubItems.Add(Math.Round((avg_thermo6), 4))
        ListView5.Items(57).SubItems.Add(Math.Round((avg_thermo5), 4))
        ListView5.Items(57).SubItems.Add("")
        ListView5.Items(57).SubItems.Add("AVERAGE")
        ListView5.Items(57).SubItems.Add(Math.Round((avg_thermo7), 4))
        ListView5.Items(57).SubItems.Add(Math.Round((avg_thermo8), 4))


    End Sub
End Class
