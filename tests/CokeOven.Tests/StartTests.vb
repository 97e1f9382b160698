Imports System.IO.Ports

''' <summary>
''' Starts the windows the way the program does: with no arguments the start gives the meter window,
''' whose address list must hold 1 to 255 and whose port list must equal the sorted port names; each
''' name given opens that window, shown.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub EachWindowStartsThroughTheProgramsStart()
        Using meter As Form = Ui.Open()
            Dim window As Coke_Oven.frmCokeOven = Assert.IsType(Of Coke_Oven.frmCokeOven)(meter)
            Assert.Equal(Enumerable.Range(1, 255).Cast(Of Object).ToList(), window.cmbAdd1.Items.Cast(Of Object).ToList())
            Dim ports() As String = SerialPort.GetPortNames()
            ' GetPortNames promises no order, so the ports are sorted before being compared with
            ' the window's list.
            Array.Sort(ports)
            Assert.Equal(ports, CType(window.cmbPortNames.DataSource, String()))
        End Using
        For Each name As String In {"Form1", "Form2", "Form3"}
            Using window As Form = Ui.Open(name)
                Assert.Equal(name, window.GetType().Name)
                Assert.True(window.Visible)
            End Using
        Next
    End Sub

End Class
