Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports System.Text
Imports ZedGraph

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'For Def. Seq. Display
    ' *******************************Multi-Coke********************************
    Private Sub mc_ch10_Click(sender As Object, e As EventArgs) Handles mc_ch10.Click
        ' Adds or removes this box's machine-side pit. A tick is refused while the sequence holds
        ' any coke-side or ramp-side entry, so the list only ever holds pits of one side. Checked
        ' is read as the state the click has just set: True means the pit is being added.
        If mc_ch10.Checked = True Then


            ' List.Contains compares whole strings, so a test matches only an entry with identical
            ' text, spaces and comma included. VB's Or evaluates every Contains call, even after
            ' one has returned True. The coke-side test runs first, so its message wins if both
            ' sides were present.
            If list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,") Then


                ' The message names the side already in the sequence, because that is the only
                ' side that may still be added.
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ' Setting Checked in code does not raise Click, so unticking the refused box here
                ' does not re-enter this handler. Nothing was added, so nothing needs removing.
                mc_ch10.Checked = False

            ElseIf list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then


                ' This branch runs only when the coke-side test above found nothing, so a list
                ' such as " R-2 , R-3 ," produces this message and never the coke-side one as
                ' well.
                MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                ' The refused tick is undone so the box matches the list; if it stayed ticked, the
                ' label would lack " M-10 ," while the box showed it as chosen.
                mc_ch10.Checked = False

            Else

                ' Entries stay in tick order. The other handlers look for this exact text, so it
                ' must keep the same spacing and comma as their tests.
                list.Add(" M-10 ,")

            End If

        Else

            ' Remove drops only the first matching entry. It returns False without an error when
            ' the entry is absent, so unticking never fails.
            list.Remove(" M-10 ,")

        End If

        ' The text is rebuilt from the whole list on every click, including refused ones, so the
        ' label always matches the list. For example, ticking 10 and then 12 shows " M-10 , M-12
        ' ,", and an empty list shows an empty label.
        finalValue = New StringBuilder
        ' With three entries, i takes 0, 1 and 2. When Count is 0 the upper bound is -1 and the
        ' body is skipped.
        For i As Integer = 0 To list.Count - 1
            ' No separator is added here, because each entry already carries its own leading space
            ' and trailing comma.
            finalValue.Append(list.Item(i))
        Next
        ' The label is replaced, not added to, so a removal shows on the label straight away.
        lblDefSeq.Text = finalValue.ToString()

    End Sub
    ''' <summary>
    ''' Same rules as mc_ch10_Click, for machine-side pit 11.
    ''' </summary>
    Private Sub mc_ch11_Click(sender As Object, e As EventArgs) Handles mc_ch11.Click
        ' The click has already flipped Checked, so a click on an unticked box arrives here as
        ' True and takes the adding branch.
        If mc_ch11.Checked = True Then


            ' The test lists " C-1 ," to " C-32 ," one by one, so it matches only those 32 exact
            ' texts.
            If list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,") Then


                ' With " C-3 ," in the list, ticking this box shows this message and leaves the
                ' list as it was.
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ' The box is unticked because " M-11 ," never entered the list. A later untick
                ' therefore finds nothing to remove.
                mc_ch11.Checked = False

            ElseIf list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then


                ' Reached only when no coke-side entry matched, so a list holding just " R-2 ,"
                ' ends up here.
                MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                mc_ch11.Checked = False

            Else

                ' This is appended last: with " M-10 ," already present, the list becomes " M-10 ,
                ' M-11 ,".
                list.Add(" M-11 ,")

            End If

        Else

            ' This removes the entry that an earlier accepted tick added, and the remaining pits
            ' keep their order.
            list.Remove(" M-11 ,")

        End If

        ' A fresh builder on each click means no text from an earlier click carries into this one.
        finalValue = New StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' After this line, the label text is the entries joined in list order, for example " M-10
        ' , M-11 ," for the case above.
        lblDefSeq.Text = finalValue.ToString()

    End Sub
    ''' <summary>
    ''' Same rules as mc_ch10_Click, for machine-side pit 12.
    ''' </summary>
    Private Sub mc_ch12_Click(sender As Object, e As EventArgs) Handles mc_ch12.Click
        ' The branches match the other machine-side boxes; only the entry text " M-12 ," differs.
        If mc_ch12.Checked = True Then


            ' Or evaluates all 32 calls, so this test costs the same whether the first entry
            ' matches, the last one does, or none do.
            If list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,") Then


                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                mc_ch12.Checked = False

            ElseIf list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then


                ' A list holding only ramp-side entries, such as " R-3 ,", lands here and the tick
                ' is refused.
                MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                mc_ch12.Checked = False

            Else

                ' Order follows the ticks, not the pit numbers: ticking 11, then 10, then 12 gives
                ' " M-11 , M-10 , M-12 ,".
                list.Add(" M-12 ,")

            End If

        Else

            ' If 12 sits in the middle, " M-10 , M-12 , M-14 ," becomes " M-10 , M-14 ,".
            list.Remove(" M-12 ,")

        End If

        ' The text is rebuilt from scratch rather than edited in place, so the label follows the
        ' list exactly after both adds and removes.
        finalValue = New StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        lblDefSeq.Text = finalValue.ToString()

    End Sub
    ''' <summary>
    ''' Same rules as mc_ch10_Click, for machine-side pit 13.
    ''' </summary>
    Private Sub mc_ch13_Click(sender As Object, e As EventArgs) Handles mc_ch13.Click
        If mc_ch13.Checked = True Then


            ' " C-13 ," is among the tested texts, so coke-side pit 13 and machine-side pit 13 can
            ' never share a sequence, whichever is ticked first.
            If list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,") Then


                ' The message names the coke side, the one already present, not the machine side
                ' of this box.
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                mc_ch13.Checked = False

            ElseIf list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then


                ' Ramp-side entries block the tick just as coke-side ones do, so a machine-side
                ' pit can join only a list with no other side in it.
                MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                mc_ch13.Checked = False

            Else

                ' The tests above found no coke-side or ramp-side entries, so after this add the
                ' list still holds machine-side entries only.
                list.Add(" M-13 ,")

            End If

        Else

            ' Remove matches the whole text " M-13 ,", so it never takes out " M-1 ," or " M-3 ,"
            ' even though their characters overlap.
            list.Remove(" M-13 ,")

        End If

        finalValue = New StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' With an empty list the builder stays empty and the label is cleared.
        lblDefSeq.Text = finalValue.ToString()

    End Sub
    ''' <summary>
    ''' Same rules as mc_ch10_Click, for machine-side pit 14.
    ''' </summary>
    Private Sub mc_ch14_Click(sender As Object, e As EventArgs) Handles mc_ch14.Click
        If mc_ch14.Checked = True Then


            ' The checks read only the shared list, not the other check boxes, so the rule holds
            ' only while each box's tick state matches its entry in the list.
            If list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,") Then


                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                mc_ch14.Checked = False

            ElseIf list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then


                ' Only one message can appear per click, because this test lives in the ElseIf
                ' after the coke-side test.
                MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                mc_ch14.Checked = False

            Else

                ' Entries are plain strings, and nothing here parses the number, so " M-14 ,"
                ' simply follows whatever is already listed.
                list.Add(" M-14 ,")

            End If

        Else

            ' Unticking is never refused: removal ignores which sides are present and runs
            ' whatever the list holds.
            list.Remove(" M-14 ,")

        End If

        finalValue = New StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        lblDefSeq.Text = finalValue.ToString()

    End Sub
    ''' <summary>
    ''' Same rules as mc_ch10_Click, for machine-side pit 15.
    ''' </summary>
    Private Sub mc_ch15_Click(sender As Object, e As EventArgs) Handles mc_ch15.Click
        If mc_ch15.Checked = True Then


            ' The same 32 coke-side texts are tested in every machine-side handler. A new
            ' coke-side entry text would need adding to each of them to be caught.
            If list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,") Then


                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                mc_ch15.Checked = False

            ElseIf list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then


                ' For example, " R-1 , R-4 ," in the list leads here, and " M-15 ," is not added.
                MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                mc_ch15.Checked = False

            Else

                ' Each ticked box contributes at most one entry, because Add runs only on a tick
                ' and the untick removes it.
                list.Add(" M-15 ,")

            End If

        Else

            ' If the entry is absent, nothing changes and the label is still rebuilt below.
            list.Remove(" M-15 ,")

        End If

        finalValue = New StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' The label ends with " ," whenever the list is not empty, because the last entry carries
        ' its own trailing comma.
        lblDefSeq.Text = finalValue.ToString()

    End Sub
    ''' <summary>
    ''' Same rules as mc_ch10_Click, for machine-side pit 16.
    ''' </summary>
    Private Sub mc_ch16_Click(sender As Object, e As EventArgs) Handles mc_ch16.Click
        If mc_ch16.Checked = True Then


            ' This is the highest machine-side box handled in this file, and its refusal rules are
            ' identical to those of the lower ones.
            If list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,") Then


                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ' Unticking from code does not raise Click, so this line ends the refused tick
                ' without a second pass through the handler.
                mc_ch16.Checked = False

            ElseIf list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then


                MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                mc_ch16.Checked = False

            Else

                ' Appending " M-16 ," to " M-5 , M-9 ," gives " M-5 , M-9 , M-16 ,".
                list.Add(" M-16 ,")

            End If

        Else

            ' The box states and the list move together, so unticking here leaves the list with
            ' exactly the pits of the still-ticked boxes.
            list.Remove(" M-16 ,")

        End If

        finalValue = New StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' This is the same rebuild as in every handler, so the label always reflects the last
        ' click on any box.
        lblDefSeq.Text = finalValue.ToString()

    End Sub
    ' ********************************Ramp and Coke start************************************
    Private Sub ramp_ch2_Click(sender As Object, e As EventArgs) Handles ramp_ch2.Click
        ' Adds or removes ramp-side pit 2. A tick is refused while the list holds any machine-side
        ' or coke-side entry. The machine-side test runs first, so its message wins if both were
        ' present.
        If ramp_ch2.Checked = True Then

            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then


                ' As in the machine-side handlers, the message names the side already present, not
                ' the side of this box.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' Unticking in code does not raise Click again, and the entry was never added.
                ramp_ch2.Checked = False
            ElseIf list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,") Then


                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ramp_ch2.Checked = False

            Else
                ' The machine-side handlers test for this exact text, so its spacing must match
                ' theirs, or a later machine-side tick would not be refused.
                list.Add(" R-2 ,")

            End If

        Else
            ' Harmless when the entry is absent: Remove then returns False and changes nothing.
            list.Remove(" R-2 ,")
        End If

        ' Rebuilt after every click, so the label never lags behind the list.
        finalValue = New StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        lblDefSeq.Text = finalValue.ToString()

    End Sub
    ''' <summary>
    ''' Same rules as ramp_ch2_Click, for ramp-side pit 3.
    ''' </summary>
    Private Sub ramp_ch3_Click(sender As Object, e As EventArgs) Handles ramp_ch3.Click
        If ramp_ch3.Checked = True Then

            ' For a ramp-side pit the machine-side test comes first, the reverse of the
            ' machine-side handlers, which test the coke side first.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then


                ' The message names the machine side, already present, and " R-3 ," is not added.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ramp_ch3.Checked = False
            ElseIf list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,") Then


                ' Reached only when no machine-side entry matched, so a list such as " C-5 ,"
                ' gives this message.
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ' The box is unticked because nothing was added, keeping box and list in step.
                ramp_ch3.Checked = False

            Else

                ' Must keep the text the machine-side handlers test for, spaces and comma
                ' included.
                list.Add(" R-3 ,")
            End If

        Else

            ' Ticking 2 and then 3 gives " R-2 , R-3 ,". Unticking 3 here leaves " R-2 ,".
            list.Remove(" R-3 ,")

        End If

        ' The text is rebuilt after a refused tick too, though the list has not changed, so the
        ' label stays correct on every path.
        finalValue = New StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' Once the last ramp-side entry is removed, the label goes blank and any side's pits may
        ' be ticked again.
        lblDefSeq.Text = finalValue.ToString()

    End Sub

End Class
