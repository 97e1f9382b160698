Public Class CvtTests

    ''' <summary>The reading index (temperature - 1000, as Pty.Readings makes them) in a cell, or "".</summary>
    Private Shared Function Reading(ByVal row As ListViewItem, ByVal column As Integer) As String
        Dim text As String = row.SubItems(column).Text
        ' An empty cell stays empty; a filled one such as "1056" becomes "56", the reading with
        ' index 56.
        Return If(text = "", "", CStr(CInt(text) - 1000))
    End Function

    ''' <summary>Rows 0 and 1, columns 1 and 2, as reading indexes.</summary>
    Private Shared Function FirstRows(ByVal list As ListView) As String
        ' Gives row 0's two cells and then row 1's, so ",0,56," means row 0 holds only reading 0,
        ' in column 2, and row 1 holds only reading 56, in column 1.
        Return String.Join(",", {Reading(list.Items(0), 1), Reading(list.Items(0), 2), Reading(list.Items(1), 1), Reading(list.Items(1), 2)})
    End Function

    ''' <summary>
    ''' Checks a CVT table: its 57 ovens from firstOven and the AVERAGE row, which holds each side's
    ''' average over the filled cells; returns the reading indexes of the filled cells.
    ''' </summary>
    Private Shared Function CheckTable(ByVal list As ListView, ByVal firstOven As Integer) As List(Of Integer)
        ' Ovens come in seven groups whose numbers start at firstOven + 10 × g, with nine ovens
        ' per group except three in the last: for 101 that is 101–109, 111–119, … 161–163, so 6 ×
        ' 9 + 3 = 57 rows come before AVERAGE.
        Dim ovens As List(Of String) = Enumerable.Range(0, 7).SelectMany(Function(g) Enumerable.Range(firstOven + 10 * g, If(g = 6, 3, 9))).Select(Function(n) CStr(n)).ToList()
        ovens.Add("AVERAGE")
        Assert.Equal(ovens, list.Items.Cast(Of ListViewItem).Select(Function(row) row.Text).ToList())
        Dim filled As New List(Of Integer)
        For column As Integer = 1 To 2
            ' Only the 57 oven rows count, and empty cells are skipped, so the mean is over filled
            ' cells alone; a column with no filled cell would make Average throw.
            Dim cells As List(Of Decimal) = list.Items.Cast(Of ListViewItem).Take(57).Where(Function(row) row.SubItems(column).Text <> "").Select(Function(row) CDec(row.SubItems(column).Text)).ToList()
            ' The AVERAGE cell shows a whole number, which may differ from the true mean by up to
            ' half a degree: a shown 1042 passes for any mean from 1041.5 to 1042.5.
            Assert.InRange(CDec(list.Items(57).SubItems(column).Text), cells.Average() - 0.5D, cells.Average() + 0.5D)
            ' The series holds whole degrees, so CInt gives back each reading's exact index; both
            ' columns go into one list so callers can check that every reading appears exactly
            ' once.
            filled.AddRange(cells.Select(Function(c) CInt(c) - 1000))
        Next
        Return filled
    End Function

    ''' <summary>Export to Excel, saved under a new name; returns the file's lines.</summary>
    Private Shared Function Export(ByVal meterWindow As Coke_Oven.frmCokeOven) As String()
        ' A fresh GUID name keeps this run from reading another test's file or a stale one.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xls")
        ' Ui.Answering is handed the file name to answer with, and the export must show exactly
        ' one message, its confirmation.
        Assert.Equal({"Data Exported In Excel File"}, Ui.Answering(Sub() meterWindow.Button6.PerformClick(), file))
        Return IO.File.ReadAllLines(file)
    End Function

    Private Shared Function Click(ByVal choice As RadioButton) As List(Of String)
        ' Checked first, so that a choice the window has not made available fails here, by name,
        ' rather than showing up later as a wrong table.
        Assert.True(choice.Enabled AndAlso choice.Visible, choice.Name & " cannot be chosen")
        ' Returns the messages shown while the click runs; the list is empty when the choice goes
        ' through without any message.
        Return Ui.Answering(Sub() choice.PerformClick())
    End Function

    <Fact>
    Public Sub ASingleBatteryTableIsExportedAsShown()
        ' 57 readings fill one battery for one cycle.
        Using meter As Pty = Pty.Meter(Pty.Readings(57)), meterWindow As Coke_Oven.frmCokeOven = Ui.MeterWindow(meter.Port)
            Click(meterWindow.rdBtnSingleBattery)
            Click(meterWindow.rdBtn1Cycle)
            Click(meterWindow.rdBtnA)
            Click(meterWindow.rdMethod1)
            Assert.Equal("CVT_Battery #A", meterWindow.XpPanelListView2.Caption)
            ' With method 1, oven 101 gets reading 0 and oven 163 gets reading 28, both on the C/S
            ' side, leaving their P/S cells empty.
            Assert.Equal({"101", "", "1000"}, Ui.Cells(meterWindow.ListView2.Items(0)))
            Assert.Equal({"163", "", "1028"}, Ui.Cells(meterWindow.ListView2.Items(56)))
            Assert.Equal({"AVERAGE", "1042", "1014"}, Ui.Cells(meterWindow.ListView2.Items(57)))
            Dim lines() As String = Export(meterWindow)
            ' The file holds a title, a header, the 57 oven rows and the AVERAGE row, 60 lines in
            ' all; each cell is followed by a tab, so an empty cell shows as two tabs in a row.
            Assert.Equal(60, lines.Length)
            Assert.Equal("             CVT For Battery #A", lines(0))
            Assert.Equal("HW NO" & vbTab & "P/S" & vbTab & "C/S" & vbTab, lines(1))
            Assert.Equal("101" & vbTab & vbTab & "1000" & vbTab, lines(2))
            Assert.Equal("102" & vbTab & "1056" & vbTab & vbTab, lines(3))
            Assert.Equal("AVERAGE" & vbTab & "1042" & vbTab & "1014" & vbTab, lines(59))
        End Using
    End Sub

    <Fact>
    Public Sub ADoubleBatteryTableShowsBothBatteriesAndTheirCombinationAndIsExported()
        ' 228 readings is 4 × 57, enough for a pair of batteries over two cycles.
        Using meter As Pty = Pty.Meter(Pty.Readings(228)), meterWindow As Coke_Oven.frmCokeOven = Ui.MeterWindow(meter.Port)
            Click(meterWindow.rdBtndblBattery)
            Click(meterWindow.rdBtn2Cycle)
            Click(meterWindow.rdBtnCtoD)
            Click(meterWindow.rdBtnMethod2DobBattery)
            Assert.Equal("CVT  Battery #C", meterWindow.XpPanelListView3.Caption)
            Assert.Equal("CVT  Battery #D", meterWindow.XpPanelListView4.Caption)
            Assert.Equal({"301", "1056", "1114"}, Ui.Cells(meterWindow.ListView3.Items(0)))
            Assert.Equal({"401", "1085", "1199"}, Ui.Cells(meterWindow.ListView4.Items(0)))
            ' ListView5 sets the two tables side by side, 57 ovens plus AVERAGE, with an empty
            ' cell between them, as the loop checks row by row.
            Assert.Equal(58, meterWindow.ListView5.Items.Count)
            For row As Integer = 0 To 57
                Dim left = Ui.Cells(meterWindow.ListView3.Items(row))
                Dim right = Ui.Cells(meterWindow.ListView4.Items(row))
                Assert.Equal(left.Concat({""}).Concat(right), Ui.Cells(meterWindow.ListView5.Items(row)))
            Next
            Dim lines() As String = Export(meterWindow)
            Assert.Equal(60, lines.Length)
            Assert.Equal("                   CVT For Battery #C                                                   CVT For Battery #D", lines(0))
            ' The second battery's column titles are spelled differently from the first's, and the
            ' trailing empty entry gives the line its closing tab.
            Assert.Equal(String.Join(vbTab, {"HW NO", "P/S", "C/S", ".", "HW- NO ", "P/ S", "C/ S", ""}), lines(1))
            ' The file's first data row is ListView5's first row, tab-joined, with a closing tab.
            Assert.Equal(String.Join(vbTab, Ui.Cells(meterWindow.ListView5.Items(0)).Concat({""})), lines(2))
            ' Back in this layout, a method waits for its battery pair again.
            Click(meterWindow.rdBtnSingleBattery)
            Click(meterWindow.rdBtndblBattery)
            Click(meterWindow.rdBtn1Cycle)
            ' After switching to single and back with one cycle chosen, the method stays disabled
            ' until a pair is picked; the new table then starts over at oven 101 with reading 0.
            Assert.False(meterWindow.rdBtnMethod1DobBattery.Enabled)
            Click(meterWindow.rdBtnAtoB)
            Click(meterWindow.rdBtnMethod1DobBattery)
            Assert.Equal(58, meterWindow.ListView3.Items.Count)
            Assert.Equal({"101", "", "1000"}, Ui.Cells(meterWindow.ListView3.Items(0)))
        End Using
    End Sub

    <Fact>
    Public Sub TooFewReadingsShowTheCodesMessage()
        Using meter As Pty = Pty.Meter(Pty.Readings(57)), meterWindow As Coke_Oven.frmCokeOven = Ui.MeterWindow(meter.Port)
            Click(meterWindow.rdBtnSingleBattery)
            Click(meterWindow.rdBtn2Cycle)
            Click(meterWindow.rdBtnB)
            ' 57 readings fall short of the 114 that two cycles of one battery take, so the method
            ' is refused with this message.
            Assert.Equal({"The Number of Data Single Battery for Two Cycles must be 114 "}, Click(meterWindow.rdMethod4))
            ' A refused method leaves the AVERAGE row at zero.
            Assert.Equal({"AVERAGE", "0", "0"}, Ui.Cells(meterWindow.ListView2.Items(57)))
            Click(meterWindow.rdBtndblBattery)
            Click(meterWindow.rdBtn1Cycle)
            Click(meterWindow.rdBtnBtoA)
            ' A battery pair over one cycle also needs 114 readings, and the same message text is
            ' expected here.
            Assert.Equal({"The Number of Data Single Battery for Two Cycles must be 114 "}, Click(meterWindow.rdBtnMethod3DobBattery))
        End Using
    End Sub

    <Fact>
    Public Sub EachMethodPlacesEveryReadingOnceWhereItsCodeSays()
        ' Keys are a method button's name and a cycle count; values are FirstRows of the table it
        ' fills. For example, "rdMethod1 2" gives "113,0,56,57": row 0 holds readings 113 and 0,
        ' and row 1 holds 56 and 57.
        Dim singleRows As New Dictionary(Of String, String) From {
            {"rdMethod1 1", ",0,56,"}, {"rdMethod1 2", "113,0,56,57"},
            {"rdMethod2 1", "56,,,0"}, {"rdMethod2 2", "56,57,113,0"},
            {"rdMethod3 1", ",28,29,"}, {"rdMethod3 2", "85,28,29,84"},
            {"rdMethod4 1", "28,,,27"}, {"rdMethod4 2", "28,85,86,27"}}
        ' Each value gives FirstRows of the first battery's table, then " / ", then FirstRows of
        ' the second's.
        Dim doubleRows As New Dictionary(Of String, String) From {
            {"rdBtnMethod1DobBattery 1", ",0,56, / ,85,86,"}, {"rdBtnMethod1DobBattery 2", "170,0,56,114 / 199,85,86,198"},
            {"rdBtnMethod2DobBattery 1", "56,,,0 / 85,,,84"}, {"rdBtnMethod2DobBattery 2", "56,114,170,0 / 85,199,200,84"},
            {"rdBtnMethod3DobBattery 1", ",57,113, / ,28,29,"}, {"rdBtnMethod3DobBattery 2", "227,57,113,171 / 142,28,29,141"},
            {"rdBtnMethod4DobBattery 1", "113,,,57 / 28,,,27"}, {"rdBtnMethod4DobBattery 2", "113,171,227,57 / 28,142,143,27"}}
        ' 228 readings cover the largest case, two batteries over two cycles; the checks below
        ' show that a method takes only as many readings as it needs, starting from the first.
        Using meter As Pty = Pty.Meter(Pty.Readings(228)), meterWindow As Coke_Oven.frmCokeOven = Ui.MeterWindow(meter.Port)
            Dim cycles() As RadioButton = {meterWindow.rdBtn1Cycle, meterWindow.rdBtn2Cycle}
            For Each method In singleRows
                Dim name() As String = method.Key.Split(" "c)
                Click(meterWindow.rdBtnSingleBattery)
                ' The number after the space picks the cycle button: 1 gives rdBtn1Cycle and 2
                ' gives rdBtn2Cycle.
                Click(cycles(CInt(name(1)) - 1))
                Click(meterWindow.rdBtnC)
                ' Method buttons are found by name in Panel4; a method that goes through shows no
                ' message.
                Assert.Empty(Click(CType(meterWindow.Panel4.Controls(name(0)), RadioButton)))
                Assert.True(meterWindow.ListView2.Visible)
                ' Battery C's table must hold every reading from 0 to 57 × cycles − 1 exactly
                ' once, and no other.
                Assert.Equal(Enumerable.Range(0, 57 * CInt(name(1))), CheckTable(meterWindow.ListView2, 301).OrderBy(Function(n) n))
                Assert.Equal(method.Value, FirstRows(meterWindow.ListView2))
            Next
            For Each method In doubleRows
                Dim name() As String = method.Key.Split(" "c)
                ' Methods 1 and 2 are tried on pair A to B, whose tables start at ovens 101 and
                ' 201; methods 3 and 4 on D to C, whose tables start at 301 and 401.
                Dim pair As RadioButton = If(name(0) Like "*[12]DobBattery", meterWindow.rdBtnAtoB, meterWindow.rdBtnDtoC)
                Click(meterWindow.rdBtndblBattery)
                Click(cycles(CInt(name(1)) - 1))
                Click(pair)
                Assert.Empty(Click(CType(meterWindow.Panel6.Controls(name(0)), RadioButton)))
                Assert.True(meterWindow.ListView3.Visible AndAlso meterWindow.ListView4.Visible)
                Dim firstOven As Integer = If(pair Is meterWindow.rdBtnAtoB, 101, 301)
                Dim filled As List(Of Integer) = CheckTable(meterWindow.ListView3, firstOven)
                filled.AddRange(CheckTable(meterWindow.ListView4, firstOven + 100))
                ' Across both tables, each reading from 0 to 114 × cycles − 1 appears exactly
                ' once.
                Assert.Equal(Enumerable.Range(0, 114 * CInt(name(1))), filled.OrderBy(Function(n) n))
                Assert.Equal(method.Value, FirstRows(meterWindow.ListView3) & " / " & FirstRows(meterWindow.ListView4))
            Next
        End Using
    End Sub

End Class
