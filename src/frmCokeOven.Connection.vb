' Handles the form's connection to a meter over a serial port and reads the meter's stored events.
' On load the form fills the address list and the sorted port list. OpenComPort probes candidate
' ports by asking for the event count. Readdata then fetches each event by index into list1 before
' handing off to readBlockWise. The port spMeter and the arrays Data_Array and NoOfEvents_Array
' are shared by these routines, so the port must be open before Readdata is called.
Imports System.IO.Ports
Imports System.Threading
Partial Public Class frmCokeOven
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The flag is cleared on both FormClosing and FormClosed, so whichever event is raised,
    ''' getContData ends up False.
    ''' </summary>
    Private Sub frmCokeOven_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        getContData = False
    End Sub

    Private Sub frmCokeOven_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        getContData = False
    End Sub

    Private Sub FormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The address and port lists are rebuilt and the first tab is selected each time the form
        ' loads.
        list.Clear()
        ListView1.RightToLeftLayout = False
        ListView1.RightToLeft = Windows.Forms.RightToLeft.No
        ListView1.View = View.Details

        getAdd()
        Get_ComPorts()
        Fill_TCL()
        TabControl1.SelectedIndex = 0

    End Sub

    Private Sub BW1_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles bw1.Disposed
        BW1_start = False
        ' The short pause comes after BW1_start is cleared and before the port is closed and
        ' disposed.
        Thread.Sleep(200)
        Close_Comport()
    End Sub

    Private Sub getAdd()
        cmbAdd1.Items.Clear()
        ' Addresses run from 1 to 255, so SelectedIndex 0 selects address 1.
        For i As Integer = 1 To 255
            cmbAdd1.Items.Add(i)
        Next
        cmbAdd1.SelectedIndex = 0
    End Sub

    Private Sub Get_ComPorts()
        ComNameArray = SerialPort.GetPortNames()
        ' The names are sorted so the lowest port comes first. With no ports present the array is
        ' empty and nothing is selected.
        Array.Sort(ComNameArray)
        cmbPortNames.DataSource = ComNameArray
        cmbPortNames.DropDownStyle = ComboBoxStyle.DropDownList
        If ComNameArray.Length > 0 Then
            cmbPortNames.SelectedIndex = 0
        End If
        cmbPortNames.Focus()
    End Sub
    Private Sub Close_Comport()

        spMeter.Close()
        Thread.Sleep(50)
        spMeter.Dispose()
        Thread.Sleep(50)
    End Sub
    ''' <summary>
    ''' Each port is tried in turn, and the method returns with the first accepted port left open.
    ''' Any IO, timeout or access exception is swallowed and the loop moves on to the next port.
    ''' </summary>
    Private Sub OpenComPort(ByVal ports As String())
        Dim connected As Boolean = False
        For Each port As String In ports
            If spMeter.IsOpen Then
                Close_Comport()
            End If
            With spMeter
                .PortName = port
                .BaudRate = BaudRate
                .Parity = Parity.None
                .DataBits = 8
                .StopBits = StopBits.One
                .ReadBufferSize = 700
                .WriteBufferSize = 500
                ' NUL is used as the line terminator for the port's ReadLine and WriteLine calls.
                .NewLine = vbNullChar
                ' Probing uses a 4000 ms read timeout, while Connect_MeterDevice uses 2000 ms.
                .ReadTimeout = 4000
                .WriteTimeout = 1000
            End With

            Try
                spMeter.Open()
                connected = False
                If spMeter.IsOpen Then


                    ' The port is accepted only when the value this port returns for the event count
                    ' is numeric. Any other port is closed on the next pass.
                    Read_Segment_rev1(cmd_ReadSegment30, "01", BaudRate, DeviceAdd, spMeter) 'for reading data from meter first read no. of events
                    If Data_Array.Count > 0 Then
                        NoOfEvents_Array.Clear()
                        NoOfEvents_Array.Add(Data_Array(0))
                        Thread.Sleep(10)
                        If IsNumeric(NoOfEvents_Array(0)) Then
                            Return
                        End If
                    End If
                End If

            Catch ex As System.IO.IOException
            Catch exTimeout As TimeoutException
            Catch exAccess As UnauthorizedAccessException
            End Try

        Next
    End Sub
    ''' <summary>
    ''' The port is reopened with whatever PortName spMeter already holds, typically the one
    ''' OpenComPort left set. DTR is raised after opening, and the listed exceptions are swallowed
    ''' silently.
    ''' </summary>
    Private Sub Connect_MeterDevice()

        If spMeter.IsOpen Then
            spMeter.Close()
            Thread.Sleep(100)
            spMeter.Dispose()
        End If
        Try
            With spMeter
                .BaudRate = BaudRate
                .Parity = Parity.None
                .DataBits = 8
                .StopBits = StopBits.One
                .ReadBufferSize = 700
                .WriteBufferSize = 500
                .NewLine = vbNullChar
                .ReadTimeout = 2000
                .WriteTimeout = 2000
            End With
            spMeter.Open()
            spMeter.DtrEnable = True

            If spMeter.IsOpen Then
                Exit Sub
            End If


        Catch ex As UnauthorizedAccessException
        Catch ex2 As InvalidOperationException
        Catch exTimeout As TimeoutException
        End Try

    End Sub
    ''' <summary>
    ''' Computes the sample standard deviation as sqrt((n·Σx² − (Σx)²) / (n·(n−1))). For 2 and 4:
    ''' o=6, p=20, NOM=2·20−36=4, divided by 2·1 gives 2, so the result is √2 ≈ 1.414. With a single
    ''' value both parts are 0, so the result is NaN.
    ''' </summary>
    Function GetStandardDeviation(num As ArrayList) As Double
        Dim o As Double
        Dim p As Double
        For i As Integer = 0 To num.Count - 1
            o += num.Item(i)
            p += CDbl(num.Item(i)) ^ 2
        Next
        Dim NOM As Double = num.Count * p - o ^ 2
        Dim denom As Double = num.Count
        Return Math.Sqrt(NOM / (denom * (denom - 1)))
    End Function
    ''' <summary>
    ''' Sums the character codes of msg, adds 3, and returns the last two uppercase hex digits. For
    ''' "AB": 65+66+3=134, which is hex 86, so the result is "86".
    ''' </summary>
    Function getChecksum(msg As String) As String
        Dim sum As Integer
        Dim sChar As String
        Dim aChar As Integer
        For Each sChar In msg
            aChar = Asc(sChar)
            sum = sum + aChar
        Next
        sum = sum + 3
        Dim chk As String

        chk = Convert.ToString(sum, 16).ToUpper
        chk = chk.Substring(chk.Length - 2)
        Return chk
    End Function

    Private Sub Readdata()
        Dim I As Integer
        Dim mCncnt As Integer
        Dim listx As ArrayList
        Dim listx2 As ArrayList
        If spMeter.IsOpen Then

            Read_Segment_rev1(cmd_ReadSegment30, "01", BaudRate, DeviceAdd, spMeter) ''new code AS PER MT500 MANUAL
            If Data_Array.Count > 0 Then
                NoOfEvents_Array.Clear()
                NoOfEvents_Array.Add(Data_Array(0))
                Thread.Sleep(10)
                mCncnt = NoOfEvents_Array(0)
                Control.CheckForIllegalCrossThreadCalls = False
                ProgressBar1.Minimum = 0
                ProgressBar1.Maximum = NoOfEvents_Array(0)
                ProgressBar1.ForeColor = Color.Crimson
                ' Step is 0, so PerformStep leaves the value unchanged and only the assignment
                ' below advances the bar.
                ProgressBar1.Step = 0
                Dim strArr As String
                listx = New ArrayList
                listx2 = New ArrayList
                ' Each stored event is fetched by its index, from 0 up to the event count reported
                ' by the read above.
                For cnt As Integer = 0 To CInt(NoOfEvents_Array(0)) - 1

                    strArr = Read_Segment_rev11(cmd_ReadSegment31, cnt, BaudRate, DeviceAdd, spMeter)


                    ProgressBar1.PerformStep()
                    ' The percentage is drawn before the value is advanced. With Maximum 20 on
                    ' pass cnt=4, the value is still 4 and the bar shows 20%, then the value
                    ' becomes 5.
                    Dim per As Integer = Math.Truncate(ProgressBar1.Value / ProgressBar1.Maximum * 100)
                    Using gr As Graphics = ProgressBar1.CreateGraphics, font As New Font("Arial", CSng(8.25), FontStyle.Regular)
                        gr.DrawString(CStr(per.ToString & "%"), font, Brushes.Black,
                                      New PointF(CSng(ProgressBar1.Width / 2 - 10), CSng(ProgressBar1.Height / 2 - 7)))
                    End Using
                    ProgressBar1.Value = cnt + 1


                    list1.Add(strArr)

                Next

                If list1.Count > 1 Then
                    ' Mid is 1-based, so this reads characters 26 to 29 of the last stored record
                    ' as a 4-digit hex number.
                    If ConvertHexadecimalToDecimal(Mid(list1(list1.Count - 1), 26, 4)) > 0 Then
                        I = ConvertHexadecimalToDecimal(Mid(list1(list1.Count - 1), 26, 4))
                    End If
                Else
                    ToolStripStatusLabel1.Text = " This Seems there is No Data InSide Memory"

                End If


                ' readBlockWise runs after every event has been appended to list1, even when the
                ' memory looked empty.
                readBlockWise()

            Else
                ToolStripStatusLabel1.Text = " Device is Off"
            End If

        End If

    End Sub

End Class
