' Click handlers for nine pit check boxes, four coke-side (C), four machine-side (M) and one
' ramp-side (R), build a pit sequence in the shared `list` and show it in `lblDefSeq`. Each token
' has the form " X-n ," with a leading space and a trailing space-comma, so joining the tokens
' gives a readable comma-separated line. When a box becomes checked, its handler first looks for
' tokens of the other two sides; if it finds any, it warns the user and unchecks the box, so one
' sequence holds pits from a single side. Unchecking removes the handler's own token. Every
' handler then rebuilds `finalValue` from `list` and copies it to the label, so the label tracks
' the list after each click.
Imports System.Text
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports ZedGraph
Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds or removes the " C-1 ," token. The handler treats `Checked` as the box's state after
    ''' the click: True means the user is adding pit C-1 and False means they are removing it. The
    ''' rebuild at the end runs on every path, including a rejected add, so the label matches the
    ''' list even when nothing changed.
    ''' </summary>
    Private Sub coke_ch1_Click(sender As Object, e As EventArgs) Handles coke_ch1.Click

        If coke_ch1.Checked = True Then


            ' `Or` is not short-circuiting, so all 32 `Contains` calls run every time. Matching is
            ' on whole tokens, spacing included, and only numbers 1 to 32 are tested; a token such
            ' as " M-33 ," would not count as machine-side here.
            Dim CoChk1 As Boolean = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") _
                                Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") _
                                Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") _
                                Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") _
                                Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") _
                                Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") _
                                Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") _
                                Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")

            ' The machine-side test comes before the ramp-side test. If the list somehow held both
            ' M and R tokens, the user would see the machine-side message.
            If CoChk1 = True Then
                ' The message names the side already in the sequence, that is, the only side that
                ' may still be added, not the side being rejected.
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' Clearing the box undoes the user's click. Nothing was added to the list on this
                ' path, so there is nothing to remove.
                coke_ch1.Checked = False
            Else

                ' This check is reached only when no M-1 to M-32 token is present; the same
                ' whole-token, 1-to-32 matching applies to the ramp-side tokens.
                Dim CoChk2 As Boolean = list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") _
                               Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") _
                               Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") _
                               Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") _
                               Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") _
                               Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") _
                               Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") _
                               Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,")

                If CoChk2 = True Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    coke_ch1.Checked = False
                Else

                    ' The token goes on the end of the list, so the sequence order is the order in
                    ' which boxes were checked. For example, checking C-3 and then C-1 gives " C-3
                    ' , C-1 ,".
                    list.Add(" C-1 ,")
                End If
            End If
        Else
            ' Removing needs no side check, because the token could only have been added after
            ' passing the checks above. It drops " C-1 ," wherever it sits, and the tokens after
            ' it move up one place.
            list.Remove(" C-1 ,")
        End If

        ' A new builder discards the text from the previous click, so the label is built from the
        ' current list alone and never from stale content.
        finalValue = New StringBuilder

        ' Walks the list by index from 0 to Count - 1. With an empty list, Count - 1 is -1 and the
        ' body never runs.
        For i As Integer = 0 To list.Count - 1 Step +1
            ' The tokens already carry their own spacing and trailing comma, so they are appended
            ' with no separator. For example, [" C-1 ", " C-2 ,"] written as tokens gives " C-1 ,
            ' C-2 ,".
            finalValue.Append(list(i))

        Next
        ' `finalValue` is a field, so after this line it still holds the same text the label
        ' shows.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Same flow as `coke_ch1_Click` for pit C-2. `If coke_ch2.Checked` without `= True` tests the
    ''' same Boolean and behaves the same.
    ''' </summary>
    Private Sub coke_ch2_Click(sender As Object, e As EventArgs) Handles coke_ch2.Click

        If coke_ch2.Checked Then

            ' The machine-side scan, one token for each number from 1 to 32 with exact spacing;
            ' any single match blocks the add.
            Dim CoChk1 As Boolean = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") _
                                Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") _
                                Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") _
                                Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") _
                                Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") _
                                Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") _
                                Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") _
                                Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")

            ' Machine-side tokens take priority: when one is present, the ramp-side scan below is
            ' skipped.
            If CoChk1 = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' This reverts the checkbox only; `list` is untouched because the add never
                ' happened.
                coke_ch2.Checked = False
            Else

                ' The ramp-side scan; it decides the add only when the sequence holds no
                ' machine-side pit.
                Dim CoChk2 As Boolean = list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") _
                               Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") _
                               Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") _
                               Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") _
                               Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") _
                               Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") _
                               Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") _
                               Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,")

                If CoChk2 = True Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    coke_ch2.Checked = False
                Else

                    ' Appended last, so C-2 appears in the label after every token checked before
                    ' it.
                    list.Add(" C-2 ,")
                End If
            End If
        Else
            ' Unchecking drops " C-2 ," and keeps the rest of the sequence in its existing order.
            list.Remove(" C-2 ,")
        End If

        ' The label text is rebuilt from scratch after every click, accepted, rejected or removed.
        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1 Step +1
            finalValue.Append(list(i))

        Next
        ' The label shows the joined tokens in list order.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Coke-side handler for pit C-3, with the same flow as C-1: reject if M or R tokens exist,
    ''' otherwise append, and remove when unchecked.
    ''' </summary>
    Private Sub coke_ch3_Click(sender As Object, e As EventArgs) Handles coke_ch3.Click
        If coke_ch3.Checked Then

            ' All 32 machine-side tokens are tested with non-short-circuit `Or`; whole tokens must
            ' match, so " M-3 ," does not match inside " M-30 ,".
            Dim CoChk1 As Boolean = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") _
                                Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") _
                                Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") _
                                Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") _
                                Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") _
                                Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") _
                                Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") _
                                Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")

            ' A match means the sequence already belongs to the machine side, so C-3 cannot join
            ' it.
            If CoChk1 = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                coke_ch3.Checked = False
            Else

                ' The ramp-side tokens 1 to 32 are checked next, only when no machine-side token
                ' is present.
                Dim CoChk2 As Boolean = list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") _
                               Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") _
                               Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") _
                               Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") _
                               Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") _
                               Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") _
                               Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") _
                               Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,")

                If CoChk2 = True Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    coke_ch3.Checked = False
                Else

                    ' Example: with [" C-1 ,"] in the list, checking C-3 passes both scans (there
                    ' are no M or R tokens) and the list becomes [" C-1 ,", " C-3 ,"].
                    list.Add(" C-3 ,")
                End If
            End If
        Else
            ' Takes C-3 out; the other coke-side tokens keep their relative order.
            list.Remove(" C-3 ,")
        End If

        ' The builder restarts empty so the label reflects the list as it stands after this click.
        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1 Step +1
            finalValue.Append(list(i))

        Next
        ' Publishes the rebuilt sequence text to the label.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Coke-side handler for pit C-4; it blocks the add while any M-1 to M-32 or R-1 to R-32 token
    ''' is present.
    ''' </summary>
    Private Sub coke_ch4_Click(sender As Object, e As EventArgs) Handles coke_ch4.Click
        If coke_ch4.Checked Then

            ' Every token from M-1 to M-32 is tested, each with the exact " M-n ," spacing used
            ' when the machine-side handlers add them.
            Dim CoChk1 As Boolean = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") _
                                Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") _
                                Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") _
                                Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") _
                                Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") _
                                Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") _
                                Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") _
                                Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")

            If CoChk1 = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                coke_ch4.Checked = False
            Else

                Dim CoChk2 As Boolean = list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") _
                               Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") _
                               Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") _
                               Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") _
                               Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") _
                               Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") _
                               Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") _
                               Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,")

                ' Reached only after the machine-side scan came back empty; a ramp-side match
                ' rejects C-4 with the ramp-side message.
                If CoChk2 = True Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    ' The box goes back to unchecked so the checkbox and the list stay consistent.
                    coke_ch4.Checked = False
                Else

                    ' C-4 joins the end of the sequence.
                    list.Add(" C-4 ,")
                End If
            End If
        Else
            ' Unchecking takes out only C-4's own token.
            list.Remove(" C-4 ,")
        End If
        ' Rebuilding follows directly after the add or remove, so the label never lags behind the
        ' list.
        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1 Step +1
            finalValue.Append(list(i))

        Next
        ' The label now matches the list contents in order.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Machine-side handler for pit M-1. It mirrors the coke handlers: it rejects the add when
    ''' coke-side (C) or ramp-side (R) tokens are present, otherwise appends " M-1 ,", and removes
    ''' the token on uncheck.
    ''' </summary>
    Private Sub mc_ch1_Click(sender As Object, e As EventArgs) Handles mc_ch1.Click

        If mc_ch1.Checked = True Then


            ' The coke-side scan, C-1 to C-32 as whole tokens. It runs first, so a list holding
            ' both C and R tokens produces the coke-side message.
            Dim CoChk1 As Boolean = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") _
                                Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") _
                                Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") _
                                Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") _
                                Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") _
                                Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") _
                                Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") _
                                Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")

            ' The sequence already holds coke-side pits, so the user is told only coke-side
            ' numbers may be added.
            If CoChk1 = True Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                ' The list was not changed, so unchecking is the only undo needed.
                mc_ch1.Checked = False
            Else

                ' The ramp-side scan is reached only when no coke-side token is present.
                Dim CoChk2 As Boolean = list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") _
                               Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") _
                               Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") _
                               Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") _
                               Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") _
                               Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") _
                               Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") _
                               Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,")

                ' A ramp-side token blocks machine-side pits just as it blocks coke-side ones.
                If CoChk2 = True Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch1.Checked = False
                Else

                    ' Example: with [" M-3 ,"] already present, checking M-1 gives [" M-3 ,", "
                    ' M-1 ,"]; order follows the clicks, not the pit numbers.
                    list.Add(" M-1 ,")
                End If
            End If
        Else
            ' Removes M-1 and leaves the other machine-side tokens in place.
            list.Remove(" M-1 ,")
        End If

        ' A fresh builder, so the text reflects this click's list only.
        finalValue = New StringBuilder

        ' Concatenates the tokens in list order; nothing is added between them because each token
        ' carries its own spacing.
        For i As Integer = 0 To list.Count - 1 Step +1
            finalValue.Append(list(i))

        Next
        ' The label shows the updated sequence.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Machine-side handler for pit M-2, with the same checks and list updates as M-1.
    ''' </summary>
    Private Sub mc_ch2_Click(sender As Object, e As EventArgs) Handles mc_ch2.Click


        If mc_ch2.Checked Then


            ' Tests coke-side tokens 1 to 32; any one of them rejects M-2.
            Dim CoChk1 As Boolean = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") _
                                Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") _
                                Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") _
                                Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") _
                                Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") _
                                Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") _
                                Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") _
                                Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")

            ' Coke-side pits already in the sequence take priority over checking for ramp-side
            ' ones.
            If CoChk1 = True Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                mc_ch2.Checked = False
            Else

                ' The ramp-side scan only matters once no coke-side token is found.
                Dim CoChk2 As Boolean = list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") _
                               Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") _
                               Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") _
                               Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") _
                               Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") _
                               Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") _
                               Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") _
                               Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,")

                If CoChk2 = True Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch2.Checked = False
                Else

                    ' M-2 is appended after any machine-side pits already chosen.
                    list.Add(" M-2 ,")
                End If
            End If
        Else
            ' Unchecking removes M-2's token; the rest stay in sequence order.
            list.Remove(" M-2 ,")
        End If

        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1 Step +1
            finalValue.Append(list(i))

        Next
        ' The rebuilt text replaces whatever the label showed before.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Machine-side handler for pit M-3; it accepts M-3 only when the list has no C-1 to C-32 and
    ''' no R-1 to R-32 token.
    ''' </summary>
    Private Sub mc_ch3_Click(sender As Object, e As EventArgs) Handles mc_ch3.Click

        If mc_ch3.Checked Then

            ' The exact tokens " C-1 ," to " C-32 ," are tested; spacing must match the form the
            ' coke handlers append.
            Dim CoChk1 As Boolean = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") _
                                Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") _
                                Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") _
                                Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") _
                                Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") _
                                Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") _
                                Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") _
                                Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")

            ' On a coke-side match the add is refused and the box is cleared.
            If CoChk1 = True Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                mc_ch3.Checked = False
            Else

                ' The ramp-side tokens are scanned next with the same whole-token matching.
                Dim CoChk2 As Boolean = list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") _
                               Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") _
                               Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") _
                               Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") _
                               Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") _
                               Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") _
                               Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") _
                               Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,")

                If CoChk2 = True Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch3.Checked = False
                Else

                    ' M-3 is added last, so its position shows when it was chosen.
                    list.Add(" M-3 ,")
                End If
            End If
        Else
            ' Removal leaves the order of the remaining tokens unchanged.
            list.Remove(" M-3 ,")
        End If

        ' The join is rebuilt from the list on every click.
        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1 Step +1
            finalValue.Append(list(i))

        Next
        ' Shows the sequence after this click.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Machine-side handler for pit M-4; its rules and label refresh match the other machine-side
    ''' handlers.
    ''' </summary>
    Private Sub mc_ch4_Click(sender As Object, e As EventArgs) Handles mc_ch4.Click


        If mc_ch4.Checked = True Then

            ' Coke-side tokens from 1 to 32 are checked; a match blocks M-4.
            Dim CoChk1 As Boolean = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") _
                                Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") _
                                Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") _
                                Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") _
                                Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") _
                                Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") _
                                Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") _
                                Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")

            ' The coke-side message reflects the side already in the sequence.
            If CoChk1 = True Then
                MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                mc_ch4.Checked = False
            Else

                ' Ramp-side tokens are checked only after the coke-side scan finds nothing.
                Dim CoChk2 As Boolean = list.Contains(" R-1 ,") Or list.Contains(" R-2 ,") Or list.Contains(" R-3 ,") Or list.Contains(" R-4 ,") _
                               Or list.Contains(" R-5 ,") Or list.Contains(" R-6 ,") Or list.Contains(" R-7 ,") Or list.Contains(" R-8 ,") _
                               Or list.Contains(" R-9 ,") Or list.Contains(" R-10 ,") Or list.Contains(" R-11 ,") Or list.Contains(" R-12 ,") _
                               Or list.Contains(" R-13 ,") Or list.Contains(" R-14 ,") Or list.Contains(" R-15 ,") Or list.Contains(" R-16 ,") _
                               Or list.Contains(" R-17 ,") Or list.Contains(" R-18 ,") Or list.Contains(" R-19 ,") Or list.Contains(" R-20 ,") _
                               Or list.Contains(" R-21 ,") Or list.Contains(" R-22 ,") Or list.Contains(" R-23 ,") Or list.Contains(" R-24 ,") _
                               Or list.Contains(" R-25 ,") Or list.Contains(" R-26 ,") Or list.Contains(" R-27 ,") Or list.Contains(" R-28 ,") _
                               Or list.Contains(" R-29 ,") Or list.Contains(" R-30 ,") Or list.Contains(" R-31 ,") Or list.Contains(" R-32 ,")

                If CoChk2 = True Then
                    MsgBox("You can Add only Ramp Side Pits Numbers in this Sequence")
                    mc_ch4.Checked = False
                Else

                    ' M-4 passes both scans and goes on the end of the list.
                    list.Add(" M-4 ,")
                End If
            End If
        Else
            ' Unchecking takes out M-4's own token only.
            list.Remove(" M-4 ,")
        End If
        ' Restarting the builder keeps text from earlier clicks out of the new label.
        finalValue = New StringBuilder

        For i As Integer = 0 To list.Count - 1 Step +1
            finalValue.Append(list(i))

        Next

        ' The label is refreshed whether M-4 was added, rejected or removed.
        lblDefSeq.Text = finalValue.ToString
    End Sub

    ''' <summary>
    ''' Ramp-side handler for pit R-1. It rejects the add when machine-side (M) or coke-side (C)
    ''' tokens are present, otherwise appends " R-1 ,", and removes the token on uncheck.
    ''' </summary>
    Private Sub ramp_ch1_Click(sender As Object, e As EventArgs) Handles ramp_ch1.Click


        If ramp_ch1.Checked Then

            ' The machine-side scan runs first, so a list holding both M and C tokens produces the
            ' machine-side message.
            Dim CoChk1 As Boolean = list.Contains(" M-1 ,") Or list.Contains(" M-2 ,") Or list.Contains(" M-3 ,") Or list.Contains(" M-4 ,") _
                                Or list.Contains(" M-5 ,") Or list.Contains(" M-6 ,") Or list.Contains(" M-7 ,") Or list.Contains(" M-8 ,") _
                                Or list.Contains(" M-9 ,") Or list.Contains(" M-10 ,") Or list.Contains(" M-11 ,") Or list.Contains(" M-12 ,") _
                                Or list.Contains(" M-13 ,") Or list.Contains(" M-14 ,") Or list.Contains(" M-15 ,") Or list.Contains(" M-16 ,") _
                                Or list.Contains(" M-17 ,") Or list.Contains(" M-18 ,") Or list.Contains(" M-19 ,") Or list.Contains(" M-20 ,") _
                                Or list.Contains(" M-21 ,") Or list.Contains(" M-22 ,") Or list.Contains(" M-23 ,") Or list.Contains(" M-24 ,") _
                                Or list.Contains(" M-25 ,") Or list.Contains(" M-26 ,") Or list.Contains(" M-27 ,") Or list.Contains(" M-28 ,") _
                                Or list.Contains(" M-29 ,") Or list.Contains(" M-30 ,") Or list.Contains(" M-31 ,") Or list.Contains(" M-32 ,")

            ' Machine-side pits in the sequence prevent adding a ramp-side pit.
            If CoChk1 = True Then
                MsgBox("You can Add only Machin  Side Pits Numbers in this Sequence")
                ' Reverts the checkbox; the list was not modified.
                ramp_ch1.Checked = False
            Else

                ' Reached only with no machine-side token; it tests the coke-side tokens C-1 to
                ' C-32 as whole tokens.
                Dim CoChk2 As Boolean = list.Contains(" C-1 ,") Or list.Contains(" C-2 ,") Or list.Contains(" C-3 ,") Or list.Contains(" C-4 ,") _
                               Or list.Contains(" C-5 ,") Or list.Contains(" C-6 ,") Or list.Contains(" C-7 ,") Or list.Contains(" C-8 ,") _
                               Or list.Contains(" C-9 ,") Or list.Contains(" C-10 ,") Or list.Contains(" C-11 ,") Or list.Contains(" C-12 ,") _
                               Or list.Contains(" C-13 ,") Or list.Contains(" C-14 ,") Or list.Contains(" C-15 ,") Or list.Contains(" C-16 ,") _
                               Or list.Contains(" C-17 ,") Or list.Contains(" C-18 ,") Or list.Contains(" C-19 ,") Or list.Contains(" C-20 ,") _
                               Or list.Contains(" C-21 ,") Or list.Contains(" C-22 ,") Or list.Contains(" C-23 ,") Or list.Contains(" C-24 ,") _
                               Or list.Contains(" C-25 ,") Or list.Contains(" C-26 ,") Or list.Contains(" C-27 ,") Or list.Contains(" C-28 ,") _
                               Or list.Contains(" C-29 ,") Or list.Contains(" C-30 ,") Or list.Contains(" C-31 ,") Or list.Contains(" C-32 ,")

                ' Coke-side pits in the sequence also block ramp-side pits.
                If CoChk2 = True Then
                    MsgBox("You can Add only Coke Side Pits Numbers in this Sequence")
                    ramp_ch1.Checked = False
                Else

                    ' Example: on an empty list, both scans find nothing and R-1 becomes the first
                    ' token, so the label reads " R-1 ,".
                    list.Add(" R-1 ,")
                End If
            End If
        Else
            ' Unchecking removes R-1 and leaves any other ramp-side tokens in order.
            list.Remove(" R-1 ,")
        End If

        ' A new builder for the refreshed join.
        finalValue = New StringBuilder

        ' Appends each token in list order to form the displayed sequence.
        For i As Integer = 0 To list.Count - 1 Step +1
            finalValue.Append(list(i))

        Next

        ' The label reflects the list after the ramp-side change.
        lblDefSeq.Text = finalValue.ToString
    End Sub

End Class
