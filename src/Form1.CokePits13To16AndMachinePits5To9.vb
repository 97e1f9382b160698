' Maintains a pit sequence in the shared `list` collection as the user ticks or clears the
' checkboxes for coke-side pits 13–16 and machine-side pits 5–9, and shows the result in
' `lblDefSeq`. Every handler works the same way. A tick appends that pit's token, unless the list
' already holds a token from a side the handler forbids, in which case a message is shown and the
' tick is undone. A cleared box removes the token. Each handler then rebuilds `finalValue` from
' `list` and copies it into the label, so the label always matches the list after any click.
Imports System.Data.OleDb
Imports System.Text
Imports ZedGraph
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Coke side Pits"

    ''' <summary>
    ''' Handles a click on the coke-side pit 13 box. It adds or removes the token " C-13 ," in
    ''' `list`. An add is refused while any machine-side (M-1..M-32) or ramp-side (R-1..R-32) token
    ''' is present, so only coke-side entries can be mixed together. It ends by redrawing the
    ''' sequence label.
    ''' </summary>
    Private Sub coke_ch13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles coke_ch13.Click

        ' For a WinForms CheckBox the Checked state is toggled before Click is raised, so True
        ' here means the user has just ticked the box, not that it was ticked before.
        If coke_ch13.Checked = True Then
            ' Contains compares whole list elements, so " M-1 ," does not match " M-10 ,"; the
            ' spaces and trailing comma are part of each token and must be typed exactly. VB's Or
            ' evaluates all 32 operands even after a match. Only numbers 1 to 32 are tested, so a
            ' machine-side token numbered outside that range would not block the add.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") _
           Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") _
           Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") _
             Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then
                ' The message text names the side whose tokens already fill the sequence, telling
                ' the user which side they are currently building.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' Clearing the tick in code raises CheckedChanged but not Click, so this handler
                ' does not run again and the list is left unchanged.
                coke_ch13.Checked = False

            ElseIf list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") _
           Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") _
           Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") _
             Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                ' Same rejection as above, triggered by any ramp-side token from R-1 to R-32 being
                ' present.
                MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                coke_ch13.Checked = False

            Else
                ' Appending at the end makes the sequence follow the order in which boxes were
                ' ticked. For example, ticking 14 and then 13 gives the list " C-14 ,", " C-13 ,".
                list.Add(" C-13 ,")
            End If
       
        Else
            ' Unticking drops the token wherever it sits in the order; the entries after it move
            ' up one place.
            list.Remove(" C-13 ,")
        End If

        ' The builder is replaced rather than appended to, so the text is recomputed from `list`
        ' alone on every click, including clicks that were rejected and changed nothing.
        finalValue = New StringBuilder()

        ' With an empty list the loop body never runs (0 To -1) and the label becomes an empty
        ' string.
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' Tokens are joined with nothing between them, so the shown text keeps each token's own
        ' spacing and trailing comma, e.g. " C-13 , C-15 ,".
        lblDefSeq.Text = finalValue.ToString()
    End Sub

    ''' <summary>
    ''' Coke-side pit 14. The logic is identical to pit 13 and only the token " C-14 ," differs. Any
    ''' change to the rejection rules has to be repeated in every handler of this region.
    ''' </summary>
    Private Sub coke_ch14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles coke_ch14.Click

        ' True means the box was just ticked by this click.
        If coke_ch14.Checked = True Then
            ' Ticking is refused as soon as the sequence holds a machine-side token, whatever its
            ' position in the list.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") _
           Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") _
           Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") _
             Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' Reverting the box keeps its visible state in step with `list`, which did not
                ' receive " C-14 ,".
                coke_ch14.Checked = False

            ElseIf list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") _
           Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") _
           Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") _
             Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                ' A ramp-side token in the list also blocks this coke-side add.
                MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                coke_ch14.Checked = False

            Else
                ' Only reached when no M or R token numbered 1–32 is present, so every entry
                ' already in the list is coke-side or from an untested number.
                list.Add(" C-14 ,")
            End If
        Else
            ' Clearing the box removes " C-14 ,"; the other selected pits keep their relative
            ' order.
            list.Remove(" C-14 ,")
        End If


        ' A fresh builder makes sure text from an earlier click cannot leak into the new sequence.
        finalValue = New StringBuilder()


        ' Walks `list` by index in stored order, which is tick order.
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' The label ends up showing exactly the concatenation of the current list entries.
        lblDefSeq.Text = finalValue.ToString()
    End Sub


    ''' <summary>
    ''' Coke-side pit 15. It follows the same add, reject or remove steps with the token " C-15 ,".
    ''' </summary>
    Private Sub coke_ch15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles coke_ch15.Click

        ' The checked test reads the state after the click has toggled it.
        If coke_ch15.Checked = True Then
            ' Any machine-side token from M-1 to M-32 stops the add.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") _
           Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") _
           Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") _
             Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' The user's tick is undone because the token was not stored.
                coke_ch15.Checked = False

            ElseIf list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") _
           Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") _
           Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") _
             Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                ' Any ramp-side token from R-1 to R-32 likewise stops the add.
                MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                coke_ch15.Checked = False

            Else
                ' Added last, so " C-15 ," appears at the end of the label text.
                list.Add(" C-15 ,")
            End If
        Else
            ' Removing the token shortens the sequence by one entry.
            list.Remove(" C-15 ,")
        End If

        ' The label text is rebuilt in full on every click.
        finalValue = New StringBuilder()

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' A rejected click reproduces the same text as before, since the list is unchanged.
        lblDefSeq.Text = finalValue.ToString()
    End Sub


    ''' <summary>
    ''' Coke-side pit 16, token " C-16 ,". It is the last coke-side handler here and keeps the same
    ''' rules as pits 13–15.
    ''' </summary>
    Private Sub coke_ch16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles coke_ch16.Click

        ' A value of True is the newly ticked state.
        If coke_ch16.Checked = True Then
            ' The check is against machine-side tokens M-1 to M-32.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") _
           Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") _
           Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") _
             Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' Setting Checked from code does not re-enter this Click handler.
                coke_ch16.Checked = False

            ElseIf list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") _
           Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") _
           Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") _
             Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                ' Ramp-side tokens block the add in the same way.
                MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                coke_ch16.Checked = False

            Else
                ' For example, ticking pits 13, 15 and then 16 gives " C-13 , C-15 , C-16 ,".
                list.Add(" C-16 ,")
            End If
        Else
            ' Unticking 16 after that example leaves " C-13 , C-15 ,".
            list.Remove(" C-16 ,")
        End If

        finalValue = New StringBuilder()

        For i As Integer = 0 To list.Count - 1
            ' The loop only reads `list` and never changes it.
            finalValue.Append(list.Item(i))

        Next
        ' This is the same label that the machine-side handlers below write.
        lblDefSeq.Text = finalValue.ToString()
    End Sub

#End Region

#Region "Machin Side Pits"

    ''' <summary>
    ''' Machine-side pit 5. It mirrors the coke-side handlers, but the blocked sides are coke
    ''' (C-1..C-32) and ramp (R-1..R-32), and the token added or removed is " M-5 ,". Together with
    ''' the coke handlers this keeps the list to a single side.
    ''' </summary>
    Private Sub mc_ch5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mc_ch5.Click

        ' The Checked state has already been toggled by the click at this point.
        If mc_ch5.Checked = True Then
            ' Whole-element match again, so " C-1 ," is distinct from " C-13 ,". Only C numbers
            ' from 1 to 32 are tested.
            If list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") _
           Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") _
           Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") _
             Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,") Then
                ' The message names the coke side because coke tokens already fill the sequence.
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ' Unticking from code raises no Click event, so `list` is untouched.
                mc_ch5.Checked = False

            ElseIf list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") _
           Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") _
           Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") _
             Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                ' Ramp-side tokens also prevent adding a machine-side pit.
                MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                mc_ch5.Checked = False

            Else
                ' Appended in tick order. If the list already holds " M-7 ,", ticking 5 gives "
                ' M-7 , M-5 ,".
                list.Add(" M-5 ,")
            End If
        Else
            ' The token is removed when the box is cleared.
            list.Remove(" M-5 ,")
        End If

        ' The sequence text is recomputed from the list on every click.
        finalValue = New StringBuilder()

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' The label becomes the empty string once the last token is removed.
        lblDefSeq.Text = finalValue.ToString()
    End Sub


    ''' <summary>
    ''' Machine-side pit 6, with token " M-6 ,". The rules match pit 5.
    ''' </summary>
    Private Sub mc_ch6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mc_ch6.Click

        ' True here is the state after the click.
        If mc_ch6.Checked = True Then
            ' Coke-side tokens C-1 to C-32 block this add.
            If list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") _
           Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") _
           Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") _
             Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,") Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ' Reverting the tick keeps the box consistent with the list.
                mc_ch6.Checked = False

            ElseIf list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") _
           Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") _
           Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") _
             Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                ' Ramp-side tokens R-1 to R-32 block it too.
                MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                mc_ch6.Checked = False

            Else
                ' Reached only when no C or R token in the tested range is present.
                list.Add(" M-6 ,")
            End If
        Else
            ' Removal leaves the order of the remaining machine-side tokens intact.
            list.Remove(" M-6 ,")
        End If

        ' The old builder is discarded so the text reflects only the current list.
        finalValue = New StringBuilder()

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' The label shows the tokens joined back to back.
        lblDefSeq.Text = finalValue.ToString()
    End Sub


    ''' <summary>
    ''' Machine-side pit 7, token " M-7 ,". Same checks as pits 5 and 6.
    ''' </summary>
    Private Sub mc_ch7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mc_ch7.Click

        ' The box state here is after toggling.
        If mc_ch7.Checked = True Then
            ' The add is rejected when any coke-side token is in the sequence.
            If list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") _
           Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") _
           Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") _
             Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,") Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ' The box is unticked because the token was not added.
                mc_ch7.Checked = False

            ElseIf list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") _
           Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") _
           Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") _
             Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                ' The add is also rejected when any ramp-side token is in the sequence.
                MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                mc_ch7.Checked = False

            Else
                ' Goes to the end of the sequence.
                list.Add(" M-7 ,")
            End If
        Else
            ' Clearing the box takes " M-7 ," out of the sequence.
            list.Remove(" M-7 ,")
        End If

        ' Rebuilding runs whichever branch was taken above.
        finalValue = New StringBuilder()

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' The label reflects the list after this click.
        lblDefSeq.Text = finalValue.ToString()
    End Sub


    ''' <summary>
    ''' Machine-side pit 8, token " M-8 ,", following the shared pattern.
    ''' </summary>
    Private Sub mc_ch8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mc_ch8.Click

        ' Checked reports the new state.
        If mc_ch8.Checked = True Then
            ' Coke-side tokens in the list stop the add.
            If list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") _
           Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") _
           Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") _
             Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,") Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ' Unticking in code does not raise Click, so there is no second pass.
                mc_ch8.Checked = False

            ElseIf list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") _
           Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") _
           Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") _
             Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                ' Ramp-side tokens in the list stop the add.
                MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                mc_ch8.Checked = False

            Else
                ' Appended after any machine-side pits already chosen.
                list.Add(" M-8 ,")
            End If
        Else
            ' Unticking removes this pit's token.
            list.Remove(" M-8 ,")
        End If

        ' A new builder is used for the full rebuild.
        finalValue = New StringBuilder()

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' The label text is refreshed from the list.
        lblDefSeq.Text = finalValue.ToString()
    End Sub


    ''' <summary>
    ''' Machine-side pit 9, token " M-9 ,". It is the last handler in the file and follows the same
    ''' rules.
    ''' </summary>
    Private Sub mc_ch9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mc_ch9.Click

        ' True is the state just set by the click.
        If mc_ch9.Checked = True Then
            ' A coke-side token numbered 1–32 blocks the add.
            If list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") _
           Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") _
           Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") _
             Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,") Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ' The box is returned to unticked to match the list.
                mc_ch9.Checked = False

            ElseIf list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") _
           Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") _
           Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") _
             Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                ' A ramp-side token numbered 1–32 blocks the add.
                MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                mc_ch9.Checked = False

            Else
                ' For example, ticking 9 after 5 and 8 gives " M-5 , M-8 , M-9 ,".
                list.Add(" M-9 ,")
            End If
        Else
            ' Removing " M-9 ," from that example leaves " M-5 , M-8 ,".
            list.Remove(" M-9 ,")
        End If

        ' The label text is recomputed from scratch.
        finalValue = New StringBuilder()

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' The label now holds the concatenated sequence after this click.
        lblDefSeq.Text = finalValue.ToString()
    End Sub
#End Region

End Class
