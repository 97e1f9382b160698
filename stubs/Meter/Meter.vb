' Stand-in for the MT500 meter (a device). It reads the frames that the serial port writes on
' standard input and answers on standard output; socat links it to a pseudo-terminal:
'   socat PTY,link=/dev/ttyACM0,raw,echo=0 EXEC:"mono Meter.exe readings.txt"
' The readings file holds a reading a line: date (d/M/yyyy), time (H:mm), temperature in °C,
' separated by commas. Settings are kept in memory from plain defaults.
'
' Frames: STX, data, ETX, two checksum digits ((sum of the data's codes + 3) mod 256, in hex), NUL.
'   aaRDssiicc       read cc items of segment ss from item ii (segment 31: stored event ii)
'   aaWDssiiccvvvv   write value vvvv to item ii of segment ss
'   COUNT, MEM:n     the number of stored readings; stored reading n, as one line of text
' The meter answers reads with aaRD and the values (four hex digits each), writes with aa ACK,
' and refuses a bad checksum or a value it cannot take with aa NAK.
Imports System.IO
Imports System.Text

Public Module Meter

    Const Address As String = "01"
    ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)
    ReadOnly Events As New List(Of Integer())
    ReadOnly Model As String = "MT500"
    ' Segment words: 0 internal (item 6) and head (item 7) temperature; 1 the ranges + 273
    ' (T max, T min, TA max, TA min, TBr min), tau, sigma, allowed difference in tenths;
    ' 2 line address and unit (0 °C, 1 °F); 3 tCL code at item 3; 4 emissivity and slope in
    ' thousandths; 19 the version digits.
    ReadOnly Segments As New Dictionary(Of Integer, Integer()) From {
        {0, {0, 0, 0, 0, 0, 0, 25, 30}},
        {1, {1873, 873, 2273, 273, 773, 10, 0, 25}},
        {2, {1, 0, 0, 0, 0}},
        {3, {0, 0, 0, 1}},
        {4, {950, 1000}},
        {19, {&H102, 0}}}
    ' The items that a write may change, with the values the meter takes.
    ReadOnly Writable As New Dictionary(Of String, Integer()) From {
        {"0201", {0, 1}}, {"0303", {0, 12}}, {"0400", {100, 1000}}, {"1E00", {0, 0}}}

    Sub Main(ByVal args() As String)
        For Each line As String In File.ReadAllLines(args(0))
            If line.Trim() = "" Then Continue For
            Dim f() As String = line.Split(","c)
            Dim d() As String = f(0).Trim().Split("/"c)
            Dim t() As String = f(1).Trim().Split(":"c)
            Events.Add({CInt(d(0)), CInt(d(1)), CInt(d(2)), CInt(t(0)), CInt(t(1)), CInt(Math.Round(Val(f(2))))})
        Next
        Dim input As Stream = Console.OpenStandardInput()
        Dim output As Stream = Console.OpenStandardOutput()
        Dim frame As New StringBuilder
        Do
            Dim b As Integer = input.ReadByte()
            If b < 0 Then Exit Do
            If b <> 0 Then
                frame.Append(ChrW(b))
                Continue Do
            End If
            Dim reply As String = Answer(frame.ToString())
            frame.Clear()
            If reply Is Nothing Then Continue Do
            Dim bytes() As Byte = Latin1.GetBytes(reply & ChrW(0))
            output.Write(bytes, 0, bytes.Length)
            output.Flush()
        Loop
    End Sub

    Function Sum(ByVal data As String) As String
        Dim total As Integer = 3
        For Each c As Char In data
            total += AscW(c)
        Next
        Return (total Mod 256).ToString("X2")
    End Function

    Function Framed(ByVal data As String) As String
        Return ChrW(2) & data & ChrW(3) & Sum(data)
    End Function

    ''' <summary>The reply to one frame, or Nothing for a frame to another address.</summary>
    Function Answer(ByVal frame As String) As String
        Dim etx As Integer = frame.IndexOf(ChrW(3))
        If Not frame.StartsWith(ChrW(2)) OrElse etx < 0 OrElse frame.Length <> etx + 3 Then Return Framed(Address & ChrW(21))
        Dim data As String = frame.Substring(1, etx - 1)
        If frame.Substring(etx + 1) <> Sum(data) Then Return Framed(Address & ChrW(21))
        If data = "COUNT" Then Return CStr(Events.Count)
        If data.StartsWith("MEM:") Then
            Dim n As Integer = CInt(Val(data.Substring(4)))
            If n < 0 OrElse n >= Events.Count Then Return Framed(Address & ChrW(21))
            Dim ev() As Integer = Events(n)
            Return String.Format("MEM:{0} TEMP {1} DATE {2:00}/{3:00}/{4} TIME {5:00}:{6:00} UNIT C", n, ev(5), ev(0), ev(1), ev(2), ev(3), ev(4))
        End If
        If data.Length < 10 Then Return Framed(Address & ChrW(21))
        If data.Substring(0, 2) <> Address Then Return Nothing
        Try
            Dim segment As Integer = Convert.ToInt32(data.Substring(4, 2), 16)
            Dim item As Integer = Convert.ToInt32(data.Substring(6, 2), 16)
            Dim count As Integer = Convert.ToInt32(data.Substring(8, 2), 16)
            If data.Substring(2, 2) = "RD" AndAlso data.Length = 10 Then Return Framed(Address & "RD" & Read(segment, item, count))
            If data.Substring(2, 2) = "WD" AndAlso data.Length = 14 Then
                Write(data.Substring(4, 4), Convert.ToInt32(data.Substring(10, 4), 16))
                Return Framed(Address & ChrW(6))
            End If
        Catch ex As Exception
        End Try
        Return Framed(Address & ChrW(21))
    End Function

    Function Read(ByVal segment As Integer, ByVal item As Integer, ByVal count As Integer) As String
        If segment = 14 Then Return Model.PadRight(16, ChrW(20))
        Dim words() As Integer
        If segment = 30 Then
            words = {Events.Count}
        ElseIf segment = 31 Then
            words = Events(item)
            item = 0
        Else
            words = Segments(segment)
        End If
        Dim values As New StringBuilder
        For i As Integer = item To item + count - 1
            values.Append(words(i).ToString("X4"))
        Next
        Return values.ToString()
    End Function

    Sub Write(ByVal key As String, ByVal value As Integer)
        Dim range() As Integer = Writable(key)
        If value < range(0) OrElse value > range(1) Then Throw New ArgumentOutOfRangeException(key)
        If key = "1E00" Then
            Events.Clear()
        Else
            Segments(Convert.ToInt32(key.Substring(0, 2), 16))(Convert.ToInt32(key.Substring(2, 2), 16)) = value
        End If
    End Sub

End Module
