' Reads stored temperature readings from a serial meter into a list view and plots chosen rows
' with ZedGraph. Load fills placeholder rows, sets up the graph, probes the serial ports with a
' COUNT request to find the meter and starts bw1, whose loop asks for the count and fetches each
' new reading with a MEM request, adding rows from the replies. The loop and the form share
' ListView1, list and the flags BW1_start and getContData. Closing clears getContData, and
' disposing bw1 stops the loop and closes the port. Button1 reads a sequence file, copies the rows
' its fields mark into machine, coke and ramp lists, shows their max, min and average and draws
' one curve per list.
Imports ZedGraph
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.IO.Ports
Imports System.Threading
Imports System.Collections
Imports System.Timers
Imports System.Math

Public Class Form2

    ''' <summary>
    ''' The name and 9600 baud given here are replaced by OpenComPort, which sets each port name and
    ''' 19200 baud before opening.
    ''' </summary>
    Private WithEvents spMeter As New SerialPort("Com1", 9600, Parity.None, 8, StopBits.One)
    ''' <summary>
    ''' Raw MEM replies in the order they were fetched, one per request. Its Count is compared with
    ''' ListView1's row count to tell the meter's rows from Load's placeholders.
    ''' </summary>
    Dim list As New List(Of String)
    ''' <summary>
    ''' Set from the meter's reply to COUNT by OpenComPort and getCount. A reply that does not
    ''' convert leaves the old value.
    ''' </summary>
    Private count As Integer
    Dim Unit As String
    Dim Zg1_GraphYTile_C As String = "Temperature/°C"
    Dim Offline_GraphYTile_C As String = "Temperature/°C"
    Dim Zg1_GraphYTile_F As String = "Temperature/°F"
    Dim Offline_GraphYTile_F As String = "Temperature/°F"

    Dim myPane As GraphPane
    Dim OfflinePane As GraphPane
    'Colors 
    Dim color1() As Integer = {212, 231, 237}
    Dim color2() As Integer = {68, 114, 148}
    Dim color3() As Integer = {143, 188, 219}
    ''' <summary>
    ''' Each array is an R, G, B triple for Color.FromArgb. color4 fills both the pane and the chart
    ''' area.
    ''' </summary>
    Dim color4() As Integer = {212, 231, 237}
    ''' <summary>
    ''' Loop condition of bw1_DoWork. Load sets it before starting the worker, and BW1_Disposed
    ''' clears it.
    ''' </summary>
    Dim BW1_start As Boolean
    ''' <summary>
    ''' Gates each polling pass. The loop keeps running while this is False but does no serial work.
    ''' </summary>
    Dim getContData As Boolean
    Dim Flag_Change_Unit As Boolean
    Dim Flag_Change_LogOn As Boolean
    Dim Flag_Change_Logoff As Boolean
    Dim Flag_Change_Resolution As Boolean
    Dim Flag_Clear_Mem As Boolean

    ''' <summary>
    ''' Filled by Button1 in matching pairs: the Temp text and the Time text of each row whose Temp
    ''' is numeric, so index i of a Temp array and of its Time array belong to one point.
    ''' </summary>
    Dim CokeSide_Temp_Array As New ArrayList
    Dim CokeSide_Time_Array As New ArrayList
    Dim McSide_Temp_Array As New ArrayList
    Dim McSide_Time_Array As New ArrayList
    Dim RampSide_Time_Array As New ArrayList
    Dim RampSide_Temp_Array As New ArrayList
    Dim ComNameArray() As String
    Dim chSel = "" 'To Check the time format to be calculated and shown
    Dim dt As New DataTable
    ''' <summary>
    ''' Time of the point being added for the machine curve. The two fields below do the same for
    ''' the coke and ramp curves.
    ''' </summary>
    Dim currdatetime As Date
    Dim currdatetime_dev2 As Date
    Dim currdatetime_dev3 As Date

    Private Sub Form2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' FormClosing has already cleared this. It is set again here so that no new pass starts
        ' while bw1 is disposed.
        getContData = False
        ' Disposing bw1 ends its loop and closes the port (BW1_Disposed).
        bw1.Dispose()
    End Sub

    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        getContData = False
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the width is widened: a height of 700 cut off the sequence panel with its Ok button.
        Me.Width = 2400
        ' The form is also placed at the screen's top-left corner.
        Me.Location = New Point(0, 0)
        list.Clear()
        dt.Columns.Add("Sr.No.", System.Type.GetType("System.String"))
        dt.Columns.Add("Channel", System.Type.GetType("System.String"))
        dt.Columns.Add("Temperature", System.Type.GetType("System.String"))
        dt.Columns.Add("Date", System.Type.GetType("System.String"))
        dt.Columns.Add("Time", System.Type.GetType("System.String"))
        ListView1.RightToLeftLayout = False
        ListView1.RightToLeft = Windows.Forms.RightToLeft.No
        ListView1.View = View.Details
        ' Set before bw1 starts, so the worker's first pass already polls.
        getContData = True
        ' Fills 61 rows, 0 to 60, before any polling. Polling replaces them with the meter's
        ' readings once it reports any. Button1 picks rows by their position in this list.
        For i = 0 To 60
            ' The row text is i, and subitem 1 is i+1. Button1 reads subitem 1 as a temperature
            ' and subitem 3 as a time, so row 4 would plot as 5 at its load time.
            ListView1.Items.Add(i)
            Debug.Print(i)
            ' The 10 ms pause makes each placeholder's TimeOfDay text differ from the one before.
            ' It blocks the form's thread for about 0.6 s in all.
            Thread.Sleep(10)
            ListView1.Items(i).SubItems.Add(i + 1)
            ListView1.Items(i).SubItems.Add(Now.Date)
            ListView1.Items(i).SubItems.Add(Now.TimeOfDay.ToString)
        Next
        Graph_BasicSettingsNew()
        ' Polls the meter found by OpenComPort's COUNT probe in bw1 until the form closes.
        Get_ComPorts()
        ' The port list must be filled first. The meter is the first port, in sorted order, whose
        ' COUNT reply converts to a number.
        OpenComPort(ComNameArray)
        BW1_start = True
        ' Starts bw1_DoWork on a worker thread. The port must already be open, or each pass fails
        ' on its first write.
        bw1.RunWorkerAsync()
    End Sub

    Private Sub Graph_BasicSettingsNew()
        'Graph basic Settings
        zg1.GraphPane.Fill.Color = Color.FromArgb(color4(0), color4(1), color4(2))
        ' Later code, including Button1's curve calls, works on this pane.
        myPane = zg1.GraphPane
        myPane.Border.IsVisible = False
        myPane.Chart.Fill = New Fill(Color.FromArgb(color4(0), color4(1), color4(2)))
        ' Disable the title 
        myPane.Title.Text = ""
        ' Disable the X axis title

        myPane.XAxis.Title.Text = ""
        ' Customize the Y axis title settings
        myPane.YAxis.Title.Text = "Temperature/°C"
        myPane.YAxis.Title.FontSpec.Angle = 180
        myPane.YAxis.Title.FontSpec.Family = "Microsoft Sans Serif"
        myPane.YAxis.Title.FontSpec.IsBold = False
        myPane.YAxis.Title.FontSpec.Size = 11

        myPane.XAxis.Title.Text = "Time"
        myPane.XAxis.Title.FontSpec.Angle = 0
        myPane.XAxis.Title.FontSpec.Family = "Microsoft Sans Serif"
        myPane.XAxis.Title.FontSpec.IsBold = False
        myPane.XAxis.Title.FontSpec.Size = 11

        myPane.YAxis.MinorGrid.IsVisible = True
        myPane.XAxis.MinorGrid.IsVisible = True

        myPane.XAxis.MajorGrid.IsVisible = True
        myPane.XAxis.MajorGrid.Color = Color.DarkGreen
        myPane.XAxis.MajorGrid.DashOff = 2
        myPane.XAxis.MajorGrid.DashOn = 2
        myPane.X2Axis.MajorTic.Size = 5

        myPane.YAxis.MajorGrid.IsVisible = True
        myPane.YAxis.MajorGrid.Color = Color.DarkGreen
        myPane.YAxis.MajorGrid.DashOff = 2
        myPane.YAxis.MajorGrid.DashOn = 2
        myPane.YAxis.MajorTic.Size = 5

        ' A Date axis takes X values as OLE Automation dates, which is why Button1 plots each time
        ' with ToOADate.
        myPane.XAxis.Type = AxisType.Date
        myPane.XAxis.Scale.MinorUnit = DateUnit.Hour
        myPane.XAxis.Scale.MajorUnit = DateUnit.Hour

        myPane.XAxis.Scale.MinAuto = True
        myPane.XAxis.Scale.MaxAuto = True
        myPane.XAxis.Scale.LabelGap = 0.2
        myPane.XAxis.Scale.MinGrace = 0
        myPane.XAxis.Scale.MaxGrace = 0
        ' The steps are counted in the Hour unit set above, so 24 is one day and 4 is four hours.
        myPane.XAxis.Scale.MajorStep = 24
        myPane.XAxis.Scale.MinorStep = 4
        ' "HH" is the 24-hour clock, so 01:00 and 13:00 get different labels.
        myPane.XAxis.Scale.Format = "HH:mm:ss"
        myPane.XAxis.Scale.FontSpec.Size = 7.5
        myPane.YAxis.Scale.FontSpec.Size = 8
        myPane.LineType = LineType.Normal
        ' The first view spans the minute after the form loads. Button1 restores the automatic
        ' range once it has points.
        myPane.XAxis.Scale.Min = New XDate(DateTime.Now)
        myPane.XAxis.Scale.Max = New XDate(DateTime.Now.AddMinutes(1))
        ' AxisChange recomputes the scales from the settings above, and Invalidate repaints the
        ' control.
        zg1.AxisChange()
        zg1.Invalidate()

    End Sub

    Private Sub BW1_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles bw1.Disposed
        ' The loop ends after its current pass. The 200 ms pause gives that pass time before the
        ' port is closed under it.
        BW1_start = False
        Thread.Sleep(200)
        Call Close_Comport()
    End Sub

    Private Sub Get_ComPorts()
        ComNameArray = SerialPort.GetPortNames()
        ' The default string order is not numeric, so "COM10" is tried before "COM2".
        Array.Sort(Of String)(ComNameArray)
    End Sub

    Private Sub Close_Comport()
        ' The pauses after Close and Dispose give the driver time before the same port object is
        ' configured again.
        spMeter.Close()
        Thread.Sleep(50)
        spMeter.Dispose()
        Thread.Sleep(50)
    End Sub

    ''' <summary>
    ''' Tries each port in turn and stops at the first that replies to COUNT with a number. If none
    ''' does, the last port tried stays open if it opened, and polling talks to it.
    ''' </summary>
    Private Sub OpenComPort(ByVal ports As String())
        Dim FlagError As Boolean = False
        For Each Port As String In ports
            ' A port left open by the previous try is closed before its name is changed.
            If spMeter.IsOpen Then Call Close_Comport()
            With spMeter
                .PortName = Port
                .BaudRate = 19200
                .Parity = Parity.None
                .DataBits = 8
                .StopBits = StopBits.One
                .ReadBufferSize = 700
                .WriteBufferSize = 500
                ' With a NUL as NewLine, WriteLine ends each frame with a NUL, and ReadLine
                ' returns the text before the next NUL the meter sends.
                .NewLine = vbNullChar
                ' A port that never answers costs up to 4 s before its TimeoutException moves the
                ' scan on.
                .ReadTimeout = 4000
                .WriteTimeout = 1000
            End With
            Try
                spMeter.Open()
                FlagError = False
                If spMeter.IsOpen Then
                    Debug.Print(Port)
                    ' Chr(&H2) and Chr(&H3) are the STX and ETX control characters that bracket
                    ' the command text.
                    Dim countCommand As String = Chr(&H2) & "COUNT" & Chr(&H3) & "8C"
                    Try
                        spMeter.WriteLine(countCommand)
                    Catch ex As Exception
                        ' A failed write only sets the flag. The read below still runs, and it
                        ' usually times out.
                        FlagError = True
                    End Try
                    Debug.Print(FlagError)
                    Dim a As Object = spMeter.ReadLine
                    ' The reply is converted to Integer late-bound. A non-numeric reply throws
                    ' InvalidCastException, and the scan goes on with the next port.
                    count = a
                    Exit Sub
                End If
            Catch ex1 As IO.IOException
            Catch ex2 As TimeoutException
            Catch ex3 As UnauthorizedAccessException
            Catch ex4 As InvalidCastException
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Reopens the port under its current name with 2 s timeouts and raises DTR after opening. An
    ''' open port is closed and disposed first, and failures to open are swallowed.
    ''' </summary>
    Private Sub Connect_MeterDevice()
        If spMeter.IsOpen Then
            spMeter.Close()
            Thread.Sleep(100)
            spMeter.Dispose()
        End If
        Try
            With spMeter
                .BaudRate = 19200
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

            End If

        Catch ex As UnauthorizedAccessException
        Catch ex1 As InvalidOperationException
        Catch ex2 As TimeoutException
        End Try

    End Sub

    ''' <summary>
    ''' Adds the character codes of msg plus 3 and keeps the last two upper-case hex digits. For
    ''' "MEM:0" the codes 77+69+77+58+48 give 329, plus 3 gives 332, which is hex "14C", so the
    ''' result is "4C".
    ''' </summary>
    Function getChecksum(ByVal msg As String) As String
        Dim checksum As Integer
        Dim c As Integer
        For Each singleChar As String In msg
            c = Asc(singleChar)
            checksum = checksum + c
        Next
        checksum = checksum + 3
        getChecksum = Convert.ToString(checksum, 16).ToUpper
        getChecksum = getChecksum.Substring(getChecksum.Length - 2) 'Last 2 Characters 
        Return getChecksum
    End Function

    Private Sub getDataFromMem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The list is made visible if it was hidden, and polling is switched back on after closing
        ' cleared it.
        If Not ListView1.Visible Then ListView1.Visible = True
        getContData = True
    End Sub

    ''' <summary>
    ''' Sends the same COUNT frame as the port scan on the open port and stores the reply in count.
    ''' Any caught failure leaves count unchanged.
    ''' </summary>
    Private Sub getCount()
        Try
            If spMeter.IsOpen Then
                Dim zs1 As String = Chr(&H2) & "COUNT" & Chr(&H3) & "8C"
                spMeter.WriteLine(zs1)
                Debug.Print("Count cmd")
                Debug.Print(zs1)
                ' The 100 ms pause gives the meter time to answer before ReadLine starts its
                ' timeout.
                Thread.Sleep(100)
                Dim testTemp As Object = spMeter.ReadLine()
                count = testTemp
            End If
        Catch ex1 As IO.IOException
        Catch ex2 As TimeoutException
        Catch ex3 As System.InvalidCastException
        End Try
    End Sub

    ''' <summary>
    ''' One polling pass. It asks for the count, then fetches only the readings not yet shown. With
    ''' 10 rows shown and a count of 13, it requests MEM:10, MEM:11 and MEM:12 and adds rows
    ''' numbered 11 to 13.
    ''' </summary>
    Private Sub getContiniousDataNew()
        If getContData Then
            Try
                Dim zs1 As String = Chr(&H2) & "COUNT" & Chr(&H3) & "8C"
                spMeter.WriteLine(zs1)
                ' The reply stays an Object, so the comparisons below convert it late-bound. A
                ' non-numeric reply throws InvalidCastException, which ends the pass.
                Dim testTemp As Object = spMeter.ReadLine
                ' When the meter reports fewer readings than the rows shown, or the rows shown are
                ' Load's placeholders and not its readings, the list and the view are emptied
                ' first. x below is then 0 and every reading is fetched again. A count of zero
                ' never clears.
                If (testTemp > 0) And ((testTemp < ListView1.Items.Count) Or (list.Count < ListView1.Items.Count)) Then
                    list.Clear()
                    ListView1.Invoke(Sub() ListView1.Items.Clear())
                End If

                If Not testTemp = "" Then
                    If testTemp > 0 Then

                    End If

                    Dim sum As Integer
                    Dim check As Integer
                    Dim x As Int32
                    Dim str As Object
                    Dim str1 As String
                    Dim y As Char()
                    Dim ind As Integer
                    Dim str2 As String
                    Dim s As String()
                    ' The row count is the index of the first reading still to fetch.
                    x = ListView1.Items.Count
                    sum = 0
                    check = 0
                    ' The bound is evaluated once, here, so reusing testTemp for each MEM reply
                    ' inside the loop does not change how many readings are fetched.
                    For ind = x To testTemp - 1
                        ' Val gives a Double, so index 12 becomes "MEM:12".
                        str = "MEM:" & Val(ind)
                        y = str.ToCharArray
                        For i As Object = 0 To str.Length - 1
                            check = Convert.ToInt32(y(i))
                            sum = sum + check
                        Next i

                        ' Sum of the command's character codes plus 3, written in hex and cut to
                        ' characters 2 and 3. While the hex has three digits this matches
                        ' getChecksum: "MEM:0" gives "14C", and the frame ends with "4C".
                        str1 = Mid(Hex(sum + 3), 2, 2)
                        str2 = Chr(2) + str + Chr(3) + str1
                        ' A port that is closed is reopened before each request. A disposed port
                        ' throws, and the pass ends in the InvalidOperationException handler.
                        If Not spMeter.IsOpen Then spMeter.Open()
                        spMeter.WriteLine(str2)
                        ' The 50 ms pause before reading gives the meter time to answer.
                        Thread.Sleep(50)
                        testTemp = spMeter.ReadLine
                        list.Add(testTemp)
                        testTemp = ""
                        ' This runs on bw1's thread: the row is built here and added to ListView1
                        ' on the form's thread (Invoke), so it never races the form's own use.
                        Control.CheckForIllegalCrossThreadCalls = False
                        ' Each request adds exactly one entry to list, so the last entry is this
                        ' request's reply.
                        Dim lastReply As Integer = list.Count - 1
                        ' Rows are numbered from 1, so MEM:0 becomes row "1".
                        Dim row As New ListViewItem(CStr(ind + 1))
                        ' Replies of 20 characters or fewer leave a row holding only its number.
                        ' Longer ones are split on single spaces, and fields 2, 4, 6 and 8 become
                        ' subitems. The fourth of these lands past the last column and is not
                        ' shown. A reply with fewer fields adds no row, and the next pass asks again.
                        If list(lastReply).ToString.Length > 20 Then
                            s = Split(list(lastReply), " ")
                            Debug.Print(ind)
                            row.SubItems.Add(s(2)) 'Temp Added
                            row.SubItems.Add(s(4)) ' Date Added
                            row.SubItems.Add(s(6)) ' Time Added
                            row.SubItems.Add(s(8))
                        End If
                        ListView1.Invoke(Sub() ListView1.Items.Add(row))
                        ' The sum is cleared so that the next command's trailer counts only its
                        ' own characters.
                        sum = 0
                    Next ind

                End If
            Catch ex1 As IndexOutOfRangeException
            Catch ex2 As TimeoutException
            Catch ex3 As System.InvalidCastException
            Catch ex4 As System.Data.ConstraintException
            Catch ex5 As IO.IOException
                ' A failed or closed port ends the pass, and the next one tries again a second later.
                Thread.Sleep(1000)
            Catch ex6 As InvalidOperationException
                Thread.Sleep(1000)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs on bw1's worker thread until BW1_Disposed clears BW1_start.
    ''' </summary>
    Private Sub bw1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bw1.DoWork
        ' Turns off the check that throws on control access from another thread. The pass reads
        ' ListView1.Items.Count from this thread without Invoke.
        Control.CheckForIllegalCrossThreadCalls = False
        While BW1_start
            ' The loop has no pause of its own. While getContData is False it spins, and after a
            ' pass that ended in an index, timeout, cast or constraint exception it starts the
            ' next pass at once.
            If getContData Then getContiniousDataNew()
        End While
    End Sub

    ''' <summary>
    ''' Reads one comma-separated line from the sequence file picked by the radio buttons. Field i
    ''' decides where row i of ListView1 goes: "M-" to listMachin, "C-" to listCoke and "R-" to
    ''' listRamp. For "M-1,C-1,R-1,M-2", rows 0 and 3 go to the machine list. ListView1 must hold at
    ''' least as many rows as the line has fields.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim parts() As String

        Dim maxcoke As Double
        Dim maxMc As Double
        Dim maxrmp As Double

        ' Minimums start at the largest Double and maximums at 0, so a side whose readings are
        ' all 0 or below keeps its old Max text.
        Dim mincoke As Double = Double.MaxValue
        Dim minMc As Double = Double.MaxValue
        Dim minrmp As Double = Double.MaxValue
        Dim total As Double = 0
        Dim totcoke As Decimal = 0
        Dim totMc As Decimal = 0
        Dim totrmp As Decimal = 0
        Dim strR1Val As String = ""
        If rdSeq1.Checked = True Then
            Using sr As IO.StreamReader = New IO.StreamReader("c:\temp\sequence1.txt")
                strR1Val = sr.ReadLine()
                Label4.Text = strR1Val
            End Using
        ElseIf rdSeq2.Checked = True Then
            Using sr As IO.StreamReader = New IO.StreamReader("c:\temp\sequence2.txt")
                strR1Val = sr.ReadLine()
                Label4.Text = strR1Val
            End Using
        ElseIf rdSeq3.Checked = True Then
            Using sr As IO.StreamReader = New IO.StreamReader("c:\temp\sequence3.txt")
                strR1Val = sr.ReadLine()
                Label4.Text = strR1Val
            End Using
        End If
        ' With no sequence chosen, strR1Val is empty, the split yields one empty field, no row
        ' matches, and the lists and curves are only cleared.
        parts = strR1Val.Split(",")
        listMachin.Items.Clear()
        listCoke.Items.Clear()
        listRamp.Items.Clear()
        ' Rows are copied through SelectedItems below, so no earlier selection may stay; and each
        ' click's values and curves replace those of the click before.
        ListView1.SelectedItems.Clear()
        McSide_Temp_Array.Clear()
        McSide_Time_Array.Clear()
        CokeSide_Temp_Array.Clear()
        CokeSide_Time_Array.Clear()
        RampSide_Temp_Array.Clear()
        RampSide_Time_Array.Clear()
        zg1_list1.Clear()
        zg1_list2.Clear()
        zg1_list3.Clear()
        myPane.CurveList.Clear()
        For i As Integer = 0 To parts.Length - 1
            ' A field holding both "M-" and "C-" sends its row to both lists, since each side
            ' scans every field.
            If parts(i).Contains("M-") Then
                ' The row is copied through SelectedItems, which holds it alone.
                Me.ListView1.Items.Item(i).Selected = True
                For Each item As ListViewItem In Me.ListView1.SelectedItems
                    Dim itm As New ListViewItem()
                    ' The clone is added because a ListViewItem can belong to only one ListView,
                    ' and the original stays in ListView1.
                    itm = item.Clone
                    Me.listMachin.Items.Add(itm)
                    Me.ListView1.Items.Item(i).Selected = False
                Next
            End If

        Next

        With Me.listMachin
            For i As Integer = 0 To Me.listMachin.Items.Count - 1
                ' Subitem 1 holds Temp and subitem 3 holds Time, as the polling pass fills them.
                ' Rows with non-numeric Temp are left out of the arrays and the max/min, but not
                ' out of the averages.
                If IsNumeric(Me.listMachin.Items(i).SubItems(1).Text) Then
                    ' These arrays and the point lists are form fields, emptied at the start of
                    ' each click.
                    McSide_Temp_Array.Add(Me.listMachin.Items(i).SubItems(1).Text)
                    McSide_Time_Array.Add(Me.listMachin.Items(i).SubItems(3).Text)
                    ' The text is compared with the Double late-bound, so the label is rewritten
                    ' at each new highest value and ends holding the list's maximum.
                    If Me.listMachin.Items(i).SubItems(1).Text > maxMc Then
                        maxMc = Me.listMachin.Items(i).SubItems(1).Text
                        lblMcMax.Text = maxMc
                    End If
                End If

            Next
        End With
        Dim j As Integer
        With Me.listMachin
            For j = 0 To Me.listMachin.Items.Count - 1
                If IsNumeric(Me.listMachin.Items(j).SubItems(1).Text) Then
                    ' Same scan for the minimum. The label ends holding the lowest numeric Temp.
                    If Me.listMachin.Items(j).SubItems(1).Text < minMc Then
                        minMc = Me.listMachin.Items(j).SubItems(1).Text
                        lblMcMin.Text = minMc
                    End If
                End If

            Next
        End With
        For i As Integer = 0 To parts.Length - 1
            If parts(i).Contains("C-") Then
                Me.ListView1.Items.Item(i).Selected = True

                For Each item As ListViewItem In Me.ListView1.SelectedItems
                    Dim itm1 As New ListViewItem()

                    itm1 = item.Clone
                    Me.listCoke.Items.Add(itm1)
                    Me.ListView1.Items.Item(i).Selected = False
                Next
            End If

        Next
        With Me.listCoke
            For i As Integer = 0 To Me.listCoke.Items.Count - 1
                If IsNumeric(Me.listCoke.Items(i).SubItems(1).Text) Then
                    CokeSide_Temp_Array.Add(Me.listCoke.Items(i).SubItems(1).Text)
                    CokeSide_Time_Array.Add(Me.listCoke.Items(i).SubItems(3).Text)
                    If Me.listCoke.Items(i).SubItems(1).Text > maxcoke Then
                        maxcoke = Me.listCoke.Items(i).SubItems(1).Text
                        lblCokeMax.Text = maxcoke
                    End If
                End If

            Next
        End With
        Dim n As Integer
        With Me.listCoke
            For n = 0 To Me.listCoke.Items.Count - 1
                If IsNumeric(Me.listCoke.Items(n).SubItems(1).Text) Then
                    If Me.listCoke.Items(n).SubItems(1).Text < mincoke Then
                        mincoke = Me.listCoke.Items(n).SubItems(1).Text
                        lblCokeMin.Text = mincoke
                    End If
                End If

            Next
        End With
        For i As Integer = 0 To parts.Length - 1
            If parts(i).Contains("R-") Then
                Me.ListView1.Items.Item(i).Selected = True

                For Each item As ListViewItem In Me.ListView1.SelectedItems
                    Dim itm As New ListViewItem()
                    itm = item.Clone
                    Me.listRamp.Items.Add(itm)
                    Me.ListView1.Items.Item(i).Selected = False
                Next
            End If

        Next
        With Me.listRamp
            For i As Integer = 0 To Me.listRamp.Items.Count - 1
                If IsNumeric(Me.listRamp.Items(i).SubItems(1).Text) Then
                    RampSide_Temp_Array.Add(Me.listRamp.Items(i).SubItems(1).Text)
                    RampSide_Time_Array.Add(Me.listRamp.Items(i).SubItems(3).Text)
                    If Me.listRamp.Items(i).SubItems(1).Text > maxrmp Then
                        maxrmp = Me.listRamp.Items(i).SubItems(1).Text
                        lblRampMax.Text = maxrmp
                    End If
                End If

            Next
        End With
        Dim m As Integer
        With Me.listRamp
            For m = 0 To Me.listRamp.Items.Count - 1
                If IsNumeric(Me.listRamp.Items(m).SubItems(1).Text) Then
                    If Me.listRamp.Items(m).SubItems(1).Text < minrmp Then
                        minrmp = Me.listRamp.Items(m).SubItems(1).Text
                        lblRampMin.Text = minrmp
                    End If
                End If

            Next
        End With
        Dim tempMc As Decimal
        Dim tempcoke As Decimal
        Dim temprmp As Decimal
        For k = 0 To Me.listMachin.Items.Count - 1
            If Decimal.TryParse(Me.listMachin.Items(k).SubItems(1).Text, tempMc) Then
                totMc += tempMc
            End If
        Next

        ' Divides by every row, including rows whose Temp did not parse and so added nothing.
        ' Example: 500, 510 and a blank give 1010 / 3. An empty list leaves its average as it was.
        If listMachin.Items.Count > 0 Then lblMcAvg.Text = totMc / listMachin.Items.Count

        For t = 0 To Me.listCoke.Items.Count - 1
            If Decimal.TryParse(Me.listCoke.Items(t).SubItems(1).Text, tempcoke) Then
                totcoke += tempcoke
            End If
        Next
        If listCoke.Items.Count > 0 Then lblCokeAvg.Text = totcoke / (Me.listCoke.Items.Count)

        For u = 0 To Me.listRamp.Items.Count - 1
            If Decimal.TryParse(Me.listRamp.Items(u).SubItems(1).Text, temprmp) Then
                totrmp += temprmp
            End If
        Next
        If listRamp.Items.Count > 0 Then lblRampAvg.Text = totrmp / (Me.listRamp.Items.Count)

        For i = 0 To McSide_Time_Array.Count - 1
            ' TimeValue keeps only the time of day, so ToOADate gives a fraction of a day:
            ' 12:00:00 becomes 0.5. Readings from different days share one axis.
            currdatetime = TimeValue(McSide_Time_Array(i))
            zg1_list1.Add(currdatetime.ToOADate(), McSide_Temp_Array(i))
        Next

        For i = 0 To CokeSide_Time_Array.Count - 1
            currdatetime_dev2 = TimeValue(CokeSide_Time_Array(i))
            zg1_list2.Add(currdatetime_dev2.ToOADate(), CokeSide_Temp_Array(i))
        Next

        For i = 0 To RampSide_Time_Array.Count - 1
            currdatetime_dev3 = TimeValue(RampSide_Time_Array(i))
            zg1_list3.Add(currdatetime_dev3.ToOADate(), RampSide_Temp_Array(i))
        Next
        ' Machine points are drawn in blue and ramp points in green, and mycurve1 ends holding the
        ' ramp curve.
        mycurve1 = myPane.AddCurve("", zg1_list1, Color.Blue, SymbolType.None)
        mycurve1 = myPane.AddCurve("", zg1_list3, Color.Green, SymbolType.None)

        ' Coke points are drawn in red. Each curve's points come from lists emptied at the start
        ' of the click.
        mycurve2 = myPane.AddCurve("", zg1_list2, Color.Red, SymbolType.None)
        ' The points lie at the readings' clock times, outside the range Load fixed, so the axes
        ' go back to their automatic range and the graph is drawn again.
        zg1.RestoreScale(myPane)
    End Sub
    Dim mycurve1 As LineItem = Nothing
    Dim mycurve2 As LineItem = Nothing
    Dim zg1_list1 As New PointPairList()
    Dim zg1_list2 As New PointPairList()
    Dim zg1_list3 As New PointPairList()
    Dim Max1 As Double
    Dim Max2 As Double

    Dim Min1 As Double
    Dim Min2 As Double

    Private Sub rdSeq7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdSeq7.CheckedChanged

    End Sub

    Private Sub listMachin_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listMachin.SelectedIndexChanged

    End Sub
End Class
