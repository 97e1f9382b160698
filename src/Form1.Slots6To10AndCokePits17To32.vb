Imports System.IO
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows only the first line of sequence10.txt in txtseq10; any further lines in the file are
    ''' ignored.
    ''' </summary>
    Private Sub btnLoad10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLoad10.Click
        Try
            ' A missing file or unreadable path raises here and ends in the Catch, which shows
            ' its message and leaves txtseq10 as it was.
            Using sr As StreamReader = New StreamReader("c:\temp\sequence10.txt")
                ' ReadLine returns Nothing for a zero-length file, which is the state the clear
                ' handlers leave a file in.
                line = sr.ReadLine
            End Using
            ' Assigned before the Nothing test; when line is Nothing the box gets empty text first
            ' and is then overwritten below.
            txtseq10.Text = line

            ' Only Nothing counts as no saved sequence. A file whose first line is blank, such as
            ' one holding just a line break, gives an empty string instead, so the box ends up
            ' empty with no placeholder.
            If line Is Nothing Then
                ' The placeholder goes into the same Text property a loaded sequence would use, so
                ' after this the box text alone shows whether a saved line was found.
                txtseq10.Text = "No Previously saved Sequence 10"
                ' The font change stays on txtseq10 afterwards; this handler does not set it back
                ' when a later load finds a saved line.
                txtseq10.Font = New Font("Verdana", 12)
            End If


        Catch ex As Exception
            ' Only the exception text is shown. txtseq10 keeps its earlier contents because the
            ' assignment above is skipped when opening or reading the file fails.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears by truncating to zero bytes rather than deleting, so a later load still finds the
    ''' file and shows its placeholder text. There is no Try here, so an IO failure such as a locked
    ''' file or denied access is raised to the caller.
    ''' </summary>
    Private Sub btnClear6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear6.Click
        ' path is not local, so after this handler it still holds the sequence6 path. Each clear
        ' handler assigns it afresh just before use, so none of them depends on the value another
        ' left behind.
        path = "c:\temp\sequence6.txt"
        ' Without this check WriteAllText would create an empty file where none existed.
        If File.Exists(path) Then
            ' WriteAllText with an empty string overwrites the existing file with no characters
            ' and leaves zero bytes. Its first ReadLine then returns Nothing, the case the load
            ' handler treats as no saved sequence.
            File.WriteAllText(path, String.Empty)
        End If
    End Sub

    ''' <summary>
    ''' Same truncation as btnClear6, but any exception is caught and its message shown.
    ''' </summary>
    Private Sub btnClear7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear7.Click
        ' Unlike btnClear6, a failure inside this block ends in a message box instead of leaving
        ' the handler with the exception.
        Try
            path = "c:\temp\sequence7.txt"
            ' A missing sequence7.txt is not an error: the If skips the write and the handler ends
            ' with no message and no new file.
            If File.Exists(path) Then
                ' Truncating keeps the file in place, so the same path can be written again later
                ' without being created first.
                File.WriteAllText(path, String.Empty)
            End If
        Catch ex As Exception
            ' Shows only the exception message, for example for a denied write or a file held open
            ' elsewhere; no retry is made.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as btnClear7, for sequence8.txt.
    ''' </summary>
    Private Sub btnClear8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear8.Click
        Try
            ' Same steps as btnClear7 with the sequence8 path. path is reassigned here, so the
            ' sequence8 path replaces whatever the last clear left in it.
            path = "c:\temp\sequence8.txt"
            ' When sequence8.txt is absent nothing happens at all: no file is created and no
            ' message appears.
            If File.Exists(path) Then
                File.WriteAllText(path, String.Empty)
            End If
        Catch ex As Exception
            ' Any IO error during the truncation is reported here and the handler then returns
            ' normally.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as btnClear7, for sequence9.txt.
    ''' </summary>
    Private Sub btnClear9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear9.Click
        Try
            ' Same steps as btnClear7 with the sequence9 path; only the file name differs between
            ' these clear handlers.
            path = "c:\temp\sequence9.txt"
            If File.Exists(path) Then
                ' After this write, reading the file back yields no lines, because the content is
                ' replaced with zero characters.
                File.WriteAllText(path, String.Empty)
            End If
        Catch ex As Exception
            ' The message box is the only sign that sequence9.txt could not be truncated.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as btnClear7, for sequence10.txt.
    ''' </summary>
    Private Sub btnClear10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear10.Click
        Try
            ' This is the same file btnLoad10 reads. After a successful clear, the next load finds
            ' no first line and shows the placeholder in Verdana 12.
            path = "c:\temp\sequence10.txt"
            If File.Exists(path) Then
                ' Clearing does not touch txtseq10, so the box keeps showing the old sequence
                ' until btnLoad10 is clicked again.
                File.WriteAllText(path, String.Empty)
            End If
        Catch ex As Exception
            ' A failure here leaves sequence10.txt unchanged as far as this handler can tell, and
            ' only the message reports it.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Bound to Click, not CheckedChanged, so setting Checked in code below does not re-enter this
    ''' handler. A CheckBox toggles before raising Click, so Checked here is already the new state.
    ''' </summary>
    Private Sub coke_ch17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles coke_ch17.Click
        ' Any exception up to the label update is caught by the empty Catch below and dropped with
        ' no message. The label can then still show the list from before this click.
        Try
            ' Worked case: with the list holding only " C-19 ,", a tick here passes both side
            ' checks below and the list becomes [" C-19 ,", " C-17 ,"].
            If coke_ch17.Checked Then

                ' Machine-side entries are tested first, so if the list holds both M- and R-
                ' entries the machine-side message is the one shown. Only the exact strings listed
                ' here count as a match; an entry written in any other form passes this test.
                If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
                list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
                list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
                list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
                list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
                list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
                list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then

                    ' Refusal path: the box is unticked and the list is left unchanged.
                    MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")

                    ' After this the Else is skipped and control falls to the rebuild below, so
                    ' the label is rewritten from the unchanged list; for [" M-4 ,"] it still
                    ' reads " M-4 ,".
                    coke_ch17.Checked = False
                Else

                    ' Reached only when none of the listed M- entries is present.
                    If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or _
                    list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or _
                    list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or _
                    list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or _
                    list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or _
                    list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or _
                    list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                        ' Reached when no listed M- entry is present but at least one listed R-
                        ' entry is, for example a list of [" R-12 ,", " C-20 ,"].
                        MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                        ' The ramp-side refusal matches the machine-side one: the tick is undone
                        ' and " C-17 ," is not added.
                        coke_ch17.Checked = False
                    Else

                        ' Appended at the end, so the display follows the order in which boxes
                        ' were ticked. No duplicate check is made here; adds and removes alternate
                        ' because each click toggles the box.
                        list.Add(" C-17 ,")

                    End If
                End If
            Else
                ' Remove drops only the first matching entry and does nothing if the entry is
                ' absent, for example after a refused tick.
                list.Remove(" C-17 ,")
            End If

            ' Runs on every path, refusals included, so lblDefSeq matches the list after each
            ' click.
            finalValue = New StringBuilder

            ' Concatenated with no separator because each entry carries its own leading space and
            ' trailing comma: [" C-17 ,", " C-19 ,"] gives " C-17 , C-19 ,". An empty list gives
            ' an empty label.
            For i As Integer = 0 To list.Count - 1
                ' Each two-digit entry such as " C-17 ," is seven characters and each one-digit
                ' entry such as " M-4 ," is six. Three entries [" C-17 ,", " C-18 ,", " C-25 ,"]
                ' therefore build 21 characters.
                finalValue.Append(list.Item(i))
            Next
            ' The label is replaced whole rather than edited, so it matches the list whenever
            ' every change to the list is followed by this rebuild.
            lblDefSeq.Text = finalValue.ToString

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same rules as coke_ch17, for C-18, also wrapped in a Try with an empty Catch.
    ''' </summary>
    Private Sub coke_ch18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles coke_ch18.Click
        ' As in coke_ch17, the empty Catch at the end swallows any exception, so a failure gives
        ' no message and can leave the label one step behind the list.
        Try
            ' Checked is read after the toggle. True means C-18 has just been ticked and False
            ' that it has just been unticked.
            If coke_ch18.Checked Then

                ' VB's Or evaluates every operand, so all 32 Contains calls run even when " M-1 ,"
                ' matches first. With n entries in the list, this test alone makes up to 32 scans
                ' of n items.
                If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
                list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
                list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
                list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
                list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
                list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
                list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then

                    ' The message box is modal and is shown before the box is unticked, so C-18
                    ' still appears ticked behind it until it is dismissed.
                    MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")

                    ' As a Click-bound box, this assignment does not run this handler again; the
                    ' rebuild below runs once for the click.
                    coke_ch18.Checked = False
                Else

                    ' Contains compares whole entries, so " R-1 ," does not match " R-10 ," or "
                    ' R-15 ,". This is why all 32 strings are listed one by one instead of tested
                    ' by prefix.
                    If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or _
                    list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or _
                    list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or _
                    list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or _
                    list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or _
                    list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or _
                    list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                        ' Only a tick can be refused. An untick takes the Else branch further down
                        ' and is never checked against M- or R- entries.
                        MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                        ' The list is not modified on this path, so a later rebuild shows exactly
                        ' the entries that were there before the click.
                        coke_ch18.Checked = False
                    Else

                        ' Worked case: starting from [" C-17 ,"], a tick here leaves [" C-17 ,", "
                        ' C-18 ,"] and the label reads " C-17 , C-18 ,".
                        list.Add(" C-18 ,")

                    End If
                End If
            Else
                ' Untick case: [" C-17 ,", " C-18 ,"] becomes [" C-17 ,"]. Later entries shift
                ' down one index, which the rebuild handles because it reads by position from 0.
                list.Remove(" C-18 ,")
            End If

            ' A fresh builder starts the text from nothing on each click, so an entry removed
            ' above cannot linger in the label.
            finalValue = New StringBuilder

            ' The loop bound is read once at entry, and nothing in the loop changes the list, so
            ' every index from 0 to Count - 1 is valid.
            For i As Integer = 0 To list.Count - 1
                finalValue.Append(list.Item(i))
            Next
            ' The last assignment in the Try, so the label is updated only if every step before it
            ' finished without an exception.
            lblDefSeq.Text = finalValue.ToString

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same rules as coke_ch17, for C-19, but with no Try, so any exception here reaches the form.
    ''' </summary>
    Private Sub coke_ch19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles coke_ch19.Click
        ' No Try wraps this handler, so an exception from the list or the label ends it before the
        ' rebuild below can run.
        If coke_ch19.Checked Then

            ' The same 32-term machine-side test is written out in every coke handler. Changing
            ' which entries block a tick means editing each copy, since no shared helper is
            ' called.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
            list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then

                ' With the list [" M-7 ,", " M-8 ,"], a tick on C-19 ends here and the label stays
                ' " M-7 , M-8 ,".
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")

                ' Setting Checked from code on this Click-bound box does not call the handler.
                ' Code elsewhere that sets Checked on this box would likewise change it without
                ' updating the list.
                coke_ch19.Checked = False
            Else

                ' Reached only when every one of the 32 machine-side strings was absent; the
                ' ramp-side test then runs in full, again with Or evaluating all terms.
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or _
                list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or _
                list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or _
                list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or _
                list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or _
                list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or _
                list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    ' Shown for a list such as [" R-30 ,"]; C-19 is not added and the box is
                    ' unticked next.
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    coke_ch19.Checked = False
                Else

                    ' C- entries never block one another here, so any number of coke pits can be
                    ' ticked together as long as no listed M- or R- entry is present.
                    list.Add(" C-19 ,")

                End If
            End If
        Else
            ' An untick always reaches this line, even when the list holds M- or R- entries, since
            ' the side checks guard only the tick path.
            list.Remove(" C-19 ,")
        End If

        ' Unlike coke_ch17 and coke_ch18, this rebuild is not inside a Try, so a failure here
        ' surfaces instead of being swallowed.
        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1
            ' Entries are joined exactly as stored, so any change to the entry format, such as
            ' dropping the leading space, changes the label text too.
            finalValue.Append(list.Item(i))
        Next
        ' For an empty list this sets the label to an empty string, for example after the only
        ' ticked coke box is unticked.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as coke_ch19, for C-20, also with no Try.
    ''' </summary>
    Private Sub coke_ch20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles coke_ch20.Click
        ' Same flow as coke_ch19: a tick is checked against M- entries, then R- entries, then
        ' added; an untick removes the entry.
        If coke_ch20.Checked Then

            ' All 32 terms are evaluated regardless of order. The order of the M- and R- tests
            ' matters only for which message appears when both kinds are present.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
            list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then

                ' This is the message for a list already holding a machine-side pit; the coke
                ' entry is not added on this path.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")

                ' No second handler call follows, because the box is bound to Click rather than
                ' CheckedChanged.
                coke_ch20.Checked = False
            Else

                ' For [" C-17 ,", " C-18 ,"] every ramp-side term is False, so control goes to the
                ' Add below.
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or _
                list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or _
                list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or _
                list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or _
                list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or _
                list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or _
                list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    ' Shown only once per refused click, because the Click-bound box does not
                    ' re-raise the handler when unticked here.
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    coke_ch20.Checked = False
                Else

                    ' Worked case: [" C-17 ,"] plus this add gives [" C-17 ,", " C-20 ,"] and a
                    ' 14-character label " C-17 , C-20 ,".
                    list.Add(" C-20 ,")

                End If
            End If
        Else
            ' Remove uses the same exact string as the Add above; if the two strings ever
            ' differed, an untick would leave the entry behind.
            list.Remove(" C-20 ,")
        End If

        ' Runs after both the refusal and the success paths, so the label is rewritten on every
        ' click of this box.
        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1
            ' Item(i) returns the stored string as is; no separator is inserted between entries.
            finalValue.Append(list.Item(i))
        Next
        ' The label is the only display of the list; nothing else on the form is updated from it
        ' here.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as coke_ch19, for C-21, also with no Try.
    ''' </summary>
    Private Sub coke_ch21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles coke_ch21.Click
        ' Same flow as coke_ch19, for C-21, with the same lack of a Try around it.
        If coke_ch21.Checked Then

            ' These checks see only the list's current contents, so an entry added by another
            ' handler just before this click already counts.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
            list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then

                ' A refused tick for a list such as [" M-21 ,"]: C-21 and M-21 are different
                ' strings, and only the M- entry causes the refusal.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")

                ' The box goes back to unticked here, which matches the list, because nothing was
                ' added for C-21.
                coke_ch21.Checked = False
            Else

                ' Entered only after the machine-side test found no match; with an empty list both
                ' tests are False and the tick is accepted.
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or _
                list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or _
                list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or _
                list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or _
                list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or _
                list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or _
                list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    ' Shown for any one of the 32 listed ramp-side entries, whatever other coke
                    ' entries the list already holds.
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    ' After this the list and the box agree again: C-21 is neither ticked nor
                    ' listed.
                    coke_ch21.Checked = False
                Else

                    ' Starting from an empty list this gives [" C-21 ,"] and a label of " C-21 ,".
                    list.Add(" C-21 ,")

                End If
            End If
        Else
            ' Remove drops the first " C-21 ," only. Because this box toggles and adds at most
            ' once per tick, a single entry is the normal case.
            list.Remove(" C-21 ,")
        End If

        ' The builder is kept in finalValue rather than a local, so its last value stays available
        ' after the handler ends.
        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1
            ' Appends in list order, which is the order of accepted ticks for entries added by
            ' these handlers.
            finalValue.Append(list.Item(i))
        Next
        ' After a refused tick the text assigned here equals what the label already showed, so
        ' only the message box signals the refusal.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as coke_ch19, for C-22, also with no Try.
    ''' </summary>
    Private Sub coke_ch22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles coke_ch22.Click
        ' Same flow as coke_ch19, for C-22, again not wrapped in a Try.
        If coke_ch22.Checked Then

            ' A list holding " M-22 ," refuses this tick even though it also holds other coke
            ' entries added earlier.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
            list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then

                ' The refusal leaves every existing entry in place; nothing already in the list is
                ' removed by a refused tick.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")

                ' Click binding means this assignment changes only the box; the list is untouched
                ' and the handler is not re-entered.
                coke_ch22.Checked = False
            Else

                ' Worked case: [" C-19 ,", " R-5 ,"] has no listed M- entry, so this test runs and
                ' matches " R-5 ,".
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or _
                list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or _
                list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or _
                list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or _
                list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or _
                list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or _
                list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    ' The ramp-side message follows the same pattern as the machine-side one; both
                    ' leave the list unchanged.
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    coke_ch22.Checked = False
                Else

                    ' After ticking C-19 then C-22, the list is [" C-19 ,", " C-22 ,"] and the
                    ' label reads " C-19 , C-22 ,".
                    list.Add(" C-22 ,")

                End If
            End If
        Else
            ' Unticking C-19 from that list leaves [" C-22 ,"]; the order of the remaining entries
            ' is kept.
            list.Remove(" C-22 ,")
        End If

        ' Each coke handler rebuilds the label the same way, so the label's content does not
        ' depend on which box was clicked last.
        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1
            ' Appending entries one at a time avoids building intermediate strings for each join.
            finalValue.Append(list.Item(i))
        Next
        ' Last step of the handler on every path; there is no early exit before it.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Bound to CheckedChanged, unlike coke_ch17 to coke_ch22, so it also runs when Checked is
    ''' changed from code, not only on a click. On a refusal, setting Checked = False raises this
    ''' handler again. That nested call takes the Else branch, finds no " C-23 ," to remove, and
    ''' rebuilds the label before the outer call does the same.
    ''' </summary>
    Private Sub coke_ch23_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles coke_ch23.CheckedChanged
        ' CheckedChanged fires only when the value actually changes, so setting Checked to its
        ' current value from code does not run this handler.
        If coke_ch23.Checked Then

            ' Evaluated only on a new tick. In the nested call raised by a refusal, Checked is
            ' already False, so this test is not reached again.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
            list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then

                ' The message appears before the re-entry, and the nested call takes the Else
                ' branch, which shows no message, so a refused tick produces one message box.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")

                ' Re-enters this handler through CheckedChanged before the outer call reaches the
                ' rebuild below.
                coke_ch23.Checked = False
            Else

                ' With no listed M- entries, only this ramp-side test stands between the tick and
                ' the add below.
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or _
                list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or _
                list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or _
                list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or _
                list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or _
                list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or _
                list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    ' Shown for a list such as [" R-2 ,", " C-24 ,"]; C-23 is then refused.
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    ' This ramp-side refusal also raises CheckedChanged. The nested call removes
                    ' nothing and rebuilds the label, then the outer call rebuilds it again with
                    ' the same text.
                    coke_ch23.Checked = False
                Else

                    ' Accepted tick: [" C-24 ,"] becomes [" C-24 ,", " C-23 ,"], because the add
                    ' goes at the end whatever the pit number.
                    list.Add(" C-23 ,")

                End If
            End If
        Else
            ' Setting Checked to False from code also reaches this line, so unticking the box
            ' programmatically removes " C-23 ," from the list as well.
            list.Remove(" C-23 ,")
        End If

        ' On a refusal this line runs twice, once in the nested call and once in the outer one,
        ' each with a fresh builder.
        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1
            ' Reads the list as it stands after any nested call has returned; both calls therefore
            ' see the same entries.
            finalValue.Append(list.Item(i))
        Next
        ' Because both nested and outer calls end here, the label shown after a refusal is the one
        ' written by the outer call.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Bound to CheckedChanged like coke_ch23, so a refusal re-enters this handler through the Else
    ''' branch, and changes made from code also run it.
    ''' </summary>
    Private Sub coke_ch24_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles coke_ch24.CheckedChanged
        ' Same flow as coke_ch23, for C-24, bound to CheckedChanged.
        If coke_ch24.Checked Then

            ' Only the tick path is checked; if the list already contains " C-24 ," when Checked
            ' becomes True from code, this path still adds a second copy.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
            list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then

                ' The refusal message for a list with any listed M- entry, for example [" M-16
                ' ,"].
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")

                ' Re-enters this handler through CheckedChanged before the outer call reaches the
                ' rebuild below.
                coke_ch24.Checked = False
            Else

                ' Runs once per accepted or ramp-refused tick. The nested call from a refusal
                ' never reaches it, because it enters with Checked False.
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or _
                list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or _
                list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or _
                list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or _
                list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or _
                list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or _
                list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    ' Shown for a list with any listed R- entry and no listed M- entry.
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    ' Raises CheckedChanged again. The nested call's Remove finds no " C-24 ,"
                    ' because nothing was added on this path.
                    coke_ch24.Checked = False
                Else

                    ' Worked case: after ticking C-23 and then C-24, the list is [" C-23 ,", "
                    ' C-24 ,"] and the label is 14 characters.
                    list.Add(" C-24 ,")

                End If
            End If
        Else
            ' Removing " C-24 ," from [" C-23 ,", " C-24 ,"] leaves [" C-23 ,"] and a label of "
            ' C-23 ,".
            list.Remove(" C-24 ,")
        End If

        ' Rebuilt on every change of Checked, including changes made by other code, so the label
        ' follows the list after each of them.
        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1
            ' Entries are appended without checking their form; any string in the list appears in
            ' the label as stored.
            finalValue.Append(list.Item(i))
        Next
        ' Ends each call; after a refusal this assignment runs in both the nested and the outer
        ' call.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Coke pits 25 to 32 follow coke_ch24: a tick is refused while the sequence holds a machine-side
    ''' or ramp-side pit, otherwise it adds " C-N ,"; an untick removes it.
    ''' </summary>
    Private Sub coke_ch25_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles coke_ch25.CheckedChanged
        ' Same flow as coke_ch24, for C-25.
        If coke_ch25.Checked Then

            ' With an empty list none of the 32 terms match and control moves on to the ramp-side
            ' test.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
            list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then

                ' The single message for a machine-side refusal; the nested call from the
                ' assignment below shows none.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")

                ' Re-enters this handler through CheckedChanged before the outer call reaches the
                ' rebuild below.
                coke_ch25.Checked = False
            Else

                ' A list of [" C-17 ,", " C-30 ,"] holds only coke entries, so this test is False
                ' and C-25 is added.
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or _
                list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or _
                list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or _
                list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or _
                list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or _
                list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or _
                list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    ' Shown once; the following assignment then re-enters the handler silently
                    ' through the Else branch.
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    ' After the nested call returns, the outer call continues to the rebuild, so
                    ' the label is written twice with the same text.
                    coke_ch25.Checked = False
                Else

                    ' Adds " C-25 ," at the end; the list holds entries in tick order, not in
                    ' pit-number order.
                    list.Add(" C-25 ,")

                End If
            End If
        Else
            ' Reached for a user untick, a programmatic untick, and the nested call from a
            ' refusal; only the first two find an entry to remove.
            list.Remove(" C-25 ,")
        End If

        ' A new builder per call keeps the nested and outer rebuilds from sharing partial text.
        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1
            ' Reads each entry by index; the list is not changed while this loop runs.
            finalValue.Append(list.Item(i))
        Next
        ' The text written here is the full list joined with no separators, for example " C-25 ,
        ' C-26 ,".
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as coke_ch25, for C-26, bound to CheckedChanged: a tick is refused while a listed
    ''' M- or R- entry is present, otherwise " C-26 ," is added; an untick removes it.
    ''' </summary>
    Private Sub coke_ch26_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles coke_ch26.CheckedChanged
        ' True here means the box has just become ticked, whether by the user or by code, because
        ' the handler runs only on a change.
        If coke_ch26.Checked Then

            ' All 32 terms are evaluated because Or does not stop at the first True value.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
            list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then

                ' Appears before the box is unticked, so C-26 still looks ticked behind the
                ' message box until it is dismissed.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")

                ' Re-enters this handler through CheckedChanged before the outer call reaches the
                ' rebuild below.
                coke_ch26.Checked = False
            Else

                ' Example: [" R-26 ,"] matches here and refuses C-26; pits on different sides with
                ' the same number are distinct strings.
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or _
                list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or _
                list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or _
                list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or _
                list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or _
                list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or _
                list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    ' Re-enters this handler through CheckedChanged, where the Else branch finds
                    ' no " C-26 ," to remove.
                    coke_ch26.Checked = False
                Else

                    ' [" C-25 ,"] becomes [" C-25 ,", " C-26 ,"] and the label reads " C-25 , C-26
                    ' ,".
                    list.Add(" C-26 ,")

                End If
            End If
        Else
            ' Leaves the other entries and their order unchanged; only the first " C-26 ," is
            ' dropped.
            list.Remove(" C-26 ,")
        End If

        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' Written on every change of this box's Checked value, refusals included.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as coke_ch25, for C-27, bound to CheckedChanged, so a refusal re-enters this
    ''' handler once through its Else branch.
    ''' </summary>
    Private Sub coke_ch27_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles coke_ch27.CheckedChanged
        If coke_ch27.Checked Then

            ' The machine-side test comes first, so a list with both " M-9 ," and " R-9 ," shows
            ' the machine-side message.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
            list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then

                ' Shown for a list holding any listed M- entry; the entry for C-27 is not added.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")

                ' Re-enters this handler through CheckedChanged before the outer call reaches the
                ' rebuild below.
                coke_ch27.Checked = False
            Else

                ' For a list containing only coke entries, for example [" C-26 ,"], this test is
                ' False and the add below runs.
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or _
                list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or _
                list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or _
                list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or _
                list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or _
                list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or _
                list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    ' Re-enters the handler through CheckedChanged; the nested call rebuilds the
                    ' label from the unchanged list.
                    coke_ch27.Checked = False
                Else

                    ' Entries added here are what the rebuild below joins into the label, seven
                    ' characters for this one.
                    list.Add(" C-27 ,")

                End If
            End If
        Else
            ' An untick removes the entry whatever M- or R- entries are present, because the side
            ' checks apply only to ticks.
            list.Remove(" C-27 ,")
        End If

        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' The label always reflects the list after this call, including after a nested call from a
        ' refusal.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as coke_ch25, for C-28, bound to CheckedChanged.
    ''' </summary>
    Private Sub coke_ch28_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles coke_ch28.CheckedChanged
        If coke_ch28.Checked Then

            ' Only exact strings " M-1 ," to " M-32 ," are matched; each Contains scans the whole
            ' list.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
            list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then

                ' The first of two possible refusal messages, chosen because machine-side entries
                ' are tested first.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")

                ' Re-enters this handler through CheckedChanged before the outer call reaches the
                ' rebuild below.
                coke_ch28.Checked = False
            Else

                ' Both side tests evaluated False means only coke entries, or entries outside
                ' these exact forms, are present.
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or _
                list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or _
                list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or _
                list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or _
                list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or _
                list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or _
                list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    ' The nested CheckedChanged call removes nothing and rebuilds the label before
                    ' this call continues.
                    coke_ch28.Checked = False
                Else

                    ' Example: ticking C-27 then C-28 gives [" C-27 ,", " C-28 ,"] and the label "
                    ' C-27 , C-28 ,".
                    list.Add(" C-28 ,")

                End If
            End If
        Else
            ' Removing " C-27 ," first from that list leaves [" C-28 ,"]; later entries keep their
            ' relative order.
            list.Remove(" C-28 ,")
        End If

        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' The same join as every other coke handler, so the label does not show which box changed
        ' last.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as coke_ch25, for C-29, bound to CheckedChanged.
    ''' </summary>
    Private Sub coke_ch29_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles coke_ch29.CheckedChanged
        If coke_ch29.Checked Then

            ' Evaluated only on a change to ticked; each refused tick runs 32 scans here before
            ' the message.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
            list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then

                ' Shown when the list already holds a listed M- entry, for example [" M-29 ,"].
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")

                ' Re-enters this handler through CheckedChanged before the outer call reaches the
                ' rebuild below.
                coke_ch29.Checked = False
            Else

                ' Example: [" R-1 ,"] matches the first term, but the remaining 31 terms are still
                ' evaluated because Or is used.
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or _
                list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or _
                list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or _
                list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or _
                list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or _
                list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or _
                list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    ' Undoes the ramp-side refusal through CheckedChanged; the nested call finds
                    ' no " C-29 ," in the list.
                    coke_ch29.Checked = False
                Else

                    ' Accepted tick: from an empty list this gives [" C-29 ,"] and a label " C-29
                    ' ,".
                    list.Add(" C-29 ,")

                End If
            End If
        Else
            ' Also runs when Checked becomes False from code, so the list loses " C-29 ," whenever
            ' the box is unticked by any means.
            list.Remove(" C-29 ,")
        End If

        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' Rewritten in both the nested and the outer call after a refusal; the final text is the
        ' same in each.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as coke_ch25, for C-30, bound to CheckedChanged.
    ''' </summary>
    Private Sub coke_ch30_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles coke_ch30.CheckedChanged
        If coke_ch30.Checked Then

            ' Machine-side entries are tested before ramp-side ones, which decides which message a
            ' mixed list produces.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
            list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then

                ' Refuses C-30 when, for example, [" M-30 ,", " C-17 ,"] is the current list; the
                ' existing entries stay.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")

                ' Re-enters this handler through CheckedChanged before the outer call reaches the
                ' rebuild below.
                coke_ch30.Checked = False
            Else

                ' Reached only with no listed M- entry; a match on any of these 32 strings refuses
                ' the tick.
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or _
                list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or _
                list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or _
                list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or _
                list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or _
                list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or _
                list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    ' The nested CheckedChanged call triggered here takes the Else branch and
                    ' writes the label before this call does.
                    coke_ch30.Checked = False
                Else

                    ' [" C-17 ,", " C-29 ,"] becomes [" C-17 ,", " C-29 ,", " C-30 ,"], a
                    ' 21-character label.
                    list.Add(" C-30 ,")

                End If
            End If
        Else
            ' Removing " C-30 ," from that list returns it to [" C-17 ,", " C-29 ,"].
            list.Remove(" C-30 ,")
        End If

        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' The label is always rebuilt from the list, never patched, so it cannot keep a removed
        ' entry.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as coke_ch25, for C-31, bound to CheckedChanged.
    ''' </summary>
    Private Sub coke_ch31_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles coke_ch31.CheckedChanged
        If coke_ch31.Checked Then

            ' Each of the 32 exact strings is tested separately; " M-3 ," does not match " M-31
            ' ,", because Contains compares whole entries.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
            list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then

                ' The message box is modal, so the unticking and its nested handler call happen
                ' only after it is closed.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")

                ' Re-enters this handler through CheckedChanged before the outer call reaches the
                ' rebuild below.
                coke_ch31.Checked = False
            Else

                ' Example: [" C-32 ,", " R-20 ,"] has no listed M- entry, so this test runs and
                ' matches " R-20 ,".
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or _
                list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or _
                list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or _
                list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or _
                list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or _
                list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or _
                list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    ' Re-enters through CheckedChanged. The nested call's Remove does nothing,
                    ' because " C-31 ," was never added on this path.
                    coke_ch31.Checked = False
                Else

                    ' Worked case: [" C-32 ,"] becomes [" C-32 ,", " C-31 ,"]; the higher pit
                    ' stays first because it was ticked first.
                    list.Add(" C-31 ,")

                End If
            End If
        Else
            ' Unticking C-32 from that list leaves [" C-31 ,"] and the label " C-31 ,".
            list.Remove(" C-31 ,")
        End If

        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' The rebuild runs on every change of this box, so the label matches the list after ticks,
        ' unticks and refusals alike.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as coke_ch25, for C-32, the last coke pit, bound to CheckedChanged.
    ''' </summary>
    Private Sub coke_ch32_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles coke_ch32.CheckedChanged
        If coke_ch32.Checked Then

            ' A tick on C-32 with [" M-32 ,"] in the list matches the last term here and is
            ' refused.
            If list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") Or list.Contains(" M-5 ,") Or _
            list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or _
            list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or _
            list.Contains(" M-16 ,") Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") Or _
            list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") Or list.Contains(" M-25 ,") Or _
            list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or _
            list.Contains(" M-31 ,") Or list.Contains(" M-32 ,") Then

                ' A single message for a machine-side refusal; the nested call raised by the
                ' untick shows none.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")

                ' Re-enters this handler through CheckedChanged before the outer call reaches the
                ' rebuild below.
                coke_ch32.Checked = False
            Else

                ' Entered with no listed M- entry; any listed R- entry here refuses the tick.
                If list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or _
                list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or _
                list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or _
                list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or _
                list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or _
                list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or _
                list.Contains(" R-31 ,") Or list.Contains(" R-32 ,") Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    ' Raises CheckedChanged again; the nested call removes nothing and rebuilds
                    ' the label from the unchanged list.
                    coke_ch32.Checked = False
                Else

                    ' Example: ticking C-17 then C-32 gives [" C-17 ,", " C-32 ,"] and the label "
                    ' C-17 , C-32 ,".
                    list.Add(" C-32 ,")

                End If
            End If
        Else
            ' Drops only the first " C-32 ," and does nothing when it is absent, as after a
            ' refused tick.
            list.Remove(" C-32 ,")
        End If

        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next
        ' Final step on every path; after a refusal, this outer assignment leaves the same text
        ' the nested call already wrote.
        lblDefSeq.Text = finalValue.ToString
    End Sub
End Class
