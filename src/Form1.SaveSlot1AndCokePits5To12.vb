' Builds a pit sequence as text from coke-pit checkboxes C-5 to C-12 and saves it as sequence 1.
' Each checkbox handler adds or removes its own " C-n ," entry in the shared list. It refuses the
' add when the list already holds any M-1 to M-32 or R-1 to R-32 entry, then rebuilds lblDefSeq
' from the list in insertion order. The save button writes the label text to a fixed file and
' reads its first line back into txtseq1. It then empties seq, the label and the list, so the next
' sequence starts from nothing.
Imports System
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Text
Imports System.Windows.Forms
Imports System.IO.Ports
Imports System.IO
Imports Microsoft.VisualBasic

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Form1_Sequence2"

    ''' <summary>
    ''' Saves the text built up by the checkbox handlers. An empty label means no pit was picked, so
    ''' the whole save is skipped without any message.
    ''' </summary>
    Private Sub btnNew1_Click(sender As Object, e As EventArgs) Handles btnNew1.Click
        Try
            ' WriteAllText replaces whatever this file held before rather than appending, so the
            ' file keeps only the most recently saved sequence.
            Dim path As String = "c:\temp\sequence1.txt"
            If Not lblDefSeq.Text = "" Then
                ' If this write or the read below throws, the Catch shows its message and the
                ' label and list keep their contents.
                File.WriteAllText(path, lblDefSeq.Text)
                ' seq is cleared only on the save path; when the label is empty it keeps its
                ' value.
                seq = ""

                ' The reader is created outside the Using block but handed to it below. It is
                ' still disposed, closing the file, as soon as the single line has been read.
                Dim sr As StreamReader = New StreamReader(path)
                Dim line As String

                Using sr
                    line = sr.ReadLine()
                End Using
                ' The label text built by the handlers never contains line breaks, so the first
                ' line read back is the whole saved sequence, for example " C-5 , C-7 ,".
                txtseq1.Text = line
                MsgBox("Saved as Sequence 1")
                ' The label and the list are cleared together, so the next checkbox click rebuilds
                ' the label from an empty list and the saved entries do not reappear in it.
                lblDefSeq.Text = ""
                list.Clear()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Sequence 2 Coke oven"

    ''' <summary>
    ''' Handler for pit C-5; the seven handlers after it repeat this logic with only the entry text
    ''' changed, so any change to the rules has to be made in each of them. The Checked state picks
    ''' the direction: True tries to append " C-5 ," after two checks, False removes it.
    ''' </summary>
    Private Sub coke_ch5_Click(sender As Object, e As EventArgs) Handles coke_ch5.Click

        ' Counter for the loop that rebuilds the label at the end.
        Dim i As Integer

        If coke_ch5.Checked = True Then
            ' Contains compares whole entries, so " M-1 ," matches only that exact string and
            ' never " M-10 ,". Entries elsewhere must keep this leading-space, trailing " ," form
            ' or the test misses them. VB's Or evaluates all 32 calls even after an early match.
            ' Any single match rejects the add.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' Unticks the box so it agrees with the list, which receives no C-5 entry on this
                ' path.
                coke_ch5.Checked = False
            Else
                ' Reached only when no M entry exists. A list holding both M and R entries
                ' therefore always gets the first message, never this one.
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    coke_ch5.Checked = False
                Else
                    ' There is no Contains check before the append, so each accepted tick adds one
                    ' entry and each untick removes one. Appending to the end makes the saved
                    ' order the order in which the boxes were ticked.
                    list.Add(" C-5 ,")
                End If
            End If
        Else
            ' Removes the first equal entry. If none is present, the list is left unchanged and no
            ' error is raised.
            list.Remove(" C-5 ,")
        End If
        ' This rebuild runs on every path, including a rejected tick, so the label always mirrors
        ' the list. Example: a list holding " C-5 ," then " C-7 ," gives " C-5 , C-7 ,". An empty
        ' list gives an empty label, which makes the save button do nothing.
        finalValue = New StringBuilder()
        For i = 0 To list.Count - 1
            ' Entries are joined with no separator because each one already ends in " ,".
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString()
    End Sub


    ''' <summary>
    ''' Same flow as the C-5 handler for entry " C-6 ,": reject when any M or R entry is present,
    ''' otherwise append on tick and remove on untick, then rebuild the label.
    ''' </summary>
    Private Sub coke_ch6_Click(sender As Object, e As EventArgs) Handles coke_ch6.Click

        Dim i As Integer

        If coke_ch6.Checked = True Then
            ' M entries are tested first; a match unticks the box and leaves the list untouched.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                coke_ch6.Checked = False
            Else
                ' Same whole-entry comparison as the M test, so only the exact strings " R-1 ," to
                ' " R-32 ," count.
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    coke_ch6.Checked = False
                Else
                    ' Order example: ticking C-6 and then C-5 stores C-6 first, so the label reads
                    ' " C-6 , C-5 ,".
                    list.Add(" C-6 ,")
                End If
            End If
        Else
            ' An untick after a rejected tick finds no entry, and the list stays as it was.
            list.Remove(" C-6 ,")
        End If
        ' A fresh builder is made on each click, so earlier text never carries over into the
        ' rebuilt label.
        finalValue = New StringBuilder()
        For i = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString()
    End Sub


    ''' <summary>
    ''' Same flow for entry " C-7 ". Only C entries and the two rejected groups appear in these
    ''' checks, so C entries from other handlers never block this one.
    ''' </summary>
    Private Sub coke_ch7_Click(sender As Object, e As EventArgs) Handles coke_ch7.Click
        Dim i As Integer

        If coke_ch7.Checked = True Then
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' The rejected tick is undone here; the label is still rebuilt below, unchanged
                ' from before the click.
                coke_ch7.Checked = False
            Else
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    coke_ch7.Checked = False
                Else
                    ' Appended after any C entries already present, for example " C-5 , C-7 ,"
                    ' when C-5 was ticked first.
                    list.Add(" C-7 ,")
                End If
            End If
        Else
            ' Unticking C-7 removes only its own entry; the other C entries keep their relative
            ' order.
            list.Remove(" C-7 ,")
        End If
        finalValue = New StringBuilder()
        For i = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        ' The label is the only place the built sequence is shown, and the save button reads it
        ' from here.
        lblDefSeq.Text = finalValue.ToString()
    End Sub


    ''' <summary>
    ''' Same flow for entry " C-8 ", differing from the handlers above only in the checkbox and the
    ''' entry text.
    ''' </summary>
    Private Sub coke_ch8_Click(sender As Object, e As EventArgs) Handles coke_ch8.Click
        Dim i As Integer

        If coke_ch8.Checked = True Then
            ' All 32 machine-side entries are listed by hand; a pit numbered above 32 would not be
            ' caught by this test.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                coke_ch8.Checked = False
            Else
                ' The ramp-side test has the same 1-to-32 range as the machine-side test above.
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    coke_ch8.Checked = False
                Else
                    ' Accepted only when neither test matched, so the list can hold C entries
                    ' alongside any other entries not covered by the tests.
                    list.Add(" C-8 ,")
                End If
            End If
        Else
            ' Removing an absent entry is a no-op, so this line is harmless when the list was
            ' emptied by a save.
            list.Remove(" C-8 ,")
        End If
        finalValue = New StringBuilder()
        For i = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        ' Rebuilt after every click so the label and the list stay in step.
        lblDefSeq.Text = finalValue.ToString()
    End Sub


    ''' <summary>
    ''' Same flow for entry " C-9 ", following the pattern of the handlers above.
    ''' </summary>
    Private Sub coke_ch9_Click(sender As Object, e As EventArgs) Handles coke_ch9.Click
        Dim i As Integer

        If coke_ch9.Checked = True Then
            ' This is the first check; any machine-side entry in the list rejects C-9.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                coke_ch9.Checked = False
            Else
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    coke_ch9.Checked = False
                Else
                    ' Example: with " C-5 ," already in the list, ticking this box gives " C-5 ,
                    ' C-9 ,".
                    list.Add(" C-9 ,")
                End If
            End If
        Else
            ' Removes one " C-9 ," entry; there is normally one, since each accepted tick adds
            ' exactly one.
            list.Remove(" C-9 ,")
        End If
        finalValue = New StringBuilder()
        For i = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString()
    End Sub

    ''' <summary>
    ''' Same flow for entry " C-10 ". Its trailing " ," keeps it distinct from " C-1 ," under
    ''' whole-entry comparison.
    ''' </summary>
    Private Sub coke_ch10_Click(sender As Object, e As EventArgs) Handles coke_ch10.Click
        Dim i As Integer

        If coke_ch10.Checked = True Then
            ' If this matches, the box is unticked and the list keeps its current entries.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                coke_ch10.Checked = False
            Else
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    coke_ch10.Checked = False
                Else
                    ' Appended at the end, after all earlier accepted picks.
                    list.Add(" C-10 ,")
                End If
            End If
        Else
            ' Unticking removes this entry, and the remaining picks close up in their original
            ' order.
            list.Remove(" C-10 ,")
        End If
        finalValue = New StringBuilder()
        For i = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString()
    End Sub


    ''' <summary>
    ''' Same flow for entry " C-11 ", with the same two rejection tests and the same label rebuild.
    ''' </summary>
    Private Sub coke_ch11_Click(sender As Object, e As EventArgs) Handles coke_ch11.Click
        Dim i As Integer

        If coke_ch11.Checked = True Then
            ' Any one of the 32 machine-side entries is enough to reject this pick.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                coke_ch11.Checked = False
            Else
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    coke_ch11.Checked = False
                Else
                    ' Reached only after both tests found no match.
                    list.Add(" C-11 ,")
                End If
            End If
        Else
            list.Remove(" C-11 ,")
        End If
        finalValue = New StringBuilder()
        For i = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        ' The label text produced here is exactly what the save button writes to the file.
        lblDefSeq.Text = finalValue.ToString()
    End Sub


    ''' <summary>
    ''' Same flow for entry " C-12 ", the last of the checkbox handlers.
    ''' </summary>
    Private Sub coke_ch12_Click(sender As Object, e As EventArgs) Handles coke_ch12.Click
        Dim i As Integer

        If coke_ch12.Checked = True Then
            ' The same machine-side test as in every handler above; a change to the allowed groups
            ' must be repeated in each copy.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                coke_ch12.Checked = False
            Else
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    coke_ch12.Checked = False
                Else
                    ' Appended last among the current picks. For example, C-5, C-7 and C-12 ticked
                    ' in that order give " C-5 , C-7 , C-12 ,".
                    list.Add(" C-12 ,")
                End If
            End If
        Else
            ' If no " C-12 ," entry is present, the list is left as it was.
            list.Remove(" C-12 ,")
        End If
        finalValue = New StringBuilder()
        For i = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        ' Ends like every handler, so after any click the label shows the concatenated list ready
        ' for saving.
        lblDefSeq.Text = finalValue.ToString()
    End Sub
#End Region

End Class
