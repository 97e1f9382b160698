' Handles clicks on the ramp pit check boxes 4 to 12. Each box adds or removes its own " R-n ,"
' entry in the shared list field, then redraws lblDefSeq from that list. A tick is accepted only
' when the list holds none of the machine entries " M-1 ," to " M-32 ," and none of the coke
' entries " C-1 ," to " C-32 ,". Otherwise a message box appears and the box is cleared again.
' Every handler ends by rebuilding finalValue from the whole list in its stored order, so the
' label always matches the list after any click.
Imports System.Text
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toggles " R-4 ," in the sequence list. Each handler in this class repeats the same steps and
    ''' changes only the control and the entry text, so any change to the mixing rule or the label
    ''' rebuild has to be copied into all nine of them.
    ''' </summary>
    Private Sub ramp_ch4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch4.Click

        ' The code treats Checked = True as the box having just been ticked, so the add branch
        ' runs on a tick and the remove branch runs on an untick.
        If ramp_ch4.Checked = True Then
            Dim Machine As Boolean
            ' Machine becomes True if any of the 32 machine entries is present. VB's Or does not
            ' short-circuit, so all 32 Contains calls run even after an early hit. Pit numbers
            ' above 32 are not looked for.
            Machine = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") _
                        Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            ' A ramp entry may not join a sequence that already holds a machine side pit, so the
            ' tick is refused.
            If Machine = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' Clearing the box keeps it in step with the list, since nothing was added. The
                ' rebuild below still runs and simply redraws the unchanged list.
                ramp_ch4.Checked = False
            Else
                Dim Coke As Boolean
                ' The coke check runs only when no machine entry was found, so each click shows at
                ' most one message box.
                Coke = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") _
                            Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                ' Example: if the list holds " C-3 ,", Contains(" C-3 ,") makes Coke True, R-4 is
                ' refused and the box is cleared.
                If Coke = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ramp_ch4.Checked = False
                Else
                    ' Add puts the entry at the end, so its place in the sequence follows click
                    ' order rather than pit number. Ticking 7 and then 4 gives " R-7 , R-4 ,".
                    list.Add(" R-4 ,")
                End If

            End If

        Else
            ' Removes the entry by its exact text. The remaining entries keep their relative
            ' order.
            list.Remove(" R-4 ,")
        End If

        ' A fresh builder is made on every click, so text from earlier clicks never piles up in
        ' finalValue.
        finalValue = New StringBuilder()
        ' Each stored entry already carries its leading space and trailing comma, so the loop
        ' appends them as they are with no separator of its own.
        For i As Integer = 0 To (list.Count - 1)
            finalValue.Append(list(i))
        Next
        ' For an empty list the loop bounds are 0 To -1, the body never runs, and the label is set
        ' to the empty builder's text.
        lblDefSeq.Text = finalValue.ToString

    End Sub

    ''' <summary>
    ''' Applies the same mixing rule for entry " R-5 ,". Only machine and coke entries block a tick;
    ''' existing ramp entries do not.
    ''' </summary>
    Private Sub ramp_ch5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch5.Click

        If ramp_ch5.Checked = True Then
            Dim Machine As Boolean
            ' Example: with only " R-4 ," in the list, none of the 32 machine texts match, so
            ' Machine stays False and the coke check follows.
            Machine = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") _
                        Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            If Machine = True Then
                ' The message text is the same in every handler, whichever ramp box was clicked.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ramp_ch5.Checked = False
            Else
                Dim Coke As Boolean
                ' Machine and coke entries are tested separately, so a list holding both kinds is
                ' refused by the machine branch first.
                Coke = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") _
                            Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                If Coke = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ramp_ch5.Checked = False
                Else
                    ' Example: with " R-4 ," already present, ticking this box leaves the list as
                    ' " R-4 ,", " R-5 ," and the label as " R-4 , R-5 ,".
                    list.Add(" R-5 ,")
                End If

            End If

        Else
            ' Remove is called without a prior Contains check. The label rebuild below runs in
            ' either case.
            list.Remove(" R-5 ,")
        End If
        ' The rebuild runs on every path, including a refused tick, so the label never lags behind
        ' the list.
        finalValue = New StringBuilder()
        For i As Integer = 0 To (list.Count - 1)
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Handles the R-6 box. As with the other ramp boxes, R-6 can only join a list holding no
    ''' machine or coke pit entries from 1 to 32.
    ''' </summary>
    Private Sub ramp_ch6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch6.Click

        If ramp_ch6.Checked = True Then
            Dim Machine As Boolean
            ' Example: a list holding " M-12 ," makes Contains(" M-12 ,") True, so Machine is True
            ' and R-6 is refused before the coke entries are examined.
            Machine = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") _
                        Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            If Machine = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' The box is cleared after the message box closes, because MsgBox blocks until the
                ' user dismisses it.
                ramp_ch6.Checked = False
            Else
                Dim Coke As Boolean
                ' Example: a list holding only " R-4 ," and " R-5 ," matches none of the 32 coke
                ' texts, so Coke is False and R-6 is appended.
                Coke = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") _
                            Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                If Coke = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ramp_ch6.Checked = False
                Else
                    ' The new entry goes after any ramp entries already ticked, making the label
                    ' read, for example, " R-4 , R-5 , R-6 ,".
                    list.Add(" R-6 ,")
                End If

            End If

        Else
            ' Example: unticking 6 in " R-4 , R-6 , R-9 ," leaves " R-4 , R-9 ,".
            list.Remove(" R-6 ,")
        End If

        ' finalValue is a shared field, so every handler overwrites it with the current sequence
        ' text.
        finalValue = New StringBuilder()
        For i As Integer = 0 To (list.Count - 1)
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Toggles " R-7 ," under the same rules as the other ramp boxes.
    ''' </summary>
    Private Sub ramp_ch7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch7.Click

        If ramp_ch7.Checked = True Then
            Dim Machine As Boolean
            ' The leading space and trailing comma make each searched text distinct, so " M-3 ,"
            ' never equals " M-32 ,".
            Machine = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") _
                        Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            If Machine = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' Because the box is cleared, a later click ticks it again and repeats the whole
                ' check against the list as it stands then.
                ramp_ch7.Checked = False
            Else
                Dim Coke As Boolean
                ' Only coke pits 1 to 32 are checked. An entry such as " C-33 ," would not set
                ' Coke.
                Coke = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") _
                            Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                If Coke = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ramp_ch7.Checked = False
                Else
                    ' Example: on an empty list, ticking 7 makes the list hold one entry and sets
                    ' the label to " R-7 ,".
                    list.Add(" R-7 ,")
                End If

            End If

        Else
            ' After removal the builder is rebuilt from scratch, so the label drops " R-7 ," in
            ' the same click.
            list.Remove(" R-7 ,")
        End If

        ' The rebuild reads the list in index order, 0 up to Count - 1.
        finalValue = New StringBuilder()
        For i As Integer = 0 To (list.Count - 1)
            finalValue.Append(list(i))
        Next

        ' The label always ends with the trailing comma of the last entry whenever the list is not
        ' empty.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Toggles " R-8 ,". Its checks, message and rebuild match those of ramp_ch4_Click.
    ''' </summary>
    Private Sub ramp_ch8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch8.Click

        If ramp_ch8.Checked = True Then
            Dim Machine As Boolean
            ' All 32 machine lookups are evaluated on every tick of this box, even when the list
            ' is empty.
            Machine = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") _
                        Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            If Machine = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' Refusal leaves list unchanged, so the rebuilt label shows exactly what it showed
                ' before the click.
                ramp_ch8.Checked = False
            Else
                Dim Coke As Boolean
                ' Example: " C-1 ," alone is enough to refuse R-8, and the same holds for " C-32
                ' ,".
                Coke = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") _
                            Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                If Coke = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ramp_ch8.Checked = False
                Else
                    ' Example: ticking 4, 8 and 5 in that order gives " R-4 , R-8 , R-5 ,".
                    list.Add(" R-8 ,")
                End If

            End If

        Else
            ' Example: unticking 8 in " R-4 , R-8 , R-5 ," leaves " R-4 , R-5 ,", with the order
            ' of the others kept.
            list.Remove(" R-8 ,")
        End If

        ' The label text is derived only from list here, never from the check box states.
        finalValue = New StringBuilder()
        For i As Integer = 0 To (list.Count - 1)
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Toggles " R-9 ," under the shared rule that ramp pits are never mixed with machine or coke
    ''' pits 1 to 32.
    ''' </summary>
    Private Sub ramp_ch9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch9.Click

        If ramp_ch9.Checked = True Then
            Dim Machine As Boolean
            ' Machine is declared fresh on each click, so no result carries over from an earlier
            ' click.
            Machine = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") _
                        Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            If Machine = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' The entry text " R-9 ," is not touched on this path.
                ramp_ch9.Checked = False
            Else
                Dim Coke As Boolean
                ' This lookup runs only when Machine is False, so a list with both kinds reaches
                ' the machine message instead.
                Coke = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") _
                            Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                If Coke = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ramp_ch9.Checked = False
                Else
                    ' Example: with " R-8 ," present, the label becomes " R-8 , R-9 ,".
                    list.Add(" R-9 ,")
                End If

            End If

        Else
            ' Only this box's own entry is removed. Machine or coke entries, if any, stay in the
            ' list.
            list.Remove(" R-9 ,")
        End If

        ' The same three steps close every handler: a new builder, entries appended in order, and
        ' the result assigned to lblDefSeq.
        finalValue = New StringBuilder()
        For i As Integer = 0 To (list.Count - 1)
            finalValue.Append(list(i))
        Next

        ' Example: a list of " R-9 ," alone gives the label " R-9 ,".
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Toggles " R-10 ,". Its two-digit number sits in the entry text exactly as the single-digit
    ''' numbers do.
    ''' </summary>
    Private Sub ramp_ch10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch10.Click
        ' On an untick the two lookups below are skipped entirely.
        If ramp_ch10.Checked = True Then
            Dim Machine As Boolean
            ' Entries for ramp pits, including " R-10 ," itself, are never counted as machine
            ' entries by these 32 texts.
            Machine = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") _
                        Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            If Machine = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' The box is cleared only on refusal. On success it stays ticked to match the
                ' added entry.
                ramp_ch10.Checked = False
            Else
                Dim Coke As Boolean
                ' Example: a list holding " C-10 ," matches the tenth lookup, so R-10 is refused.
                Coke = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") _
                            Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                If Coke = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ramp_ch10.Checked = False
                Else
                    ' Example: ticking 10 after 9 gives " R-9 , R-10 ,".
                    list.Add(" R-10 ,")
                End If

            End If

        Else
            ' Example: unticking 10 in " R-10 , R-11 ," leaves " R-11 ,".
            list.Remove(" R-10 ,")
        End If

        ' Rebuilding the whole string keeps the label correct after a removal from the middle of
        ' the list.
        finalValue = New StringBuilder()
        For i As Integer = 0 To (list.Count - 1)
            finalValue.Append(list(i))
        Next

        ' The label is assigned once, after the loop, with the full sequence text.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Toggles " R-11 ," with the same check order: machine entries first, then coke entries.
    ''' </summary>
    Private Sub ramp_ch11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch11.Click
        If ramp_ch11.Checked = True Then
            Dim Machine As Boolean
            ' Example: a list of " M-1 ," and " C-5 ," sets Machine True here, so only the machine
            ' message appears.
            Machine = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") _
                        Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            If Machine = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' Clearing the box is the only visible change besides the message. The list and
                ' label text stay as they were.
                ramp_ch11.Checked = False
            Else
                Dim Coke As Boolean
                ' The Coke result is used only on this click. Nothing stores it between clicks.
                Coke = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") _
                            Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                If Coke = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ramp_ch11.Checked = False
                Else
                    ' Example: on an empty list, ticking 11 and then 4 gives " R-11 , R-4 ,".
                    list.Add(" R-11 ,")
                End If

            End If

        Else
            ' After this, a later tick of box 11 appends the entry at the end again, not at its
            ' old position.
            list.Remove(" R-11 ,")
        End If

        ' finalValue is replaced rather than cleared, so the old builder object is dropped.
        finalValue = New StringBuilder()
        For i As Integer = 0 To (list.Count - 1)
            finalValue.Append(list(i))
        Next

        ' Example: " R-11 ," and " R-12 ," produce the label " R-11 , R-12 ,".
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Toggles " R-12 ,", the highest ramp number handled in this class.
    ''' </summary>
    Private Sub ramp_ch12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch12.Click
        If ramp_ch12.Checked = True Then
            Dim Machine As Boolean
            ' Example: with " M-32 ," present, the last lookup matches, Machine is True and R-12
            ' is refused.
            Machine = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") _
                        Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            If Machine = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' The refused box is cleared here, as in the other handlers.
                ramp_ch12.Checked = False
            Else
                Dim Coke As Boolean
                ' Example: with " R-4 ," and " R-12 ," absent and no coke entries, Coke is False
                ' and the add goes ahead.
                Coke = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") _
                            Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                If Coke = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ramp_ch12.Checked = False
                Else
                    ' Example: ticking boxes 4 to 12 in number order with no machine or coke
                    ' entries gives " R-4 , R-5 , R-6 , R-7 , R-8 , R-9 , R-10 , R-11 , R-12 ,".
                    list.Add(" R-12 ,")
                End If

            End If

        Else
            ' Unticking 12 in the full run above leaves " R-4 ," through " R-11 ," in the same
            ' order.
            list.Remove(" R-12 ,")
        End If

        ' The loop runs once per list entry. An empty list produces no text.
        finalValue = New StringBuilder()
        For i As Integer = 0 To (list.Count - 1)
            finalValue.Append(list(i))
        Next

        ' After any click on this box, the label shows the list exactly as it now stands.
        lblDefSeq.Text = finalValue.ToString
    End Sub


End Class
