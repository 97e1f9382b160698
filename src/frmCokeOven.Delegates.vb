' Declares delegate signatures for setting a control's text from a Double or a String.
Imports System.Media
Partial Public Class frmCokeOven
    Inherits Form

    Private Delegate Sub SetControlNumericTextInvoker(ByRef ctl As Control, ByVal [text] As Double)
    Private Delegate Sub SetControlTextInvoker(ByRef ctl As Control, ByVal [text] As String)
End Class
