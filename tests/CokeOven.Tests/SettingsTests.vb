Imports System.Reflection

Public Class SettingsTests

    <Fact>
    Public Sub ChoosingFahrenheitWritesTheUnitAndShowsTheRangeConverted()
        Using meter As Pty = Pty.Meter(Pty.Readings(3)), window As Coke_Oven.frmCokeOven = Ui.MeterWindow(meter.Port)
            window.cmbUnit.SelectedIndex = 1
            ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so the test
            ' raises the handler that writes the unit by hand.
            Ui.Raise(window.cmbUnit, "OnSelectionChangeCommitted")
            ' The range 600–1600 °C converts as 600 × 9/5 + 32 = 1112 and 1600 × 9/5 + 32 = 2912
            ' °F; the internal 25 °C reads back as 77 °F.
            Assert.Equal("1112°F...2912°F", window.txt_basicrange.Text)
            Using later As Coke_Oven.frmCokeOven = Ui.MeterWindow(meter.Port)
                Assert.Equal("°F", later.cmbUnit.Text)
                Assert.Equal("1112°F...2912°F", later.txt_basicrange.Text)
                Assert.Equal("77°F", later.txt_inttemp.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAClearTimeWritesItsCode()
        Using meter As Pty = Pty.Meter(Pty.Readings(3)), window As Coke_Oven.frmCokeOven = Ui.MeterWindow(meter.Port)
            ' Index 5 in the clear-time list reads back from the meter as 100 mSec.
            window.cmb_tCL1.SelectedIndex = 5
            Ui.Raise(window.cmb_tCL1, "OnSelectionChangeCommitted")
            Using later As Coke_Oven.frmCokeOven = Ui.MeterWindow(meter.Port)
                Assert.Equal("100 mSec", later.cmb_tCL1.Text)
            End Using
        End Using
    End Sub

    <Theory>
    <InlineData(0.85, 0.85)>
    <InlineData(1.5, 0.95)>
    Public Sub AnEmissivityIsWrittenUnlessTheMeterRefusesIt(ByVal entered As Decimal, ByVal kept As Decimal)
        Using meter As Pty = Pty.Meter(Pty.Readings(3)), window As Coke_Oven.frmCokeOven = Ui.MeterWindow(meter.Port)
            window.txt_emiss.Value = entered
            Ui.Raise(window.txt_emiss, "OnClick")
            ' The window's private Emiss_Array is read by reflection; its first element must hold
            ' the emissivity now in force.
            Dim emissArray As ArrayList = CType(GetType(Coke_Oven.frmCokeOven).GetField("Emiss_Array", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(window), ArrayList)
            Assert.Equal(kept, CDec(emissArray(0)))
            Using later As Coke_Oven.frmCokeOven = Ui.MeterWindow(meter.Port)
                Assert.Equal(kept, later.txt_emiss.Value)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ClearDataFromMemoryErasesTheMetersEvents()
        Using meter As Pty = Pty.Meter(Pty.Readings(3)), window As Coke_Oven.frmCokeOven = Ui.MeterWindow(meter.Port)
            window.TabControl1.SelectedIndex = 1
            Assert.Equal({"Pyrometer Memory Cleared"}, Ui.Answering(Sub() window.Button7.PerformClick()))
            Assert.Empty(window.ListView1.Items)
            Using later As Coke_Oven.frmCokeOven = Ui.MeterWindow(meter.Port)
                Assert.Empty(later.ListView1.Items)
                ' A new window finds no readings and shows its no-data status instead.
                Assert.Equal(" This Seems there is No Data InSide Memory", later.ToolStripStatusLabel1.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ClearingAMeterThatIsGoneKeepsTheReadings()
        ' The meter is created outside a Using block because the test disposes it partway through,
        ' while the window stays open.
        Dim meter As Pty = Pty.Meter(Pty.Readings(3))
        Using window As Coke_Oven.frmCokeOven = Ui.MeterWindow(meter.Port)
            meter.Dispose()
            window.TabControl1.SelectedIndex = 1
            Assert.Equal({"Pyrometer Memory Not Cleared"}, Ui.Answering(Sub() window.Button7.PerformClick()))
            Assert.Equal(3, window.ListView1.Items.Count)
        End Using
    End Sub

End Class
