' Declares the controls of a Windows Forms window and the class-level state that the rest of the
' form's partial class shares. The controls are text boxes, buttons, list views with column
' headers, XPPanel containers, a table layout, combo boxes and a panel. The state is a ZedGraph
' pane with three line curves, Boolean flags, string and array buffers, timestamps and numeric
' accumulators. The System.IO.Ports import brings the serial-port types into scope for this file.
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCokeOven
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses, and Friend
    ''' makes each control reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents txt_inttemp As System.Windows.Forms.TextBox
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents XpPanelListView2 As UIComponents.XPPanel
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents XpPanelListView3 As UIComponents.XPPanel
    Friend WithEvents ListView3 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents XpPanelListView4 As UIComponents.XPPanel
    Friend WithEvents ListView4 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents txt_SWVer As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ListView5 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader20 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader21 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader23 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader24 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader25 As System.Windows.Forms.ColumnHeader
    Friend WithEvents a As System.Windows.Forms.ColumnHeader
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents cmbAdd1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents cmbPortNames As System.Windows.Forms.ComboBox
    Friend WithEvents btnConnectNew As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Array fields stay Nothing until code assigns them, so indexing before a Split or ReDim
    ''' fails.
    ''' </summary>
    Dim SplitData_apart_spot() As String
    Dim ResponseTime As Integer
    '**Pyrometer variable declaration
    ''' <summary>
    ''' These write flags all start False, as do the other Boolean fields in this class.
    ''' </summary>
    Dim Flag_Write_Unit As Boolean
    Dim Flag_Write_Emissivity As Boolean
    Dim Flag_Write_tCL As Boolean
    Dim count As Integer
    '**End
    Dim Unit As String
    ''' <summary>
    ''' myPane and the three curves declared below start as Nothing and must be assigned before
    ''' their members are used.
    ''' </summary>
    Dim myPane As ZedGraph.GraphPane
    Dim BW1_start As Boolean
    ''' <summary>
    ''' Dim at class level already means Private, so this field has the same access as its
    ''' neighbours.
    ''' </summary>
    Private getContData As Boolean
    ''' <summary>
    ''' In VB.NET one As clause types every name in the list, so all five flags are Boolean.
    ''' </summary>
    Dim Flag_Change_Unit, Flag_Change_LogOn, Flag_Change_Logoff, Flag_Change_Resolution, Flag_Clear_Mem As Boolean
    '**Pyrometer Commands for EEPROM segment**'
    ''' <summary>
    ''' chSel is typed Object, so member access on it is resolved at run time.
    ''' </summary>
    Dim ComNameArray As String()
    ''' <summary>
    ''' Both fields are Object, so comparisons and arithmetic on them are late-bound at run time.
    ''' </summary>
    Dim maxAll, minAll As Object
    ''' <summary>
    ''' Only SplitLine is an array here; stritem and testfile are plain Strings.
    ''' </summary>
    Dim SplitLine() As String, stritem, testfile As String
    Dim Read_from As String
    Dim noofitems As Integer
    Dim str, str1, str2, strcmd, strRecdValue, strcal As String
    Dim Add As String
    Dim SerialNo As String
    Dim SType As String
    ''' <summary>
    ''' DateTime is a structure, so these fields hold DateTime.MinValue rather than Nothing until
    ''' set.
    ''' </summary>
    Dim currdatetime As DateTime
    Dim currdatetime_dev2, currdatetime_dev3 As DateTime
    Dim mycurve1 As ZedGraph.LineItem
    Dim mycurve2 As ZedGraph.LineItem
    Dim mycurve3 As ZedGraph.LineItem
    Dim Max1, Max2, Min1, Min2 As Double
    ''' <summary>
    ''' All four temp fields are Decimal despite the split As clauses, and noOfItem starts at 0.
    ''' </summary>
    Dim temp2, temp1 As Decimal, temp3, temp4 As Decimal, noOfItem As Integer
    ''' <summary>
    ''' These four totals start at 0 and use Decimal, which keeps sums of decimal readings free of
    ''' binary rounding.
    ''' </summary>
    Dim totalValue1, totalValue2 As Decimal, totalValue3, totalValue4 As Decimal

End Class
