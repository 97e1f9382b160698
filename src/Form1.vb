' Holds form-level working fields; the constructor only builds the designer controls.
Imports System.IO
Imports PanGUI
Imports ZedGraph
Imports System.Text


Partial Public Class Form1

    Dim seq As String = ""
    ''' <summary>
    ''' Upper bound 2 gives three slots, indexes 0 to 2.
    ''' </summary>
    Dim myArray(2) As String
    Dim list As New List(Of String)
    Dim finalValue As New StringBuilder
    Dim newSeq As Boolean
    Dim path As String = ""
    Dim line As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
