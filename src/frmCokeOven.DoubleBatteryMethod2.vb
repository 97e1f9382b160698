' Lays out two side-by-side battery lists and spreads comma-separated records from readTempArray
' into their two value columns in a zigzag order. It then adds an AVERAGE row to each list and
' merges both lists into ListView5. The A/B or C/D fill routine runs first and creates the rows.
' Field 3 of each record is then placed by index arithmetic, and the averages use only cells that
' parse as decimals. readTempArray, SplitLine, noOfItem and temp1 to temp4 are form-level state
' shared with the rest of the class.
Imports System.Drawing.Printing
Imports UIComponents
Imports System.Math
Imports System.Environment
Partial Public Class frmCokeOven
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

#End Region


    ''' <summary>
    ''' ListView3 and ListView4 are cleared before refilling, and ListView5 is cleared before
    ''' merging, so repeated clicks rebuild the rows instead of stacking them.
    ''' </summary>
    Private Sub rdBtnMethod2DobBattery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBtnMethod2DobBattery.Click

        Me.XpPanel2.Visible = False
        Me.ListView2.Visible = False
        Me.XpPanelListView2.Visible = False
        Me.XpPanelListView3.Visible = True
        Me.XpPanelListView4.Visible = True
        Me.ListView3.Visible = True
        Me.ListView4.Visible = True

        ' The 340-wide panels start at x=350 and x=750, which leaves a 60-pixel gap between them
        ' (350+340=690).
        Me.XpPanelListView3.Location = New Point(350, 10)
        Me.ListView3.Location = New Point(10, 40)
        Me.XpPanelListView3.Size = New Point(340, 600)
        Me.ListView3.Size = New Point(300, 550)
        Me.XpPanelListView4.Location = New Point(750, 10)
        Me.ListView4.Location = New Point(10, 40)
        Me.XpPanelListView4.Size = New Point(340, 600)
        Me.ListView4.Size = New Point(300, 550)

        Me.ListView3.Items.Clear()
        Me.ListView4.Items.Clear()

        ' The loops below index rows 0 to 56 directly, so whichever fill routine runs has to leave
        ' at least 57 rows in each list.
        If rdBtnAtoB.Checked = True Then

            FillForBatteryAB()

            XpPanelListView3.Caption = "CVT  Battery #A"
            XpPanelListView4.Caption = "CVT  Battery #B"

        ElseIf rdBtnCtoD.Checked = True Then

            FillForBatteryCD()
            XpPanelListView3.Caption = "CVT  Battery #C"
            XpPanelListView4.Caption = "CVT  Battery #D"

        End If

        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim m As Integer
        Dim A As Integer
        Dim B As Integer
        Dim N As Integer
        Dim C As Integer
        Dim D As Integer

        ' Adds two blank subitems per row so that SubItems(1) and SubItems(2) exist for the
        ' assignments below. Cells that stay blank are skipped by the averaging TryParse.
        For i = 0 To 56
            ListView3.Items(i).SubItems.Add("")
            ListView3.Items(i).SubItems.Add("")
        Next

        For j = 0 To 56
            ListView4.Items(j).SubItems.Add("")
            ListView4.Items(j).SubItems.Add("")
        Next

        If rdBtn1Cycle.Checked Then '  only one cycle used for one battery

            If readTempArray.Count >= 114 Then

                k = 0
                ' Records 0 to 27 fill odd rows 1, 3, …, 55 in column 2, top-down.
                For m = 1 To 56 Step 2

                    SplitLine = Split(readTempArray(k), ",")
                    ListView3.Items(m).SubItems(2).Text = SplitLine(3)
                    k = k + 1

                Next

                k = 28

                ' Records 28 to 55 fill even rows bottom-up in column 1: A=55 puts record 28 into
                ' row 56, and A=1 puts record 55 into row 2.
                For A = 55 To 0 Step -2

                    SplitLine = Split(readTempArray(k), ",")
                    ListView3.Items(A + 1).SubItems(1).Text = SplitLine(3)
                    k = k + 1

                Next

                ' Record 56 goes to row 0, the one even row the loop above leaves out.
                SplitLine = Split(readTempArray(56), ",")
                ListView3.Items(0).SubItems(1).Text = SplitLine(3)   ' couter(0) last IP


                k = 0
                ' Counts down, so records 84, 83, …, 57 land in ListView4 odd rows 1 to 55, column
                ' 2.
                k = 84

                For B = 1 To 56 Step 2

                    SplitLine = Split(readTempArray(k), ",")
                    ListView4.Items(B).SubItems(2).Text = SplitLine(3)
                    k = k - 1

                Next

                ' Records 85 to 113 fill ListView4 even rows 0 to 56 in column 1; record 113 is
                ' the last one read, which sets the 114-record minimum.
                k = 85

                For N = 0 To 56 Step 2

                    SplitLine = Split(readTempArray(k), ",")
                    ListView4.Items(N).SubItems(1).Text = SplitLine(3)
                    k = k + 1

                Next

            Else
                ' With fewer records nothing is placed, but the averaging below still runs over
                ' the blank cells.
                MsgBox("The Number of Data Single Battery for Two Cycles must be 114 ")
            End If


        ElseIf rdBtn2Cycle.Checked Then 'each battery have two circle

            If readTempArray.Count >= 228 Then

                ' The first 114 records are placed exactly as in the one-cycle branch; the second
                ' cycle then fills the other column on each row.
                k = 0

                For m = 1 To 56 Step 2

                    SplitLine = Split(readTempArray(k), ",")
                    ListView3.Items(m).SubItems(2).Text = SplitLine(3)
                    k = k + 1

                Next

                k = 28

                For A = 55 To 0 Step -2

                    SplitLine = Split(readTempArray(k), ",")
                    ListView3.Items(A + 1).SubItems(1).Text = SplitLine(3)
                    k = k + 1

                Next

                SplitLine = Split(readTempArray(56), ",")
                ListView3.Items(0).SubItems(1).Text = SplitLine(3)   ' couter(0)


                k = 0
                k = 84

                For B = 1 To 56 Step 2

                    SplitLine = Split(readTempArray(k), ",")
                    ListView4.Items(B).SubItems(2).Text = SplitLine(3)
                    k = k - 1

                Next

                k = 85

                For N = 0 To 56 Step 2

                    SplitLine = Split(readTempArray(k), ",")
                    ListView4.Items(N).SubItems(1).Text = SplitLine(3)
                    k = k + 1

                Next

                k = 0
                k = 114

                ' Records 114 to 142 fill ListView3 even rows 0 to 56 in column 2.
                For C = 0 To 56 Step 2

                    SplitLine = Split(readTempArray(k), ",")
                    ListView3.Items(C).SubItems(2).Text = SplitLine(3)
                    k = k + 1

                Next

                k = 170

                ' Counts down, so records 170 to 143 fill ListView3 odd rows 1 to 55 in column 1.
                For D = 1 To 56 Step 2

                    SplitLine = Split(readTempArray(k), ",")
                    ListView3.Items(D).SubItems(1).Text = SplitLine(3)
                    k = k - 1

                Next

                k = 199

                ' Counts down, so records 199 to 171 fill ListView4 even rows 0 to 56 in column 2.
                For Z As Integer = 0 To 56 Step 2

                    SplitLine = Split(readTempArray(k), ",")
                    ListView4.Items(Z).SubItems(2).Text = SplitLine(3)
                    k = k - 1

                Next

                k = 200

                ' Records 200 to 227 fill ListView4 odd rows in column 1; record 227 at row 55
                ' sets the 228-record minimum.
                For Y As Integer = 1 To 56 Step 2

                    SplitLine = Split(readTempArray(k), ",")
                    ListView4.Items(Y).SubItems(1).Text = SplitLine(3)
                    k = k + 1

                Next


            Else
                MsgBox("The Number of Data Double Battery for Two Cycles must be 228 ")
            End If


        End If


        Dim U1 As Integer
        Dim U2 As Integer
        Dim U3 As Integer

        Dim AverageDown As Decimal
        Dim AverageUp As Decimal
        Dim AverageEntireDown As Decimal
        Dim AverageUptoGG As Decimal
        Dim AverageDownNum As Decimal
        Dim AverageUPNum As Decimal
        Dim AverageEntireDownNum As Decimal
        Dim AverageEntireDownGG As Decimal

        ' below for caluating average temperature for coke oven bat A and B .

        noOfItem = 0
        AverageDown = 0
        AverageUp = 0
        AverageEntireDown = 0
        AverageUptoGG = 0
        AverageDownNum = 0
        AverageUPNum = 0
        AverageEntireDownNum = 0
        AverageEntireDownGG = 0


        ' Only cells that parse are summed and counted. In one-cycle mode column 1 holds 29 values
        ' (rows 0, 2, …, 56), so the average is their sum divided by 29. noOfItem is reset before
        ' each column.
        For U1 = 0 To ListView3.Items.Count - 1

            If Decimal.TryParse(ListView3.Items(U1).SubItems(1).Text, temp1) Then

                AverageDownNum = AverageDownNum + temp1
                noOfItem = noOfItem + 1

            End If
        Next

        ' A column with no parsable cells keeps its average at 0 rather than dividing by zero.
        If noOfItem > 0 Then
            AverageDown = AverageDownNum / noOfItem

        End If

        noOfItem = 0

        For U2 = 0 To ListView3.Items.Count - 1

            If Decimal.TryParse(ListView3.Items(U2).SubItems(2).Text, temp2) Then

                AverageUPNum = AverageUPNum + temp2
                noOfItem = noOfItem + 1
            End If
        Next

        If noOfItem > 0 Then
            AverageUp = AverageUPNum / noOfItem

        End If

        ' The AVERAGE row becomes index 57 only if the list held exactly 57 rows. It is added
        ' after the ListView3 averages, so it is not counted in them.
        ListView3.Items.Add("AVERAGE")

        ListView3.Items(57).SubItems.Add(Round(AverageDown, 4))
        ListView3.Items(57).SubItems.Add(Round(AverageUp, 4))

        noOfItem = 0

        ' The ListView4 averages are taken before its own AVERAGE row is added, so that row stays
        ' out of the sums.
        For U As Integer = 0 To ListView4.Items.Count - 1

            If Decimal.TryParse(ListView4.Items(U).SubItems(1).Text, temp3) Then

                AverageEntireDownNum = AverageEntireDownNum + temp3
                noOfItem = noOfItem + 1
            End If
        Next

        If noOfItem > 0 Then
            AverageEntireDown = AverageEntireDownNum / noOfItem

        End If

        noOfItem = 0

        For U3 = 0 To ListView4.Items.Count - 1
            If Decimal.TryParse(ListView4.Items(U3).SubItems(2).Text, temp4) Then

                AverageEntireDownGG = AverageEntireDownGG + temp4
                noOfItem = noOfItem + 1
            End If
        Next

        If noOfItem > 0 Then
            AverageUptoGG = AverageEntireDownGG / noOfItem

        End If

        noOfItem = 0

        ListView4.Items.Add("AVERAGE")


        ListView4.Items(57).SubItems.Add(Round(AverageEntireDown, 4))
        ListView4.Items(57).SubItems.Add(Round(AverageUptoGG, 4))

        ' below combining both coke oven into one.

        ListView5.Items.Clear()

        ' Builds 57 rows, each with six "0" placeholder subitems, giving seven columns for the
        ' copy below to overwrite.
        For yy As Integer = 0 To 56

            ListView5.Items.Add(yy)

        Next

        For yyy As Integer = 0 To 56

            ListView5.Items(yyy).SubItems.Add(0)
            ListView5.Items(yyy).SubItems.Add(0)
            ListView5.Items(yyy).SubItems.Add(0)
            ListView5.Items(yyy).SubItems.Add(0)
            ListView5.Items(yyy).SubItems.Add(0)
            ListView5.Items(yyy).SubItems.Add(0)

        Next

        ' Count - 2 stops before ListView4's AVERAGE row, so rows 0 to 56 are copied. SubItems(0)
        ' is the row's own text.
        For Item_ListView3_ListView4 As Integer = 0 To ListView4.Items.Count - 2

            ListView5.Items(Item_ListView3_ListView4).SubItems(0).Text = ListView3.Items(Item_ListView3_ListView4).SubItems(0).Text
            ListView5.Items(Item_ListView3_ListView4).SubItems(1).Text = ListView3.Items(Item_ListView3_ListView4).SubItems(1).Text
            ListView5.Items(Item_ListView3_ListView4).SubItems(2).Text = ListView3.Items(Item_ListView3_ListView4).SubItems(2).Text
            ' Column 3 is left blank to separate the two batteries' columns.
            ListView5.Items(Item_ListView3_ListView4).SubItems(3).Text = ""

            ListView5.Items(Item_ListView3_ListView4).SubItems(4).Text = ListView4.Items(Item_ListView3_ListView4).SubItems(0).Text
            ListView5.Items(Item_ListView3_ListView4).SubItems(5).Text = ListView4.Items(Item_ListView3_ListView4).SubItems(1).Text
            ListView5.Items(Item_ListView3_ListView4).SubItems(6).Text = ListView4.Items(Item_ListView3_ListView4).SubItems(2).Text

        Next

        ' The merged average row repeats both pairs of averages, with "AVERAGE" written into
        ' column 4 as a label for the second battery.
        ListView5.Items.Add("AVERAGE")


        ListView5.Items(57).SubItems.Add(Round(AverageDown, 4))
        ListView5.Items(57).SubItems.Add(Round(AverageUp, 4))
        ListView5.Items(57).SubItems.Add("")
        ListView5.Items(57).SubItems.Add("AVERAGE")
        ListView5.Items(57).SubItems.Add(Round(AverageEntireDown, 4))
        ListView5.Items(57).SubItems.Add(Round(AverageUptoGG, 4))

    End Sub

End Class
