Imports System.Runtime
Imports System.IO.Ports
Imports System.Text
Imports System.Data.OleDb
Imports Coke_Oven.RST_IntVariables
Imports ZedGraph
Imports Coke_Oven.Y_Axis_Ranges
Imports System.Net.Sockets
Partial Public Class Form1
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Handles ticking and clearing of ramp position 20. Click is raised after Checked has toggled,
    ''' so Checked here is already the new state. The handlers for positions 21 to 28 repeat these
    ''' steps with their own token.
    ''' </summary>
    Private Sub ramp_ch20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch20.Click
        ' J is declared without a value, so it starts False. Only the ticking path assigns or
        ' reads it; when the box is being cleared it is never used.
        Dim J As Boolean
        ' Only a tick is screened. Clearing always removes, and ramp entries are never checked
        ' against each other.
        If ramp_ch20.Checked = True Then
            ' Or evaluates every Contains call without stopping at the first hit, and each call
            ' scans the whole list. J ends up true when any one of the listed M entries is
            ' present.
            J = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
                            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
                            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
                            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
                            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
                             list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
                            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            ' A ramp position is refused while the sequence already holds one of the M entries
            ' above.
            If J = True Then
                ' MsgBox is modal, so the box stays visibly ticked until the operator dismisses
                ' the message, and only then does the next line clear it. The message is about the
                ' M entries found: while any entry from M-1 to M-32 is in list, no ramp position
                ' can join the sequence.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' Setting Checked in code does not raise Click again, so the handler is not
                ' re-entered. The list is left unchanged on refusal.
                ramp_ch20.Checked = False
            Else
                ' Reached only when no M entry matched, so when both kinds are present the M
                ' message is the one shown.
                J = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or _
                                list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or _
                                list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or _
                                list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or _
                                list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or _
                                list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or _
                                list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                ' A ramp position is likewise refused while any of the listed C entries is
                ' present.
                If J = True Then
                    ' Reached only when no M entry was found but at least one entry from C-1 to
                    ' C-32 was. For example, with list holding only " C-5 ," a tick on position 20
                    ' is refused and the label is rebuilt to show just " C-5 ,".
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ' Nothing was added on this path, so there is nothing to undo in list.
                    ' Resetting Checked keeps the box in step with list, which still holds no "
                    ' R-20 ," entry.
                    ramp_ch20.Checked = False
                Else

                    ' Appended at the end, so the shown order is the order of acceptance. Ticking
                    ' 22 and then 20 shows " R-22 , R-20 ,". This token must match the one removed
                    ' below exactly, or clearing the box leaves the entry behind.
                    list.Add(" R-20 ,")
                End If
            End If
        Else
            ' Remove deletes only the first matching entry. It returns False without error when
            ' there is none, as after a refused tick.
            list.Remove(" R-20 ,")
        End If
        ' Runs on every path, refusals included, so the label always reflects list. An empty list
        ' gives an empty label.
        finalValue = New StringBuilder
        ' For an empty list the range 0 To -1 runs zero times.
        For d As Integer = 0 To list.Count - 1
            ' Each token carries its own leading space and trailing comma, so plain appending with
            ' no separator still gives a readable sequence. For example, entries " R-21 ,", " R-20
            ' ," and " R-25 ," give " R-21 , R-20 , R-25 ,".
            finalValue.Append(list.Item(d))
        Next
        ' The label text is replaced, not added to, so it matches list whichever handler changed
        ' list last. Every handler in this file ends with the same rebuild.
        lblDefSeq.Text = finalValue.ToString
    End Sub


    ''' <summary>
    ''' Same rules as ramp_ch20_Click, for ramp position 21 and token " R-21 ,".
    ''' </summary>
    Private Sub ramp_ch21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch21.Click
        Dim J As Boolean
        ' Checked already holds the state after the click toggled it. True means position 21 has
        ' just been ticked, and False means it has just been cleared.
        If ramp_ch21.Checked = True Then
            ' Each test compares whole entries with the listed tokens. Only numbers 1 to 32 are
            ' screened, so an M entry with any other number would not block this tick.
            J = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
                            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
                            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
                            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
                            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
                             list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
                            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            ' When an M entry is found, the C test below is skipped and the handler goes straight
            ' to the refusal.
            If J = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' This assignment undoes the tick without raising Click again. Because no entry
                ' was added, list needs no change.
                ramp_ch21.Checked = False
            Else
                ' This overwrites J with the C result, so the earlier M result no longer counts.
                ' Add is reached only when both screens come out False.
                J = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or _
                                list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or _
                                list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or _
                                list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or _
                                list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or _
                                list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or _
                                list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                ' For example, if list holds " C-9 ," and nothing from M, the M screen gives False
                ' and this one gives True, so the tick is refused.
                If J = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ramp_ch21.Checked = False
                Else
                    ' Must match the token removed on clearing exactly.
                    list.Add(" R-21 ,")

                End If
            End If
        Else
            ' Does nothing when the entry is absent, as after a refused tick.
            list.Remove(" R-21 ,")
        End If
        ' Each click makes a fresh builder for the shared finalValue, so text from an earlier
        ' rebuild never carries over.
        finalValue = New StringBuilder
        For d As Integer = 0 To list.Count - 1
            ' Item(d) reads entries by index from 0 upward, so the label keeps the order in which
            ' entries were accepted.
            finalValue.Append(list.Item(d))
        Next
        ' For example, with " R-20 ," and " R-21 ," in list in that order, the label reads " R-20
        ' , R-21 ,".
        lblDefSeq.Text = finalValue.ToString

    End Sub

    ''' <summary>
    ''' Same rules as ramp_ch20_Click, for ramp position 22 and token " R-22 ,".
    ''' </summary>
    Private Sub ramp_ch22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch22.Click
        ' J holds the result of whichever screen ran last. When the box is being cleared it keeps
        ' its starting value of False.
        Dim J As Boolean
        If ramp_ch22.Checked = True Then
            ' All thirty-two M tests run on every tick, because Or evaluates both sides. A match
            ' on M-1 still runs the other thirty-one calls.
            J = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
                           list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
                           list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
                           list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
                           list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
                            list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
                           list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            ' Refusal is decided by the M screen alone here, and the C screen is not run.
            If J = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' Unticking in code restores the box to its state before the click. It does not
                ' raise Click, so the Remove branch is not entered.
                ramp_ch22.Checked = False
            Else
                ' For example, with " C-12 ," in list, all thirty-two M tests give False and this
                ' test gives True, so position 22 is not added.
                J = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or _
                                list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or _
                                list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or _
                                list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or _
                                list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or _
                                list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or _
                                list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                ' With no C entry present either, the else branch adds " R-22 ," at the end of
                ' list.
                If J = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ' Leaves list untouched, so it still has no " R-22 ," entry. The rebuild below
                    ' then shows the same text as before this click.
                    ramp_ch22.Checked = False
                Else
                    ' Must match the token removed on clearing exactly.
                    list.Add(" R-22 ,")
                End If
            End If
        Else
            ' Does nothing when the entry is absent, as after a refused tick.
            list.Remove(" R-22 ,")
        End If
        ' The rebuild runs on the add, refuse and remove paths alike.
        finalValue = New StringBuilder
        ' When list is empty the loop body never runs, and the label becomes an empty string.
        For d As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(d))
        Next
        ' For example, after " R-22 ," is removed from " R-20 , R-22 , R-24 ,", the label reads "
        ' R-20 , R-24 ,".
        lblDefSeq.Text = finalValue.ToString

    End Sub


    ''' <summary>
    ''' Same rules as ramp_ch20_Click, for ramp position 23 and token " R-23 ,".
    ''' </summary>
    Private Sub ramp_ch23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch23.Click
        Dim J As Boolean
        ' Ticked means the new state is on. Screening happens only here; clearing goes straight to
        ' Remove.
        If ramp_ch23.Checked = True Then
            ' The spaces and the trailing comma are part of each token. An entry written without
            ' them would not match and would not block this tick.
            J = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
                           list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
                           list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
                           list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
                           list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
                            list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
                           list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            ' Any single M entry is enough to refuse position 23, however many ramp entries list
            ' already holds.
            If J = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' This runs after the operator closes the message, because MsgBox does not return
                ' until it is dismissed.
                ramp_ch23.Checked = False
            Else
                ' This runs only when the M screen found nothing. If list holds both kinds, the M
                ' message above is the one shown.
                J = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or _
                                list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or _
                                list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or _
                                list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or _
                                list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or _
                                list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or _
                                list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                ' A True result here means at least one entry from C-1 to C-32 is in list.
                If J = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ' The box goes back to unticked, and list keeps exactly the entries it had
                    ' before the click.
                    ramp_ch23.Checked = False
                Else
                    ' Must match the token removed on clearing exactly.
                    list.Add(" R-23 ,")
                End If
            End If
        Else
            ' Does nothing when the entry is absent, as after a refused tick.
            list.Remove(" R-23 ,")
        End If
        ' finalValue is rebuilt from scratch, so the label never shows a leftover token from an
        ' earlier state of list.
        finalValue = New StringBuilder
        For d As Integer = 0 To list.Count - 1
            ' Entries are joined in index order, with no separator beyond what each token already
            ' carries.
            finalValue.Append(list.Item(d))
        Next
        ' The label is the only place this handler shows the sequence, and it reflects list as it
        ' stands after this click.
        lblDefSeq.Text = finalValue.ToString

    End Sub

    ''' <summary>
    ''' Same rules as ramp_ch20_Click, for ramp position 24 and token " R-24 ,".
    ''' </summary>
    Private Sub ramp_ch24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch24.Click
        Dim J As Boolean
        ' The state tested here is the one after the toggle. A refused tick is reversed below, and
        ' a clear removes " R-24 ,".
        If ramp_ch24.Checked = True Then
            ' Ramp entries are not part of either screen, so a list holding other R entries always
            ' passes through to Add.
            J = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
                           list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
                           list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
                           list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
                           list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
                            list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
                           list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            ' For example, with " M-3 ," in list, this test is True and position 24 is refused.
            If J = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' Unticking here keeps the box in step with list, which still holds no " R-24 ,"
                ' entry.
                ramp_ch24.Checked = False
            Else
                ' The C screen uses the same thirty-two numbers as the M screen, 1 to 32.
                J = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or _
                                list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or _
                                list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or _
                                list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or _
                                list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or _
                                list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or _
                                list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                ' Refused when any C entry is present, even if list also holds ramp entries.
                If J = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ' This resets the box without raising Click, so list is not changed on
                    ' refusal.
                    ramp_ch24.Checked = False
                Else
                    ' Must match the token removed on clearing exactly.
                    list.Add(" R-24 ,")
                End If
            End If
        Else
            ' Does nothing when the entry is absent, as after a refused tick.
            list.Remove(" R-24 ,")
        End If
        ' A new StringBuilder is assigned on every path, including a refusal, where the text comes
        ' out the same as before.
        finalValue = New StringBuilder
        For d As Integer = 0 To list.Count - 1
            ' Each entry is appended exactly as stored. No trimming or reformatting is done.
            finalValue.Append(list.Item(d))
        Next
        ' The label ends with the trailing comma of the last entry. For example, " R-24 ," alone
        ' gives " R-24 ,".
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as ramp_ch20_Click, for ramp position 25 and token " R-25 ,".
    ''' </summary>
    Private Sub ramp_ch25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch25.Click
        Dim J As Boolean
        ' True means the operator has just ticked position 25, so the entry is screened before it
        ' is added.
        If ramp_ch25.Checked = True Then
            ' The result does not depend on where in list an M entry sits. Contains checks every
            ' position.
            J = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
                            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
                            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
                            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
                            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
                             list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
                            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            ' When an M entry is present, position 25 is refused whatever ramp entries are already
            ' in list.
            If J = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' Returning the box to unticked means a later tick will run these same screens
                ' again.
                ramp_ch25.Checked = False
            Else
                ' Only entries from C-1 to C-32 are tested here. Anything else in list does not
                ' affect the result.
                J = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or _
                                  list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or _
                                  list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or _
                                  list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or _
                                  list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or _
                                  list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or _
                                  list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                ' Both screens must give False before " R-25 ," is added.
                If J = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ' On refusal list is unchanged, so the rebuild below shows the same sequence
                    ' as before the click.
                    ramp_ch25.Checked = False
                Else
                    ' Must match the token removed on clearing exactly.
                    list.Add(" R-25 ,")
                End If
            End If
        Else
            ' Does nothing when the entry is absent, as after a refused tick.
            list.Remove(" R-25 ,")
        End If
        ' The label is rebuilt every time, whether list changed or not.
        finalValue = New StringBuilder
        For d As Integer = 0 To list.Count - 1
            ' The loop reads list at the moment of the click, including any entries added by other
            ' handlers.
            finalValue.Append(list.Item(d))
        Next
        ' For example, ticking 25 with " R-20 ," already in list gives " R-20 , R-25 ,".
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as ramp_ch20_Click, for ramp position 26 and token " R-26 ,".
    ''' </summary>
    Private Sub ramp_ch26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch26.Click
        Dim J As Boolean
        ' Checked already reflects the click. Clearing the box skips both screens and goes
        ' straight to Remove.
        If ramp_ch26.Checked = True Then
            ' A match on any of the thirty-two M tokens makes J True. The order of the tests does
            ' not change the result.
            J = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
                            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
                            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
                            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
                            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
                             list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
                            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            ' The M check comes first, so its message wins when list holds entries of both kinds.
            If J = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' After the message is dismissed, position 26 goes back to unticked and list is
                ' unchanged.
                ramp_ch26.Checked = False
            Else
                ' This runs only after the M screen found nothing.
                J = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or _
                                  list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or _
                                  list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or _
                                  list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or _
                                  list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or _
                                  list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or _
                                  list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                ' For example, with " C-30 ," in list, this test is True and " R-26 ," is not
                ' added.
                If J = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ' Setting Checked in code does not raise Click, so this handler runs once per
                    ' operator click.
                    ramp_ch26.Checked = False
                Else
                    ' Must match the token removed on clearing exactly.
                    list.Add(" R-26 ,")
                End If
            End If
        Else
            ' Does nothing when the entry is absent, as after a refused tick.
            list.Remove(" R-26 ,")
        End If
        ' The shared finalValue is replaced, so any earlier builder is no longer used.
        finalValue = New StringBuilder
        For d As Integer = 0 To list.Count - 1
            ' Entries appear in the label in the same order as their positions in list.
            finalValue.Append(list.Item(d))
        Next
        ' The label shows list as it stands after any add or remove made by this click.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as ramp_ch20_Click, for ramp position 27 and token " R-27 ,".
    ''' </summary>
    Private Sub ramp_ch27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch27.Click
        Dim J As Boolean
        ' True means a tick, which is screened. False means a clear, which only removes.
        If ramp_ch27.Checked = True Then
            ' Only exact entries count. " M-1 ," does not match " M-10 ," because the two strings
            ' are compared whole.
            J = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
                            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
                            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
                            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
                            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
                             list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
                            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            ' Any M entry in list refuses position 27.
            If J = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' The tick is undone in code, and list keeps the entries it had.
                ramp_ch27.Checked = False
            Else
                ' This runs only when no M entry was found. It decides between refusing and adding
                ' " R-27 ,".
                J = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or _
                                  list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or _
                                  list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or _
                                  list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or _
                                  list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or _
                                  list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or _
                                  list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                ' True means list holds at least one C entry, so the ramp tick is refused.
                If J = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ' This undoes the tick without re-entering the handler, so no Remove is
                    ' attempted for the refused entry.
                    ramp_ch27.Checked = False
                Else
                    ' Must match the token removed on clearing exactly.
                    list.Add(" R-27 ,")
                End If
            End If
        Else
            ' Does nothing when the entry is absent, as after a refused tick.
            list.Remove(" R-27 ,")
        End If
        ' Every path ends with this rebuild, so the label is current after each click.
        finalValue = New StringBuilder
        For d As Integer = 0 To list.Count - 1
            ' The text is built by plain concatenation. For example, " R-27 ," after " R-26 ,"
            ' reads " R-26 , R-27 ,".
            finalValue.Append(list.Item(d))
        Next
        ' When list is empty, the label becomes empty.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as ramp_ch20_Click, for ramp position 28 and token " R-28 ,".
    ''' </summary>
    Private Sub ramp_ch28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch28.Click
        Dim J As Boolean
        ' As in the other handlers, Checked is read after the toggle.
        If ramp_ch28.Checked = True Then
            ' Thirty-two fixed M tokens are compared against the current entries of list.
            J = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
                            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
                            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
                            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
                            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
                             list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
                            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            ' When an M entry is present, the tick on position 28 is refused and the C screen is
            ' skipped.
            If J = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' This runs after the operator has closed the message, and it leaves list
                ' unchanged.
                ramp_ch28.Checked = False
            Else
                ' For example, with an empty list, both screens give False and " R-28 ," becomes
                ' the only entry.
                J = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or _
                                  list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or _
                                  list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or _
                                  list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or _
                                  list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or _
                                  list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or _
                                  list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                ' Any C entry from 1 to 32 refuses the ramp tick.
                If J = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ' The box is reset to match list, which holds no " R-28 ," entry after a
                    ' refusal.
                    ramp_ch28.Checked = False
                Else
                    ' Must match the token removed on clearing exactly.
                    list.Add(" R-28 ,")
                End If
            End If
        Else
            ' Does nothing when the entry is absent, as after a refused tick.
            list.Remove(" R-28 ,")
        End If
        ' This is the same rebuild as in the other handlers, so the label always shows list in
        ' full.
        finalValue = New StringBuilder
        For d As Integer = 0 To list.Count - 1
            ' Each stored token is appended in order, with its own spacing and comma.
            finalValue.Append(list.Item(d))
        Next
        ' For example, " R-20 ," through " R-28 ," all ticked in order give a label of nine
        ' tokens, ending in " R-28 ,".
        lblDefSeq.Text = finalValue.ToString
    End Sub


End Class
