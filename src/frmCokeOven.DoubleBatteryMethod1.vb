' Fills the coke oven form's list views with oven numbers for a battery pair, loads temperature
' readings from the already-read line array into two columns per oven, and appends an average row.
' The click handler calls one of the fill methods first, because every later step indexes exactly
' 57 rows per list. It then reads the fourth field of each line in a fixed snake order that
' alternates columns between even and odd rows. Averages are taken only over cells that parse as
' decimals, and everything is mirrored into a combined seven-column list. The form fields
' readTempArray, SplitLine, noOfItem and temp1 to temp4 are shared with the rest of the class.
Imports System.IO
Imports System.IO.File
Imports System.Collections
Imports System.Collections.CollectionBase
Imports System.Math
Imports System.Security.Permissions
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports ZedGraph


Partial Public Class frmCokeOven
    Inherits System.Windows.Forms.Form

#Region "Common Terminology"
    'FORM VARIABLES AND CONTROLS

#End Region

#Region "Form Methods"

    ''' <summary>
    ''' Puts the 57 oven numbers 401 to 463 into ListView2, skipping every number ending in zero:
    ''' six runs of nine plus a final run of three. Each integer is converted to text as the item
    ''' label.
    ''' </summary>
    Private Sub FillForBatteryD()

        Dim loopCounter As Integer
        ' Clearing first keeps a repeated call from appending a second set of numbers.
        ListView2.Items.Clear()

        For loopCounter = 401 To 409
            ListView2.Items.Add(loopCounter)
        Next

        For loopCounter = 411 To 419
            ListView2.Items.Add(loopCounter)
        Next

        For loopCounter = 421 To 429
            ListView2.Items.Add(loopCounter)
        Next

        For loopCounter = 431 To 439
            ListView2.Items.Add(loopCounter)
        Next

        For loopCounter = 441 To 449
            ListView2.Items.Add(loopCounter)
        Next

        For loopCounter = 451 To 459
            ListView2.Items.Add(loopCounter)
        Next

        For loopCounter = 461 To 463
            ListView2.Items.Add(loopCounter)
        Next

    End Sub

    ''' <summary>
    ''' Gives ListView3 the ovens 101 to 163 and ListView4 the ovens 201 to 263, each 57 numbers
    ''' with the multiples of ten left out, so row i in both lists carries the same last two digits,
    ''' for example 101 and 201.
    ''' </summary>
    Private Sub FillForBatteryAB()
        Dim loopCounter As Integer

        ListView3.Items.Clear()

        For loopCounter = 101 To 109
            ListView3.Items.Add(loopCounter)
        Next

        For loopCounter = 111 To 119
            ListView3.Items.Add(loopCounter)
        Next

        For loopCounter = 121 To 129
            ListView3.Items.Add(loopCounter)
        Next

        For loopCounter = 131 To 139
            ListView3.Items.Add(loopCounter)
        Next

        For loopCounter = 141 To 149
            ListView3.Items.Add(loopCounter)
        Next

        For loopCounter = 151 To 159
            ListView3.Items.Add(loopCounter)
        Next

        ' The last run stops at 63, bringing the count to 9 × 6 + 3 = 57, the row count the click
        ' handler's loops assume.
        For loopCounter = 161 To 163
            ListView3.Items.Add(loopCounter)
        Next

        ListView4.Items.Clear()

        For loopCounter = 201 To 209
            ListView4.Items.Add(loopCounter)
        Next

        For loopCounter = 211 To 219
            ListView4.Items.Add(loopCounter)
        Next

        For loopCounter = 221 To 229
            ListView4.Items.Add(loopCounter)
        Next

        For loopCounter = 231 To 239
            ListView4.Items.Add(loopCounter)
        Next

        For loopCounter = 241 To 249
            ListView4.Items.Add(loopCounter)
        Next

        For loopCounter = 251 To 259
            ListView4.Items.Add(loopCounter)
        Next

        For loopCounter = 261 To 263
            ListView4.Items.Add(loopCounter)
        Next

    End Sub


    ''' <summary>
    ''' Same layout as FillForBatteryAB but with the 300 and 400 series, so ListView4 ends up with
    ''' the same numbers FillForBatteryD puts in ListView2.
    ''' </summary>
    Private Sub FillForBatteryCD()
        Dim loopCounter As Integer

        ' Clearing both lists here lets the click handler run again and still find its new AVERAGE
        ' row at index 57.
        ListView3.Items.Clear()

        For loopCounter = 301 To 309
            ListView3.Items.Add(loopCounter)
        Next

        For loopCounter = 311 To 319
            ListView3.Items.Add(loopCounter)
        Next

        For loopCounter = 321 To 329
            ListView3.Items.Add(loopCounter)
        Next

        For loopCounter = 331 To 339
            ListView3.Items.Add(loopCounter)
        Next

        For loopCounter = 341 To 349
            ListView3.Items.Add(loopCounter)
        Next

        For loopCounter = 351 To 359
            ListView3.Items.Add(loopCounter)
        Next

        For loopCounter = 361 To 363
            ListView3.Items.Add(loopCounter)
        Next

        ListView4.Items.Clear()

        For loopCounter = 401 To 409
            ListView4.Items.Add(loopCounter)
        Next

        For loopCounter = 411 To 419
            ListView4.Items.Add(loopCounter)
        Next

        For loopCounter = 421 To 429
            ListView4.Items.Add(loopCounter)
        Next

        For loopCounter = 431 To 439
            ListView4.Items.Add(loopCounter)
        Next

        For loopCounter = 441 To 449
            ListView4.Items.Add(loopCounter)
        Next

        For loopCounter = 451 To 459
            ListView4.Items.Add(loopCounter)
        Next

        For loopCounter = 461 To 463
            ListView4.Items.Add(loopCounter)
        Next

    End Sub
