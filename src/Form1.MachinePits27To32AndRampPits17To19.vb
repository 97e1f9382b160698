Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles ticks and unticks of the box for machine-side pit 27 and keeps the shared list and
    ''' the lblDefSeq label in step. A tick adds the token " M-27 ," only when the list holds no
    ''' coke-side (C-) and no ramp-side (R-) token; otherwise it warns and clears the box. An untick
    ''' removes the token. Every path, refused ones included, ends by rebuilding the label from the
    ''' list.
    ''' </summary>
    Private Sub mc_ch27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mc_ch27.CheckedChanged
        ' Checked already holds the new state when CheckedChanged fires, so True means the user
        ' just ticked the box and False means it was just cleared.
        If mc_ch27.Checked = True Then
            ' Each Contains call compares a whole list entry with the exact token, so the leading
            ' space and trailing " ," must match. A bare "C-5" would not count. Only numbers 1
            ' through 32 are tested. Or, unlike OrElse, does not short-circuit, so all 32 lookups
            ' run even after one matches. Example: list = {" C-4 ,"} gives cnt_c = True.
            Dim cnt_c As Boolean = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
            ' Coke-side entries are tested before ramp-side ones, so a list holding both kinds
            ' shows only the coke-side message.
            If cnt_c = True Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ' Clearing the box inside its own CheckedChanged handler runs this method again
                ' with Checked False. That nested run takes the Else branch, calls Remove for a
                ' token that was never added, and redraws the label before control comes back
                ' here.
                mc_ch27.Checked = False
            Else
                ' Reached only when no C- token is present. This second scan means a machine-side
                ' pit can join the sequence only if every current entry is machine-side, or if the
                ' list is empty.
                Dim cnt As Boolean = list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,")
                ' When a ramp-side entry exists the tick is refused and undone the same way as the
                ' coke-side case, so the list never mixes M- tokens with R- tokens through this
                ' handler.
                If cnt = True Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch27.Checked = False

                Else

                    ' Add appends to the end, so the sequence keeps the order in which boxes were
                    ' ticked. It does not check for an existing copy. The pairing of add on tick
                    ' and remove on untick is what keeps a single " M-27 ," in the list.
                    list.Add(" M-27 ,")

                End If
            End If
        Else

            ' The untick path needs no side check. It removes the exact token that the tick path
            ' added.
            list.Remove(" M-27 ,")

        End If
        ' A fresh builder is created on every call, so the text always reflects the whole current
        ' list and never adds onto an earlier rebuild.
        finalValue = New StringBuilder()

        ' With an empty list the range is 0 To -1, so the body never runs and the label is
        ' cleared.
        For i = 0 To list.Count - 1

            finalValue.Append(list(i))
        Next
        ' The entries are joined with no extra separator because each token carries its own spaces
        ' and comma. Example: {" M-3 ,", " M-27 ,"} becomes " M-3 , M-27 ,".
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Works the same way for machine-side pit 28 and its token " M-28 ,". It refuses a tick while
    ''' any C- or R- entry is listed and rebuilds the label on every exit.
    ''' </summary>
    Private Sub mc_ch28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mc_ch28.CheckedChanged
        If mc_ch28.Checked = True Then
            ' The 32 exact-token lookups all run because Or does not short-circuit. Any single C-
            ' entry from 1 to 32 makes cnt_c True.
            Dim cnt_c As Boolean = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
            If cnt_c = True Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ' Clearing the box here raises CheckedChanged again. The nested call takes the
                ' removal branch and redraws the label, then this outer call finishes and redraws
                ' it once more.
                mc_ch28.Checked = False
            Else
                ' This scan runs only after the coke-side check passed, so the ramp-side warning
                ' appears only for lists with no C- entries.
                Dim cnt As Boolean = list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,")
                If cnt = True Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch28.Checked = False

                Else

                    ' Placed at the end of the list, so pit 28 appears after any machine pits
                    ' ticked earlier. Example: ticking 30 and then 28 yields " M-30 , M-28 ,".
                    list.Add(" M-28 ,")

                End If
            End If
        Else

            ' Removes the token matching this box. Other machine-side entries keep their relative
            ' order.
            list.Remove(" M-28 ,")

        End If
        ' The label is rebuilt from scratch after the refusal path, the add path and the remove
        ' path alike.
        finalValue = New StringBuilder()

        For i = 0 To list.Count - 1

            finalValue.Append(list(i))
        Next
        ' The label text is exactly the concatenation of the list entries in list order.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Handler for machine-side pit 29 with token " M-29 ,". The coke-side check comes first, then
    ''' the ramp-side check, then the add. Unticking removes the token.
    ''' </summary>
    Private Sub mc_ch29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mc_ch29.CheckedChanged
        If mc_ch29.Checked = True Then
            ' A list containing, for example, " C-12 ," makes this True and blocks the tick,
            ' whatever machine-side entries are also present.
            Dim cnt_c As Boolean = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
            If cnt_c = True Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ' The reset re-enters this method through CheckedChanged. That is harmless here
                ' because the Else branch only removes " M-29 ," and redraws the label.
                mc_ch29.Checked = False
            Else
                ' Same exact-match rule: an entry must be precisely " R-n ," with n from 1 to 32
                ' to be detected.
                Dim cnt As Boolean = list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,")
                If cnt = True Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch29.Checked = False

                Else

                    ' Only this branch grows the list. Both refusal branches leave it untouched.
                    list.Add(" M-29 ,")

                End If
            End If
        Else

            ' Runs both on a real untick and on the nested call caused by a refused tick.
            list.Remove(" M-29 ,")

        End If
        ' The builder is replaced rather than cleared, and finalValue always ends up holding the
        ' same text the label shows.
        finalValue = New StringBuilder()

        For i = 0 To list.Count - 1

            finalValue.Append(list(i))
        Next
        ' The result is shown as the current defined sequence.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Handler for machine-side pit 30 and token " M-30 ,". It follows the same accept, refuse and
    ''' remove rules as the other machine-side boxes in this file.
    ''' </summary>
    Private Sub mc_ch30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mc_ch30.CheckedChanged
        If mc_ch30.Checked = True Then
            ' Builds a single flag from 32 exact-token lookups for C-1 through C-32.
            Dim cnt_c As Boolean = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
            If cnt_c = True Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ' Undoing the tick keeps the box state matching list membership: a cleared box
                ' never leaves " M-30 ," behind.
                mc_ch30.Checked = False
            Else
                ' The ramp-side scan covers R-1 through R-32. Entries outside that range would not
                ' block the tick.
                Dim cnt As Boolean = list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,")
                If cnt = True Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch30.Checked = False

                Else

                    ' Example: with list = {" M-27 ,"}, both scans are False, the list becomes {"
                    ' M-27 ,", " M-30 ,"}, and the label reads " M-27 , M-30 ,".
                    list.Add(" M-30 ,")

                End If
            End If
        Else

            ' Untick path: drops this box's token, then falls through to the shared rebuild below.
            list.Remove(" M-30 ,")

        End If
        ' Rebuild step shared by every branch above.
        finalValue = New StringBuilder()

        For i = 0 To list.Count - 1

            finalValue.Append(list(i))
        Next
        ' lblDefSeq is written last, after all list changes, so it never shows a half-updated
        ' sequence.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Handler for machine-side pit 31 and token " M-31 ,", with the same ordering of side checks
    ''' and the same label rebuild.
    ''' </summary>
    Private Sub mc_ch31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mc_ch31.CheckedChanged
        If mc_ch31.Checked = True Then
            ' All 32 lookups run on every tick because Or evaluates both operands.
            Dim cnt_c As Boolean = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
            If cnt_c = True Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ' The nested CheckedChanged call started here removes nothing the user added and
                ' redraws the label early.
                mc_ch31.Checked = False
            Else
                ' Ramp-side scan, reached only when no coke-side token exists.
                Dim cnt As Boolean = list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,")
                If cnt = True Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch31.Checked = False

                Else

                    ' The new token goes after every existing entry, fixing its position in the
                    ' displayed sequence.
                    list.Add(" M-31 ,")

                End If
            End If
        Else

            ' Removing and re-ticking the box moves pit 31 to the end of the sequence, because the
            ' later Add appends it again.
            list.Remove(" M-31 ,")

        End If
        ' The text is regenerated from the list instead of being edited in place, so removals in
        ' the middle of the sequence show correctly.
        finalValue = New StringBuilder()

        For i = 0 To list.Count - 1

            finalValue.Append(list(i))
        Next
        ' Example: list = {} gives an empty label. List = {" M-31 ,"} gives " M-31 ,".
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Handler for machine-side pit 32 and token " M-32 ,". It is identical in logic to the pit
    ''' 27–31 handlers above.
    ''' </summary>
    Private Sub mc_ch32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mc_ch32.CheckedChanged
        If mc_ch32.Checked = True Then
            ' The coke-side test is the first gate for a tick on this box.
            Dim cnt_c As Boolean = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
            If cnt_c = True Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ' Resetting Checked re-enters through CheckedChanged, which runs the removal
                ' branch once before this call continues.
                mc_ch32.Checked = False
            Else
                ' Second gate: any R- entry from 1 to 32 blocks the tick.
                Dim cnt As Boolean = list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,")
                If cnt = True Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch32.Checked = False

                Else

                    ' Reached only when both gates pass, meaning the list holds only M- entries or
                    ' nothing at all.
                    list.Add(" M-32 ,")

                End If
            End If
        Else

            ' Untick removes only " M-32 ,". Entries for other boxes stay.
            list.Remove(" M-32 ,")

        End If
        ' Shared rebuild after add, refusal or removal.
        finalValue = New StringBuilder()

        For i = 0 To list.Count - 1

            finalValue.Append(list(i))
        Next
        ' The label always ends up equal to the joined list entries.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Ramp-side pit 17 box, wired to Click rather than CheckedChanged, so clearing Checked below
    ''' does not call this method again. A tick adds " R-17 ," only when the list holds no M- and no
    ''' C- token. An untick removes it, and the label is rebuilt on every exit.
    ''' </summary>
    Private Sub ramp_ch17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch17.Click
        ' The branch is chosen by the box's Checked state as read during the Click event.
        If ramp_ch17.Checked = True Then
            ' Machine-side entries are checked first. Any exact " M-n ," with n from 1 to 32 sets
            ' cnt_M. Example: list = {" M-27 ,"} gives True.
            Dim cnt_M As Boolean = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            If cnt_M = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' Because this handler listens to Click, this reset does not re-enter it, and the
                ' list is left exactly as it was.
                ramp_ch17.Checked = False
            Else

                ' cntR is computed from C- tokens, not R- tokens. A True value blocks the tick, so
                ' ramp-side pits join only a list of R- entries or an empty one.
                Dim cntR As Boolean = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                If cntR = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ramp_ch17.Checked = False
                Else
                    ' Appended last, so the ramp sequence keeps click order. Example: ticking 19
                    ' and then 17 yields " R-19 , R-17 ,".
                    list.Add(" R-17 ,")

                End If

            End If
        Else

            ' Untick removes this box's token. No side check is needed because removal cannot mix
            ' sides.
            list.Remove(" R-17 ,")

        End If
        ' The label is rebuilt after every branch, including the two refusals, which leave the
        ' list unchanged.
        finalValue = New StringBuilder()

        For i = 0 To list.Count - 1

            finalValue.Append(list(i))
        Next
        ' The joined entries become the displayed sequence.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Ramp-side pit 18 box using Click, with token " R-18 ,". It applies the same
    ''' machine-side-first, then coke-side refusal rules as pit 17.
    ''' </summary>
    Private Sub ramp_ch18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch18.Click
        If ramp_ch18.Checked = True Then
            ' The 32 M- lookups all run because Or does not short-circuit.
            Dim cnt_M As Boolean = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            If cnt_M = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' No re-entry occurs here because clearing Checked does not raise Click.
                ramp_ch18.Checked = False
            Else

                ' Coke-side gate, reached only when no machine-side token exists.
                Dim cntR As Boolean = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                If cntR = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ramp_ch18.Checked = False
                Else
                    ' Only this branch changes the list on a tick.
                    list.Add(" R-18 ,")

                End If

            End If
        Else

            ' Drops " R-18 ," when the box is cleared.
            list.Remove(" R-18 ,")

        End If
        ' Fresh builder, so the text reflects only the current list.
        finalValue = New StringBuilder()

        For i = 0 To list.Count - 1

            finalValue.Append(list(i))
        Next
        ' Example: {" R-17 ,", " R-18 ,"} displays " R-17 , R-18 ,".
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Ramp-side pit 19 box using Click, with token " R-19 ,". It follows the same rules and the
    ''' same rebuild as the pit 17 and 18 boxes.
    ''' </summary>
    Private Sub ramp_ch19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch19.Click
        If ramp_ch19.Checked = True Then
            ' Any M- token from 1 to 32 blocks this tick.
            Dim cnt_M As Boolean = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            If cnt_M = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' The reset only clears the box. The list already lacks " R-19 ," on this path.
                ramp_ch19.Checked = False
            Else

                ' Any C- token from 1 to 32 blocks this tick as well.
                Dim cntR As Boolean = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                If cntR = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ramp_ch19.Checked = False
                Else
                    ' Added at the end of the list once both gates pass.
                    list.Add(" R-19 ,")

                End If

            End If
        Else

            ' Untick path for pit 19.
            list.Remove(" R-19 ,")

        End If
        ' Rebuild shared by all three outcomes.
        finalValue = New StringBuilder()

        For i = 0 To list.Count - 1

            finalValue.Append(list(i))
        Next
        ' An empty list leaves the label cleared, because the loop body never runs.
        lblDefSeq.Text = finalValue.ToString
    End Sub

End Class
