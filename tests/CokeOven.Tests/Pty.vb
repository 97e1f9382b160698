Imports System.Threading

''' <summary>
''' A pseudo-terminal that SerialPort.GetPortNames lists, linked by socat to a program that plays
''' the other end: the meter stand-in, or a shell command for a meter that misbehaves.
''' </summary>
Public Class Pty
    Implements IDisposable

    Private ReadOnly socat As Process
    Public ReadOnly Port As String

    Public Sub New(ByVal port As String, ByVal peer As String)
        Me.Port = port
        Dim start As New ProcessStartInfo("socat", "PTY,link=" & port & ",raw,echo=0 " & peer) With {.UseShellExecute = False}
        socat = Process.Start(start)
        Dim until As Date = Now.AddSeconds(10)
        While Not File.Exists(port) AndAlso Now < until
            Thread.Sleep(50)
        End While
        Assert.True(File.Exists(port), "socat made no " & port)
    End Sub

    ''' <summary>The meter stand-in with these readings ("d/M/yyyy,H:mm,°C" lines).</summary>
    Public Shared Function Meter(ByVal readings As IEnumerable(Of String)) As Pty
        Dim file As String = Path.GetTempFileName()
        IO.File.WriteAllLines(file, readings)
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Meter.exe")
        Return New Pty("/dev/ttyACM0", "EXEC:""mono " & exe & " " & file & """")
    End Function

    ''' <summary>A meter that runs this bash script on the frames it gets.</summary>
    Public Shared Function Shell(ByVal script As String) As Pty
        Dim file As String = Path.GetTempFileName()
        IO.File.WriteAllText(file, script)
        Return New Pty("/dev/ttyACM1", "EXEC:""bash " & file & """")
    End Function

    ''' <summary>Readings n to count - 1 of a plain series: 08:00 onwards a minute apart, 1000 + n °C.</summary>
    Public Shared Function Readings(ByVal count As Integer) As List(Of String)
        Return Enumerable.Range(0, count).Select(Function(n) String.Format("15/12/2026,{0}:{1:00},{2}", 8 + n \ 60, n Mod 60, 1000 + n)).ToList()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        socat.Kill()
        socat.WaitForExit()
        Dim until As Date = Now.AddSeconds(5)
        While File.Exists(Port) AndAlso Now < until
            Thread.Sleep(50)
        End While
    End Sub

End Class
