Public Class MeterTests

    <Fact>
    Public Sub ConnectAndGetDataListsTheReadingsAndShowsTheSettings()
        Using meter As Pty = Pty.Meter({"15/12/2026,08:05,1105", "15/12/2026,08:07,1098.4", "16/12/2026,23:59,987"}),
              window As Coke_Oven.frmCokeOven = CType(Ui.Open(), Coke_Oven.frmCokeOven)
            Dim messages As List(Of String) = Ui.ConnectAndGetData(window, meter.Port)
            Assert.Equal({"Device Connected Successfully"}, messages)
            Assert.True(window.ListView1.Visible)
            ' Temperatures are listed in whole degrees: 1098.4 shows as 1098.
            Assert.Equal({"1|15/12/2026|08:05|1105", "2|15/12/2026|08:07|1098", "3|16/12/2026|23:59|987"}, window.ListView1.Items.Cast(Of ListViewItem).Select(Function(row) String.Join("|", Ui.Cells(row))))
            Assert.Equal("AST MT500", window.txt_modelno.Text)
            Assert.Equal("01.02", window.txt_SWVer.Text)
            Assert.Equal("°C", window.cmbUnit.Text)
            Assert.Equal("600°C...1600°C", window.txt_basicrange.Text)
            Assert.Equal("25°C", window.txt_inttemp.Text)
            Assert.Equal(0.95D, window.txt_emiss.Value)
            Assert.Equal("Auto", window.cmb_tCL1.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The first script discards everything it gets; the second answers each NUL-terminated frame
    ''' it reads with one fixed reply.
    ''' </summary>
    <Theory>
    <InlineData("cat >/dev/null")>
    <InlineData("while read -r -d '' frame; do printf '\00201RD0005\00300\000'; done")>
    Public Sub AMeterThatDoesNotAnswerOrAnswersWithABadChecksumIsOff(ByVal script As String)
        Using other As Pty = Pty.Shell(script),
              window As Coke_Oven.frmCokeOven = Ui.MeterWindow(other.Port)
            Assert.Equal(" Device is Off", window.ToolStripStatusLabel1.Text)
            Assert.Empty(window.ListView1.Items)
            Assert.Equal("", window.txt_modelno.Text)
        End Using
    End Sub

End Class
