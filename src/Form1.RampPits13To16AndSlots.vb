Imports System.IO
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handlers for ramps 13 to 16 differ only in their checkbox and token. A ramp can join the
    ''' sequence only while the list holds no M- or C- pit tokens.
    ''' </summary>
    Private Sub ramp_ch13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch13.Click
        ' The branch follows the box's state after the click. True means the ramp is being ticked
        ' and may be added. False means it is being unticked and its token is removed.
        If ramp_ch13.Checked = True Then
            ' Contains compares whole entries, so each test matches only an entry equal to its
            ' token, spaces and comma included. An entry such as " M-33 ," or "M-3" without the
            ' spaces would match none of the 32 tests.
            Dim check As Boolean
            ' A ramp is refused if any machine-side token is already in the list. Machine side is
            ' tested before coke side, so when both kinds are present the machine-side message is
            ' the one shown.
            check = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            ' Or, unlike OrElse, evaluates every operand, so all 32 Contains calls run even when "
            ' M-1 ," has already matched. The result is the same either way. For example, a list
            ' holding " M-5 ," and " M-7 ," gives True, and the ramp is refused.
            If check = True Then
                ' MsgBox is modal, so the box is unticked only after the user dismisses the
                ' message.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' Nothing was added, so the tick is undone to keep the box in step with the list.
                ramp_ch13.Checked = False
            Else
                ' check1 tests the coke-side tokens " C-1 ," to " C-32 ," with the same exact
                ' whole-entry matching.
                Dim check1 As Boolean
                ' Reached only when no machine-side token matched.
                check1 = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                ' If the list holds only ramp tokens, or nothing at all, both checks are False and
                ' the ramp is added. Ramps can therefore be combined with each other but never
                ' with M- or C- pits.
                If check1 = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ' As in the machine-side case, this keeps the box from showing a ramp that the
                    ' list does not hold.
                    ramp_ch13.Checked = False
                Else
                    ' Add appends at the end. Because clicking a ticked box unticks it, this line
                    ' runs once per tick, and the same ramp token is not added twice while the box
                    ' and the list stay in step.
                    list.Add(" R-13 ,")
                End If
            End If
        Else
            ' Unticking removes the token. If the tick had been refused, the token was never
            ' added, so Remove finds nothing and the list is unchanged.
            list.Remove(" R-13 ,")
        End If

        ' The label is rebuilt from the whole list on every click, in tick order. Ticking 14 then
        ' 13 shows " R-14 , R-13 ,", and an empty list gives an empty label.
        finalValue = New StringBuilder
        ' The rebuild runs on every path, including a refused tick. After a refusal the label is
        ' simply redrawn from the unchanged list.
        For i As Integer = 0 To list.Count - 1
            ' Each entry already carries its leading space and trailing comma, so no separator is
            ' added here.
            finalValue.Append(list(i))
        Next

        ' The Save handlers write this label's text, not the list. The label must therefore match
        ' the list for a saved sequence to hold the ticked ramps.
        lblDefSeq.Text = finalValue.ToString()

    End Sub

    ''' <summary>
    ''' Same logic as the ramp 13 handler, with ramp_ch14 and " R-14 ,". Ramp tokens are not among
    ''' the tokens tested, so R-13 to R-16 can all sit in the list together.
    ''' </summary>
    Private Sub ramp_ch14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch14.Click
        ' True here means the click has just ticked ramp_ch14.
        If ramp_ch14.Checked = True Then
            Dim check As Boolean
            ' Any single hit among " M-1 ," to " M-32 ," refuses ramp 14, whatever else the list
            ' holds.
            check = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            If check = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' No token was added on this path, so the list needs no change when the box is
                ' unticked.
                ramp_ch14.Checked = False
            Else
                Dim check1 As Boolean
                ' Worked case: a list holding only " C-4 ," gives check False and check1 True, so
                ' ramp 14 is refused with the coke-side message.
                check1 = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                If check1 = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ramp_ch14.Checked = False
                Else
                    ' Example: with " R-13 ," already in the list, ticking 14 gives the entries "
                    ' R-13 ," and " R-14 ," and the label " R-13 , R-14 ,".
                    list.Add(" R-14 ,")
                End If
            End If
        Else
            ' Remove deletes the first entry equal to " R-14 ," and does nothing if there is none.
            ' That covers a box that was ticked before a save cleared the list.
            list.Remove(" R-14 ,")
        End If

        ' finalValue is a field that is replaced on every click, so no text from an earlier click
        ' carries over.
        finalValue = New StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next

        ' The label becomes an empty string when the list is empty, and a later save would then
        ' write an empty file.
        lblDefSeq.Text = finalValue.ToString()

    End Sub

    ''' <summary>
    ''' Same logic for ramp_ch15 and " R-15 ,".
    ''' </summary>
    Private Sub ramp_ch15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch15.Click
        If ramp_ch15.Checked = True Then
            Dim check As Boolean
            ' The machine-side test runs first. When it matches, the coke-side test below is never
            ' reached.
            check = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            If check = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ramp_ch15.Checked = False
            Else
                Dim check1 As Boolean
                ' Reached only when check is False. The 32 coke-side tokens are compared as whole
                ' entries.
                check1 = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                If check1 = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ramp_ch15.Checked = False
                Else
                    ' The token goes after any ramp tokens already present. For example, " R-16 ,"
                    ' followed by this gives the label " R-16 , R-15 ,".
                    list.Add(" R-15 ,")
                End If
            End If
        Else
            ' Removing the token closes the gap in the list, and the entries after it move up one
            ' place in the rebuilt label.
            list.Remove(" R-15 ,")
        End If

        ' The rebuild reads the list from index 0 to Count - 1. When Count is 0 the loop body
        ' never runs.
        finalValue = New StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next

        lblDefSeq.Text = finalValue.ToString()

    End Sub

    ''' <summary>
    ''' Same logic for ramp_ch16 and " R-16 ,", the last of the four ramp handlers.
    ''' </summary>
    Private Sub ramp_ch16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ramp_ch16.Click
        If ramp_ch16.Checked = True Then
            Dim check As Boolean
            ' The M- and C- tests cover pit numbers 1 to 32 only.
            check = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")
            If check = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ramp_ch16.Checked = False
            Else
                Dim check1 As Boolean
                ' If this is True, ramp 16 is refused even though no machine-side token is
                ' present.
                check1 = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")
                If check1 = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ramp_ch16.Checked = False
                Else
                    ' Ticking 13, 14, 15 and 16 in that order leaves four entries and the label "
                    ' R-13 , R-14 , R-15 , R-16 ,".
                    list.Add(" R-16 ,")
                End If
            End If
        Else
            ' Unticking any one ramp leaves the other ramp tokens in place and in their order.
            list.Remove(" R-16 ,")
        End If

        finalValue = New StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next

        ' This is the last step of every ramp click, so the label always reflects the list right
        ' after a ramp click.
        lblDefSeq.Text = finalValue.ToString()

    End Sub

    ''' <summary>
    ''' Loads slot 1 from c:\temp\sequence1.txt into txtseq1. The other Load handlers repeat this
    ''' for their own file and textbox.
    ''' </summary>
    Private Sub btnLoad1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad1.Click
        ' line1 stays Nothing if the reader cannot be opened, but the Catch then skips every use
        ' of it.
        Dim line1 As String
        ' Any exception from opening or reading goes straight to the Catch, and nothing after the
        ' failing step runs.
        Try
            ' Only the first line of the file is shown. A missing file or folder throws here and
            ' the Catch shows its message, so the textbox keeps whatever text it had.
            Using sr As StreamReader = New StreamReader("c:\temp\sequence1.txt")

                ' The saved text is the label's token string, which the ramp handlers build
                ' without line breaks. This first line therefore normally holds the whole
                ' sequence.
                line1 = sr.ReadLine()
            End Using
            ' A Nothing assigned here is replaced by the placeholder in the test just below.
            txtseq1.Text = line1
            ' ReadLine returns Nothing for a zero-length file, which is what the Clear handlers
            ' leave behind. An emptied file therefore shows this placeholder rather than a blank
            ' box.
            If line1 Is Nothing Then
                txtseq1.Text = "No Previously saved Sequence 1"
                ' This font stays on the textbox after a later successful load. Only slot 1 and
                ' slots 6 to 9 change the font.
                txtseq1.Font = New Font("Verdana", 10)
            End If

        Catch Ex As Exception
            ' The exception's own message is shown. The textbox and its font are left as they were
            ' before the click.
            MsgBox(Ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Empties slot 1's file and textbox, and also the label of the sequence being built.
    ''' </summary>
    Private Sub btnClear1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear1.Click
        ' The file write and the textbox updates share one Try. A failure while writing the file
        ' skips the textbox and label updates.
        Try

            ' path is a shared field. It is set here and then used by both the File.Exists test
            ' and the write.
            path = "c:\temp\sequence1.txt"
            If File.Exists(path) Then
                ' The file is truncated to zero length rather than deleted, so a later Load reads
                ' Nothing and shows the placeholder. The File.Exists test means clearing never
                ' creates a file that was not there.
                File.WriteAllText(path, String.Empty)
            End If

            ' The textbox is set to an empty string, not the Load placeholder. The placeholder
            ' appears only when Load is clicked next.
            txtseq1.Text = ""
            ' Only the label text is cleared here. The list of ticked ramps is kept, so the next
            ' ramp click rebuilds the label from it.
            lblDefSeq.Text = ""

        Catch ex As Exception
            ' When this message appears, the file, the textbox and the label may each be
            ' unchanged, depending on which step threw.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as Load 1, for sequence2.txt and txtseq2, with no font change.
    ''' </summary>
    Private Sub btnLoad2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad2.Click
        Try
            ' Using closes the reader before the textbox is touched, so the file is not held open
            ' while the form updates.
            Using sr As StreamReader = New StreamReader("c:\temp\sequence2.txt")
                ' This handler reads into the shared line field, whereas slot 1 reads into a
                ' local.
                line = sr.ReadLine()
            End Using
            ' Because line is shared, whatever this read stores replaces the value that any other
            ' Load handler left there.
            txtseq2.Text = line
            ' A zero-length file, as Clear 2 leaves it, gives Nothing and this placeholder.
            If line Is Nothing Then
                txtseq2.Text = "No Previously saved Sequence 2"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as Load 2, for sequence3.txt and txtseq3.
    ''' </summary>
    Private Sub btnLoad3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad3.Click
        Try
            Using sr As StreamReader = New StreamReader("c:\temp\sequence3.txt")
                line = sr.ReadLine()
            End Using
            ' The text shown is the first line of the file, without its line break.
            txtseq3.Text = line
            If line Is Nothing Then
                txtseq3.Text = "N0 Previously saved Sequence 3"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same steps for sequence4.txt and txtseq4.
    ''' </summary>
    Private Sub btnLoad4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad4.Click
        Try
            Using sr As StreamReader = New StreamReader("c:\temp\sequence4.txt")
                line = sr.ReadLine()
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
    ''' Same steps for sequence5.txt and txtseq5.
    ''' </summary>
    Private Sub btnLoad5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad5.Click

        Try
            Using sr As StreamReader = New StreamReader("c:\temp\sequence5.txt")
                line = sr.ReadLine()
            End Using
            ' A failed open jumps to the Catch, so txtseq5 keeps its earlier text.
            txtseq5.Text = line
            If line Is Nothing Then
                txtseq5.Text = "No Previously saved Sequence 5"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike Clear 1, this leaves lblDefSeq alone, so a sequence being built survives clearing
    ''' slot 2.
    ''' </summary>
    Private Sub btnClear2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear2.Click
        Try

            ' The shared path field is overwritten on each Clear, so it holds the file of
            ' whichever slot was cleared last.
            path = "c:\temp\sequence2.txt"
            ' When the file does not exist, only the textbox is cleared.
            If File.Exists(path) Then
                File.WriteAllText(path, String.Empty)
            End If
            ' The textbox is emptied even if the file was absent, so it can show blank while no
            ' file exists.
            txtseq2.Text = ""

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Clears slot 3's file and textbox the same way, without touching the label.
    ''' </summary>
    Private Sub btnClear3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear3.Click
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

    ''' <summary>
    ''' Clears slot 4 in the same way.
    ''' </summary>
    Private Sub btnClear4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear4.Click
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

    ''' <summary>
    ''' Clears slot 5 in the same way.
    ''' </summary>
    Private Sub btnClear5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear5.Click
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
    ''' Saves the label's text as slot 2, shows it in txtseq2, and then starts a fresh sequence. The
    ''' steps run in that order, and any exception stops the rest.
    ''' </summary>
    Private Sub btnNew2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew2.Click
        Try
            ' line here is a local that hides the shared line field, so the field keeps the value
            ' the Load handlers last stored.
            Dim str, line As String
            ' This local path shadows the path field, so saving does not change the value the
            ' Clear handlers set.
            Dim path As String = "c:\temp\sequence2.txt"
            ' The label is read, not the list. After Clear 1 has blanked the label, an empty
            ' string is saved even if ramps are still in the list.
            str = Me.lblDefSeq.Text
            ' WriteAllText creates or overwrites the file with the label text, so what is saved is
            ' the displayed token string, not the list. If c:\temp does not exist it throws, the
            ' steps below are skipped, the Catch shows why, and the list and label stay as they
            ' were.
            System.IO.File.WriteAllText(path, str)
            ' seq is a shared field and is set to an empty string on every save.
            seq = ""
            ' The file is read back so the slot textbox shows exactly what was written, first line
            ' only.
            Using sr As StreamReader = New StreamReader("c:\temp\sequence2.txt")
                ' Saving an empty label writes a zero-length file. ReadLine then returns Nothing,
                ' and txtseq2 shows no text rather than the Load placeholder.
                line = sr.ReadLine()
            End Using
            txtseq2.Text = line
            ' The message box waits for the user before the list and the label are cleared.
            MsgBox("Saved as Sequence 2")

            ' The list and label are cleared only after the save has succeeded, so the next ticks
            ' start a new sequence.
            list.Clear()
            ' Checkboxes are not unticked, so ramps ticked for the saved sequence stay ticked
            ' while the list is empty. Unticking one then removes nothing, and ticking it again
            ' adds it to the new sequence.
            lblDefSeq.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 3 uses the same save, read-back and reset as slot 2, with sequence3.txt and txtseq3.
    ''' </summary>
    Private Sub btnNew3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew3.Click
        Try
            Dim str, line As String
            Dim path As String = "c:\temp\sequence3.txt"
            str = Me.lblDefSeq.Text
            ' WriteAllText replaces any earlier content of sequence3.txt, so the sequence
            ' previously saved in this slot is lost.
            System.IO.File.WriteAllText(path, str)
            seq = ""
            Using sr As StreamReader = New StreamReader("c:\temp\sequence3.txt")
                line = sr.ReadLine()
            End Using
            txtseq3.Text = line
            ' Reached only if both the write and the read-back succeeded.
            MsgBox("Saved as Sequence 3")

            list.Clear()
            lblDefSeq.Text = ""

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Slot 4 uses the same save, read-back and reset, with sequence4.txt and txtseq4.
    ''' </summary>
    Private Sub btnNew4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew4.Click
        Try
            Dim str, line As String
            Dim path As String = "c:\temp\sequence4.txt"
            str = Me.lblDefSeq.Text
            ' The same label text can be saved to several slots in turn only before a save clears
            ' the label. Afterwards the label is empty until ramps are ticked again.
            System.IO.File.WriteAllText(path, str)
            seq = ""
            Using sr As StreamReader = New StreamReader("c:\temp\sequence4.txt")
                line = sr.ReadLine()
            End Using
            txtseq4.Text = line
            MsgBox("Saved as Sequence 4")

            list.Clear()
            lblDefSeq.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 5 uses the same steps, with sequence5.txt and txtseq5.
    ''' </summary>
    Private Sub btnNew5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew5.Click
        Try
            Dim str, line As String
            Dim path As String = "c:\temp\sequence5.txt"
            str = Me.lblDefSeq.Text
            System.IO.File.WriteAllText(path, str)
            seq = ""
            Using sr As StreamReader = New StreamReader("c:\temp\sequence5.txt")
                line = sr.ReadLine()
            End Using
            txtseq5.Text = line
            MsgBox("Saved as Sequence 5")

            ' Clearing the list here means the next ramp tick starts the label from that ramp
            ' alone.
            list.Clear()
            lblDefSeq.Text = ""

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 6 uses the same steps, with sequence6.txt and txtseq6.
    ''' </summary>
    Private Sub btnNew6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew6.Click
        Try
            Dim str, line As String
            Dim path As String = "c:\temp\sequence6.txt"
            str = Me.lblDefSeq.Text
            System.IO.File.WriteAllText(path, str)
            seq = ""
            Using sr As StreamReader = New StreamReader("c:\temp\sequence6.txt")
                line = sr.ReadLine()
            End Using
            ' No font is set here, so txtseq6 keeps the 12-point font a previous empty Load may
            ' have applied.
            txtseq6.Text = line
            MsgBox("Saved as Sequence 6")

            list.Clear()
            lblDefSeq.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 7 uses the same steps, with sequence7.txt and txtseq7.
    ''' </summary>
    Private Sub btnNew7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew7.Click
        Try
            Dim str, line As String
            Dim path As String = "c:\temp\sequence7.txt"
            str = Me.lblDefSeq.Text
            System.IO.File.WriteAllText(path, str)
            seq = ""
            Using sr As StreamReader = New StreamReader("c:\temp\sequence7.txt")
                line = sr.ReadLine()
            End Using
            txtseq7.Text = line
            MsgBox("Saved as Sequence 7")

            list.Clear()
            lblDefSeq.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 8 uses the same steps, with sequence8.txt and txtseq8.
    ''' </summary>
    Private Sub btnNew8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew8.Click
        Try
            Dim str, line As String
            Dim path As String = "c:\temp\sequence8.txt"
            str = Me.lblDefSeq.Text
            System.IO.File.WriteAllText(path, str)
            seq = ""
            Using sr As StreamReader = New StreamReader("c:\temp\sequence8.txt")
                line = sr.ReadLine()
            End Using
            txtseq8.Text = line
            MsgBox("Saved as Sequence 8")

            list.Clear()
            lblDefSeq.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 9 uses the same steps, with sequence9.txt and txtseq9.
    ''' </summary>
    Private Sub btnNew9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew9.Click
        Try
            Dim str, line As String
            Dim path As String = "c:\temp\sequence9.txt"
            str = Me.lblDefSeq.Text
            System.IO.File.WriteAllText(path, str)
            seq = ""
            Using sr As StreamReader = New StreamReader("c:\temp\sequence9.txt")
                line = sr.ReadLine()
            End Using
            txtseq9.Text = line
            MsgBox("Saved as Sequence 9")

            list.Clear()
            lblDefSeq.Text = ""

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Slot 10 uses the same steps, with sequence10.txt and txtseq10. Like every Save handler here,
    ''' it needs the c:\temp folder to exist.
    ''' </summary>
    Private Sub btnNew10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew10.Click
        Try
            Dim str, line As String
            Dim path As String = "c:\temp\sequence10.txt"
            str = Me.lblDefSeq.Text
            System.IO.File.WriteAllText(path, str)
            seq = ""
            Using sr As StreamReader = New StreamReader("c:\temp\sequence10.txt")
                line = sr.ReadLine()
            End Using
            ' The read-back shows the first line of what was just written, which is the whole
            ' label text when it holds no line break.
            txtseq10.Text = line
            MsgBox("Saved as Sequence 10")

            list.Clear()
            lblDefSeq.Text = ""

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Slots 6 to 9 load as slots 2 to 5 do. The only difference is that the placeholder also
    ''' switches the textbox to 12-point Verdana, larger than slot 1's 10 points.
    ''' </summary>
    Private Sub btnLoad6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad6.Click
        Try
            Using sr As StreamReader = New StreamReader("c:\temp\sequence6.txt")
                line = sr.ReadLine()
            End Using
            txtseq6.Text = line
            If line Is Nothing Then
                txtseq6.Text = "No Previously saved Sequence 6"
                ' A new Font object is created on every load that finds an empty file.
                txtseq6.Font = New Font("Verdana", 12)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same steps for sequence7.txt and txtseq7.
    ''' </summary>
    Private Sub btnLoad7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad7.Click
        Try
            Using sr As StreamReader = New StreamReader("c:\temp\sequence7.txt")
                line = sr.ReadLine()
            End Using
            txtseq7.Text = line
            If line Is Nothing Then
                txtseq7.Text = "No Previously saved Sequence 7"
                txtseq7.Font = New Font("Verdana", 12)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same steps for sequence8.txt and txtseq8.
    ''' </summary>
    Private Sub btnLoad8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad8.Click
        Try
            Using sr As StreamReader = New StreamReader("c:\temp\sequence8.txt")
                line = sr.ReadLine()
            End Using
            txtseq8.Text = line
            If line Is Nothing Then
                txtseq8.Text = "No Previously saved Sequence 8"
                txtseq8.Font = New Font("Verdana", 12)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same steps for sequence9.txt and txtseq9.
    ''' </summary>
    Private Sub btnLoad9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad9.Click
        Try
            Using sr As StreamReader = New StreamReader("c:\temp\sequence9.txt")
                line = sr.ReadLine()
            End Using
            txtseq9.Text = line
            If line Is Nothing Then
                txtseq9.Text = "No Previously saved Sequence 9"
                txtseq9.Font = New Font("Verdana", 12)
            End If
        Catch ex As Exception
            ' As in every Load handler, the message is the only sign of failure, and the slot's
            ' textbox keeps its previous text.
            MsgBox(ex.Message)
        End Try


    End Sub

End Class
