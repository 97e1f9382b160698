Imports ZedGraph
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Same rules as the box for 18, with the entry " M-17 ,".
    ''' </summary>
    Private Sub mc_ch17_CheckedChanged(sender As Object, e As EventArgs) Handles mc_ch17.CheckedChanged
        If mc_ch17.Checked Then
            Dim check As Boolean = (list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,"))
            If check Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                mc_ch17.Checked = False
            Else
                check = (list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,"))
                If check Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch17.Checked = False
                Else
                    list.Add(" M-17 ,")
                End If
            End If

        Else
            list.Remove(" M-17 ,")
        End If
        finalValue = New Text.StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Adds or removes " M-18 ," when its box changes. A tick is refused while the list holds any
    ''' coke-side or ramp-side pit entry. The coke-side test runs first, so when both kinds are
    ''' present only the coke-side message is shown.
    ''' </summary>
    Private Sub mc_ch18_CheckedChanged(sender As Object, e As EventArgs) Handles mc_ch18.CheckedChanged
        If mc_ch18.Checked Then
            'check weather selection seq is proper or not
            Dim check As Boolean = (list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,"))
            ' Or evaluates every probe rather than stopping at the first match. The result is the
            ' same because Contains does not change the list.
            If check Then
                ' MsgBox is modal, so the box is cleared only after the operator closes the
                ' message.
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ' Clearing the box raises CheckedChanged again before this line returns. That
                ' nested call takes the untick branch, where Remove finds no " M-18 ," and leaves
                ' the list as it was, and then it redraws the label.
                mc_ch18.Checked = False
            Else
                ' This is reached only when no coke-side probe matched, so a list holding only
                ' ramp-side pits gets the ramp-side message.
                check = (list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,"))
                If check Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch18.Checked = False
                Else
                    ' Appended at the end, so the sequence keeps tick order. In these handlers
                    ' this entry is added only on a tick that passes both tests and is removed on
                    ' untick, so the list holds at most one copy of it.
                    list.Add(" M-18 ,")
                End If
            End If

        Else
            ' Remove drops the first equal entry and does nothing when none is present, as on the
            ' nested call from a refused tick.
            list.Remove(" M-18 ,")
        End If
        ' Runs on every path, including a refused tick, so the label is redrawn even when the list
        ' did not change.
        finalValue = New Text.StringBuilder
        ' For example, ticking 18, then ticking 20, then unticking 18 shows " M-18 ,", then " M-18
        ' , M-20 ,", then " M-20 ,". An empty list gives an empty label.
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as the box for 18, with the entry " M-19 ,". A refused tick clears the box, and
    ''' the nested untick call finds nothing to remove.
    ''' </summary>
    Private Sub mc_ch19_CheckedChanged(sender As Object, e As EventArgs) Handles mc_ch19.CheckedChanged
        If mc_ch19.Checked Then
            'check weather selection seq is proper or not
            Dim check As Boolean = (list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,"))
            If check Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                mc_ch19.Checked = False
            Else
                check = (list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,"))
                If check Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch19.Checked = False
                Else
                    ' Lands after whatever was ticked before it. For example, ticking 19 after 18
                    ' shows " M-18 , M-19 ,".
                    list.Add(" M-19 ,")
                End If
            End If

        Else
            list.Remove(" M-19 ,")
        End If
        finalValue = New Text.StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as the box for 18, with the entry " M-20 ,". Any coke-side or ramp-side pit entry
    ''' already in the list blocks the tick, and the coke-side test wins when both are present.
    ''' </summary>
    Private Sub mc_ch20_CheckedChanged(sender As Object, e As EventArgs) Handles mc_ch20.CheckedChanged
        If mc_ch20.Checked Then
            'check weather selection seq is proper or not
            Dim check As Boolean = (list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,"))
            If check Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                mc_ch20.Checked = False
            Else
                check = (list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,"))
                If check Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch20.Checked = False
                Else
                    list.Add(" M-20 ,")
                End If
            End If

        Else
            ' Does nothing when " M-20 ," is absent, which is the case when the box is cleared
            ' after a refused tick.
            list.Remove(" M-20 ,")
        End If
        finalValue = New Text.StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as the box for 18, with the entry " M-21 ,". The pit probes must equal the stored
    ''' pit entries exactly, or a mixed sequence passes the test.
    ''' </summary>
    Private Sub mc_ch21_CheckedChanged(sender As Object, e As EventArgs) Handles mc_ch21.CheckedChanged
        If mc_ch21.Checked Then
            'check weather selection seq is proper or not
            Dim check As Boolean = (list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,"))
            If check Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                mc_ch21.Checked = False
            Else
                check = (list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,"))
                If check Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch21.Checked = False
                Else
                    ' Appended at the end, so unticking and re-ticking this box moves its entry to
                    ' the end of the sequence.
                    list.Add(" M-21 ,")
                End If
            End If

        Else
            list.Remove(" M-21 ,")
        End If
        finalValue = New Text.StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as the box for 18, with the entry " M-22 ,". Setting Checked to False inside this
    ''' handler runs the handler again through its untick branch before the outer call finishes.
    ''' </summary>
    Private Sub mc_ch22_CheckedChanged(sender As Object, e As EventArgs) Handles mc_ch22.CheckedChanged
        If mc_ch22.Checked Then
            'check weather selection seq is proper or not
            Dim check As Boolean = (list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,"))
            If check Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                mc_ch22.Checked = False
            Else
                check = (list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,"))
                If check Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch22.Checked = False
                Else
                    list.Add(" M-22 ,")
                End If
            End If

        Else
            ' Removes only the first equal entry. Since this box adds only on a passing tick, at
            ' most one copy can be present.
            list.Remove(" M-22 ,")
        End If
        finalValue = New Text.StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as the box for 18, with the entry " M-23 ,". The label is rebuilt on every call,
    ''' whether the tick was accepted, refused or undone.
    ''' </summary>
    Private Sub mc_ch23_CheckedChanged(sender As Object, e As EventArgs) Handles mc_ch23.CheckedChanged
        If mc_ch23.Checked Then
            'check weather selection seq is proper or not
            Dim check As Boolean = (list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,"))
            If check Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                mc_ch23.Checked = False
            Else
                check = (list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,"))
                If check Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch23.Checked = False
                Else
                    list.Add(" M-23 ,")
                End If
            End If

        Else
            list.Remove(" M-23 ,")
        End If
        finalValue = New Text.StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as the box for 18, with the entry " M-24 ,". The coke-side test runs before the
    ''' ramp-side test, so its message takes priority.
    ''' </summary>
    Private Sub mc_ch24_CheckedChanged(sender As Object, e As EventArgs) Handles mc_ch24.CheckedChanged
        If mc_ch24.Checked Then
            'check weather selection seq is proper or not
            Dim check As Boolean = (list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,"))
            If check Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                mc_ch24.Checked = False
            Else
                check = (list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,"))
                If check Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch24.Checked = False
                Else
                    list.Add(" M-24 ,")
                End If
            End If

        Else
            list.Remove(" M-24 ,")
        End If
        finalValue = New Text.StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as the box for 18, with the entry " M-25 ,". A refused tick leaves the list
    ''' unchanged and the box cleared.
    ''' </summary>
    Private Sub mc_ch25_CheckedChanged(sender As Object, e As EventArgs) Handles mc_ch25.CheckedChanged
        If mc_ch25.Checked Then
            'check weather selection seq is proper or not
            Dim check As Boolean = (list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,"))
            If check Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                mc_ch25.Checked = False
            Else
                check = (list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,"))
                If check Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch25.Checked = False
                Else
                    list.Add(" M-25 ,")
                End If
            End If

        Else
            list.Remove(" M-25 ,")
        End If
        finalValue = New Text.StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same rules as the box for 18, with the entry " M-26 ,". Machine entries can be freely mixed
    ''' with one another; only pit entries block a tick.
    ''' </summary>
    Private Sub mc_ch26_CheckedChanged(sender As Object, e As EventArgs) Handles mc_ch26.CheckedChanged
        If mc_ch26.Checked Then
            'check weather selection seq is proper or not
            Dim check As Boolean = (list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,"))
            If check Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                mc_ch26.Checked = False
            Else
                check = (list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,"))
                If check Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch26.Checked = False
                Else
                    list.Add(" M-26 ,")
                End If
            End If

        Else
            list.Remove(" M-26 ,")
        End If
        ' Rebuilt from the whole list, so the label always matches the list, even after the nested
        ' call from a refused tick.
        finalValue = New Text.StringBuilder
        For i As Integer = 0 To list.Count - 1
            finalValue.Append(list(i))
        Next
        lblDefSeq.Text = finalValue.ToString
    End Sub

End Class
