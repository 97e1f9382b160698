' Moves the form to a fixed screen spot, 100 pixels right and 150 down, as it loads.
Imports System.Math
Imports System.Data.OleDb
Imports System.Security.Permissions

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Statistics"
#End Region
#Region "Individual Charge Ramp"

#End Region
#Region "Charge Print List"


#End Region

       Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set in Load, so the position applies before the form first appears.
        Me.Left = 100
        Me.Top = 150

    End Sub
End Class
