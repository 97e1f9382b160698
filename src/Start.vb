Module Start

    ''' <summary>
    ''' Runs the meter window, or the form that the first argument names (Form1, Form2 or Form3).
    ''' </summary>
    Sub Main(ByVal args() As String)
        Application.Run(StartForm(args))
    End Sub

    Function StartForm(ByVal args() As String) As Form
        Select Case If(args.Length > 0, args(0), "")
            Case "Form1"
                Return New Form1
            Case "Form2"
                Return New Form2
            Case "Form3"
                Return New Form3
        End Select
        Return New frmCokeOven
    End Function

End Module