#End Region

#Region "Form Methods Implementation"

    Private Sub rdBtnMethod1DobBattery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBtnMethod1DobBattery.Click
        ' The letters name list columns, not batteries: A and B are columns 1 and 2 of ListView3,
        ' C and D those of ListView4, whichever battery pair is shown.
        Dim average_B, average_A, average_D, average_C As Decimal
        Dim sum_B, sum_A, sum_D, sum_C As Decimal
        Dim loopCounter_A As Integer = 0L
        Dim loopCounter_B As Integer


        XpPanel2.Visible = False
        ListView2.Visible = False
        XpPanelListView2.Visible = False
        XpPanelListView3.Visible = True
        XpPanelListView4.Visible = True
        ListView3.Visible = True
        ListView4.Visible = True

        XpPanelListView3.Location = New Point(350, 10)
        ListView3.Location = New Point(10, 40)

        ' The Point is converted to a Size, so each panel is 340 wide by 600 high and each list
        ' 300 by 550.
        XpPanelListView3.Size = New Point(340, 600)
        ListView3.Size = New Point(300, 550)

        ' 350 + 340 = 690, so ListView4's panel at x 750 sits 60 pixels to the right of
        ' ListView3's.
        XpPanelListView4.Location = New Point(750, 10)
        ListView4.Location = New Point(10, 40)

        XpPanelListView4.Size = New Point(340, 600)
        ListView4.Size = New Point(300, 550)

        ' The loops below index rows 0 to 56, so one of these branches must have just refilled
        ' both lists with 57 rows.
        If rdBtnAtoB.Checked Then
            Call FillForBatteryAB()
            XpPanelListView3.Caption = "CVT  Battery #A"
            XpPanelListView4.Caption = "CVT  Battery #B"

        ElseIf rdBtnCtoD.Checked Then
            Call FillForBatteryCD()
            XpPanelListView3.Caption = "CVT  Battery #C"
            XpPanelListView4.Caption = "CVT  Battery #D"

        End If

        'Adding Blank Columns in ListView
        For iCount As Integer = 0 To 56
            ' Subitems 1 and 2 become the two reading columns. Creating them with empty text lets
            ' the loops below set them by index, and a cell left empty fails TryParse and drops
            ' out of the averages.
            ListView3.Items(iCount).SubItems.Add("")
            ListView3.Items(iCount).SubItems.Add("")
        Next

        For iCount As Integer = 0 To 56
            ListView4.Items(iCount).SubItems.Add("")
            ListView4.Items(iCount).SubItems.Add("")
        Next

        If rdBtn1Cycle.Checked Then
            If readTempArray.Count >= 114 Then 'Checking No. Of Lines in Text file

                For iCount As Integer = 0 To ListView3.Items.Count - 1 Step 2
                    SplitLine = Split(readTempArray(loopCounter_A), ",")
                    ListView3.Items(iCount).SubItems(2).Text = SplitLine(3)
                    loopCounter_A += 1
                Next

                loopCounter_A = 29
                For iCount As Integer = 55 To 1 Step -2
                    SplitLine = Split(readTempArray(loopCounter_A), ",")
                    ListView3.Items(iCount).SubItems(1).Text = SplitLine(3)
                    loopCounter_A += 1
                Next


                loopCounter_B = 0
                loopCounter_B = 85
                For iCount As Integer = 0 To ListView4.Items.Count - 1 Step 2
                    SplitLine = Split(readTempArray(loopCounter_B), ",")
                    ListView4.Items(iCount).SubItems(2).Text = SplitLine(3)
                    loopCounter_B -= 1
                Next

                loopCounter_B = 86
                For iCount As Integer = 1 To 56 Step 2
                    SplitLine = Split(readTempArray(loopCounter_B), ",")
                    ListView4.Items(iCount).SubItems(1).Text = SplitLine(3)
                    loopCounter_B += 1
                Next

            Else
                ' With too few lines the reading columns stay empty, so every average below comes
                ' out 0.
                MsgBox("The Number of Data Single Battery for Two Cycles must be 114 ")
            End If

        ElseIf rdBtn2Cycle.Checked Then

            'First Cycle
            If readTempArray.Count >= 228 Then 'Checking No. Of Lines in Text file
                ' The first 114 lines are mapped exactly as in the one-cycle branch, leaving one
                ' column empty on every row.
                For iCount As Integer = 0 To ListView3.Items.Count - 1 Step 2
                    SplitLine = Split(readTempArray(loopCounter_A), ",")
                    ListView3.Items(iCount).SubItems(2).Text = SplitLine(3)
                    loopCounter_A += 1
                Next

                loopCounter_A = 29

                For iCount As Integer = 55 To 1 Step -2
                    SplitLine = Split(readTempArray(loopCounter_A), ",")
                    ListView3.Items(iCount).SubItems(1).Text = SplitLine(3)
                    loopCounter_A += 1
                Next


                loopCounter_B = 0
                loopCounter_B = 85
                For iCount As Integer = 0 To ListView4.Items.Count - 1 Step 2
                    SplitLine = Split(readTempArray(loopCounter_B), ",")
                    ListView4.Items(iCount).SubItems(2).Text = SplitLine(3)
                    loopCounter_B -= 1
                Next

                loopCounter_B = 86
                For iCount As Integer = 1 To 56 Step 2
                    SplitLine = Split(readTempArray(loopCounter_B), ",")
                    ListView4.Items(iCount).SubItems(1).Text = SplitLine(3)
                    loopCounter_B += 1
                Next

                'Second Cycle
                loopCounter_A = 0
                loopCounter_A = 114
                For iCount As Integer = 1 To 56 Step 2
                    SplitLine = Split(readTempArray(loopCounter_A), ",")
                    ListView3.Items(iCount).SubItems(2).Text = SplitLine(3)
                    loopCounter_A += 1
                Next

                loopCounter_A = 170
                For iCount As Integer = 0 To 56 Step 2
                    SplitLine = Split(readTempArray(loopCounter_A), ",")
                    ListView3.Items(iCount).SubItems(1).Text = SplitLine(3)
                    loopCounter_A -= 1
                Next

                loopCounter_B = 198
                For iCount As Integer = 1 To 56 Step 2
                    SplitLine = Split(readTempArray(loopCounter_B), ",")
                    ListView4.Items(iCount).SubItems(2).Text = SplitLine(3)
                    loopCounter_B -= 1
                Next

                loopCounter_B = 199
                For iCount As Integer = 0 To 56 Step 2
                    SplitLine = Split(readTempArray(loopCounter_B), ",")
                    ListView4.Items(iCount).SubItems(1).Text = SplitLine(3)
                    loopCounter_B += 1
                Next
            Else
                MsgBox("The Number of Data Double Battery for Two Cycles must be 228 ")
            End If

        End If

        ' noOfItem counts only cells that parse, so blank cells don't pull an average down.
        noOfItem = 0
        average_A = 0.0
        average_B = 0.0

        sum_A = 0
        sum_B = 0
        sum_C = 0
        sum_D = 0


        For CheckAverageCount As Integer = 0 To ListView3.Items.Count - 1


            ' Example: if only two cells parse, 1200.5 and 1199.5, sum_A is 2400 and noOfItem is
            ' 2, giving average_A 1200.
            If Decimal.TryParse(ListView3.Items(CheckAverageCount).SubItems(1).Text, temp1) Then
                sum_A = sum_A + temp1
                ' Debug.Print writes to the debug output only in debug builds and does not affect
                ' the result.
                Debug.Print(CheckAverageCount)
                Debug.Print(temp1)
                Debug.Print(sum_A)
                noOfItem = noOfItem + 1

            End If
        Next

        ' The guard avoids dividing by zero when no cell parses, leaving the average at 0.
        If noOfItem > 0 Then
            average_A = sum_A / noOfItem
        End If

        noOfItem = 0

        For CheckAverageCount As Integer = 0 To ListView3.Items.Count - 1

            If Decimal.TryParse(ListView3.Items(CheckAverageCount).SubItems(2).Text, temp2) Then
                sum_B = sum_B + temp2
                noOfItem = noOfItem + 1

            End If

        Next

        If noOfItem > 0 Then
            average_B = sum_B / noOfItem
        End If


        ' The averages are computed before this row is added, so it never counts itself. With 57
        ' rows already present the new row lands at index 57. Round to four places uses
        ' Math.Round, which sends an exact midpoint to the even digit.
        ListView3.Items.Add("AVERAGE")
        ListView3.Items(57).SubItems.Add(Round(average_A, 4))
        ListView3.Items(57).SubItems.Add(Round(average_B, 4))

        'ListView4
        noOfItem = 0

        For CheckAverageCount As Integer = 0 To ListView4.Items.Count - 1

            If Decimal.TryParse(ListView4.Items(CheckAverageCount).SubItems(1).Text, temp3) Then
                sum_C = sum_C + temp3
                noOfItem = noOfItem + 1

            End If
        Next
        ' Resetting here, after the sum loop but before the division, still leaves 0 when no
        ' ListView4 cell parses.
        average_D = 0.0
        average_C = 0.0

        If noOfItem > 0 Then

            average_C = sum_C / noOfItem
        End If

        noOfItem = 0

        For CheckAverageCount As Integer = 0 To ListView4.Items.Count - 1

            If Decimal.TryParse(ListView4.Items(CheckAverageCount).SubItems(2).Text, temp4) Then

                sum_D = sum_D + temp4
                noOfItem = noOfItem + 1

            End If

        Next

        If noOfItem > 0 Then

            average_D = sum_D / noOfItem
        End If

        noOfItem = 0

        ListView4.Items.Add("AVERAGE")
        ListView4.Items(57).SubItems.Add(Round(average_C, 4))
        ListView4.Items(57).SubItems.Add(Round(average_D, 4))


        ' ListView5 is rebuilt each time with 57 rows labelled 0 to 56, each given six placeholder
        ' subitems so indexes 1 to 6 exist before the copy loop writes to them.
        ListView5.Items.Clear()
        For iCount As Integer = 0 To 56
            ListView5.Items.Add(iCount)
        Next

        For iCount As Integer = 0 To 56
            ListView5.Items(iCount).SubItems.Add(0)
            ListView5.Items(iCount).SubItems.Add(0)
            ListView5.Items(iCount).SubItems.Add(0)
            ListView5.Items(iCount).SubItems.Add(0)
            ListView5.Items(iCount).SubItems.Add(0)
            ListView5.Items(iCount).SubItems.Add(0)
        Next


        ' ListView4 now has 58 rows including its AVERAGE row, so Count - 2 stops at 56 and only
        ' data rows are copied. Columns 0 to 2 come from ListView3, column 3 is blanked as a
        ' separator, and columns 4 to 6 come from ListView4, replacing the placeholder labels with
        ' oven numbers.
        For iCount As Integer = 0 To ListView4.Items.Count - 2
            ListView5.Items(iCount).SubItems(0).Text = ListView3.Items(iCount).SubItems(0).Text
            ListView5.Items(iCount).SubItems(1).Text = ListView3.Items(iCount).SubItems(1).Text
            ListView5.Items(iCount).SubItems(2).Text = ListView3.Items(iCount).SubItems(2).Text
            ListView5.Items(iCount).SubItems(3).Text = ""
            ListView5.Items(iCount).SubItems(4).Text = ListView4.Items(iCount).SubItems(0).Text
            ListView5.Items(iCount).SubItems(5).Text = ListView4.Items(iCount).SubItems(1).Text
            ListView5.Items(iCount).SubItems(6).Text = ListView4.Items(iCount).SubItems(2).Text
        Next

        ' The combined average row repeats the label in column 4 so each half of the list reads on
        ' its own.
        ListView5.Items.Add("AVERAGE")
        ListView5.Items(57).SubItems.Add(Round(average_A, 4))
        ListView5.Items(57).SubItems.Add(Round(average_B, 4))
        ListView5.Items(57).SubItems.Add("")
        ListView5.Items(57).SubItems.Add("AVERAGE")
        ListView5.Items(57).SubItems.Add(Round(average_C, 4))
        ListView5.Items(57).SubItems.Add(Round(average_D, 4))


    End Sub
#End Region

End Class
