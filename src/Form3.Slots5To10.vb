' Six save handlers, one per slot 5 to 10, each write the editor's sequence text (lblDefSeq) to
' that slot's file under c:\temp. Each then reads the file's first line back into the slot's text
' box and resets the editor: the form-level seq, list and label, plus the 108 channel controls.
' The slot 10 handler also opens a new Form2, but only after a save that succeeded. Two load
' handlers, for slots 6 and 7, read the first line of the matching file into its text box, or show
' a placeholder when the file is empty. The files are the only link between saving and loading: a
' load shows whatever the last save of that slot wrote, even in a later session.
Imports System.Data.OleDb
Imports ZedGraph
Imports System.IO
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves lblDefSeq.Text to slot 5, then resets the editor: list, the label and all 108 channel
    ''' boxes (36 each of coke, mc and ramp). Every step is inside one Try, so any failure stops
    ''' the remaining steps and the Catch shows its message.
    ''' </summary>
    Private Sub btnNew5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 'save the current sequence as sequence 5
        ' The write comes first and every reset step follows it. If the write throws, the sequence
        ' is still in lblDefSeq and list, so the user can correct the problem and click again
        ' without rebuilding it.
        Try
            ' Filepath is used only for the write; the reader below repeats the same literal, so
            ' moving a slot's file means editing both strings. WriteAllText creates the file or
            ' overwrites it, and it throws if the c:\temp folder does not exist.
            Dim Filepath As String = "c:\temp\sequence5.txt"
            ' This local shadows the form-level line that the load handlers set, so saving never
            ' changes that field.
            Dim line As String
            ' The label text is captured once, before anything is cleared. For example, a label
            ' reading "A,B" puts exactly "A,B" into sequence5.txt, with no newline added.
            Dim txt As String = lblDefSeq.Text
            File.WriteAllText(Filepath, txt) 'writes txt to a file in c:\temp
            ' This is reached only after the file was written, so a failed write leaves seq as it
            ' was.
            seq = "" 'reset the seq check variable for next time
            ' The text box gets what is on disk rather than txt, and only up to the first line
            ' break. A label holding "X", a line break and "Y" writes both lines but shows only
            ' "X" in txtseq5.
            Using reader As StreamReader = New StreamReader("c:\temp\sequence5.txt")
                line = reader.ReadLine
            End Using
            ' For an empty label the file is zero bytes, ReadLine returns Nothing, and the text
            ' box becomes empty. Unlike the load handlers, no placeholder is shown here.
            txtseq5.Text = line 'add the saved sequence into the text box
            ' MsgBox is modal, so the reset below waits until the user dismisses it, and the old
            ' sequence stays visible in the label meanwhile.
            MsgBox("Saved as Sequence 5")
            ' Clearing list here is what makes the next sequence start from nothing rather than
            ' adding to the one just saved.
            list.Clear() 'clear the list of sequence objects
            ' From here on the slot file holds the only copy of the saved sequence.
            lblDefSeq.Text = ""
            'clear all check boxes etc
            coke_ch1.Checked = False
            ' Together with coke_ch1 above, each control that was checked raises its
            ' CheckedChanged event as it is cleared. Those handlers therefore run with list and
            ' lblDefSeq already empty; controls that were already unchecked raise nothing.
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
            ' The mc group uses the same 1 to 36 numbering as the coke group and is cleared the
            ' same way, one field per control rather than in a loop.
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
            ' The ramp group is cleared last. Adding or renaming a channel control needs a
            ' matching line in every save handler, since each one lists all 108 fields by name.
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
            ' Only the exception's message is shown. For a missing folder that message names the
            ' path. The handler then returns normally with the editor untouched, if the write was
            ' what failed.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Slot 6 runs the same steps as slot 5 with sequence6.txt and txtseq6. btnLoad6 reads this
    ''' same file, so a save here decides what a later load of slot 6 shows.
    ''' </summary>
    Private Sub btnNew6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 'save the current sequence as sequence 6
        Try
            Dim Filepath As String = "c:\temp\sequence6.txt"
            Dim line As String
            Dim txt As String = lblDefSeq.Text
            ' Each save replaces the whole file, so the previous slot 6 sequence is lost and no
            ' history is kept.
            File.WriteAllText(Filepath, txt) 'writes txt to a file in c:\temp
            seq = "" 'reset the seq check variable for next time
            ' Reading back at once means txtseq6 matches what btnLoad6 would show for a non-empty
            ' file: its first line.
            Using reader As StreamReader = New StreamReader("c:\temp\sequence6.txt")
                line = reader.ReadLine
            End Using
            ' An empty saved sequence leaves txtseq6 blank here, while btnLoad6 would show its
            ' placeholder for the same file.
            txtseq6.Text = line 'add the saved sequence into the text box
            MsgBox("Saved as Sequence 6")
            ' list is shared form state, so clearing it also affects any other Form3 code that
            ' reads list afterwards.
            list.Clear() 'clear the list of sequence objects
            lblDefSeq.Text = ""
            'clear all check boxes etc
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
            ' As in the other save handlers, the mc controls are reset one by one; a control that
            ' was checked fires its CheckedChanged handler during this step.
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
            ' The ramp group finishes the slot 6 reset; after this line all three groups, the
            ' label, list and seq are empty.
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
            ' On failure the message is shown and the handler ends, so the later reset steps of
            ' slot 6 do not run.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Slot 7 repeats the save, read-back and reset with sequence7.txt and txtseq7; btnLoad7 reads
    ''' the same file.
    ''' </summary>
    Private Sub btnNew7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 'save the current sequence as sequence 7
        Try
            Dim Filepath As String = "c:\temp\sequence7.txt"
            Dim line As String
            Dim txt As String = lblDefSeq.Text
            ' A file that is locked by another program makes this write throw before anything in
            ' the editor is cleared.
            File.WriteAllText(Filepath, txt) 'writes txt to a file in c:\temp
            seq = "" 'reset the seq check variable for next time
            ' The stream is closed at End Using, before the text box is updated, so the file is
            ' not held open after the handler.
            Using reader As StreamReader = New StreamReader("c:\temp\sequence7.txt")
                line = reader.ReadLine
            End Using
            ' Only the first line reaches txtseq7. A sequence saved as "P", a line break and "Q"
            ' appears as "P" here and also in a later btnLoad7.
            txtseq7.Text = line 'add the saved sequence into the text box
            MsgBox("Saved as Sequence 7")
            ' The reset order is list, then the label, then the controls, as in every save handler
            ' in this class.
            list.Clear() 'clear the list of sequence objects
            lblDefSeq.Text = ""
            'clear all check boxes etc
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
            ' The mc controls for slot 7 are cleared with the same 36 assignments as the other
            ' slots.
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
            ' Ramp controls are cleared last for slot 7 as well.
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
            ' The Catch covers the whole sequence, so a read-back failure after a successful write
            ' shows a message while the file already holds the new sequence.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Slot 8 works like slot 5, with sequence8.txt feeding txtseq8.
    ''' </summary>
    Private Sub btnNew8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 'save the current sequence as sequence 8
        Try
            Dim Filepath As String = "c:\temp\sequence8.txt"
            Dim line As String
            Dim txt As String = lblDefSeq.Text
            ' Writing an empty label still creates or truncates sequence8.txt to zero bytes.
            File.WriteAllText(Filepath, txt) 'writes txt to a file in c:\temp
            seq = "" 'reset the seq check variable for next time
            ' The read-back uses the default StreamReader encoding, which matches the UTF-8 that
            ' WriteAllText uses by default, so text round-trips unchanged.
            Using reader As StreamReader = New StreamReader("c:\temp\sequence8.txt")
                line = reader.ReadLine
            End Using
            ' If the read returned Nothing, txtseq8 becomes empty rather than showing a message.
            txtseq8.Text = line 'add the saved sequence into the text box
            MsgBox("Saved as Sequence 8")
            ' From this point the editor is emptied for the next sequence.
            list.Clear() 'clear the list of sequence objects
            lblDefSeq.Text = ""
            'clear all check boxes etc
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
            ' The mc controls for slot 8 are reset here.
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
            ' The ramp controls for slot 8 are reset here.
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
            ' The error message is the only feedback on failure; the slot 8 text box keeps its
            ' previous text if the failure came before the read-back.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Slot 9 follows the same save, read-back and reset steps, with sequence9.txt and txtseq9.
    ''' </summary>
    Private Sub btnNew9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 'save the current sequence as sequence 9
        Try
            Dim Filepath As String = "c:\temp\sequence9.txt"
            Dim line As String
            Dim txt As String = lblDefSeq.Text
            ' The write replaces any earlier slot 9 file completely.
            File.WriteAllText(Filepath, txt) 'writes txt to a file in c:\temp
            seq = "" 'reset the seq check variable for next time
            ' The read-back happens only after the write returned, so the file it opens is the one
            ' just written.
            Using reader As StreamReader = New StreamReader("c:\temp\sequence9.txt")
                line = reader.ReadLine
            End Using
            ' txtseq9 receives the first line of the new file, or empty text for an empty
            ' sequence.
            txtseq9.Text = line 'add the saved sequence into the text box
            MsgBox("Saved as Sequence 9")
            ' Clearing list and then the label readies the editor for a new sequence.
            list.Clear() 'clear the list of sequence objects
            lblDefSeq.Text = ""
            'clear all check boxes etc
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
            ' The mc controls for slot 9 are cleared here.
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
            ' The ramp controls for slot 9 are cleared here.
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
            ' The message box reports the failure and the remaining slot 9 steps are skipped.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Slot 10 saves and resets like the other slots. After the Try it also opens a new Form2, so
    ''' its ending differs from the other five save handlers.
    ''' </summary>
    Private Sub btnNew10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 'save the current sequence as sequence 10
        Try
            Dim Filepath As String = "c:\temp\sequence10.txt"
            Dim line As String
            Dim txt As String = lblDefSeq.Text
            ' As in the other slots, a failure here skips everything after it, including opening
            ' Form2.
            File.WriteAllText(Filepath, txt) 'writes txt to a file in c:\temp
            seq = "" 'reset the seq check variable for next time
            ' The same literal path as Filepath is read back, so both strings must name the same
            ' file.
            Using reader As StreamReader = New StreamReader("c:\temp\sequence10.txt")
                line = reader.ReadLine
            End Using
            ' txtseq10 shows only the first line of sequence10.txt.
            txtseq10.Text = line 'add the saved sequence into the text box
            MsgBox("Saved as Sequence 10")
            ' The editor is cleared before Form2 opens, so Form2 is shown while Form3 is already
            ' empty.
            list.Clear() 'clear the list of sequence objects
            lblDefSeq.Text = ""
            'clear all check boxes etc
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
            ' The mc controls for slot 10 are reset here.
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
            ' The ramp controls for slot 10 are reset here, and then control leaves the Try.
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
            ' Without this Exit Sub, a failed save would fall through past End Try and still open
            ' Form2.
            Exit Sub
        End Try
        ' This sits outside the Try and runs after each save that succeeded. Each such click
        ' creates another Form2 instance, and none is closed here.
        Dim myform2 As New Form2
        ' Show is non-modal, so this handler returns at once and the user can work in both forms;
        ' clicking again opens another, separate Form2.
        myform2.Show()
    End Sub
    ''' <summary>
    ''' This handler only reads: it never writes the file or touches the editor's list, label or
    ''' channel controls.
    ''' </summary>
    Private Sub btnLoad6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 'loads previous sequence 6 file into text box
        Try
            ' A missing file throws here, and the Catch shows its message and leaves txtseq6
            ' showing its previous text. The placeholder below appears only when the file exists
            ' but is empty.
            Using reader As StreamReader = New StreamReader("c:\temp\sequence6.txt")
                ' This line is the form-level field, not a local, so the value read stays in it
                ' after the handler returns and is visible to other Form3 code.
                line = reader.ReadLine
            End Using
            ' When line is Nothing this sets the box to empty text, which the branch below then
            ' replaces.
            txtseq6.Text = line
            ' ReadLine returns Nothing only when the stream is already at its end. A zero-byte
            ' file shows the placeholder, but a file that starts with a line break gives an empty
            ' string and shows a blank box.
            If line Is Nothing Then
                txtseq6.Text = "No Previously saved Sequence 6"
                ' Only this branch sets the font. The success path leaves whatever font the box
                ' already has, so after a placeholder the Verdana 9 font stays for text loaded
                ' later.
                txtseq6.Font = New Font("Verdana", 9)
            End If
        Catch ex As Exception
            ' An unreadable or missing file produces only this message.
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Slot 7 loads exactly as slot 6 does, reading sequence7.txt into txtseq7 and storing the line
    ''' in the form-level field.
    ''' </summary>
    Private Sub btnLoad7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 'loads previous sequence 7 file into text box
        Try
            ' A missing file leaves txtseq7 unchanged and shows its message, not the placeholder.
            Using reader As StreamReader = New StreamReader("c:\temp\sequence7.txt")
                ' Only the first line is read; any further lines in the file are ignored.
                line = reader.ReadLine
            End Using
            txtseq7.Text = line
            ' For example, a file written from an empty label is zero bytes, so line is Nothing
            ' and the slot 7 placeholder appears.
            If line Is Nothing Then
                txtseq7.Text = "No Previously saved Sequence 7"
                ' The font is set only when the placeholder is shown, just as in btnLoad6.
                txtseq7.Font = New Font("Verdana", 9)
            End If
        Catch ex As Exception
            ' The handler ends after showing the message, and txtseq7 keeps the text it had before
            ' the click.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
