' Drives the form's cascade of radio-button choices and exports the resulting list views to a file
' the user picks. The battery layout (single or double) enables Panel2 and shows either
' Panel3/Panel4 or Panel5/Panel6. The cycle choice enables Panel3 and Panel5. A battery or battery
' pair then enables Panel4 or Panel6 and fills a list. Each step clears the choices made after it.
' rdMethod1_Click maps readings from readTempArray onto ListView2 and appends an AVERAGE row. The
' two save routines read the same radio buttons to build the file name and title line, then write
' tab-separated text with an .xls extension.
Imports System
Imports System.IO
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports System.Threading.Thread
Imports ZedGraph
Imports System.Timers
Imports UIComponents
Partial Public Class frmCokeOven
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches to the double-battery layout, placing Panel5 and Panel6 at fixed points and keeping
    ''' Panel6 disabled until a battery pair is clicked. It clears the cycle, battery and method
    ''' choices but, unlike the single-battery handler, leaves the pair buttons' checked state as it
    ''' was.
    ''' </summary>
    Private Sub rdBtndblBattery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBtndblBattery.Click
        ListView1.Visible = True
        XpPanel2.Visible = True
        ListView2.Visible = False
        ListView3.Visible = False
        ListView4.Visible = False
        XpPanelListView2.Visible = False
        XpPanelListView3.Visible = False
        XpPanelListView4.Visible = False
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = True
        Panel6.Visible = True
        Panel2.Enabled = True
        Panel5.Location = New Point(10, 201)
        Panel6.Location = New Point(10, 370)
        Panel3.Enabled = False
        Panel4.Enabled = False
        Panel6.Enabled = False
        rdBtn1Cycle.Checked = False
        rdBtn2Cycle.Checked = False
        rdBtnA.Checked = False
        rdBtnB.Checked = False
        rdBtnC.Checked = False
        rdBtnD.Checked = False
        rdMethod1.Checked = False
        rdMethod2.Checked = False
        rdMethod3.Checked = False
        rdMethod4.Checked = False
        rdBtnMethod1DobBattery.Checked = False
        rdBtnMethod2DobBattery.Checked = False
        rdBtnMethod3DobBattery.Checked = False
        rdBtnMethod4DobBattery.Checked = False
    End Sub

    ''' <summary>
    ''' Switches to the single-battery layout: the cycle panel enabled, the battery and method panels
    ''' shown, the battery pairs and double methods hidden, and every earlier choice cleared.
    ''' </summary>
    Private Sub rdBtnSingleBattery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBtnSingleBattery.Click
        ListView1.Visible = True
        XpPanel2.Visible = True
        ListView2.Visible = False
        ListView3.Visible = False
        ListView4.Visible = False
        XpPanelListView2.Visible = False
        XpPanelListView3.Visible = False
        XpPanelListView4.Visible = False
        Panel3.Visible = True
        Panel4.Visible = True
        Panel5.Visible = False
        Panel6.Visible = False
        Panel2.Enabled = True
        Panel3.Enabled = False
        Panel4.Enabled = False
        rdBtn1Cycle.Checked = False
        rdBtn2Cycle.Checked = False
        rdBtnA.Checked = False
        rdBtnB.Checked = False
        rdBtnC.Checked = False
        rdBtnD.Checked = False
        rdBtnAtoB.Checked = False
        rdBtnBtoA.Checked = False
        rdBtnCtoD.Checked = False
        rdBtnDtoC.Checked = False
        rdMethod1.Checked = False
        rdMethod2.Checked = False
        rdMethod3.Checked = False
        rdMethod4.Checked = False
        rdBtnMethod1DobBattery.Checked = False
        rdBtnMethod2DobBattery.Checked = False
        rdBtnMethod3DobBattery.Checked = False
        rdBtnMethod4DobBattery.Checked = False
    End Sub

    ''' <summary>
    ''' Enables Panel3 and Panel5; only the one for the current layout is visible. It also clears
    ''' the battery and method choices, so a battery picked under the other cycle count cannot carry
    ''' over. The cycle itself is read later through rdBtn1Cycle.Checked.
    ''' </summary>
    Private Sub rdBtn1Cycle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBtn1Cycle.Click
        Panel3.Enabled = True
        Panel5.Enabled = True
        rdBtnA.Checked = False
        rdBtnB.Checked = False
        rdBtnC.Checked = False
        rdBtnD.Checked = False
        rdMethod1.Checked = False
        rdMethod2.Checked = False
        rdMethod3.Checked = False
        rdMethod4.Checked = False
        rdBtnMethod1DobBattery.Checked = False
        rdBtnMethod2DobBattery.Checked = False
        rdBtnMethod3DobBattery.Checked = False
        rdBtnMethod4DobBattery.Checked = False
    End Sub

    ''' <summary>
    ''' Same as the one-cycle handler; the cycle difference only matters when rdMethod1_Click and
    ''' the save routines test rdBtn2Cycle.Checked.
    ''' </summary>
    Private Sub rdBtn2Cycle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBtn2Cycle.Click
        Panel3.Enabled = True
        Panel5.Enabled = True
        rdBtnA.Checked = False
        rdBtnB.Checked = False
        rdBtnC.Checked = False
        rdBtnD.Checked = False
        rdMethod1.Checked = False
        rdMethod2.Checked = False
        rdMethod3.Checked = False
        rdMethod4.Checked = False
        rdBtnMethod1DobBattery.Checked = False
        rdBtnMethod2DobBattery.Checked = False
        rdBtnMethod3DobBattery.Checked = False
        rdBtnMethod4DobBattery.Checked = False
    End Sub

    ''' <summary>
    ''' Empties ListView2 before FillForBatteryA runs so rows from an earlier battery do not pile
    ''' up. It also clears every method choice, because a method must be picked again for the new
    ''' battery.
    ''' </summary>
    Private Sub rdBtnA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBtnA.Click
        Panel4.Enabled = True
        ListView2.Items.Clear()
        FillForBatteryA()
        rdMethod2.Checked = False
        rdMethod3.Checked = False
        rdMethod1.Checked = False
        rdMethod4.Checked = False
        rdBtnMethod1DobBattery.Checked = False
        rdBtnMethod2DobBattery.Checked = False
        rdBtnMethod3DobBattery.Checked = False
        rdBtnMethod4DobBattery.Checked = False
    End Sub

    ''' <summary>
    ''' Same pattern as battery A, filling ListView2 through FillForBatteryB.
    ''' </summary>
    Private Sub rdBtnB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBtnB.Click
        Panel4.Enabled = True
        ListView2.Items.Clear()
        FillForBatteryB()
        rdMethod2.Checked = False
        rdMethod3.Checked = False
        rdMethod1.Checked = False
        rdMethod4.Checked = False
        rdBtnMethod1DobBattery.Checked = False
        rdBtnMethod2DobBattery.Checked = False
        rdBtnMethod3DobBattery.Checked = False
        rdBtnMethod4DobBattery.Checked = False
    End Sub

    ''' <summary>
    ''' Same pattern as battery A, filling ListView2 through FillForBatteryC.
    ''' </summary>
    Private Sub rdBtnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBtnC.Click
        Panel4.Enabled = True
        ListView2.Items.Clear()
        FillForBatteryC()
        rdMethod2.Checked = False
        rdMethod3.Checked = False
        rdMethod1.Checked = False
        rdMethod4.Checked = False
        rdBtnMethod1DobBattery.Checked = False
        rdBtnMethod2DobBattery.Checked = False
        rdBtnMethod3DobBattery.Checked = False
        rdBtnMethod4DobBattery.Checked = False
    End Sub

    ''' <summary>
    ''' Same pattern as battery A, filling ListView2 through FillForBatteryD.
    ''' </summary>
    Private Sub rdBtnD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBtnD.Click
        Panel4.Enabled = True
        ListView2.Items.Clear()
        FillForBatteryD()
        rdMethod2.Checked = False
        rdMethod3.Checked = False
        rdMethod1.Checked = False
        rdMethod4.Checked = False
        rdBtnMethod1DobBattery.Checked = False
        rdBtnMethod2DobBattery.Checked = False
        rdBtnMethod3DobBattery.Checked = False
        rdBtnMethod4DobBattery.Checked = False
    End Sub

    ''' <summary>
    ''' Fills through FillForBatteryAB and allows only double-battery methods 1 and 2; methods 3 and
    ''' 4 are disabled. All four method checks are cleared so the user must choose again.
    ''' </summary>
    Private Sub rdBtnAtoB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBtnAtoB.Click
        Panel6.Enabled = True
        FillForBatteryAB()
        rdBtnMethod1DobBattery.Enabled = True
        rdBtnMethod2DobBattery.Enabled = True
        rdBtnMethod4DobBattery.Enabled = False
        rdBtnMethod3DobBattery.Enabled = False
        rdBtnMethod1DobBattery.Checked = False
        rdBtnMethod2DobBattery.Checked = False
        rdBtnMethod3DobBattery.Checked = False
        rdBtnMethod4DobBattery.Checked = False
    End Sub

    ''' <summary>
    ''' Mirror of the A-to-B handler: only double-battery methods 3 and 4 stay enabled. It calls no
    ''' fill routine.
    ''' </summary>
    Private Sub rdBtnBtoA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBtnBtoA.Click
        Panel6.Enabled = True
        rdBtnMethod4DobBattery.Enabled = True
        rdBtnMethod3DobBattery.Enabled = True
        rdBtnMethod1DobBattery.Enabled = False
        rdBtnMethod2DobBattery.Enabled = False
        rdBtnMethod1DobBattery.Checked = False
        rdBtnMethod2DobBattery.Checked = False
        rdBtnMethod3DobBattery.Checked = False
        rdBtnMethod4DobBattery.Checked = False
    End Sub

    ''' <summary>
    ''' Enables the same method pair as A-to-B (1 and 2); it calls no fill routine.
    ''' </summary>
    Private Sub rdBtnCtoD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBtnCtoD.Click
        Panel6.Enabled = True
        rdBtnMethod1DobBattery.Enabled = True
        rdBtnMethod2DobBattery.Enabled = True
        rdBtnMethod4DobBattery.Enabled = False
        rdBtnMethod3DobBattery.Enabled = False
        rdBtnMethod1DobBattery.Checked = False
        rdBtnMethod2DobBattery.Checked = False
        rdBtnMethod3DobBattery.Checked = False
        rdBtnMethod4DobBattery.Checked = False
    End Sub

    ''' <summary>
    ''' Enables the same method pair as B-to-A (3 and 4); it calls no fill routine.
    ''' </summary>
    Private Sub rdBtnDtoC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBtnDtoC.Click
        Panel6.Enabled = True
        rdBtnMethod4DobBattery.Enabled = True
        rdBtnMethod3DobBattery.Enabled = True
        rdBtnMethod1DobBattery.Enabled = False
        rdBtnMethod2DobBattery.Enabled = False
        rdBtnMethod1DobBattery.Checked = False
        rdBtnMethod2DobBattery.Checked = False
        rdBtnMethod3DobBattery.Checked = False
        rdBtnMethod4DobBattery.Checked = False
    End Sub

    ''' <summary>
    ''' Builds the single-battery table: ListView2 is shown alone in an enlarged XpPanelListView2,
    ''' refilled for the chosen battery, and loaded with readings. The last step appends the
    ''' averages. Double-battery methods 2 to 4 are unchecked here, but method 1 is not.
    ''' </summary>
    Private Sub rdMethod1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdMethod1.Click
        rdBtnMethod2DobBattery.Checked = False
        rdBtnMethod3DobBattery.Checked = False
        rdBtnMethod4DobBattery.Checked = False
        ListView2.Visible = True
        ListView3.Visible = False
        ListView4.Visible = False
        XpPanel2.Visible = False
        XpPanelListView2.Visible = True
        ListView1.Visible = False
        XpPanelListView3.Visible = False
        XpPanelListView4.Visible = False
        XpPanelListView2.Location = New Point(350, 10)
        ListView2.Location = New Point(10, 40)
        XpPanelListView2.Size = New Point(350, 600)
        ListView2.Size = New Point(320, 550)
        ' Clearing here is why the battery's fill routine runs again below, even though the
        ' battery handler already filled the list.
        ListView2.Items.Clear()

        ' Exactly one battery branch is expected to run; the loops that follow assume the fill
        ' produced at least 57 rows (indices 0 to 56).
        If rdBtnA.Checked = True Then
            FillForBatteryA()
            XpPanelListView2.Caption = "CVT_Battery #A"
        ElseIf rdBtnB.Checked = True Then
            XpPanelListView2.Caption = "CVT Battery #B"
            FillForBatteryB()
        ElseIf rdBtnC.Checked = True Then
            FillForBatteryC()
            XpPanelListView2.Caption = "CVT Battery #C"

        ElseIf rdBtnD.Checked = True Then
            FillForBatteryD()
            XpPanelListView2.Caption = "CVT Battery #D"
        End If

        ' Gives each of the 57 rows two empty cells, so indices 1 and 2 exist for the reading
        ' loops and for the averages. This assumes each filled row starts with only its text at
        ' index 0.
        For i = 0 To 56
            ListView2.Items(i).SubItems.Add("")
            ListView2.Items(i).SubItems.Add("")
        Next

        If rdBtn1Cycle.Checked = True Then

            If readTempArray.Count >= 57 Then

                Dim j As Integer = 0
                ' Each reading is a comma-separated line, and its fourth field (index 3) is the
                ' value shown. Stepping by 2 over rows 0 to 56 visits 29 even rows, so readings 0
                ' to 28 land in column 2.
                For i = 0 To Me.ListView2.Items.Count - 1 Step 2
                    SplitLine = Split(CStr(readTempArray(j)), ",")
                    Me.ListView2.Items(i).SubItems(2).Text = SplitLine(3)
                    j += 1
                Next i

                ' Continues at reading 29 and walks the odd rows downward in column 1. Reading 29
                ' goes to row 55 and reading 56 to row 1, which makes 28 more and 57 in total,
                ' matching the count check.
                j = 29
                For i = 55 To 1 Step -2
                    SplitLine = Split(CStr(readTempArray(j)), ",")
                    Me.ListView2.Items(i).SubItems(1).Text = SplitLine(3)
                    j += 1
                Next i
            Else
                MsgBox("The Number of Data Single Battery for Two Cycles must be 57 ")
            End If


        ElseIf rdBtn2Cycle.Checked = True Then
            ' Two cycles use 114 readings. The first 57 are placed exactly as in one cycle; the
            ' second 57 fill the cells the first pass left blank, so every row ends with both
            ' columns set.
            If readTempArray.Count >= 114 Then

                Dim j As Integer = 0
                For i = 0 To Me.ListView2.Items.Count - 1 Step 2
                    SplitLine = Split(CStr(readTempArray(j)), ",")
                    Me.ListView2.Items(i).SubItems(2).Text = SplitLine(3)
                    j += 1
                Next i

                j = 29
                For i = 55 To 1 Step -2
                    SplitLine = Split(CStr(readTempArray(j)), ",")
                    Me.ListView2.Items(i).SubItems(1).Text = SplitLine(3)
                    j += 1
                Next i
                ' Readings 57 to 84 go into column 2 of odd rows 1, 3 … 55.
                Dim k As Integer = 0
                k = 57
                For o = 1 To Me.ListView2.Items.Count - 1 Step 2
                    SplitLine = Split(CStr(readTempArray(k)), ",")
                    Me.ListView2.Items(o).SubItems(2).Text = SplitLine(3)
                    k += 1
                Next o
                ' Readings run backwards from 113 to 85 into column 1 of even rows 0, 2 … 56. That
                ' is 29 cells, which finishes the 114.
                k = 113
                For i = 0 To 56 Step 2
                    SplitLine = Split(CStr(readTempArray(k)), ",")
                    Me.ListView2.Items(i).SubItems(1).Text = SplitLine(3)
                    k -= 1
                Next i
            Else
                MsgBox("The Number of Data Single Battery for Two Cycles must be 114 ")
            End If
        End If
        ' noOfItem, temp1 and temp2 are form-level variables shared with other code, so noOfItem
        ' is reset before each count.
        noOfItem = 0
        Dim avgMech As Integer = 0
        Dim avgElec As Integer = 0
        Dim tempAvgMech As Integer = 0
        Dim tempAvgElec As Integer = 0

        ' Only cells that parse as numbers count, so blanks left by a failed count check are
        ' skipped rather than averaged as zero. For example, 1200, 1210 and 1205 give 3615 / 3 =
        ' 1205.
        For i = 0 To Me.ListView2.Items.Count - 1
            If Decimal.TryParse(Me.ListView2.Items(i).SubItems(1).Text, temp1) Then
                tempAvgMech += temp1
                noOfItem += 1
            End If
        Next

        ' With no parsable cells the average stays 0 instead of dividing by zero. CInt rounds the
        ' quotient to the nearest integer, with halves going to the even neighbour.
        If noOfItem > 0 Then
            avgMech = CInt(tempAvgMech / noOfItem)
        End If

        noOfItem = 0
        For i = 0 To Me.ListView2.Items.Count - 1
            If Decimal.TryParse(Me.ListView2.Items(i).SubItems(2).Text, temp2) Then
                tempAvgElec += temp2
                noOfItem += 1
            End If
        Next

        If noOfItem > 0 Then
            avgElec = CInt(tempAvgElec / noOfItem)
        End If

        ' The AVERAGE row is appended right after rows 0 to 56, so the hard-coded index 57 assumes
        ' the list held exactly 57 rows. Exports iterate all items, so this row is written out
        ' too.
        Me.ListView2.Items.Add("AVERAGE")
        Me.ListView2.Items(57).SubItems.Add(CStr(avgMech))
        Me.ListView2.Items(57).SubItems.Add(CStr(avgElec))
    End Sub
    ''' <summary>
    ''' Passes straight to Write_Segment_ForClearMem; it has no Handles clause attaching it to a
    ''' control.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Write_Segment_ForClearMem()
    End Sub


    ''' <summary>
    ''' Copies a list view into a DataTable and saves it as tab-separated text under a name built
    ''' from xpPName.Caption, the cycle and the method. Any exception, including a short row or a
    ''' write failure, ends in a message box instead of propagating.
    ''' </summary>
    Private Sub saveAsExcel(ByVal lv As ListView, ByVal text As String, ByVal xpPName As XPPanel)
        Dim fileName As String = ""
        Try
            Dim datatab As New DataTable
            Dim datarow As Integer = 0
            ' DataTable column names must be unique, so a duplicate header text would throw and be
            ' reported through the catch block. The two side headers are shortened to P/S and C/S.
            For column As Integer = 0 To lv.Columns.Count - 1
                If lv.Columns(column).Text = "Pusher Side" Then
                    datatab.Columns.Add("P/S")
                ElseIf lv.Columns(column).Text = "Coke Side" Then
                    datatab.Columns.Add("C/S")
                Else
                    datatab.Columns.Add(lv.Columns(column).Text)
                End If
            Next
            For j As Integer = 0 To lv.Items.Count - 1
                datatab.Rows.Add()
                For k As Integer = 0 To lv.Columns.Count - 1
                    ' Columns(k).Index equals k here. Every item must have at least as many
                    ' subitems as the view has columns.
                    datatab.Rows(datatab.Rows.Count - 1).Item(CInt(lv.Columns(k).Index)) = lv.Items(j).SubItems(k).Text
                Next
            Next

            'Exporting 'RS_Odd_Stareg. 1, RS_Even_Start... 'LS_...

            If (rdMethod1.Checked = True) Then
                text = "RS_Odd_Start(01)"
            ElseIf (rdMethod2.Checked = True) Then
                text = "RS_Even_Start(02)"

            ElseIf (rdMethod3.Checked = True) Then
                text = "LS_Odd_Start(63)"

            ElseIf (rdMethod4.Checked = True) Then
                text = "LS_Even_Start(62)"

            End If

            Using sfd As New SaveFileDialog
                sfd.Title = "Save As"
                sfd.OverwritePrompt = True
                ' The name reads caption, "_ SB_", cycle code, method text, "_On_", then today's
                ' day number, month name (current culture) and year. If neither cycle is checked,
                ' the dialog gets no suggested name.
                If rdBtn1Cycle.Checked = True Then
                    sfd.FileName = xpPName.Caption & "_ SB_1C_" & text & "_On_" & CStr(Microsoft.VisualBasic.Day(Date.Today)) & "_" & Date.Today.ToString("MMMM") & "_" & CStr(Microsoft.VisualBasic.Year(Date.Today))

                ElseIf rdBtn2Cycle.Checked = True Then
                    sfd.FileName = xpPName.Caption & "_ SB_2C_" & text & "_On_" & CStr(Microsoft.VisualBasic.Day(Date.Today)) & "_" & Date.Today.ToString("MMMM") & "_" & CStr(Microsoft.VisualBasic.Year(Date.Today))

                End If
                ' With AddExtension on, .xls is appended when the user types a name without an
                ' extension.
                sfd.DefaultExt = ".xls"
                sfd.Filter = "Excel Workbook(.xls)|"

                sfd.AddExtension = True

                If (sfd.ShowDialog = Windows.Forms.DialogResult.OK) Then
                    fileName = sfd.FileName

                End If
            End Using

            ' A cancelled dialog leaves fileName empty, so nothing is written.
            If fileName = "" Then Exit Sub

            ' The file is overwritten (the dialog has already asked). It holds one title line for
            ' the checked battery, an upper-case header line, then one line per row with a tab
            ' after every cell.
            Dim sw As New IO.StreamWriter(fileName)
            If rdBtnA.Checked = True Then
                sw.Write("             CVT For Battery #A")
            ElseIf rdBtnB.Checked = True Then
                sw.Write("             CVT For Battery #B")
            ElseIf rdBtnC.Checked = True Then
                sw.Write("             CVT For Battery #C")
            ElseIf rdBtnD.Checked = True Then
                sw.Write("             CVT For Battery #D")
            End If
            sw.WriteLine()
            For column As Integer = 0 To datatab.Columns.Count - 1
                sw.Write(datatab.Columns(column).ToString.ToUpper & vbTab)
            Next
            sw.WriteLine()
            For j As Integer = 0 To datatab.Rows.Count - 1
                For k As Integer = 0 To datatab.Columns.Count - 1

                    If Not datatab.Rows(j).Item(k) Is Nothing Then
                        sw.Write(Convert.ToString(datatab.Rows(j).Item(k)) & vbTab)
                    Else
                        sw.Write(vbTab)
                    End If
                Next
                sw.WriteLine()
            Next
            sw.Close()
            MsgBox("Data Exported In Excel File")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same export as saveAsExcel but always reads ListView5, with headers and a title line for a
    ''' battery pair. It uses the double-battery method buttons for the name text and "_DB_" in
    ''' place of "_ SB_".
    ''' </summary>
    Private Sub saveAsExcelDoubleBattery(ByVal text As String, ByVal xpPName As XPPanel)
        Dim fileName As String = ""
        Try
            Dim datatab As New DataTable
            ' The extra header variants and the "." for a blank header give each column a distinct
            ' name, because DataTable rejects duplicates. This works only while at most one header
            ' is blank.
            For column As Integer = 0 To ListView5.Columns.Count - 1
                If ListView5.Columns(column).Text = "Pusher Side" Then
                    datatab.Columns.Add("P/S")
                ElseIf ListView5.Columns(column).Text = "Coke Side" Then
                    datatab.Columns.Add("C/S")
                ElseIf ListView5.Columns(column).Text = "Pusher -Side " Then
                    datatab.Columns.Add("P/ S")
                ElseIf ListView5.Columns(column).Text = "Coke -Side" Then
                    datatab.Columns.Add("C/ S")
                ElseIf ListView5.Columns(column).Text = "" Then
                    datatab.Columns.Add(".")
                Else
                    datatab.Columns.Add(ListView5.Columns(column).Text)
                End If

            Next
            ' Exactly 58 rows (0 to 57) are copied, whatever ListView5 holds. Fewer items raise an
            ' exception that the catch block shows.
            For j As Integer = 0 To 57
                datatab.Rows.Add()
                For k As Integer = 0 To ListView5.Columns.Count - 1
                    datatab.Rows(datatab.Rows.Count - 1).Item(CInt(ListView5.Columns(k).Index)) = ListView5.Items(j).SubItems(k).Text
                Next
            Next

            'Exporting 'RS_Odd_Stareg. 1, RS_Even_Start... 'LS_...

            If (rdBtnMethod1DobBattery.Checked = True) Then
                text = "Odd_Start(01)"
            ElseIf (rdBtnMethod2DobBattery.Checked = True) Then
                text = "Even_Start(02)"

            ElseIf (rdBtnMethod3DobBattery.Checked = True) Then
                text = "Odd_Start(63)"

            ElseIf (rdBtnMethod4DobBattery.Checked = True) Then
                text = "Even_Start(62)"

            End If

            Using sfd As New SaveFileDialog
                sfd.Title = "Save As"
                sfd.OverwritePrompt = True
                If rdBtn1Cycle.Checked = True Then
                    sfd.FileName = xpPName.Caption & "_DB_1C_" & text & "_On_" & CStr(Microsoft.VisualBasic.Day(Date.Today)) & "_" & Date.Today.ToString("MMMM") & "_" & CStr(Microsoft.VisualBasic.Year(Date.Today))

                ElseIf rdBtn2Cycle.Checked = True Then
                    sfd.FileName = xpPName.Caption & "_DB_2C_" & text & "_On_" & CStr(Microsoft.VisualBasic.Day(Date.Today)) & "_" & Date.Today.ToString("MMMM") & "_" & CStr(Microsoft.VisualBasic.Year(Date.Today))

                End If
                sfd.DefaultExt = ".xls"
                sfd.Filter = "Excel Workbook(.xls)|"

                sfd.AddExtension = True

                If (sfd.ShowDialog = Windows.Forms.DialogResult.OK) Then
                    fileName = sfd.FileName

                End If
            End Using

            If fileName = "" Then Exit Sub

            Dim sw As New IO.StreamWriter(fileName)
            ' Leading spaces roughly place each battery title above its half of the columns.
            ' B-to-A writes the same A-then-B title as A-to-B, and D-to-C writes the same title as
            ' C-to-D.
            If rdBtnAtoB.Checked = True Then
                sw.Write("                   CVT For Battery #A")
                sw.Write("                                                   CVT For Battery #B")

            ElseIf rdBtnBtoA.Checked = True Then
                sw.Write("                    CVT For Battery #A")
                sw.Write("                                                   CVT For Battery #B")
            ElseIf rdBtnCtoD.Checked = True Then
                sw.Write("                   CVT For Battery #C")
                sw.Write("                                                   CVT For Battery #D")
            ElseIf rdBtnDtoC.Checked = True Then
                sw.Write("                   CVT For Battery #C")
                sw.Write("                                                   CVT For Battery #D")
            End If
            sw.WriteLine()
            For column As Integer = 0 To datatab.Columns.Count - 1
                sw.Write(datatab.Columns(column).ToString.ToUpper & vbTab)
            Next
            sw.WriteLine()
            For j As Integer = 0 To datatab.Rows.Count - 1
                For k As Integer = 0 To datatab.Columns.Count - 1
                    ' Every cell was assigned in the copy loop, so each row is written as its cell
                    ' texts, each followed by a tab.
                    If Not datatab.Rows(j).Item(k) Is Nothing Then
                        sw.Write(Convert.ToString(datatab.Rows(j).Item(k)) & vbTab)
                    Else
                        sw.Write(vbTab)
                    End If
                Next
                sw.WriteLine()
            Next
            sw.Close()
            MsgBox("Data Exported In Excel File")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
