' Holds the designer-side half of Form3: a Dispose override, the control fields for the form and a
' few private state fields, and a constructor that calls InitializeComponent. The controls fall
' into groups: thirty-six coke_ch check boxes numbered 1 to 36, smaller non-contiguous sets of
' mc_ch and ramp_ch check boxes, an emission input with two radio buttons, and ten numbered rows
' of txtseq text boxes with btnLoad, btnNew and btnClear buttons. The state fields are instance
' fields, so each open form has its own copy, and they keep their values across event handlers
' until code resets them.
Imports System.Data.OleDb
Imports System.Text
Imports System.IO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base Dispose still runs if disposing the component
        ' container throws.
        Try
            ' disposing is False when the call comes from the finalizer, and then other managed
            ' objects must not be touched. components stays Nothing when the form registered no
            ' components, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Form's own Dispose tears down the window handle and disposes the child controls in
            ' its Controls collection, so the control fields below need no separate cleanup here.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach to these fields through Handles clauses. Every such field is
    ''' Nothing until it is assigned, so no event wiring exists before that.
    ''' </summary>
    Friend WithEvents coke_ch9 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch8 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch7 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch6 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch5 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch4 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch3 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch2 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch1 As System.Windows.Forms.CheckBox
    Friend WithEvents XPPanel_MainGroup As UIComponents.XPPanelGroup
    Friend WithEvents XpPanel6_communication As UIComponents.XPPanel
    Friend WithEvents XpPanel5_info As UIComponents.XPPanel
    Friend WithEvents XpPanel2_GenPara As UIComponents.XPPanel
    Friend WithEvents coke_ch36 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch31 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch35 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch24 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch34 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch30 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch33 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch32 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch19 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch29 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch23 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch28 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch12 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch27 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch22 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch26 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch25 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch18 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch21 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' NumericUpDown keeps its Value between its Minimum and Maximum and clamps entries outside
    ''' that range. Its neighbours rdAnalogEM and rdSWEmis are radio buttons, and WinForms lets only
    ''' one radio button at a time be checked within the same parent container.
    ''' </summary>
    Friend WithEvents txt_emissAnalog As System.Windows.Forms.NumericUpDown
    Friend WithEvents coke_ch20 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch17 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch11 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch16 As System.Windows.Forms.CheckBox
    Friend WithEvents rdAnalogEM As System.Windows.Forms.RadioButton
    Friend WithEvents coke_ch15 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch10 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch14 As System.Windows.Forms.CheckBox
    Friend WithEvents coke_ch13 As System.Windows.Forms.CheckBox
    Friend WithEvents rdSWEmis As System.Windows.Forms.RadioButton
    Friend WithEvents Label46 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike coke_ch, the mc_ch fields do not cover a continuous range. Only channels 16, 20, 24,
    ''' 25 and 29 to 36 are declared, so code that builds these names from a channel number must
    ''' stay within that set.
    ''' </summary>
    Friend WithEvents mc_ch32 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch25 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch20 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch31 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch24 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch30 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch16 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch29 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The ramp_ch fields exist only for channels 1 to 4, 7 to 10, 17 and 33 to 36.
    ''' </summary>
    Friend WithEvents ramp_ch10 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch17 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch4 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch9 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch3 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch8 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch7 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch2 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch1 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch36 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch35 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch34 As System.Windows.Forms.CheckBox
    Friend WithEvents mc_ch33 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch33 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch36 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch35 As System.Windows.Forms.CheckBox
    Friend WithEvents ramp_ch34 As System.Windows.Forms.CheckBox
    Friend WithEvents XpPanel1_Temp As UIComponents.XPPanel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' There are ten numbered rows, each made of a txtseq text box with btnLoad, btnNew and
    ''' btnClear buttons. The same digit in the name ties the controls of one row together, for
    ''' example txtseq3 with btnLoad3, btnNew3 and btnClear3.
    ''' </summary>
    Friend WithEvents btnLoad10 As System.Windows.Forms.Button
    Friend WithEvents btnLoad9 As System.Windows.Forms.Button
    Friend WithEvents btnLoad8 As System.Windows.Forms.Button
    Friend WithEvents btnLoad7 As System.Windows.Forms.Button
    Friend WithEvents btnLoad6 As System.Windows.Forms.Button
    Friend WithEvents btnLoad5 As System.Windows.Forms.Button
    Friend WithEvents btnLoad4 As System.Windows.Forms.Button
    Friend WithEvents btnLoad3 As System.Windows.Forms.Button
    Friend WithEvents btnLoad2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtseq10 As System.Windows.Forms.TextBox
    Friend WithEvents txtseq9 As System.Windows.Forms.TextBox
    Friend WithEvents txtseq8 As System.Windows.Forms.TextBox
    Friend WithEvents txtseq7 As System.Windows.Forms.TextBox
    Friend WithEvents txtseq6 As System.Windows.Forms.TextBox
    Friend WithEvents txtseq5 As System.Windows.Forms.TextBox
    Friend WithEvents txtseq4 As System.Windows.Forms.TextBox
    Friend WithEvents txtseq3 As System.Windows.Forms.TextBox
    Friend WithEvents txtseq2 As System.Windows.Forms.TextBox
    Friend WithEvents txtseq1 As System.Windows.Forms.TextBox
    Friend WithEvents btnLoad1 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnClear10 As System.Windows.Forms.Button
    Friend WithEvents btnNew10 As System.Windows.Forms.Button
    Friend WithEvents btnClear9 As System.Windows.Forms.Button
    Friend WithEvents btnNew9 As System.Windows.Forms.Button
    Friend WithEvents btnClear8 As System.Windows.Forms.Button
    Friend WithEvents btnNew8 As System.Windows.Forms.Button
    Friend WithEvents btnClear7 As System.Windows.Forms.Button
    Friend WithEvents btnNew7 As System.Windows.Forms.Button
    Friend WithEvents btnClear6 As System.Windows.Forms.Button
    Friend WithEvents btnNew6 As System.Windows.Forms.Button
    Friend WithEvents btnClear5 As System.Windows.Forms.Button
    Friend WithEvents btnNew5 As System.Windows.Forms.Button
    Friend WithEvents btnClear4 As System.Windows.Forms.Button
    Friend WithEvents btnNew4 As System.Windows.Forms.Button
    Friend WithEvents btnClear3 As System.Windows.Forms.Button
    Friend WithEvents btnNew3 As System.Windows.Forms.Button
    Friend WithEvents btnClear2 As System.Windows.Forms.Button
    Friend WithEvents btnNew2 As System.Windows.Forms.Button
    Friend WithEvents btnClear1 As System.Windows.Forms.Button
    Friend WithEvents btnNew1 As System.Windows.Forms.Button
    Friend WithEvents lblDefSeq As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button

    ''' <summary>
    ''' Starting from "" rather than Nothing means members such as Length or Substring can be called
    ''' on seq before anything is assigned.
    ''' </summary>
    Dim seq As String = ""

    ''' <summary>
    ''' In VB the number gives the upper bound, not the size, so this array has three slots, indexes
    ''' 0 to 2, and each slot starts as Nothing.
    ''' </summary>
    Dim myArray(2) As String
    ''' <summary>
    ''' The list and the StringBuilder are created once per form instance, so anything added stays
    ''' in them until it is cleared explicitly.
    ''' </summary>
    Dim list As New List(Of String)
    Dim finalValue As New StringBuilder
    ''' <summary>
    ''' A Boolean field starts as False.
    ''' </summary>
    Dim newSeq As Boolean

    ''' <summary>
    ''' Starts as an empty string, so string operations on it do not fail with a null reference
    ''' before it is set.
    ''' </summary>
    Dim path As String = ""
    Dim line As String = ""

    ''' <summary>
    ''' InitializeComponent has to run before any control field is read, since every WithEvents
    ''' field above stays Nothing until then.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
    End Sub

End Class
