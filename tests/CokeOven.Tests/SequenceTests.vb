''' <summary>
''' Exercises the sequence builders of Form1 and Form3. Ticking pit boxes appends side-pit entries
''' to the shown sequence in tick order, and unticking removes one. The first box fixes the side, so
''' a box from another side is refused with a message and left unticked. Form1 also saves a sequence
''' to a numbered slot, clears the slot and loads it back. Tick raises each box's click directly and
''' collects the messages shown; Sequence reads the shown text.
''' </summary>
Public Class SequenceTests

    ''' <summary>Ticks (or unticks) the named boxes in turn; returns the messages shown.</summary>
    Private Shared Function Tick(ByVal window As Form, ParamArray ByVal boxes() As String) As List(Of String)
        ' Boxes are clicked in the given order, which the sequence keeps; naming the same box
        ' twice adds its entry and then removes it.
        Return Ui.Answering(Sub() Array.ForEach(boxes, Sub(box) Ui.Raise(window.Controls.Find(box, True).Single(), "OnClick")))
    End Function

    Private Shared Function Sequence(ByVal window As Form) As String
        Return window.Controls.Find("lblDefSeq", True).Single().Text
    End Function

    <Fact>
    Public Sub Form1BuildsASequenceOfOneSide()
        Using window As Form = Ui.Open("Form1")
            Assert.Empty(Tick(window, "coke_ch25", "coke_ch3", "coke_ch32"))
            Assert.Equal(" C-25 , C-3 , C-32 ,", Sequence(window))
            ' Unticking C-32 drops only that entry and keeps the others in order.
            Assert.Empty(Tick(window, "coke_ch32"))
            Assert.Equal(" C-25 , C-3 ,", Sequence(window))
            ' After coke boxes, a machine box is refused: the message shows, the box stays
            ' unticked and the sequence is unchanged.
            Assert.Equal({"You can Add only Coke Side Pits Numbers in this Sequence"}, Tick(window, "mc_ch17"))
            Assert.False(CType(window.Controls.Find("mc_ch17", True).Single(), CheckBox).Checked)
            Assert.Equal(" C-25 , C-3 ,", Sequence(window))
        End Using
    End Sub

    <Theory>
    <InlineData("mc_ch12", "coke_ch25", "You can Add only Machin  Side Pits Numbers in this Sequence")>
    <InlineData("mc_ch20", "ramp_ch2", "You can Add only Machin  Side Pits Numbers in this Sequence")>
    <InlineData("mc_ch28", "coke_ch7", "You can Add only Machin  Side Pits Numbers in this Sequence")>
    <InlineData("coke_ch12", "mc_ch17", "You can Add only Coke Side Pits Numbers in this Sequence")>
    <InlineData("coke_ch20", "ramp_ch30", "You can Add only Coke Side Pits Numbers in this Sequence")>
    <InlineData("ramp_ch28", "coke_ch29", "You can Add only Ramp Side Pits Numbers in this Sequence")>
    <InlineData("ramp_ch15", "mc_ch3", "You can Add only Ramp Side Pits Numbers in this Sequence")>
    Public Sub Form1RefusesAPitOfAnotherSide(ByVal first As String, ByVal other As String, ByVal message As String)
        Using window As Form = Ui.Open("Form1")
            Assert.Empty(Tick(window, first))
            Dim kept As String = Sequence(window)
            ' The first box alone fixes the side; a box from a different side must leave both the
            ' sequence and its own check state as they were.
            Assert.Equal({message}, Tick(window, other))
            Assert.Equal(kept, Sequence(window))
            Assert.False(CType(window.Controls.Find(other, True).Single(), CheckBox).Checked)
        End Using
    End Sub

    <Fact>
    Public Sub Form1SavesClearsAndLoadsASlot()
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Using window As Form = Ui.Open("Form1")
            Dim slot As Control = window.Controls.Find("txtseq2", True).Single()
            ' In a fresh working directory no sequence has been saved yet, so loading slot 1 shows
            ' one message naming sequence1.txt.
            Assert.Single(Ui.Answering(Sub() CType(window.Controls.Find("btnLoad1", True).Single(), Button).PerformClick()), Function(m) m.Contains("sequence1.txt"))
            Tick(window, "mc_ch5", "mc_ch17")
            ' Saving to slot 2 writes the sequence to its file and its slot box, then empties the
            ' shown sequence for the next one.
            Assert.Equal({"Saved as Sequence 2"}, Ui.Answering(Sub() CType(window.Controls.Find("btnNew2", True).Single(), Button).PerformClick()))
            Assert.Equal(" M-5 , M-17 ,", File.ReadAllText("c:\temp\sequence2.txt"))
            Assert.Equal(" M-5 , M-17 ,", slot.Text)
            Assert.Equal("", Sequence(window))
            CType(window.Controls.Find("btnClear2", True).Single(), Button).PerformClick()
            Assert.Equal("", slot.Text)
            Assert.Equal("", File.ReadAllText("c:\temp\sequence2.txt"))
            CType(window.Controls.Find("btnLoad2", True).Single(), Button).PerformClick()
            ' Loading an emptied slot counts as nothing saved.
            Assert.Equal("No Previously saved Sequence 2", slot.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Form3BuildsASequenceFromItsMachineBoxes()
        Using window As Form = Ui.Open("Form3")
            Assert.Equal(New Point(100, 150), window.Location)
            ' mc_ch7 ticked twice is added and removed again, leaving M-1 and M-15.
            Tick(window, "mc_ch1", "mc_ch15", "mc_ch7", "mc_ch7")
            Assert.Equal(" M-1 , M-15 ,", Sequence(window))
        End Using
    End Sub

End Class
