' Three checkbox handlers keep a shared list of ramp tags in the order they were ticked, and
' rebuild the label text from that list after each toggle. Another handler opens a second form.
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Text

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Private Sub ramp_ch30_Click(sender As System.Object, e As System.EventArgs) Handles ramp_ch30.Click


        If ramp_ch30.Checked Then
            ' Ticking appends the tag at the end, so ticking 31 and then 30 shows " R-31 , R-30
            ' ,".
            list.Add(" R-30 ,")

        Else

            ' Remove drops only the first matching entry, and does nothing if the tag is absent.
            list.Remove(" R-30 ,")
        End If

        ' A fresh builder makes each pass a full rebuild from the list, so no old label text
        ' carries over.
        Me.finalValue = New StringBuilder

        For index As Integer = 0 To list.Count - 1
            Me.finalValue.Append(list(index))
        Next

        lblDefSeq.Text = Me.finalValue.ToString
    End Sub

    Private Sub ramp_ch31_Click(sender As System.Object, e As System.EventArgs) Handles ramp_ch31.Click

        If ramp_ch31.Checked Then
            list.Add(" R-31 ,")

        Else

            list.Remove(" R-31 ,")
        End If

        Me.finalValue = New StringBuilder

        For index As Integer = 0 To list.Count - 1
            Me.finalValue.Append(list(index))
        Next

        lblDefSeq.Text = Me.finalValue.ToString

    End Sub

    Private Sub ramp_ch32_Click(sender As System.Object, e As System.EventArgs) Handles ramp_ch32.Click

        If ramp_ch32.Checked Then
            list.Add(" R-32 ,")

        Else

            list.Remove(" R-32 ,")
        End If

        Me.finalValue = New StringBuilder

        For index As Integer = 0 To list.Count - 1
            Me.finalValue.Append(list(index))
        Next

        lblDefSeq.Text = Me.finalValue.ToString
    End Sub


    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
        Dim secondForm As New Form2
        'us the Show method to instantiate as non modal
        secondForm.Show()
    End Sub
End Class
