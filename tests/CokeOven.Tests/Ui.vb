Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives the windows as a user does: pumps their messages and answers the modal message boxes and
''' save dialogs that Mono shows as forms of their own.
''' </summary>
Public Module Ui

    Public Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ''' <summary>
    ''' Runs action, pressing OK on each message box that it shows and saving each save dialog as
    ''' saveAs; returns the messages' texts.
    ''' </summary>
    Public Function Answering(ByVal action As Action, Optional ByVal saveAs As String = Nothing) As List(Of String)
        Dim messages As New List(Of String)
        Dim timer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                    Dim type As Type = dialog.GetType()
                    If type.Name = "MessageBoxForm" Then
                        messages.Add(CStr(type.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialog)))
                        CType(type.GetField("buttons", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialog), Button())(0).PerformClick()
                    ElseIf type.Name = "DialogForm" AndAlso saveAs IsNot Nothing Then
                        Dim controls As List(Of Control) = Descendants(dialog)
                        controls.OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = saveAs
                        controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Save").PerformClick()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return messages
    End Function

    Private Function Descendants(ByVal parent As Control) As List(Of Control)
        Dim all As New List(Of Control)
        For Each child As Control In parent.Controls
            all.Add(child)
            all.AddRange(Descendants(child))
        Next
        Return all
    End Function

    ''' <summary>Raises a control's event as a user's action does (its Protected OnXxx): OnClick
    ''' ticks or unticks a check box, for one.</summary>
    Public Sub Raise(ByVal control As Control, ByVal handler As String)
        control.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
        Pump(100)
    End Sub

    ''' <summary>Creates a window through the program's own start and shows it.</summary>
    Public Function Open(ParamArray ByVal args() As String) As Form
        Dim window As Form = Coke_Oven.Start.StartForm(args)
        window.Show()
        Pump(300)
        Return window
    End Function

    ''' <summary>A new meter window that has connected on port and got the meter's data.</summary>
    Public Function MeterWindow(ByVal port As String) As Coke_Oven.frmCokeOven
        Dim window As Coke_Oven.frmCokeOven = CType(Open(), Coke_Oven.frmCokeOven)
        ConnectAndGetData(window, port)
        Return window
    End Function

    Public Function Cells(ByVal row As ListViewItem) As String()
        Return row.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(c) c.Text).ToArray()
    End Function

    ''' <summary>Connect on port, then Get Data; returns the messages shown.</summary>
    Public Function ConnectAndGetData(ByVal window As Coke_Oven.frmCokeOven, ByVal port As String) As List(Of String)
        window.cmbPortNames.SelectedItem = port
        Dim messages As List(Of String) = Answering(Sub() window.btnConnectNew.PerformClick())
        messages.AddRange(Answering(Sub() window.Button8.PerformClick()))
        Pump(300)
        Return messages
    End Function

End Module
