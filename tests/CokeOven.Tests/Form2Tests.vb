Public Class Form2Tests

    Private Shared Function Texts(ByVal row As ListViewItem) As String
        ' Only the first four cells count, e.g. "1|1105|15/12/2026|08:05": reading number,
        ' temperature, date and time.
        Return String.Join("|", Ui.Cells(row).Take(4))
    End Function

    Private Shared Function Find(Of T As Control)(ByVal window As Form, ByVal name As String) As T
        ' Searches nested controls too; Single fails the test when the name is missing or matches
        ' more than one control.
        Return CType(window.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>
    ''' Opens Form2 from Form1's Button1, waits until it lists count readings, runs test on it and
    ''' closes it, which stops its polling and closes its port.
    ''' </summary>
    Private Shared Sub WithForm2(ByVal form1 As Form, ByVal count As Integer, ByVal test As Action(Of Form))
        Find(Of Button)(form1, "Button1").PerformClick()
        ' Single works only while one Form2 is open, which the Finally below keeps true from test
        ' to test.
        Dim window As Form = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Name = "Form2")
        Dim list As ListView = Find(Of ListView)(window, "ListView1")
        Dim until As Date = Now.AddSeconds(20)
        ' Polls for up to 20 seconds until the list has the expected count and every row has all
        ' four cells; on timeout it carries on, and the test's own assertions report the
        ' shortfall.
        While Not (list.Items.Count = count AndAlso list.Items.Cast(Of ListViewItem).All(Function(row) row.SubItems.Count >= 4)) AndAlso Now < until
            Ui.Pump(100)
        End While
        Try
            test(window)
        Finally
            window.Close()
            ' Pumping after Close lets the close finish, stopping the polling and closing the
            ' port, before the caller disposes the meter.
            Ui.Pump(300)
        End Try
    End Sub

    ''' <summary>Runs Form2's Ok with saved sequence 1.</summary>
    Private Shared Sub SplitBySequence1(ByVal window As Form)
        Find(Of RadioButton)(window, "rdSeq1").Checked = True
        Find(Of Button)(window, "Button1").PerformClick()
        ' Pumps so the split lists, labels and curves are in place before the caller reads them.
        Ui.Pump(200)
    End Sub

    Private Shared Function Labels(ByVal window As Form, ParamArray ByVal names() As String) As String()
        Return names.Select(Function(name) Find(Of Control)(window, name).Text).ToArray()
    End Function

    Public Sub New()
        ' xUnit builds a new instance for each test, so files a test writes relative to its
        ' working directory never reach another test.
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
    End Sub

    <Fact>
    Public Sub Form2ListsTheMetersReadings()
        Using meter As Pty = Pty.Meter({"15/12/2026,08:05,1105", "16/12/2026,23:59,987"}), form1 As Form = Ui.Open("Form1")
            WithForm2(form1, 2, Sub(window) Assert.Equal({"1|1105|15/12/2026|08:05", "2|987|16/12/2026|23:59"}, Find(Of ListView)(window, "ListView1").Items.Cast(Of ListViewItem).Select(AddressOf Texts)))
        End Using
    End Sub

    <Fact>
    Public Sub Form2ListsAllReadingsOfAMeterThatHoldsMoreThanItsPlaceholders()
        Using meter As Pty = Pty.Meter(Pty.Readings(62)), form1 As Form = Ui.Open("Form1")
            WithForm2(form1, 62,
                Sub(window)
                    Dim rows As ListView.ListViewItemCollection = Find(Of ListView)(window, "ListView1").Items
                    Assert.Equal("1|1000|15/12/2026|08:00", Texts(rows(0)))
                    ' Reading 61 is 1061 °C at 8 + 61 \ 60 = 9 hours and 61 mod 60 = 1 minute, so
                    ' 09:01.
                    Assert.Equal("62|1061|15/12/2026|09:01", Texts(rows(61)))
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Form2SplitsTheReadingsBySequenceWithEachSidesStatistics()
        ' Sequence 1 lists seven pits cycling coke, machine, ramp, and the k-th entry takes the
        ' k-th reading, so coke gets readings 1, 4 and 7 (1000, 1003 and 1006 °C), with a mean of
        ' 1003.
        File.WriteAllText("c:\temp\sequence1.txt", " C-1 , M-2 , R-3 , C-4 , M-5 , R-6 , C-7 ,")
        Using meter As Pty = Pty.Meter(Pty.Readings(7)), form1 As Form = Ui.Open("Form1")
            WithForm2(form1, 7,
                Sub(window)
                    ' A row that the user selected is not copied along.
                    Find(Of ListView)(window, "ListView1").Items(2).Selected = True
                    SplitBySequence1(window)
                    Assert.Equal({"1|1000|15/12/2026|08:00", "4|1003|15/12/2026|08:03", "7|1006|15/12/2026|08:06"}, Find(Of ListView)(window, "listCoke").Items.Cast(Of ListViewItem).Select(AddressOf Texts))
                    Assert.Equal({"2", "5"}, Find(Of ListView)(window, "listMachin").Items.Cast(Of ListViewItem).Select(Function(row) row.Text))
                    Assert.Equal({"3", "6"}, Find(Of ListView)(window, "listRamp").Items.Cast(Of ListViewItem).Select(Function(row) row.Text))
                    Assert.Equal({"1006", "1000", "1003"}, Labels(window, "lblCokeMax", "lblCokeMin", "lblCokeAvg"))
                    ' Machine gets 1001 and 1004, with a mean of 1002.5; ramp gets 1002 and 1005,
                    ' with a mean of 1003.5.
                    Assert.Equal({"1004", "1001", "1002.5"}, Labels(window, "lblMcMax", "lblMcMin", "lblMcAvg"))
                    Assert.Equal({"1005", "1002", "1003.5"}, Labels(window, "lblRampMax", "lblRampMin", "lblRampAvg"))
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub AnEmptySideLeavesItsStatisticsAndTheCokeCurveShows()
        Using meter As Pty = Pty.Meter(Pty.Readings(3)), form1 As Form = Ui.Open("Form1")
            ' Ticking coke pits 25 and 3 and saving with btnNew1 stores a coke-only sequence of
            ' two entries; Ui.Answering takes whatever message the save shows.
            Ui.Answering(
                Sub()
                    Ui.Raise(form1.Controls.Find("coke_ch25", True).Single(), "OnClick")
                    Ui.Raise(form1.Controls.Find("coke_ch3", True).Single(), "OnClick")
                    Find(Of Button)(form1, "btnNew1").PerformClick()
                End Sub)
            WithForm2(form1, 3,
                Sub(window)
                    ' A second Ok replaces the first one's points and curves.
                    SplitBySequence1(window)
                    SplitBySequence1(window)
                    ' Two entries take readings 1 and 2 (1000 and 1001 °C), though the meter holds
                    ' three; the rows show reading numbers, not pit numbers.
                    Assert.Equal({"1", "2"}, Find(Of ListView)(window, "listCoke").Items.Cast(Of ListViewItem).Select(Function(row) row.Text))
                    Assert.Equal({"1001", "1000", "1000.5"}, Labels(window, "lblCokeMax", "lblCokeMin", "lblCokeAvg"))
                    Assert.Empty(Find(Of ListView)(window, "listMachin").Items)
                    ' With no machine readings, the statistics labels stay empty rather than
                    ' showing zero.
                    Assert.Equal({"", "", ""}, Labels(window, "lblMcMax", "lblMcMin", "lblMcAvg"))
                    Dim pane As ZedGraph.GraphPane = Find(Of ZedGraph.ZedGraphControl)(window, "zg1").GraphPane
                    ' The coke curve is the only red one; its two points must lie within the axis
                    ' scales, X with a tiny margin for rounding.
                    Dim coke As ZedGraph.CurveItem = pane.CurveList.Single(Function(c) c.Color = Color.Red)
                    Assert.Equal(2, coke.Points.Count)
                    For i As Integer = 0 To coke.Points.Count - 1
                        Assert.InRange(coke.Points(i).X, pane.XAxis.Scale.Min - 0.000001, pane.XAxis.Scale.Max + 0.000001)
                        Assert.InRange(coke.Points(i).Y, pane.YAxis.Scale.Min, pane.YAxis.Scale.Max)
                    Next
                End Sub)
        End Using
    End Sub

End Class
