<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents coke_ch16 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch15 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch14 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch13 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch12 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch11 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch10 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch9 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch8 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch7 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch6 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch5 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch4 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch3 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch2 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch1 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch32 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch31 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch30 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch29 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch28 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch27 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch26 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch25 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch24 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch22 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch21 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch20 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch19 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch17 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch23 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch18 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents mc_ch32 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch16 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch31 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch15 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch30 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch25 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch29 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch20 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch28 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch14 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch27 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch13 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch26 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch12 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch11 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch10 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch24 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch9 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch23 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch8 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch22 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch7 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch21 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch6 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch5 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch4 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch19 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch3 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch18 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch2 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch17 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ramp_ch32 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch16 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch31 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch15 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch30 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch25 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch29 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch20 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch28 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch14 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch27 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch13 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch26 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch12 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch11 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch10 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch24 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch9 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch23 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch8 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch22 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch7 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch21 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch6 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch5 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch4 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch19 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch3 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch18 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch2 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch17 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnLoad1 As System.Windows.Forms.Button
    Friend WithEvents btnNew1 As System.Windows.Forms.Button
    Friend WithEvents btnClear1 As System.Windows.Forms.Button
    Friend WithEvents txtseq1 As System.Windows.Forms.TextBox
    Friend WithEvents txtseq2 As System.Windows.Forms.TextBox
    Friend WithEvents txtseq3 As System.Windows.Forms.TextBox
    Friend WithEvents txtseq4 As System.Windows.Forms.TextBox
    Friend WithEvents txtseq5 As System.Windows.Forms.TextBox
    Friend WithEvents txtseq6 As System.Windows.Forms.TextBox
    Friend WithEvents txtseq7 As System.Windows.Forms.TextBox
    Friend WithEvents txtseq8 As System.Windows.Forms.TextBox
    Friend WithEvents txtseq9 As System.Windows.Forms.TextBox
    Friend WithEvents txtseq10 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnClear2 As System.Windows.Forms.Button
    Friend WithEvents btnNew2 As System.Windows.Forms.Button
    Friend WithEvents btnLoad2 As System.Windows.Forms.Button
    Friend WithEvents btnClear3 As System.Windows.Forms.Button
    Friend WithEvents btnNew3 As System.Windows.Forms.Button
    Friend WithEvents btnLoad3 As System.Windows.Forms.Button
    Friend WithEvents btnClear4 As System.Windows.Forms.Button
    Friend WithEvents btnNew4 As System.Windows.Forms.Button
    Friend WithEvents btnLoad4 As System.Windows.Forms.Button
    Friend WithEvents btnClear5 As System.Windows.Forms.Button
    Friend WithEvents btnNew5 As System.Windows.Forms.Button
    Friend WithEvents btnLoad5 As System.Windows.Forms.Button
    Friend WithEvents btnClear6 As System.Windows.Forms.Button
    Friend WithEvents btnNew6 As System.Windows.Forms.Button
    Friend WithEvents btnLoad6 As System.Windows.Forms.Button
    Friend WithEvents btnClear7 As System.Windows.Forms.Button
    Friend WithEvents btnNew7 As System.Windows.Forms.Button
    Friend WithEvents btnLoad7 As System.Windows.Forms.Button
    Friend WithEvents btnClear8 As System.Windows.Forms.Button
    Friend WithEvents btnNew8 As System.Windows.Forms.Button
    Friend WithEvents btnLoad8 As System.Windows.Forms.Button
    Friend WithEvents btnClear9 As System.Windows.Forms.Button
    Friend WithEvents btnNew9 As System.Windows.Forms.Button
    Friend WithEvents btnLoad9 As System.Windows.Forms.Button
    Friend WithEvents btnClear10 As System.Windows.Forms.Button
    Friend WithEvents btnNew10 As System.Windows.Forms.Button
    Friend WithEvents btnLoad10 As System.Windows.Forms.Button
    Friend WithEvents lblDefSeq As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
