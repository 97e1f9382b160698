' Four check-box handlers keep a shared ordered list of pit entries in step with the ramp pits 29
' to 32, and a button opens a second form. Each handler adds or removes its own " R-n ," entry,
' then rebuilds the form-level StringBuilder from the whole list and shows it in lblDefSeq. A ramp
' entry is refused if the list already holds any machine-side " M-n ," or coke-side " C-n ,"
' entry. Ramp entries can sit together in one sequence. The list, finalValue and the label are
' shared with the rest of Form1, so the label shows the list in the order the entries were added.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Color
Imports ZedGraph
Imports System.Text


Partial Public Class Form1
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Runs after the check box has changed state, so Checked already holds the new state the user
    ''' asked for.
    ''' </summary>
    Private Sub ramp_ch29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ramp_ch29.Click
        Dim i As Integer
        ' A checked box means "add this pit"; an unchecked box means "remove it".
        If ramp_ch29.Checked Then

            ' Each test compares a whole list entry, so " M-1 ," does not match " M-10 ,". Because
            ' Or does not short-circuit, all 32 Contains calls run even after a match. Pit numbers
            ' are tested only from 1 to 32.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or
            list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or
            list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or
            list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then
                ' Refusal path: the box is unchecked again so that it matches the list, which was
                ' never changed.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ramp_ch29.Checked = False

            ElseIf list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or
              list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or
              list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or
              list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,") Then
                ' The coke-side test runs only when no machine-side entry is found. If both kinds
                ' are present, the user sees only the machine-side message.
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ramp_ch29.Checked = False
            Else
                ' Appended at the end, so the sequence order is the order in which the boxes were
                ' checked. Nothing here checks for an " R-29 ," entry that is already there.
                list.Add(" R-29 ,")
            End If
        Else
            ' Removes the first matching entry. If the entry is not there, the list is left as it
            ' was.
            list.Remove(" R-29 ,")

        End If
        ' A fresh builder on each click stops text from earlier clicks from being appended again.
        ' The label text therefore always comes from the current list alone.
        finalValue = New StringBuilder
        ' With an empty list the loop runs from 0 to -1, does no work, and the label is set to an
        ' empty string.
        For i = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        ' Example: the list holds " R-29 ," and " R-30 ,". Unchecking 29 leaves only " R-30 ,",
        ' and checking 31 then makes the label read " R-30 , R-31 ,".
        lblDefSeq.Text = finalValue.ToString

    End Sub

    ''' <summary>
    ''' Works the same way as the pit 29 handler, but for " R-30 ,". Any change to the validation
    ''' rules must be made in all four handlers.
    ''' </summary>
    Private Sub ramp_ch30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ramp_ch30.Click
        Dim i As Integer
        If ramp_ch30.Checked Then

            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or
            list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or
            list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or
            list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ramp_ch30.Checked = False

            ElseIf list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or
              list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or
              list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or
              list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,") Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ramp_ch30.Checked = False
            Else
                ' After pit 29 has been added, this still succeeds, because only M and C entries
                ' block a ramp entry.
                list.Add(" R-30 ,")
            End If
        Else
            ' Leaves any other ramp entries in their original relative order.
            list.Remove(" R-30 ,")
        End If
        finalValue = New StringBuilder
        For i = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same pattern for " R-31 ,", with identical machine-side and coke-side checks.
    ''' </summary>
    Private Sub ramp_ch31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ramp_ch31.Click
        Dim i As Integer
        If ramp_ch31.Checked Then
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or
          list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or
          list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or
          list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ramp_ch31.Checked = False

            ElseIf list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or
              list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or
              list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or
              list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,") Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ramp_ch31.Checked = False
            Else
                list.Add(" R-31 ,")
            End If
        Else
            ' Unchecking takes away only this pit's entry. Other pits are not affected.
            list.Remove(" R-31 ,")
        End If
        finalValue = New StringBuilder
        For i = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same pattern for " R-32 ,", the last pit in the 29 to 32 range.
    ''' </summary>
    Private Sub ramp_ch32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ramp_ch32.Click
        Dim i As Integer
        If ramp_ch32.Checked Then
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or
          list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or
          list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or
          list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ramp_ch32.Checked = False

            ElseIf list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or
              list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or
              list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or
              list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,") Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ramp_ch32.Checked = False
            Else
                ' With all four ramp boxes checked in order, the label reads " R-29 , R-30 , R-31
                ' , R-32 ,".
                list.Add(" R-32 ,")
            End If
        Else
            list.Remove(" R-32 ,")
        End If
        ' The rebuild runs in every path, including refusal. In that case the label is simply
        ' written again with the unchanged list.
        finalValue = New StringBuilder
        For i = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Opens a new Form2 on each click. This form keeps no reference to it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim myform2 As Form2 = New Form2       'Form2は追加した新しいフォームのオブジェクト名
        ' Show is non-modal, so this form stays usable. Repeated clicks open several separate
        ' Form2 windows.
        myform2.Show()
    End Sub

End Class
