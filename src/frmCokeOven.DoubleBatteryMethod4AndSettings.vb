' Lays out and fills the double-battery "method 4" view of the coke oven form, exports the active
' table, starts the meter session and writes emissivity, tCL and unit settings to the meter. The
' method 4 handler turns comma-split lines in readTempArray (field index 3) into two 57-row
' tables, appends an AVERAGE row to each and copies both side by side into ListView5. Each
' settings writer calls Write_Segment_rev1, then checks WriteSucessful to decide whether to cache
' the new value. Every writer then sets Flag_Read and clears its own write flag, which returns the
' port to reading. Text coming from other threads is routed through SetControlText, which
' re-invokes itself on the UI thread.
Imports Microsoft.VisualBasic.ControlChars
Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Drawing.Color
Imports System.IO
Imports System.Threading
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System
Partial Public Class frmCokeOven
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region

#Region "Functions"



    ''' <summary>
    ''' Hides the single-battery panel, shows ListView3 and ListView4 side by side, and fills them
    ''' for the A/B or C/D pair chosen by rdBtnBtoA or rdBtnDtoC.
    ''' </summary>
    Private Sub rdBtnMethod4DobBattery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdBtnMethod4DobBattery.Click

        XpPanel2.Visible = False
        ListView2.Visible = False
        XpPanelListView2.Visible = False
        XpPanelListView3.Visible = True
        XpPanelListView4.Visible = True
        ListView3.Visible = True
        ListView4.Visible = True
        XpPanelListView3.Location = New Point(350, 10)
        ListView3.Location = New Point(10, 40)
        XpPanelListView3.Size = New Point(340, 600)
        ListView3.Size = New Point(300, 550)
        XpPanelListView4.Location = New Point(750, 10)
        ListView4.Location = New Point(10, 40)
        XpPanelListView4.Size = New Point(340, 600)
        ListView4.Size = New Point(300, 550)
        ListView3.Items.Clear()
        ListView4.Items.Clear()
        If rdBtnBtoA.Checked Then
            FillForBatteryAB()
            XpPanelListView3.Caption = "CVT Battery #A"
            XpPanelListView4.Caption = "CVT Battery #B"
        ElseIf rdBtnDtoC.Checked Then
            FillForBatteryCD()
            XpPanelListView3.Caption = "CVT Battery #C"
            XpPanelListView4.Caption = "CVT Battery #D"
        End If

        ' The loops below index rows 0 to 56 and subitems 1 and 2, so the fill must have created
        ' at least 57 rows; these two blank subitems create the columns that are written next.
        Dim i, k, m As Integer
        For i = 0 To 56
            ListView3.Items(i).SubItems.Add("")
            ListView3.Items(i).SubItems.Add("")
        Next
        For i = 0 To 56
            ListView4.Items(i).SubItems.Add("")
            ListView4.Items(i).SubItems.Add("")
        Next

        If rdBtn1Cycle.Checked = True Then
            ' One cycle uses readings 0 to 113. Each table gets one value per row, alternating
            ' between column 1 and column 2.
            If readTempArray.Count >= 114 Then

                i = 0
                i = 27

                ' ListView4 odd rows, column 2, take readings 27 down to 0: row 1 gets 27 and row
                ' 55 gets 0.
                For m = 1 To 56 Step 2

                    SplitLine = Split(readTempArray(i), ",")

                    ListView4.Items(m).SubItems(2).Text = SplitLine(3)
                    i = i - 1
                Next



                i = 28
                ' ListView4 even rows, column 1, take readings 28 up to 56: row 0 gets 28 and row
                ' 56 gets 56.
                For k = 0 To 56 Step 2

                    SplitLine = Split(readTempArray(i), ",")

                    ListView4.Items(k).SubItems(1).Text = SplitLine(3)
                    i = i + 1
                Next

                i = 57
                ' ListView3 odd rows, column 2, take readings 57 up to 84.
                For m = 1 To 56 Step 2

                    SplitLine = Split(readTempArray(i), ",")

                    ListView3.Items(m).SubItems(2).Text = SplitLine(3)
                    i = i + 1
                Next

                i = 113
                ' ListView3 even rows, column 1, take readings 113 down to 85.
                For k = 0 To 56 Step 2

                    SplitLine = Split(readTempArray(i), ",")

                    ListView3.Items(k).SubItems(1).Text = SplitLine(3)
                    i = i - 1
                Next
            Else
                ' Execution continues after this message. The cells stay blank, so every average
                ' computed below comes out 0.
                MsgBox("The Number of Data Single Battery for Two Cycles must be 114 ")
            End If


        ElseIf rdBtn2Cycle.Checked = True Then
            ' The first four blocks repeat the one-cycle mapping over readings 0 to 113. The last
            ' four fill the other column of every row from readings 114 to 227, so every cell ends
            ' up with a value.
            If readTempArray.Count >= 228 Then


                i = 28
                For k = 0 To 56 Step 2

                    SplitLine = Split(readTempArray(i), ",")

                    ListView4.Items(k).SubItems(1).Text = SplitLine(3)
                    i = i + 1
                Next

                i = 27
                For m = 1 To 56 Step 2

                    SplitLine = Split(readTempArray(i), ",")

                    ListView4.Items(m).SubItems(2).Text = SplitLine(3)
                    i = i - 1
                Next

                Dim l As Integer
                l = 0

                i = 57
                For m = 1 To 56 Step 2

                    SplitLine = Split(readTempArray(i), ",")

                    ListView3.Items(m).SubItems(2).Text = SplitLine(3)
                    i = i + 1
                Next

                i = 113
                For k = 0 To 56 Step 2

                    SplitLine = Split(readTempArray(i), ",")

                    ListView3.Items(k).SubItems(1).Text = SplitLine(3)
                    i = i - 1
                Next

                l = 0
                l = 227
                ' ListView3 odd rows, column 1, take readings 227 down to 200.
                For m = 1 To 56 Step 2

                    SplitLine = Split(readTempArray(l), ",")

                    ListView3.Items(m).SubItems(1).Text = SplitLine(3)
                    l = l - 1
                Next


                l = 171
                ' ListView3 even rows, column 2, take readings 171 up to 199.
                For k = 0 To 56 Step 2

                    SplitLine = Split(readTempArray(l), ",")

                    ListView3.Items(k).SubItems(2).Text = SplitLine(3)
                    l = l + 1
                Next
                'Second table

                l = 142
                ' ListView4 even rows, column 2, take readings 142 down to 114.
                For k = 0 To 56 Step 2

                    SplitLine = Split(readTempArray(l), ",")

                    ListView4.Items(k).SubItems(2).Text = SplitLine(3)
                    l = l - 1
                Next

                l = 143
                ' ListView4 odd rows, column 1, take readings 143 up to 170.
                For m = 1 To 56 Step 2

                    SplitLine = Split(readTempArray(l), ",")

                    ListView4.Items(m).SubItems(1).Text = SplitLine(3)
                    l = l + 1
                Next
            Else
                MsgBox("The Number of Data Double Battery for Two Cycles must be 228 ")

            End If

        End If
        Dim TotalSum As Decimal = 0
        Dim TotalSum2 As Decimal = 0
        noOfItem = 0
        Dim Avg1 As Decimal = 0
        Dim Avg2 As Decimal = 0
        Dim TotalSumVar3 As Decimal = 0
        Dim TotalSumVar4 As Decimal = 0
        Dim AvgVar3 As Decimal = 0
        Dim AvgVar4 As Decimal = 0

        ' Cells that fail Decimal.TryParse, such as blanks, are excluded from both the sum and the
        ' count. In one-cycle mode this column averages only the 29 even rows. The shared noOfItem
        ' field must be reset before each column.
        For n = 0 To ListView3.Items.Count - 1

            If Decimal.TryParse(ListView3.Items(n).SubItems(1).Text, Me.temp1) Then
                TotalSumVar3 += temp1
                noOfItem += 1
            End If
        Next
        If (noOfItem > 0) Then
            Avg1 = TotalSumVar3 / noOfItem
        End If
        noOfItem = 0

        For n = 0 To ListView3.Items.Count - 1


            If Decimal.TryParse(ListView3.Items(n).SubItems(2).Text, Me.temp2) Then
                TotalSumVar4 += temp2
                noOfItem += 1
            End If
        Next
        If (noOfItem > 0) Then
            Avg2 = TotalSumVar4 / noOfItem
        End If

        ' Items(57) refers to the new AVERAGE row only when the fill produced exactly 57 rows.
        ' Averages are rounded to 4 decimals.
        ListView3.Items.Add("AVERAGE")
        ListView3.Items(57).SubItems.Add(Math.Round(Avg1, 4))
        ListView3.Items(57).SubItems.Add(Math.Round(Avg2, 4))
        noOfItem = 0
        For n = 0 To ListView4.Items.Count - 1

            If Decimal.TryParse(ListView4.Items(n).SubItems(1).Text, Me.temp3) Then
                TotalSum += temp3
                noOfItem += 1
            End If
        Next
        If (noOfItem > 0) Then
            AvgVar3 = TotalSum / noOfItem
        End If

        noOfItem = 0
        For n = 0 To ListView4.Items.Count - 1

            If Decimal.TryParse(ListView4.Items(n).SubItems(2).Text, Me.temp4) Then
                TotalSum2 += temp4
                noOfItem += 1
            End If
        Next
        If (noOfItem > 0) Then
            AvgVar4 = TotalSum2 / noOfItem
        End If
        noOfItem = 0

        ListView4.Items.Add("AVERAGE")
        ListView4.Items(57).SubItems.Add(Math.Round(AvgVar3, 4))
        ListView4.Items(57).SubItems.Add(Math.Round(AvgVar4, 4))

        ' ListView5 is rebuilt with 57 rows of seven columns: ListView3 goes in columns 0 to 2,
        ' column 3 is a blank spacer, and ListView4 goes in columns 4 to 6.
        ListView5.Items.Clear()

        For i = 0 To 56
            ListView5.Items.Add(i)
        Next
        For i = 0 To 56
            ListView5.Items(i).SubItems.Add(0)
            ListView5.Items(i).SubItems.Add(0)
            ListView5.Items(i).SubItems.Add(0)
            ListView5.Items(i).SubItems.Add(0)
            ListView5.Items(i).SubItems.Add(0)
            ListView5.Items(i).SubItems.Add(0)
        Next

        ' Count is 58 here because of the AVERAGE row, so Count - 2 stops at row 56 and skips that
        ' row.
        For i = 0 To ListView4.Items.Count - 2
            ListView5.Items(i).SubItems(0).Text = ListView3.Items(i).SubItems(0).Text
            ListView5.Items(i).SubItems(1).Text = ListView3.Items(i).SubItems(1).Text
            ListView5.Items(i).SubItems(2).Text = ListView3.Items(i).SubItems(2).Text
            ListView5.Items(i).SubItems(3).Text = ""
            ListView5.Items(i).SubItems(4).Text = ListView4.Items(i).SubItems(0).Text
            ListView5.Items(i).SubItems(5).Text = ListView4.Items(i).SubItems(1).Text
            ListView5.Items(i).SubItems(6).Text = ListView4.Items(i).SubItems(2).Text
        Next

        ' The averages computed above are reused rather than recomputed from ListView5.
        ListView5.Items.Add("AVERAGE")
        ListView5.Items(57).SubItems.Add(Math.Round(Avg1, 4))
        ListView5.Items(57).SubItems.Add(Math.Round(Avg2, 4))
        ListView5.Items(57).SubItems.Add("")
        ListView5.Items(57).SubItems.Add("AVERAGE")
        ListView5.Items(57).SubItems.Add(Math.Round(AvgVar3, 4))
        ListView5.Items(57).SubItems.Add(Math.Round(AvgVar4, 4))


    End Sub

    ''' <summary>
    ''' The two If chains run independently, so when one button in each group is checked, both the
    ''' single-battery table and the double-battery table are exported.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If rdMethod1.Checked Then
            saveAsExcel(ListView2, "01 - Right Side Odd Start", XpPanelListView2)

        ElseIf rdMethod2.Checked Then

            saveAsExcel(ListView2, "02 - Right Side Even Start", XpPanelListView2)

        ElseIf rdMethod3.Checked Then

            saveAsExcel(ListView2, "63 - Left Side Odd Start", XpPanelListView2)


        ElseIf rdMethod4.Checked Then

            saveAsExcel(ListView2, "62 - Left Side Even Start", XpPanelListView2)

        End If

        If rdBtnMethod1DobBattery.Checked Then

            saveAsExcelDoubleBattery("01(Odd)  Start", XpPanelListView3)

        ElseIf rdBtnMethod2DobBattery.Checked Then

            saveAsExcelDoubleBattery("02(Even)  Start", XpPanelListView3)

        ElseIf rdBtnMethod3DobBattery.Checked Then

            saveAsExcelDoubleBattery("63(Odd)  Start", XpPanelListView3)


        ElseIf rdBtnMethod4DobBattery.Checked Then

            saveAsExcelDoubleBattery("62(Even)  Start", XpPanelListView3)

        End If

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Try

            Readdata()
            Main1()
            Button8.Enabled = False
            Panel1.Enabled = True
        Catch ex As TimeoutException
            OpenComPort(ComNameArray)
        Catch ex As InvalidOperationException
            OpenComPort(ComNameArray)
        Catch ex As IO.IOException
            OpenComPort(ComNameArray)

        Catch ex As Exception
            OpenComPort(ComNameArray)
        End Try
    End Sub

    ''' <summary>
    ''' When called off the UI thread, the method re-invokes itself synchronously through Invoke and
    ''' exits, so the control is written only from its owning thread.
    ''' </summary>
    Private Sub SetControlText(ByRef ctl As System.Windows.Forms.TextBox, ByVal text As String)
        'If the invoke is needed
        ''if the component is created on this thread, it would be false
        If ctl.InvokeRequired Then
            ctl.Invoke(New SetControlTextInvoker(AddressOf SetControlText), New Object() {ctl, text})
            Exit Sub

        End If

        'If Thread -safe
        If ctl.Name = "txt_srno" Then
            ctl.Text = text
        ElseIf ctl.Name = "lblemissivity" Then
            ctl.Text = text
        ElseIf ctl.Name = "txt_swver" Then
            ctl.Text = text
        ElseIf ctl.Name = "txt_basicrange" Then
            ctl.Text = text
        ElseIf ctl.Name = "txt_TA_Max" Then
            ctl.Text = text
        ElseIf ctl.Name = "txt_TA_Min" Then
            ctl.Text = text
        ElseIf ctl.Name = "txt_TBr_Min" Then
            ctl.Text = text
        ElseIf ctl.Name = "txt_CalEmiss" Then
            ctl.Text = text
        ElseIf ctl.Name = "txt_modelno" Then
            ctl.Text = text
        ElseIf ctl.Name = "txt_deviceName" Then
            ' txt_deviceName is the only name that also disables the box, locking it once it has
            ' been filled.
            ctl.Text = text
            ctl.Enabled = False
        ElseIf ctl.Name = "txt_WD" Then
            ctl.Text = text
        ElseIf ctl.Name = "txt_manuf_wrk_dist" Then
            ctl.Text = text
        ElseIf ctl.Name = "txt_spotSize" Then
            ctl.Text = text
        ElseIf ctl.Name = "txtSpotSize" Then
            ctl.Text = text
        ElseIf ctl.Name = "txtAperture" Then
            ctl.Text = text
        ElseIf ctl.Name = "lblNoOfEvents" Then
            ctl.Text = text
            
        Else

            ctl.Text = text

            If ctl.Name = "txt_deviceName" Then

                ctl.Enabled = False
            End If

        End If

    End Sub


#Region "Methodo class Methods"
    ''' <summary>
    ''' Flag_Read and Flag_Write_Emissivity are reset on success and on ArgumentOutOfRangeException.
    ''' Any other exception propagates and leaves both flags unchanged.
    ''' </summary>
    Private Sub Write_Emissivity_Segment()
        Try
            ' Emissivity is scaled by 1000 and sent as hex. For example, 0.95 becomes 950, which
            ' is "3B6"; Hex rounds any fractional result to the nearest whole number first.
            Write_Segment_rev1(cmd_Segment4 & "01", Hex(Convert.ToDouble(txt_emiss.Value) * 1000), BaudRate, DeviceAdd, spMeter)
            If WriteSucessful = True Then

                ' The cached value changes only when the write call reports success through
                ' WriteSucessful.
                Emiss_Array(0) = Convert.ToDouble(txt_emiss.Value)

            End If

            If WriteSucessful = True Then
            End If
            Flag_Read = True
            Flag_Write_Emissivity = False
        Catch ex As ArgumentOutOfRangeException
            Flag_Read = True
            Flag_Write_Emissivity = False
        End Try

    End Sub


#End Region
    Private Sub Write_tCL_Segment()


        ' The combo's selected index itself is the value written to the meter.
        stritem = cmb_tCL1.SelectedIndex

        ' The index is sent as hex, so index 3 is sent as "3" and index 12 as "C".
        Write_Segment_rev1(cmd_ReadSegment3 & "01", Hex(CDbl(stritem)), BaudRate, DeviceAdd, spMeter)

        If WriteSucessful = True Then
            tCL_Array(0) = stritem
        Else

        End If
        ' Blocks the calling thread for half a second before Flag_Read lets reading resume.
        Thread.Sleep(500)
        Flag_Read = True
        Flag_Write_tCL = False
    End Sub


    Private Sub Write_Unit_Segment()
        ' Index 0 maps to 0. Any other index, including -1 when nothing is selected, maps to 1.
        If (cmbUnit.SelectedIndex = 0) Then
            stritem = 0

        Else
            stritem = 1
        End If

        Write_Segment_rev1("020101", Hex(stritem), BaudRate, DeviceAdd, spMeter)
        If WriteSucessful Then
            Unit_Array(0) = cmbUnit.Text
            ' Only after a successful write is the range re-read and shown in the newly chosen
            ' unit.
            Call Unit_Conversion()
        Else

        End If

        Flag_Read = True
        Flag_Write_Unit = False
    End Sub

    ''' <summary>
    ''' Re-reads two values from the meter and shows them in txt_basicrange as "&lt;index
    ''' 1&gt;&lt;unit&gt;...&lt;index 0&gt;&lt;unit&gt;". It does nothing if the read sets
    ''' Flag_PortErr_PyrometerErrCode.
    ''' </summary>
    Private Sub Unit_Conversion()
        Read_Segment_rev1(cmd_ReadSegment1, "02", BaudRate, DeviceAdd, spMeter)
        If Flag_PortErr_PyrometerErrCode = False Then
            ' Subtracts 273 from both values, the Kelvin-to-Celsius offset. For example, readings
            ' of 1273 and 873 become 1000 and 600.
            Data_Array(0) = Convert.ToString(Data_Array(0) - 273)
            Data_Array(1) = Convert.ToString(Data_Array(1) - 273)

            If Unit_Array(0) = deg & Unit_F Then
                ' Celsius is converted with x * 1.8 + 32 and CInt, so 600 becomes 1112 and 1000
                ' becomes 1832.
                Data_Array(1) = CInt(Data_Array(1) * 1.8 + 32)
                Data_Array(0) = CInt(Data_Array(0) * 1.8 + 32)
                T_Min_MaxArray(0) = txt_basicrange
                T_Min_MaxArray(1) = Data_Array(1) & Unit_Array(0) & "..." & Data_Array(0) & Unit_Array(0)
                ' T_Min_MaxArray supplies the argument list, the control then the text.
                ' BeginInvoke queues the update on the UI thread without waiting for it.
                txt_basicrange.BeginInvoke(New SetControlTextInvoker(AddressOf SetControlText), T_Min_MaxArray)
            Else
                T_Min_MaxArray(0) = txt_basicrange
                T_Min_MaxArray(1) = Data_Array(1) & Unit_Array(0) & "..." & Data_Array(0) & Unit_Array(0)
                txt_basicrange.BeginInvoke(New SetControlTextInvoker(AddressOf SetControlText), T_Min_MaxArray)
            End If

        End If
    End Sub

#End Region
End Class
