' Talks to a meter over a serial port with framed ASCII commands: STX, two hex address digits, WD
' or RD, segment and item digits, ETX, a two-digit checksum and NUL. Write_Segment_rev1 and
' Read_Segment_rev1 leave their results in shared form fields (strRecdValue, PortExpCd,
' WriteSucessful, Data_Array, Flag_PortErr_PyrometerErrCode), and callers read those fields after
' each call. Main1 reads a series of segments and, after each successful read, posts values to
' controls through BeginInvoke and the Set helpers, which re-Invoke themselves on the control's
' thread. The port must first be opened by btnConnectNew_Click, whose NUL NewLine lets ReadLine
' return one whole reply. Control events send the write commands.
Option Explicit On
Imports System
Imports System.Threading
Imports System.IO.Ports

Partial Public Class frmCokeOven
    Inherits System.Windows.Forms.Form

''' <summary>
''' Builds and sends one write frame and reports the outcome through WriteSucessful and PortExpCd,
''' which callers such as Button7_Click_1 read after the call.
''' </summary>
Public Function Write_Segment_rev1(ByVal cmd As String, ByVal items As String, ByVal strBaud As Integer, ByVal strAdd As String, ByVal ComPort As System.IO.Ports.SerialPort) As Boolean
        Dim ckSum As Integer = 0
        Dim cAscii As Integer = 0
        WriteSucessful = False
        strRecdValue = ""
        PortExpCd = 0
        ' Left-pads the item field to four characters, so "5" becomes "0005"; longer values pass
        ' unchanged.
        If Len(items) = 1 Then items = "000" + items
        If Len(items) = 2 Then items = "00" + items
        If Len(items) = 3 Then items = "0" + items
        ' The address is sent as two uppercase hex digits: an address of 10 becomes "A", then
        ' "0A".
        Add = Hex(strAdd)
        If Len(Add) = 1 Then Add = "0" + Add
        strData = Add + "WD" + cmd + items
        Dim tmp As Char() = strData.ToCharArray()
        ' Sums the character codes of address, command and items; STX is not included in the sum.
        For charIndex As Int16 = 0 To strData.Length - 1
            cAscii = Convert.ToInt32(tmp(charIndex))
            ckSum += cAscii
        Next
        ' The ETX code 3 is added to the sum, and characters 2 and 3 of its hex form are kept: a
        ' sum of 500 gives 503, hex "1F7", checksum "F7".
        strchksum = Mid(Hex(ckSum + 3), 2, 2)
        strcmd = Chr(2) & strData & Chr(3) & strchksum & Chr(0)
        Try
            ' Stale input is dropped first, so ReadLine returns this command's reply and not an
            ' older one.
            ComPort.DiscardInBuffer()
            ComPort.Write(strcmd.ToCharArray, 0, strcmd.Length)
            ' The pause depends on the BaudRate field, not on the strBaud argument: 50 ms at
            ' 19200, 500 ms at 9600; at any other rate nothing is read, the reply stays empty and
            ' the write counts as failed.
            If BaudRate = 19200 Then
                Thread.Sleep(50)
                ' ReadLine returns the text up to the NUL set as NewLine in btnConnectNew_Click,
                ' and throws TimeoutException once ReadTimeout passes.
                strRecdValue = ComPort.ReadLine()
            ElseIf BaudRate = 9600 Then

                Thread.Sleep(500)
                strRecdValue = ComPort.ReadLine()
            End If

            If CheckAcknowledgement(strRecdValue) = True Then
                WriteSucessful = True

            Else
                WriteSucessful = False
                Try
                Catch ex1 As InvalidCastException
                Catch ex2 As ArgumentException
                End Try
            End If
            ' Both buffers are emptied after the exchange, so leftover bytes cannot reach the next
            ' command.
            ComPort.DiscardInBuffer()
            ComPort.DiscardOutBuffer()
        Catch ex As UnauthorizedAccessException
            ' A caught exception leaves WriteSucessful False, and PortExpCd tells which one: 1
            ' access denied, 2 port not open, 3 no complete reply in time; an IOException keeps 0.
            PortExpCd = 1
        Catch ex As InvalidOperationException
            PortExpCd = 2
        Catch ex1 As TimeoutException
            PortExpCd = 3
        Catch ex2 As System.IO.IOException
        End Try
    End Function
