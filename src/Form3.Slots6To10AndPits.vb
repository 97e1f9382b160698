' Loads saved sequence text for slots 8 to 10 from files under c:\temp, empties the files for
' slots 6 to 10, and keeps a running sequence label in step with the C-, M- and R- check boxes.
' Each load handler shows only the first line of its file in a text box. A file emptied by a clear
' handler reads back as Nothing, so a later load shows the placeholder message. Each check box
' handler adds or removes its own token in the form's shared list and then rebuilds lblDefSeq from
' the whole list. The shared line, path, list and finalValue fields are overwritten by every call,
' so line and path hold meaningful values only during one handler.
Imports System.IO
Partial Public Class Form3
    Inherits Form

    Private Sub btnLoad8_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs)
        Dim sr As StreamReader
        ' A missing file or a bad path throws here, and the Catch shows its message, so the box
        ' keeps whatever text it already had.
        Try
            ' The reader goes into Using immediately and is disposed after a single line. The file
            ' is not held open afterward, so a clear handler can truncate it.
            sr = New StreamReader("c:\temp\sequence8.txt")
            Using (sr)
                ' ReadLine returns Nothing for a zero-length file and an empty string for a file
                ' whose first line is blank. Only the Nothing case reaches the placeholder below;
                ' a blank first line just leaves the box empty.
                line = sr.ReadLine
            End Using
            ' The text is assigned before the Nothing test, so in the empty-file case the box is
            ' briefly set to Nothing and then overwritten by the placeholder.
            txtseq8.Text = line
            If line Is Nothing Then
                txtseq8.Text = "No Previously saved Sequence 8"
                ' The smaller Verdana font is set only together with the placeholder. A later load
                ' that finds text does not reset it, so saved text shown afterward keeps this
                ' font.
                txtseq8.Font = New Font("Verdana", 9)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps as btnLoad8_Click against sequence9.txt and txtseq9. Any exception,
    ''' such as a missing file, is shown in a message box, and the box keeps its earlier text.
    ''' </summary>
    Private Sub btnLoad9_Click(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) 
        Dim sr As StreamReader
        Try
            sr = New StreamReader("c:\temp\sequence9.txt")
            Using (sr)
                line = sr.ReadLine
            End Using
            ' Example: if sequence9.txt holds "A" on line one and "B" on line two, txtseq9 shows
            ' only "A".
            txtseq9.Text = line
            If line Is Nothing Then
                txtseq9.Text = "No Previously saved Sequence 9"
                txtseq9.Font = New Font("Verdana", 9)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads sequence10.txt into txtseq10 in the same way. If btnClear10_Click has emptied the
    ''' file, this shows "No Previously saved Sequence 10" in the smaller font.
    ''' </summary>
    Private Sub btnLoad10_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs)
        Dim sr As StreamReader
        Try
            sr = New StreamReader("c:\temp\sequence10.txt")
            Using (sr)
                line = sr.ReadLine
            End Using
            txtseq10.Text = line
            ' Nothing here means the file exists but has no characters at all. A missing file
            ' never gets this far, because the constructor above throws first.
            If line Is Nothing Then
                txtseq10.Text = "No Previously saved Sequence 10"
                txtseq10.Font = New Font("Verdana", 9)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Empties the file instead of deleting it. The file still exists afterward with zero length,
    ''' and ReadLine on it returns Nothing, as in the load handlers.
    ''' </summary>
    Private Sub btnClear6_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs)
        ' path is a form-level field that every clear handler reassigns, so it holds this
        ' handler's file only during this call.
        path = "c:\temp\sequence6.txt"
        ' When the file is absent, nothing is created, so a missing file stays missing.
        If File.Exists(path) Then
            ' This handler has no Try, so an IO error here, such as a locked or read-only file, is
            ' raised to the caller instead of being shown by a Catch as in the other clear buttons.
            File.WriteAllText(path, String.Empty)
        End If
    End Sub

    ''' <summary>
    ''' Same as btnClear6_Click for sequence7.txt, except that any exception from the check or the
    ''' write is caught and its message shown.
    ''' </summary>
    Private Sub btnClear7_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs)
        Try
            path = "c:\temp\sequence7.txt"
            If File.Exists(path) Then
                File.WriteAllText(path, String.Empty)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Once this has run, btnLoad8_Click reads Nothing from the emptied file and shows the sequence
    ''' 8 placeholder instead of the old text.
    ''' </summary>
    Private Sub btnClear8_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs)
        Try
            path = "c:\temp\sequence8.txt"
            If File.Exists(path) Then
                File.WriteAllText(path, String.Empty)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears only the file. txtseq9 keeps showing whatever it last loaded until btnLoad9_Click
    ''' runs again.
    ''' </summary>
    Private Sub btnClear9_Click(ByVal sender As System.Object, _
                       ByVal e As System.EventArgs)
        Try
            path = "c:\temp\sequence9.txt"
            If File.Exists(path) Then
                File.WriteAllText(path, String.Empty)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' An error from the existence check or the write is shown in a message box, and the handler
    ''' then returns without touching any text box.
    ''' </summary>
    Private Sub btnClear10_Click(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs)
        Try
            path = "c:\temp\sequence10.txt"
            If File.Exists(path) Then
                File.WriteAllText(path, String.Empty)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the token when the box becomes checked and removes it when the box becomes unchecked.
    ''' CheckedChanged fires only on a real change of state, so adds and removes from this box
    ''' alternate, and the token is in the list at most once.
    ''' </summary>
    Private Sub coke_ch17_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Any exception in the update is caught and dropped without a message. The label can then
        ' keep its earlier text.
        Try
            If (coke_ch17.Checked) Then
                ' Add appends at the end, so the label lists tokens in the order the boxes were
                ' checked, not in box number order.
                list.Add(" C-17 ,")
            Else
                list.Remove(" C-17 ,")
            End If

            ' A fresh builder on every call means the label is rebuilt from the full list rather
            ' than patched, so it matches the list after each add or remove.
            finalValue = New System.Text.StringBuilder

            ' Example: with the list holding " M-3 ," then " C-17 ,", the loop yields " M-3 , C-17
            ' ,", trailing comma included. An empty list yields an empty label.
            For i As Integer = 0 To list.Count - 1
                finalValue.Append(list.Item(i))
            Next

            lblDefSeq.Text = finalValue.ToString
        Catch ex As Exception

        End Try
       
    End Sub

    ''' <summary>
    ''' Same as coke_ch17_CheckedChanged for " C-18 ,", including the Catch that drops exceptions
    ''' silently.
    ''' </summary>
    Private Sub coke_ch18_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If (coke_ch18.Checked) Then
                list.Add(" C-18 ,")
            Else
                list.Remove(" C-18 ,")
            End If

            finalValue = New System.Text.StringBuilder

            For i As Integer = 0 To list.Count - 1
                finalValue.Append(list.Item(i))
            Next

            lblDefSeq.Text = finalValue.ToString
        Catch ex As Exception

        End Try
      
    End Sub

    ''' <summary>
    ''' Unlike the C-17 and C-18 handlers, this one has no Try, so an exception from the list or the
    ''' label goes to the caller.
    ''' </summary>
    Private Sub coke_ch19_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (coke_ch19.Checked) Then
            list.Add(" C-19 ,")
        Else
            list.Remove(" C-19 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub coke_ch20_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (coke_ch20.Checked) Then
            list.Add(" C-20 ,")
        Else
            list.Remove(" C-20 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Example: checking C-21 and then M-2 gives " C-21 , M-2 ,". Unchecking C-21 afterward leaves
    ''' " M-2 ,".
    ''' </summary>
    Private Sub coke_ch21_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (coke_ch21.Checked) Then
            list.Add(" C-21 ,")
        Else
            list.Remove(" C-21 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub coke_ch22_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (coke_ch22.Checked) Then
            list.Add(" C-22 ,")
        Else
            list.Remove(" C-22 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub coke_ch23_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (coke_ch23.Checked) Then
            list.Add(" C-23 ,")
        Else
            list.Remove(" C-23 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Removal takes the token out wherever it sits in the list, so the remaining tokens keep their
    ''' relative order.
    ''' </summary>
    Private Sub coke_ch24_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (coke_ch24.Checked) Then
            list.Add(" C-24 ,")
        Else
            list.Remove(" C-24 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub coke_ch25_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (coke_ch25.Checked) Then
            list.Add(" C-25 ,")
        Else
            list.Remove(" C-25 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub coke_ch26_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (coke_ch26.Checked) Then
            list.Add(" C-26 ,")
        Else
            list.Remove(" C-26 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Example: checking C-27, C-25 and then C-26 shows " C-27 , C-25 , C-26 ,", which is check
    ''' order rather than numeric order.
    ''' </summary>
    Private Sub coke_ch27_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (coke_ch27.Checked) Then
            list.Add(" C-27 ,")
        Else
            list.Remove(" C-27 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub coke_ch28_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (coke_ch28.Checked) Then
            list.Add(" C-28 ,")
        Else
            list.Remove(" C-28 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub coke_ch29_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (coke_ch29.Checked) Then
            list.Add(" C-29 ,")
        Else
            list.Remove(" C-29 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub coke_ch30_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (coke_ch30.Checked) Then
            list.Add(" C-30 ,")
        Else
            list.Remove(" C-30 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Tokens are matched as exact strings. The leading space and the space before the comma must
    ''' match the Add text for Remove to find the entry.
    ''' </summary>
    Private Sub coke_ch31_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (coke_ch31.Checked) Then
            list.Add(" C-31 ,")
        Else
            list.Remove(" C-31 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' This is the last C- box. Its token joins the same shared list and label as the M- and R-
    ''' tokens.
    ''' </summary>
    Private Sub coke_ch32_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (coke_ch32.Checked) Then
            list.Add(" C-32 ,")
        Else
            list.Remove(" C-32 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Places the window as Form1_Load places Form1.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' For a top-level form, Left and Top are screen pixels measured from the top-left corner
        ' of the screen.
        Me.Left = 100
        Me.Top = 150
    End Sub

    ''' <summary>
    ''' Machine boxes 1 to 15 add or remove " M-N ," as mc_ch17 does and redraw lblDefSeq.
    ''' </summary>
    Private Sub mc_ch1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch1.Click
        ' Runs on Click, which WinForms raises for mouse or keyboard toggles after Checked has
        ' already changed, so Checked here is the new state. Setting mc_ch1.Checked in code raises
        ' no Click and leaves the list unchanged.
        If (mc_ch1.Checked) Then
            list.Add(" M-1 ,")
        Else
            list.Remove(" M-1 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch2.Click
        If (mc_ch2.Checked) Then
            list.Add(" M-2 ,")
        Else
            list.Remove(" M-2 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch3.Click
        If (mc_ch3.Checked) Then
            list.Add(" M-3 ,")
        Else
            list.Remove(" M-3 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch4.Click
        If (mc_ch4.Checked) Then
            list.Add(" M-4 ,")
        Else
            list.Remove(" M-4 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Example: clicking M-5 on and then off adds " M-5 ," and then removes it, so the label
    ''' returns to what it showed before.
    ''' </summary>
    Private Sub mc_ch5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch5.Click
        If (mc_ch5.Checked) Then
            list.Add(" M-5 ,")
        Else
            list.Remove(" M-5 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch6.Click
        If (mc_ch6.Checked) Then
            list.Add(" M-6 ,")
        Else
            list.Remove(" M-6 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch7.Click
        If (mc_ch7.Checked) Then
            list.Add(" M-7 ,")
        Else
            list.Remove(" M-7 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch8.Click
        If (mc_ch8.Checked) Then
            list.Add(" M-8 ,")
        Else
            list.Remove(" M-8 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch9.Click
        If (mc_ch9.Checked) Then
            list.Add(" M-9 ,")
        Else
            list.Remove(" M-9 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch10.Click
        If (mc_ch10.Checked) Then
            list.Add(" M-10 ,")
        Else
            list.Remove(" M-10 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch11.Click
        If (mc_ch11.Checked) Then
            list.Add(" M-11 ,")
        Else
            list.Remove(" M-11 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch12.Click
        If (mc_ch12.Checked) Then
            list.Add(" M-12 ,")
        Else
            list.Remove(" M-12 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch13.Click
        If (mc_ch13.Checked) Then
            list.Add(" M-13 ,")
        Else
            list.Remove(" M-13 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch14.Click
        If (mc_ch14.Checked) Then
            list.Add(" M-14 ,")
        Else
            list.Remove(" M-14 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' This is the last of the Click-driven M- boxes. Its token is kept in list order like the
    ''' rest.
    ''' </summary>
    Private Sub mc_ch15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch15.Click
        If (mc_ch15.Checked) Then
            list.Add(" M-15 ,")
        Else
            list.Remove(" M-15 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Runs on CheckedChanged rather than Click, so it also fires when code sets mc_ch17.Checked,
    ''' and the list follows programmatic changes too.
    ''' </summary>
    Private Sub mc_ch17_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch17.CheckedChanged
        If (mc_ch17.Checked) Then
            list.Add(" M-17 ,")
        Else
            list.Remove(" M-17 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch18_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch18.CheckedChanged
        If (mc_ch18.Checked) Then
            list.Add(" M-18 ,")
        Else
            list.Remove(" M-18 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

   
    Private Sub mc_ch19_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch19.CheckedChanged
        If (mc_ch19.Checked) Then
            list.Add(" M-19 ,")
        Else
            list.Remove(" M-19 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Example: with " R-20 ," already listed, checking M-20 makes the label " R-20 , M-20 ,". The
    ''' two tokens are distinct strings and never remove each other.
    ''' </summary>
    Private Sub mc_ch20_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (mc_ch20.Checked) Then
            list.Add(" M-20 ,")
        Else
            list.Remove(" M-20 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch21_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch21.CheckedChanged
        If (mc_ch21.Checked) Then
            list.Add(" M-21 ,")
        Else
            list.Remove(" M-21 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch22_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch22.CheckedChanged
        If (mc_ch22.Checked) Then
            list.Add(" M-22 ,")
        Else
            list.Remove(" M-22 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch23_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch23.CheckedChanged
        If (mc_ch23.Checked) Then
            list.Add(" M-23 ,")
        Else
            list.Remove(" M-23 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch24_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (mc_ch24.Checked) Then
            list.Add(" M-24 ,")
        Else
            list.Remove(" M-24 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch25_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (mc_ch25.Checked) Then
            list.Add(" M-25 ,")
        Else
            list.Remove(" M-25 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' The label's Text is replaced as a whole on every call, so any text set on lblDefSeq
    ''' elsewhere is overwritten on the next toggle.
    ''' </summary>
    Private Sub mc_ch26_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch26.CheckedChanged
        If (mc_ch26.Checked) Then
            list.Add(" M-26 ,")
        Else
            list.Remove(" M-26 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch27_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch27.CheckedChanged
        If (mc_ch27.Checked) Then
            list.Add(" M-27 ,")
        Else
            list.Remove(" M-27 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch28_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mc_ch28.CheckedChanged
        If (mc_ch28.Checked) Then
            list.Add(" M-28 ,")
        Else
            list.Remove(" M-28 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch29_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (mc_ch29.Checked) Then
            list.Add(" M-29 ,")
        Else
            list.Remove(" M-29 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch30_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (mc_ch30.Checked) Then
            list.Add(" M-30 ,")
        Else
            list.Remove(" M-30 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub mc_ch31_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (mc_ch31.Checked) Then
            list.Add(" M-31 ,")
        Else
            list.Remove(" M-31 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Example: checking M-32 into an empty list shows " M-32 ,". Unchecking it empties both the
    ''' list and the label.
    ''' </summary>
    Private Sub mc_ch32_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (mc_ch32.Checked) Then
            list.Add(" M-32 ,")
        Else
            list.Remove(" M-32 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Example: with " M-1 ," already in the list, checking R-17 makes the label " M-1 , R-17 ,".
    ''' </summary>
    Private Sub ramp_ch17_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If (ramp_ch17.Checked) Then
            list.Add(" R-17 ,")
        Else
            list.Remove(" R-17 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Driven by Click like mc_ch1 to mc_ch15, so only user toggles update the list. A programmatic
    ''' change to ramp_ch18.Checked does not.
    ''' </summary>
    Private Sub ramp_ch18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ramp_ch18.Click
        If (ramp_ch18.Checked) Then
            list.Add(" R-18 ,")
        Else
            list.Remove(" R-18 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub ramp_ch19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ramp_ch19.Click
        If (ramp_ch19.Checked) Then
            list.Add(" R-19 ,")
        Else
            list.Remove(" R-19 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub ramp_ch20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ramp_ch20.Click
        If (ramp_ch20.Checked) Then
            list.Add(" R-20 ,")
        Else
            list.Remove(" R-20 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub ramp_ch21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ramp_ch21.Click
        If (ramp_ch21.Checked) Then
            list.Add(" R-21 ,")
        Else
            list.Remove(" R-21 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub ramp_ch22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ramp_ch22.Click
        If (ramp_ch22.Checked) Then
            list.Add(" R-22 ,")
        Else
            list.Remove(" R-22 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub ramp_ch23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ramp_ch23.Click
        If (ramp_ch23.Checked) Then
            list.Add(" R-23 ,")
        Else
            list.Remove(" R-23 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Checked is read after the click has toggled it, so checking adds " R-24 ," and unchecking
    ''' removes it.
    ''' </summary>
    Private Sub ramp_ch24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ramp_ch24.Click
        If (ramp_ch24.Checked) Then
            list.Add(" R-24 ,")
        Else
            list.Remove(" R-24 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub ramp_ch25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ramp_ch25.Click
        If (ramp_ch25.Checked) Then
            list.Add(" R-25 ,")
        Else
            list.Remove(" R-25 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub ramp_ch26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ramp_ch26.Click
        If (ramp_ch26.Checked) Then
            list.Add(" R-26 ,")
        Else
            list.Remove(" R-26 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub ramp_ch27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ramp_ch27.Click
        If (ramp_ch27.Checked) Then
            list.Add(" R-27 ,")
        Else
            list.Remove(" R-27 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    Private Sub ramp_ch28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ramp_ch28.Click
        If (ramp_ch28.Checked) Then
            list.Add(" R-28 ,")
        Else
            list.Remove(" R-28 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Example: checking R-29, then C-17, then unchecking R-29 leaves " C-17 ," as the label.
    ''' </summary>
    Private Sub ramp_ch29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ramp_ch29.Click
        If (ramp_ch29.Checked) Then
            list.Add(" R-29 ,")
        Else
            list.Remove(" R-29 ,")
        End If

        finalValue = New System.Text.StringBuilder

        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list.Item(i))
        Next

        lblDefSeq.Text = finalValue.ToString
    End Sub

    
End Class
