' Builds a sequence text from ramp tick boxes 3 to 16 and stores sequences in five fixed slot
' files under c:\temp. Each ramp click handler adds or removes its " R-n ," token in the form's
' shared list and then rewrites lblDefSeq from the whole list, so the label mirrors the list in
' the order the tokens were added. The save handlers for slots 2 to 4 write that label text to
' their slot file and read the first line back into the slot's text box. They then empty the list
' and the label and untick every coke, mc and ramp box. The load handlers show the first line of a
' slot file, and the clear handlers empty a slot file in place and blank its box, so the next load
' of that slot shows its placeholder text.
Imports System.IO
Imports System.Text
Imports ZedGraph
Imports System.IO.Ports

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds " R-3 ," to the shared list when the box is ticked and removes the first equal entry
    ''' when it is unticked, then rebuilds the label from the whole list rather than patching it, so
    ''' label and list cannot drift apart.
    ''' </summary>
    Private Sub ramp_ch3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Tokens keep click order, not channel order: ticking 5 then 3 gives the label " R-5 , R-3
        ' ,", and unticking 5 afterwards leaves " R-3 ,".
        If ramp_ch3.Checked = True Then
            list.Add(" R-3 ,")
        Else
            list.Remove(" R-3 ,")
        End If

        ' A new builder on every click means nothing from an earlier click is carried over; an
        ' empty list gives an empty label.
        finalValue = New StringBuilder()
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))

        Next

        lblDefSeq.Text = finalValue.ToString

    End Sub
    ''' <summary>
    ''' Each token starts with a space and ends with " ,", so joining them needs no separator and
    ''' always leaves a trailing comma, e.g. " R-3 , R-4 ,".
    ''' </summary>
    Private Sub ramp_ch4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If ramp_ch4.Checked = True Then
            list.Add(" R-4 ,")
        Else
            ' Removing a token that is not in the list changes nothing, so an untick with no
            ' matching entry leaves the list and label as they were.
            list.Remove(" R-4 ,")
        End If

        finalValue = New StringBuilder()
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))

        Next

        lblDefSeq.Text = finalValue.ToString

    End Sub

    ''' <summary>
    ''' The add and remove strings must be character-for-character equal; if one were edited alone,
    ''' an untick would no longer find the entry and the token would stay in the label.
    ''' </summary>
    Private Sub ramp_ch5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch5.Click

        If ramp_ch5.Checked = True Then
            list.Add(" R-5 ,")
        Else
            list.Remove(" R-5 ,")
        End If

        ' finalValue is a form-level builder that every ramp handler replaces, so it only ever
        ' holds the join made by the latest click.
        finalValue = New StringBuilder()
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))

        Next

        lblDefSeq.Text = finalValue.ToString

    End Sub

    ''' <summary>
    ''' Same add, remove and rebuild steps as the other ramp handlers; only the box and the token
    ''' text differ, so a change to the token format must be made in every handler.
    ''' </summary>
    Private Sub ramp_ch6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch6.Click

        If ramp_ch6.Checked = True Then
            list.Add(" R-6 ,")
        Else
            list.Remove(" R-6 ,")
        End If

        finalValue = New StringBuilder()
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))

        Next

        lblDefSeq.Text = finalValue.ToString

    End Sub

    ''' <summary>
    ''' Remove takes out one matching entry only, so if the same token had been added twice, one
    ''' untick leaves one copy in the label.
    ''' </summary>
    Private Sub ramp_ch7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If ramp_ch7.Checked = True Then
            list.Add(" R-7 ,")
        Else
            list.Remove(" R-7 ,")
        End If

        finalValue = New StringBuilder()
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))

        Next

        lblDefSeq.Text = finalValue.ToString

    End Sub

    ''' <summary>
    ''' The rebuild walks the list by index from 0 to Count - 1; with an empty list the loop body
    ''' never runs.
    ''' </summary>
    Private Sub ramp_ch8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If ramp_ch8.Checked = True Then
            list.Add(" R-8 ,")
        Else
            list.Remove(" R-8 ,")
        End If

        finalValue = New StringBuilder()
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))

        Next

        lblDefSeq.Text = finalValue.ToString

    End Sub

    Private Sub ramp_ch9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If ramp_ch9.Checked = True Then
            list.Add(" R-9 ,")
        Else
            list.Remove(" R-9 ,")
        End If

        finalValue = New StringBuilder()
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))

        Next

        lblDefSeq.Text = finalValue.ToString

    End Sub

    ''' <summary>
    ''' Comparison is by whole string, so " R-1 ," can never match " R-10 ," and unticking one
    ''' channel cannot remove another whose number starts with the same digit.
    ''' </summary>
    Private Sub ramp_ch10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' One-digit tokens are 6 characters and two-digit tokens 7, so ticking 3 and 10 gives a
        ' label of 13 characters: " R-3 , R-10 ,".
        If ramp_ch10.Checked = True Then
            list.Add(" R-10 ,")
        Else
            list.Remove(" R-10 ,")
        End If

        finalValue = New StringBuilder()
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))

        Next

        lblDefSeq.Text = finalValue.ToString

    End Sub

    ''' <summary>
    ''' Like the other ramp handlers it reads Checked after the click, so the branch taken reflects
    ''' the state the user just set.
    ''' </summary>
    Private Sub ramp_ch11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch11.Click

        If ramp_ch11.Checked = True Then
            list.Add(" R-11 ,")
        Else
            list.Remove(" R-11 ,")
        End If

        finalValue = New StringBuilder()
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))

        Next

        lblDefSeq.Text = finalValue.ToString

    End Sub

    Private Sub ramp_ch12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch12.Click

        If ramp_ch12.Checked = True Then
            list.Add(" R-12 ,")
        Else
            list.Remove(" R-12 ,")
        End If

        finalValue = New StringBuilder()
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))

        Next

        lblDefSeq.Text = finalValue.ToString

    End Sub

    ''' <summary>
    ''' The label is the only place this state is shown, and it is what the save handlers write to
    ''' the slot files.
    ''' </summary>
    Private Sub ramp_ch13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch13.Click

        If ramp_ch13.Checked = True Then
            list.Add(" R-13 ,")
        Else
            list.Remove(" R-13 ,")
        End If

        finalValue = New StringBuilder()
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))

        Next

        lblDefSeq.Text = finalValue.ToString

    End Sub

    Private Sub ramp_ch14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch14.Click

        If ramp_ch14.Checked = True Then
            list.Add(" R-14 ,")
        Else
            list.Remove(" R-14 ,")
        End If

        finalValue = New StringBuilder()
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))

        Next

        lblDefSeq.Text = finalValue.ToString

    End Sub

    Private Sub ramp_ch15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch15.Click

        If ramp_ch15.Checked = True Then
            list.Add(" R-15 ,")
        Else
            list.Remove(" R-15 ,")
        End If

        finalValue = New StringBuilder()
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))

        Next

        lblDefSeq.Text = finalValue.ToString

    End Sub

    ''' <summary>
    ''' The last ramp handler in the range; its token is built the same way as all the others.
    ''' </summary>
    Private Sub ramp_ch16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch16.Click

        If ramp_ch16.Checked = True Then
            list.Add(" R-16 ,")
        Else
            list.Remove(" R-16 ,")
        End If

        finalValue = New StringBuilder()
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))

        Next

        lblDefSeq.Text = finalValue.ToString

    End Sub

    ''' <summary>
    ''' Shows slot 1's saved sequence in txtseq1, using only the first line of its file.
    ''' </summary>
    Private Sub btnLoad1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            Dim line As String
            ' Only the first line of the file is read. If the file or folder is missing, the
            ' exception's message is shown and the box keeps its old text.
            Using reader1 As New IO.StreamReader("c:\temp\sequence1.txt")
                line = reader1.ReadLine()
            End Using

            txtseq1.Text = line
            ' Nothing means the file has no lines at all, for example after btnClear1_Click
            ' truncated it; a file whose first line is blank gives "" and leaves the box empty
            ' without the placeholder.
            If line Is Nothing Then
                txtseq1.Text = "No Previously saved Sequence 1"
                ' Only slot 1 changes the box font, and no handler here sets it back when a real
                ' sequence is loaded later.
                txtseq1.Font = New Font("Verdana", 10)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Empties slot 1's file rather than deleting it, so a later load opens it without error and
    ''' shows the placeholder; a file that does not exist is left missing.
    ''' </summary>
    Private Sub btnClear1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try

            ' path is not declared in this method, so it is a variable shared outside it and each
            ' clear handler overwrites it with its own slot file.
            path = "c:\temp\sequence1.txt"
            If File.Exists(path) Then
                File.WriteAllText(path, String.Empty)
            End If

            txtseq1.Text = ""
            ' Unlike the other clear handlers, this one also blanks lblDefSeq, but the list keeps
            ' its entries and the next ramp click rebuilds the label from them.
            lblDefSeq.Text = ""


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Shows the first line of slot 2's file; a failure to open it shows the exception's message
    ''' and the box keeps its text.
    ''' </summary>
    Private Sub btnLoad2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            Using reader1 As New IO.StreamReader("c:\temp\sequence2.txt")
                ' line is not declared here, unlike in btnLoad1_Click, so it refers to a variable
                ' shared outside this method and holds whatever was read last.
                line = reader1.ReadLine()
            End Using

            txtseq2.Text = line
            ' An empty file makes ReadLine return Nothing, so the placeholder replaces the empty
            ' value that was just assigned.
            If line Is Nothing Then
                txtseq2.Text = "No Previously saved Sequence 2"
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnLoad3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            ' First line only; a missing file shows its message and the box keeps its text.
            Using reader1 As New IO.StreamReader("c:\temp\sequence3.txt")
                line = reader1.ReadLine()
            End Using

            txtseq3.Text = line
            If line Is Nothing Then
                txtseq3.Text = "N0 Previously saved Sequence 3"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnLoad4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            ' First line only; a missing file shows its message and the box keeps its text.
            Using reader1 As New IO.StreamReader("c:\temp\sequence4.txt")
                line = reader1.ReadLine()
            End Using

            txtseq4.Text = line
            If line Is Nothing Then
                txtseq4.Text = "No Previously saved Sequence 4"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same read pattern as the other load handlers, with only the file name, box and placeholder
    ''' differing, so a change to the read logic has to be repeated in each.
    ''' </summary>
    Private Sub btnLoad5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' First line only; a missing file shows its message and the box keeps its text.
            Using reader1 As New IO.StreamReader("c:\temp\sequence5.txt")
                line = reader1.ReadLine()
            End Using

            txtseq5.Text = line
            If line Is Nothing Then
                txtseq5.Text = "No Previously saved Sequence 5"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Only txtseq2 is blanked; the label and the list are kept, so a sequence being built survives
    ''' clearing a slot.
    ''' </summary>
    Private Sub btnClear2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            path = "c:\temp\sequence2.txt"
            If File.Exists(path) Then
                File.WriteAllText(path, String.Empty)
            End If

            txtseq2.Text = ""


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnClear3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            path = "c:\temp\sequence3.txt"
            If File.Exists(path) Then
                File.WriteAllText(path, String.Empty)
            End If


            txtseq3.Text = ""


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnClear4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            path = "c:\temp\sequence4.txt"
            If File.Exists(path) Then
                File.WriteAllText(path, String.Empty)
            End If

            txtseq4.Text = ""

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnClear5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            path = "c:\temp\sequence5.txt"
            If File.Exists(path) Then
                File.WriteAllText(path, String.Empty)
            End If

            txtseq5.Text = ""


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the current label text as slot 2, shows it in txtseq2, then resets everything used to
    ''' build a new sequence.
    ''' </summary>
    Private Sub btnNew2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim lineout As String

        ' If the write or the read-back throws, the catch skips everything after it. The ticks and
        ' the staged sequence then stay as they were, and the catch shows the error's message.
        Try
            ' This local path hides the shared path variable used by the clear handlers, so saving
            ' leaves that variable unchanged.
            Dim path As String = "c:\temp\sequence2.txt"
            Dim test As String = lblDefSeq.Text
            ' WriteAllText creates the file or replaces its whole content; it does not create a
            ' missing c:\temp folder. An empty label writes an empty file, which the load handler
            ' later reports with its placeholder.
            File.WriteAllText(path, test)
            seq = ""

            ' The ramp handlers add no line breaks to the label, so the first line read back is
            ' the whole saved sequence.
            Using reader1 As New IO.StreamReader("c:\temp\sequence2.txt")
                lineout = reader1.ReadLine()
            End Using

            ' An empty file gives Nothing here and the box ends up empty; unlike the load
            ' handlers, no placeholder is substituted.
            txtseq2.Text = lineout
            ' The message box is modal, so the reset below runs only after the user closes it.
            MsgBox("Saved as Sequence 2")


            ' The list is emptied directly because setting Checked in code raises no Click, so the
            ' ramp handlers would not remove their tokens during the unticks below.
            list.Clear()
            lblDefSeq.Text = ""

            ' All 36 boxes of each of the coke, mc and ramp groups are unticked so the screen
            ' matches the empty list; a box added beyond these would need its own line in every
            ' save handler.
            coke_ch1.Checked = False
            coke_ch2.Checked = False
            coke_ch3.Checked = False
            coke_ch4.Checked = False
            coke_ch5.Checked = False
            coke_ch6.Checked = False
            coke_ch7.Checked = False
            coke_ch8.Checked = False
            coke_ch9.Checked = False
            coke_ch10.Checked = False
            coke_ch11.Checked = False
            coke_ch12.Checked = False
            coke_ch13.Checked = False
            coke_ch14.Checked = False
            coke_ch15.Checked = False
            coke_ch16.Checked = False
            coke_ch17.Checked = False
            coke_ch18.Checked = False
            coke_ch19.Checked = False
            coke_ch20.Checked = False
            coke_ch21.Checked = False
            coke_ch22.Checked = False
            coke_ch23.Checked = False
            coke_ch24.Checked = False
            coke_ch25.Checked = False
            coke_ch26.Checked = False
            coke_ch27.Checked = False
            coke_ch28.Checked = False
            coke_ch29.Checked = False
            coke_ch30.Checked = False
            coke_ch31.Checked = False
            coke_ch32.Checked = False
            coke_ch33.Checked = False
            coke_ch34.Checked = False
            coke_ch35.Checked = False
            coke_ch36.Checked = False

            mc_ch1.Checked = False
            mc_ch2.Checked = False
            mc_ch3.Checked = False
            mc_ch4.Checked = False
            mc_ch5.Checked = False
            mc_ch6.Checked = False
            mc_ch7.Checked = False
            mc_ch8.Checked = False
            mc_ch9.Checked = False
            mc_ch10.Checked = False
            mc_ch11.Checked = False
            mc_ch12.Checked = False
            mc_ch13.Checked = False
            mc_ch14.Checked = False
            mc_ch15.Checked = False
            mc_ch16.Checked = False
            mc_ch17.Checked = False
            mc_ch18.Checked = False
            mc_ch19.Checked = False
            mc_ch20.Checked = False
            mc_ch21.Checked = False
            mc_ch22.Checked = False
            mc_ch23.Checked = False
            mc_ch24.Checked = False
            mc_ch25.Checked = False
            mc_ch26.Checked = False
            mc_ch27.Checked = False
            mc_ch28.Checked = False
            mc_ch29.Checked = False
            mc_ch30.Checked = False
            mc_ch31.Checked = False
            mc_ch32.Checked = False
            mc_ch33.Checked = False
            mc_ch34.Checked = False
            mc_ch35.Checked = False
            mc_ch36.Checked = False

            ' Unticking the ramp boxes here only changes what the user sees; the list and the
            ' label were already emptied above.
            ramp_ch1.Checked = False
            ramp_ch2.Checked = False
            ramp_ch3.Checked = False
            ramp_ch4.Checked = False
            ramp_ch5.Checked = False
            ramp_ch6.Checked = False
            ramp_ch7.Checked = False
            ramp_ch8.Checked = False
            ramp_ch9.Checked = False
            ramp_ch10.Checked = False
            ramp_ch11.Checked = False
            ramp_ch12.Checked = False
            ramp_ch13.Checked = False
            ramp_ch14.Checked = False
            ramp_ch15.Checked = False
            ramp_ch16.Checked = False
            ramp_ch17.Checked = False
            ramp_ch18.Checked = False
            ramp_ch19.Checked = False
            ramp_ch20.Checked = False
            ramp_ch21.Checked = False
            ramp_ch22.Checked = False
            ramp_ch23.Checked = False
            ramp_ch24.Checked = False
            ramp_ch25.Checked = False
            ramp_ch26.Checked = False
            ramp_ch27.Checked = False
            ramp_ch28.Checked = False
            ramp_ch29.Checked = False
            ramp_ch30.Checked = False
            ramp_ch31.Checked = False
            ramp_ch32.Checked = False
            ramp_ch33.Checked = False
            ramp_ch34.Checked = False
            ramp_ch35.Checked = False
            ramp_ch36.Checked = False

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as btnNew2_Click, but for the slot 3 file, txtseq3 and its message; a change to
    ''' one save handler has to be copied to the others.
    ''' </summary>
    Private Sub btnNew3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim lineout As String

        Try
            Dim path As String = "c:\temp\sequence3.txt"
            Dim test As String = lblDefSeq.Text
            ' The previous slot 3 sequence is overwritten without confirmation.
            File.WriteAllText(path, test)
            seq = ""

            Using reader1 As New IO.StreamReader("c:\temp\sequence3.txt")
                lineout = reader1.ReadLine()
            End Using

            ' The box is filled from the file, not from the label, so it shows what was actually
            ' written.
            txtseq3.Text = lineout
            MsgBox("Saved as Sequence 3")


            list.Clear()
            lblDefSeq.Text = ""

            coke_ch1.Checked = False
            coke_ch2.Checked = False
            coke_ch3.Checked = False
            coke_ch4.Checked = False
            coke_ch5.Checked = False
            coke_ch6.Checked = False
            coke_ch7.Checked = False
            coke_ch8.Checked = False
            coke_ch9.Checked = False
            coke_ch10.Checked = False
            coke_ch11.Checked = False
            coke_ch12.Checked = False
            coke_ch13.Checked = False
            coke_ch14.Checked = False
            coke_ch15.Checked = False
            coke_ch16.Checked = False
            coke_ch17.Checked = False
            coke_ch18.Checked = False
            coke_ch19.Checked = False
            coke_ch20.Checked = False
            coke_ch21.Checked = False
            coke_ch22.Checked = False
            coke_ch23.Checked = False
            coke_ch24.Checked = False
            coke_ch25.Checked = False
            coke_ch26.Checked = False
            coke_ch27.Checked = False
            coke_ch28.Checked = False
            coke_ch29.Checked = False
            coke_ch30.Checked = False
            coke_ch31.Checked = False
            coke_ch32.Checked = False
            coke_ch33.Checked = False
            coke_ch34.Checked = False
            coke_ch35.Checked = False
            coke_ch36.Checked = False

            mc_ch1.Checked = False
            mc_ch2.Checked = False
            mc_ch3.Checked = False
            mc_ch4.Checked = False
            mc_ch5.Checked = False
            mc_ch6.Checked = False
            mc_ch7.Checked = False
            mc_ch8.Checked = False
            mc_ch9.Checked = False
            mc_ch10.Checked = False
            mc_ch11.Checked = False
            mc_ch12.Checked = False
            mc_ch13.Checked = False
            mc_ch14.Checked = False
            mc_ch15.Checked = False
            mc_ch16.Checked = False
            mc_ch17.Checked = False
            mc_ch18.Checked = False
            mc_ch19.Checked = False
            mc_ch20.Checked = False
            mc_ch21.Checked = False
            mc_ch22.Checked = False
            mc_ch23.Checked = False
            mc_ch24.Checked = False
            mc_ch25.Checked = False
            mc_ch26.Checked = False
            mc_ch27.Checked = False
            mc_ch28.Checked = False
            mc_ch29.Checked = False
            mc_ch30.Checked = False
            mc_ch31.Checked = False
            mc_ch32.Checked = False
            mc_ch33.Checked = False
            mc_ch34.Checked = False
            mc_ch35.Checked = False
            mc_ch36.Checked = False

            ramp_ch1.Checked = False
            ramp_ch2.Checked = False
            ramp_ch3.Checked = False
            ramp_ch4.Checked = False
            ramp_ch5.Checked = False
            ramp_ch6.Checked = False
            ramp_ch7.Checked = False
            ramp_ch8.Checked = False
            ramp_ch9.Checked = False
            ramp_ch10.Checked = False
            ramp_ch11.Checked = False
            ramp_ch12.Checked = False
            ramp_ch13.Checked = False
            ramp_ch14.Checked = False
            ramp_ch15.Checked = False
            ramp_ch16.Checked = False
            ramp_ch17.Checked = False
            ramp_ch18.Checked = False
            ramp_ch19.Checked = False
            ramp_ch20.Checked = False
            ramp_ch21.Checked = False
            ramp_ch22.Checked = False
            ramp_ch23.Checked = False
            ramp_ch24.Checked = False
            ramp_ch25.Checked = False
            ramp_ch26.Checked = False
            ramp_ch27.Checked = False
            ramp_ch28.Checked = False
            ramp_ch29.Checked = False
            ramp_ch30.Checked = False
            ramp_ch31.Checked = False
            ramp_ch32.Checked = False
            ramp_ch33.Checked = False
            ramp_ch34.Checked = False
            ramp_ch35.Checked = False
            ramp_ch36.Checked = False

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the other save handlers, for the slot 4 file and txtseq4.
    ''' </summary>
    Private Sub btnNew4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim lineout As String

        Try
            Dim path As String = "c:\temp\sequence4.txt"
            Dim test As String = lblDefSeq.Text
            ' If this write fails, the catch shows the message before the read-back, so txtseq4
            ' and all ticks keep their earlier values.
            File.WriteAllText(path, test)
            seq = ""

            Using reader1 As New IO.StreamReader("c:\temp\sequence4.txt")
                lineout = reader1.ReadLine()
            End Using

            txtseq4.Text = lineout
            MsgBox("Saved as Sequence 4")


            ' The list and the label are emptied only after the save and the read-back have both
            ' finished.
            list.Clear()
            lblDefSeq.Text = ""

            coke_ch1.Checked = False
            coke_ch2.Checked = False
            coke_ch3.Checked = False
            coke_ch4.Checked = False
            coke_ch5.Checked = False
            coke_ch6.Checked = False
            coke_ch7.Checked = False
            coke_ch8.Checked = False
            coke_ch9.Checked = False
            coke_ch10.Checked = False
            coke_ch11.Checked = False
            coke_ch12.Checked = False
            coke_ch13.Checked = False
            coke_ch14.Checked = False
            coke_ch15.Checked = False
            coke_ch16.Checked = False
            coke_ch17.Checked = False
            coke_ch18.Checked = False
            coke_ch19.Checked = False
            coke_ch20.Checked = False
            coke_ch21.Checked = False
            coke_ch22.Checked = False
            coke_ch23.Checked = False
            coke_ch24.Checked = False
            coke_ch25.Checked = False
            coke_ch26.Checked = False
            coke_ch27.Checked = False
            coke_ch28.Checked = False
            coke_ch29.Checked = False
            coke_ch30.Checked = False
            coke_ch31.Checked = False
            coke_ch32.Checked = False
            coke_ch33.Checked = False
            coke_ch34.Checked = False
            coke_ch35.Checked = False
            coke_ch36.Checked = False

            mc_ch1.Checked = False
            mc_ch2.Checked = False
            mc_ch3.Checked = False
            mc_ch4.Checked = False
            mc_ch5.Checked = False
            mc_ch6.Checked = False
            mc_ch7.Checked = False
            mc_ch8.Checked = False
            mc_ch9.Checked = False
            mc_ch10.Checked = False
            mc_ch11.Checked = False
            mc_ch12.Checked = False
            mc_ch13.Checked = False
            mc_ch14.Checked = False
            mc_ch15.Checked = False
            mc_ch16.Checked = False
            mc_ch17.Checked = False
            mc_ch18.Checked = False
            mc_ch19.Checked = False
            mc_ch20.Checked = False
            mc_ch21.Checked = False
            mc_ch22.Checked = False
            mc_ch23.Checked = False
            mc_ch24.Checked = False
            mc_ch25.Checked = False
            mc_ch26.Checked = False
            mc_ch27.Checked = False
            mc_ch28.Checked = False
            mc_ch29.Checked = False
            mc_ch30.Checked = False
            mc_ch31.Checked = False
            mc_ch32.Checked = False
            mc_ch33.Checked = False
            mc_ch34.Checked = False
            mc_ch35.Checked = False
            mc_ch36.Checked = False

            ' The ramp group is unticked last; its handlers do not run here, so the already-empty
            ' label stays empty.
            ramp_ch1.Checked = False
            ramp_ch2.Checked = False
            ramp_ch3.Checked = False
            ramp_ch4.Checked = False
            ramp_ch5.Checked = False
            ramp_ch6.Checked = False
            ramp_ch7.Checked = False
            ramp_ch8.Checked = False
            ramp_ch9.Checked = False
            ramp_ch10.Checked = False
            ramp_ch11.Checked = False
            ramp_ch12.Checked = False
            ramp_ch13.Checked = False
            ramp_ch14.Checked = False
            ramp_ch15.Checked = False
            ramp_ch16.Checked = False
            ramp_ch17.Checked = False
            ramp_ch18.Checked = False
            ramp_ch19.Checked = False
            ramp_ch20.Checked = False
            ramp_ch21.Checked = False
            ramp_ch22.Checked = False
            ramp_ch23.Checked = False
            ramp_ch24.Checked = False
            ramp_ch25.Checked = False
            ramp_ch26.Checked = False
            ramp_ch27.Checked = False
            ramp_ch28.Checked = False
            ramp_ch29.Checked = False
            ramp_ch30.Checked = False
            ramp_ch31.Checked = False
            ramp_ch32.Checked = False
            ramp_ch33.Checked = False
            ramp_ch34.Checked = False
            ramp_ch35.Checked = False
            ramp_ch36.Checked = False

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