''' <summary>
''' Sends one read frame (STX, address, RD, segment and item, count, ETX, checksum, NUL) and fills
''' Data_Array with one value per item from the checked reply. On a timeout, a closed port, a bad
''' checksum or a refusal, Flag_PortErr_PyrometerErrCode is set and Data_Array stays empty.
''' </summary>
Public Function Read_Segment_rev1(ByVal cmd As String, ByVal items As String, ByVal strBaud As Integer, ByVal strAdd As String, ByVal ComPort As System.IO.Ports.SerialPort) As Boolean
        ' Data_Array is emptied and the flag starts True, and the flag is cleared only after every
        ' item is parsed, so an early return or a caught exception reports failure with no stale
        ' values.
        Data_Array.Clear()
        Flag_PortErr_PyrometerErrCode = True
        strRecdValue = ""
        PortExpCd = 0
        Add = Hex(strAdd)
        If Len(Add) = 1 Then Add = "0" + Add
        ' Unlike writes, items is sent as given, so callers pass it already as two hex digits such
        ' as "05".
        strData = Add + "RD" + cmd + items
        strcmd = Chr(2) & strData & Chr(3) & getChecksum(strData) & Chr(0)
        Try
            ComPort.DiscardInBuffer()
            ComPort.Write(strcmd)
            ' The wait is a fixed 50 ms here, whatever the baud rate.
            Thread.Sleep(50)
            strRecdValue = ComPort.ReadLine()
            ' Characters 4 and 5 follow STX and the two address digits and must echo RD, so a NAK
            ' or a reply to another command is rejected.
            If Not ReplyIsValid(strRecdValue) OrElse Mid(strRecdValue, 4, 2) <> "RD" Then Return False
            ' Values start at position start, INCRT hex digits each. The model name (segment 14)
            ' is text up to ETX, and the version (segment 19) stays as its digits.
            For i As Integer = 0 To CInt(ConvertHexadecimalToDecimal(items)) - 1
                ' For segment 0E the same text, from start up to ETX, is added once per item;
                ' Main1 reads it with one item.
                If Mid(cmd, 1, 2) = "0E" Then
                    Data_Array.Add(Mid(strRecdValue, start, InStr(strRecdValue, Chr(3)) - start))
                ElseIf Mid(cmd, 1, 2) = "13" Then
                    Data_Array.Add(Mid(strRecdValue, start + i * INCRT, INCRT))
                Else
                    ' Other segments are hex fields turned into decimal, so a field "03E8" becomes
                    ' 1000.
                    Data_Array.Add(ConvertHexadecimalToDecimal(Mid(strRecdValue, start + i * INCRT, INCRT)))
                End If
            Next
            Flag_PortErr_PyrometerErrCode = False
        Catch ex As UnauthorizedAccessException
            PortExpCd = 1
        Catch ex As InvalidOperationException
            PortExpCd = 2
        Catch ex1 As TimeoutException
            PortExpCd = 3
        Catch ex2 As System.IO.IOException
        End Try
        Return Not Flag_PortErr_PyrometerErrCode
    End Function
    ''' <summary>
    ''' Reads stored event n (day, month, year, hour, minute, temperature) and returns the raw
    ''' reply, or an empty string when the read failed.
    ''' </summary>
    Public Function Read_Segment_rev11(ByVal cmd As String, ByVal n As Integer, ByVal strBaud As Integer, ByVal strAdd As String, ByVal ComPort As System.IO.Ports.SerialPort) As String
        ' n is appended as two hex digits, so n = 10 adds "0A"; six items are requested, one per
        ' event field.
        Read_Segment_rev1(cmd & Hex(n).PadLeft(2, "0"c), "06", strBaud, strAdd, ComPort)
        ' The whole reply frame is returned, not Data_Array, so the caller can keep it and cut the
        ' fields itself.
        Return If(Flag_PortErr_PyrometerErrCode, "", strRecdValue)
    End Function
    ''' <summary>
    ''' Lists the stored events of list1 in ListView1 and keeps each as "S/No,Date,Time,Temperature"
    ''' in readTempArray, the lines the CVT tables read, and shows the list in its panel.
    ''' </summary>
    Private Sub readBlockWise()
        ListView1.Items.Clear()
        readTempArray.Clear()
        ' Each entry of list1 is cut with the same start and INCRT offsets that Read_Segment_rev1
        ' uses for a six-item reply.
        For n As Integer = 0 To list1.Count - 1
            Dim v(5) As String
            For i As Integer = 0 To 5
                v(i) = ConvertHexadecimalToDecimal(Mid(list1(n), start + i * INCRT, INCRT))
            Next
            Dim row As ListViewItem = ListView1.Items.Add(CStr(n + 1))
            ' Day, month, hour and minute are padded to two digits, so hour 9 and minute 7 show as
            ' "09:07"; the year is shown as converted.
            row.SubItems.Add(v(0).PadLeft(2, "0"c) & "/" & v(1).PadLeft(2, "0"c) & "/" & v(2))
            row.SubItems.Add(v(3).PadLeft(2, "0"c) & ":" & v(4).PadLeft(2, "0"c))
            row.SubItems.Add(v(5))
            ' The line reuses the padded date and time texts, so readTempArray matches what the
            ' list shows.
            readTempArray.Add(row.Text & "," & row.SubItems(1).Text & "," & row.SubItems(2).Text & "," & v(5))
        Next
        ListView1.Visible = True
        XpPanel2.Visible = True
    End Sub
    ''' <summary>
    ''' True for the meter's acknowledgement (ACK between address and ETX, with a good checksum);
    ''' False for its refusal (NAK) or for no reply.
    ''' </summary>
    Private Function CheckAcknowledgement(ByVal reply As String) As Boolean
        ' Position 4 follows STX and the two address digits, where the meter puts ACK (code 6) or
        ' NAK.
        Return ReplyIsValid(reply) AndAlso Mid(reply, 4, 1) = Chr(6)
    End Function
    ''' <summary>
    ''' A reply frame is STX, data, ETX and two checksum digits, the checksum formed over the data as
    ''' for the frames sent.
    ''' </summary>
    Private Function ReplyIsValid(ByVal reply As String) As Boolean
        Dim etx As Integer = InStr(reply, Chr(3))
        ' InStr gives 0 when there is no ETX, which fails the etx < 4 test, as does a reply too
        ' short to hold STX and two address digits; exactly two characters must follow ETX,
        ' because ReadLine has already taken off the NUL.
        If Mid(reply, 1, 1) <> Chr(2) OrElse etx < 4 OrElse Len(reply) <> etx + 2 Then Return False
        ' The received digits and the ones recomputed from the data between STX and ETX both pass
        ' through CheckSum, so they are compared in the same form.
        Return CheckSum(Mid(reply, etx + 1, 2)) = CheckSum(getChecksum(Mid(reply, 2, etx - 2)))
    End Function
    ''' <summary>
    ''' Asks the meter to erase its stored events by writing 0 to their count (segment 30, item 0).
    ''' </summary>
    Private Sub Write_Segment_ForClearMem()
        ' Write_Segment_rev1 pads the item "0" to "0000" and leaves the outcome in WriteSucessful
        ' for Button7_Click_1.
        Write_Segment_rev1(cmd_ReadSegment30 & "01", "0", BaudRate, DeviceAdd, spMeter)
    End Sub
    Private Sub cmbUnit_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbUnit.SelectionChangeCommitted
        ' The flags are set before the call, so they are already in place while Write_Unit_Segment
        ' runs.
        Flag_Read = False
        Flag_Write_Unit = True
        Write_Unit_Segment()
    End Sub
    Private Sub cmb_tCL1_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_tCL1.SelectionChangeCommitted
        Write_tCL_Segment()
    End Sub
    Private Sub txt_emiss_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_emiss.LostFocus
        ' LostFocus and Click do the same work, so each of them resets the colour and sends the
        ' emissivity again.
        txt_emiss.BackColor = System.Drawing.Color.FromArgb(color4(0), color4(1), color4(2))
        Flag_Read = False
        Flag_Write_Emissivity = True
        Write_Emissivity_Segment()
    End Sub
    Private Sub txt_emiss_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_emiss.Click
        txt_emiss.BackColor = System.Drawing.Color.FromArgb(color4(0), color4(1), color4(2))
        Flag_Read = False
        Flag_Write_Emissivity = True
        Write_Emissivity_Segment()
    End Sub
    ''' <summary>
    ''' Reads the settings one segment at a time; each block runs only when its own read succeeded,
    ''' so a failed read skips its controls while later reads still run. Any exception ends the
    ''' whole sequence with one message.
    ''' </summary>
    Private Sub Main1()

        Try


            Read_Segment_rev1(cmd_Segment19, "02", BaudRate, DeviceAdd, spMeter)

            If Flag_PortErr_PyrometerErrCode = False Then
                SWVer_Array.Add(Data_Array(0))
                SWVerArray(0) = txt_SWVer
                ' The first four version digits are shown with a dot after the second, so "0105"
                ' shows as "01.05".
                SWVerArray(1) = Mid(Data_Array(0), 1, 2) + "." + Mid(Data_Array(0), 3, 2)
                txt_SWVer.Text = SWVerArray(1)
                Thread.Sleep(10)
            End If
            Read_Segment_rev1(cmd_ReadSegment2, "05", BaudRate, DeviceAdd, spMeter)
            If Flag_PortErr_PyrometerErrCode = False Then
                UnitArray(0) = cmbUnit
                ' Item 1 of segment 2 is the unit code: 0 means Celsius, any other value
                ' Fahrenheit.
                If Data_Array(1) = 0 Then
                    UnitArray(1) = deg + Unit_C
                    Unit_Array.Add(deg + Unit_C)
                Else
                    UnitArray(1) = deg + Unit_F
                    Unit_Array.Add(deg + Unit_F)
                End If
                cmbUnit.BeginInvoke(New SetControlTextInvoker(AddressOf SetComboBoxControlText), UnitArray)
                Thread.Sleep(10)

            End If

            Read_Segment_rev1(cmd_ReadSegment0, "08", BaudRate, DeviceAdd, spMeter)
            If Flag_PortErr_PyrometerErrCode = False Then

                ' The test uses the first entry of Unit_Array, filled by the unit read above; an
                ' internal temperature of 25 shows as 77 in Fahrenheit.
                If Unit_Array(0) = deg + Unit_F Then
                    Data_Array(6) = CInt(Data_Array(6) * 1.8 + 32)
                    IntTempArray(0) = txt_inttemp
                    IntTempArray(1) = Data_Array(6) & Unit_Array(0)
                    txt_inttemp.BeginInvoke(New SetControlTextInvoker(AddressOf SetControlText), IntTempArray)
                Else
                    IntTempArray(0) = txt_inttemp
                    IntTempArray(1) = Data_Array(6) & Unit_Array(0)
                    txt_inttemp.BeginInvoke(New SetControlTextInvoker(AddressOf SetControlText), IntTempArray)

                End If

            End If
            Read_Segment_rev1(cmd_ReadSegment1, "08", BaudRate, DeviceAdd, spMeter)
            If Flag_PortErr_PyrometerErrCode = False Then

                ' 273 is taken from items 0 to 4, so 1273 becomes 1000; item 7 is held in tenths,
                ' so 55 becomes 5.5.
                Data_Array(0) = Convert.ToString(Data_Array(0) - 273)
                Data_Array(1) = Convert.ToString(Data_Array(1) - 273)
                Data_Array(2) = Convert.ToString(Data_Array(2) - 273)
                Data_Array(3) = Convert.ToString(Data_Array(3) - 273)
                Data_Array(4) = Convert.ToString(Data_Array(4) - 273)
                Data_Array(7) = Convert.ToString(Data_Array(7) / 10)


                ' The lists keep the Celsius values; only the range shown below is converted.
                T_Max_Array.Add(Data_Array(0))
                T_Min_Array.Add(Data_Array(1))
                TA_Max_Array.Add(Data_Array(2))
                TA_Min_Array.Add(Data_Array(3))
                TBr_Min_Array.Add(Data_Array(4))
                Tau_Array.Add(Data_Array(5))
                AllowedDiff_Array.Add(Data_Array(7))

                If Unit_Array(0) = deg + Unit_F Then
                    ' Both ends are converted as C × 1.8 + 32 and rounded by CInt, so 1000 becomes
                    ' 1832.
                    Data_Array(1) = CInt(Data_Array(1) * 1.8 + 32)
                    Data_Array(0) = CInt(Data_Array(0) * 1.8 + 32)
                    T_Min_MaxArray(0) = txt_basicrange
                    T_Min_MaxArray(1) = Data_Array(1) & Unit_Array(0) & "..." & Data_Array(0) & Unit_Array(0)
                    txt_basicrange.BeginInvoke(New SetControlTextInvoker(AddressOf SetControlText), T_Min_MaxArray)
                Else
                    T_Min_MaxArray(0) = txt_basicrange
                    T_Min_MaxArray(1) = Data_Array(1) & Unit_Array(0) & "..." & Data_Array(0) & Unit_Array(0)
                    txt_basicrange.BeginInvoke(New SetControlTextInvoker(AddressOf SetControlText), T_Min_MaxArray)
                End If
            End If
            Read_Segment_rev1(cmd_Segment4, "02", BaudRate, DeviceAdd, spMeter)
            If Flag_PortErr_PyrometerErrCode = False Then
                ' Emissivity and slope arrive in thousandths, so 950 becomes 0.95.
                Emiss_Array.Add(Convert.ToString(Data_Array(0) / 1000))
                EmissSlope_Array.Add(Convert.ToString(Data_Array(1) / 1000))
                Objectarrays(0) = txt_emiss
                Objectarrays(1) = ""
                ' BeginInvoke calls run in the order posted, so the 0.1 to 1.9 limits are set
                ' before Value, which NumericUpDown rejects outside Minimum and Maximum.
                txt_emiss.BeginInvoke(New SetControlTextInvoker(AddressOf SetControlLimitSingleClr), Objectarrays)
                EmissArray(0) = txt_emiss
                EmissArray(1) = Convert.ToDouble(Emiss_Array(0))
                txt_emiss.BeginInvoke(New SetControlNumericTextInvoker(AddressOf SetNumericControlText), EmissArray)
            End If

            Read_Segment_rev1(cmd_Segment14, "01", BaudRate, DeviceAdd, spMeter)
            If Flag_PortErr_PyrometerErrCode = False Then

                ' A name that does not start with "AST" is shown with CompID in front of it.
                If Mid(RemoveNull(Data_Array(0)), 1, 3) <> "AST" Then

                    str = CompID + " " + RemoveNull(Data_Array(0))
                Else
                    str = RemoveNull(Data_Array(0))


                End If

                ' Model_Array keeps the name without the CompID prefix.
                Model_Array.Add(RemoveNull(Data_Array(0)))
                ModelArray(0) = txt_modelno
                ModelArray(1) = str
                txt_modelno.BeginInvoke(New SetControlTextInvoker(AddressOf SetControlText), ModelArray)

            End If

            Read_Segment_rev1(cmd_ReadSegment3, "01", BaudRate, DeviceAdd, spMeter)
            If Flag_PortErr_PyrometerErrCode = False Then
                tCL_Array.Add(Data_Array(0))
                tCLArray2(0) = cmb_tCL1
                ' The combo box is bound to Pyrometer_TCL first, then its text is set to the label
                ' for the code, so code 5 shows "100 mSec".
                cmb_tCL1.BeginInvoke(New SetControlTextInvoker(AddressOf AddItemInComboboxControl), tCLArray2)
                Thread.Sleep(10)
                tCLArray2(1) = Get_tCl_Value(Data_Array(0), 1)
                cmb_tCL1.BeginInvoke(New SetControlTextInvoker(AddressOf SetComboBoxControlText), tCLArray2)

            End If

        Catch ex As Exception
            ' Any exception from the reads or the control updates ends up here.
            MsgBox("Connect Pyrometer and Try Again")

        End Try
    End Sub
    Private Sub Fill_TCL()
        ' The labels are added in code order, so each one's position in Pyrometer_TCL equals the
        ' meter's code from 0 to 12, as in Get_tCl_Value.
        With Pyrometer_TCL
            .Add("Off")
            .Add("Auto")
            .Add("10 mSec")
            .Add("20 mSec")
            .Add("60 mSec")
            .Add("100 mSec")
            .Add("200 mSec")
            .Add("600 mSec")
            .Add("1 Sec.")
            .Add("2 Sec.")
            .Add("6 Sec.")
            .Add("10 Sec.")
            .Add("25 Sec.")
        End With

    End Sub

    Private Sub AddItemInComboboxControl(ByRef ctl As ComboBox, ByVal text As String)

        ' Invoke sends the same call back onto the control's thread, where the Else branch runs.
        If ctl.InvokeRequired Then
            ctl.Invoke(New SetControlTextInvoker(AddressOf AddItemInComboboxControl), New Object() {ctl, text})
        Else

            If ctl.Name = "cmb_tCL1" Then
                ctl.Enabled = True
                ' Binding to Pyrometer_TCL fills the list with all thirteen labels.
                ctl.DataSource = Pyrometer_TCL

            End If
        End If

    End Sub
    ''' <summary>
    ''' Codes 0 to 12 map to the labels of Fill_TCL; any other code gives an empty string.
    ''' </summary>
    Private Function Get_tCl_Value(ByVal strval As Long, ByVal ptype As Integer) As String
        Dim strResult As String = ""
        If strval = 0 Then
            strResult = "Off"
        ElseIf strval = 1 Then
            strResult = "Auto"
        ElseIf strval = 2 Then
            strResult = "10 mSec"
        ElseIf strval = 3 Then
            strResult = "20 mSec"
        ElseIf strval = 4 Then
            strResult = "60 mSec"
        ElseIf strval = 5 Then
            strResult = "100 mSec"
        ElseIf strval = 6 Then
            strResult = "200 mSec"
        ElseIf strval = 7 Then
            strResult = "600 mSec"
        ElseIf strval = 8 Then
            strResult = "1 Sec."
        ElseIf strval = 9 Then
            strResult = "2 Sec."
        ElseIf strval = 10 Then
            strResult = "6 Sec."
        ElseIf strval = 11 Then
            strResult = "10 Sec."
        ElseIf strval = 12 Then
            strResult = "25 Sec."
        End If

        Return strResult

    End Function
    Private Function RemoveNull(ByVal strInput As String) As String
        Dim strOutput As String = ""
        For i As Integer = 1 To Len(strInput)
            ' Copying stops at the first Chr(20), which is left out: "AB" & Chr(20) & "C" gives
            ' "AB".
            If Mid(strInput, i, 1) = Chr(20) Then Exit For
            strOutput = strOutput + Mid(strInput, i, 1)
        Next

        RemoveNull = strOutput

    End Function
    Private Sub SetNumericControlText(ByRef ctl As NumericUpDown, ByVal text As Double)

        ' Off the control's thread, the call is repeated through Invoke with the same arguments.
        If ctl.InvokeRequired Then
            ctl.Invoke(New SetControlNumericTextInvoker(AddressOf SetNumericControlText), New Object() {ctl, text})
        Else


            If ctl.Name = "txt_SwitchOffLevel" Then
                ctl.Enabled = True

                ctl.Value = text.ToString
            ElseIf ctl.Name = "txt_emiss" Then
                ctl.Value = text.ToString
            End If

            ' Value is set for every control, the two named ones included, with the double passed
            ' through its text.
            ctl.Value = text.ToString
        End If

    End Sub
    Private Sub SetControlLimitSingleClr(ByRef ctl As NumericUpDown, ByVal text As String)


        If ctl.InvokeRequired Then
            ctl.Invoke(New SetControlTextInvoker(AddressOf SetControlLimitSingleClr), New Object() {ctl, text})
        Else
            ' Two decimals with a 0.01 step let emissivity go from 0.10 to 1.90.
            ctl.DecimalPlaces = 2
            ctl.Minimum = New Decimal(0.1)
            ctl.Maximum = New Decimal(1.9)
            ctl.Increment = New Decimal(0.01)
        End If


    End Sub
    Private Sub SetComboBoxControlText(ByRef ctl As ComboBox, ByVal text As String)
        If ctl.InvokeRequired Then
            ctl.Invoke(New SetControlTextInvoker(AddressOf SetComboBoxControlText), New Object() {ctl, text})
        Else
            ' Every branch sets Text, so any combo box gets the text.
            If ctl.Name = "cmbUnit" Then
                ctl.Text = text
            ElseIf ctl.Name = "cmbSensorType" Then
                ctl.Text = text
            ElseIf ctl.Name = "cmb_ResponseTime" Then
                ctl.Text = text
            ElseIf ctl.Name = "cmb_tCL1" Then
                ctl.Text = text
            ElseIf ctl.Name = "cmb_analog" Then
                ctl.Text = text
            ElseIf ctl.Name = "cmb_comm_mode" Then
                ctl.Text = text
            Else
                ctl.Text = text
            End If
        End If


    End Sub

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The lists are cleared and the message shown only when the meter acknowledged the write.
        Write_Segment_ForClearMem()
        ' WriteSucessful is also False when the port threw an exception, not only after a NAK.
        If WriteSucessful Then
            ListView1.Items.Clear()
            ListView2.Items.Clear()
            ListView3.Items.Clear()
            ListView4.Items.Clear()
            ListView5.Items.Clear()
            MsgBox("Pyrometer Memory Cleared")
        Else
            MsgBox("Pyrometer Memory Not Cleared")
        End If
    End Sub

    Private Sub btnConnectNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnectNew.Click

        Try

            ' An open port is closed first, since its name and baud rate are set below.
            If spMeter.IsOpen = True Then

                spMeter.Close()
            End If
            With spMeter
                ' With no port selected, SelectedItem is Nothing and the NullReferenceException
                ' reaches the last Catch.
                .PortName = cmbPortNames.SelectedItem.ToString

                Debug.Print(spMeter.PortName)
                .BaudRate = BaudRate
                .Parity = System.IO.Ports.Parity.None
                .DataBits = 8
                .StopBits = System.IO.Ports.StopBits.One
                ' Replies end in NUL, so ReadLine returns one frame without its terminator, as
                ' ReplyIsValid expects.
                .NewLine = Chr(0)
                ' A reply not finished within 200 ms raises TimeoutException, which the read and
                ' write routines record as PortExpCd 3.
                .ReadTimeout = 200
                .ReadBufferSize = 1024
                .DtrEnable = True
                .RtsEnable = True
            End With

            spMeter.Open()
            If spMeter.IsOpen = True Then
                MsgBox("Device Connected Successfully")

            End If

        Catch ex As TimeoutException
            MsgBox(ex.Message)
        Catch ex As InvalidOperationException
            MsgBox(ex.Message)
        Catch ex As System.IO.IOException
            MsgBox(ex.Message)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The panels switch only once the port is open, so a failed connect can be tried again.
        If spMeter.IsOpen Then
            Panel7.Visible = False
            TableLayoutPanel13.Visible = True
        End If
    End Sub

    Private Sub TableLayoutPanel13_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel13.Paint

    End Sub
End Class
