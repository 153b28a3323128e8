''' <summary>
''' The sowing and end-of-game rules that play rests on. These positions are set through the
''' form's own board and score fields, as no short line of play from a new game reaches them.
''' </summary>
Public Class RuleTests
    Inherits BoardTest

    <Test>
    Public Sub TwelveSeedsSkipTheCupTheyStartFrom()
        Press(form, "SouthStartsToolStripMenuItem")
        SetPosition(form, {4, 4, 4, 12, 4, 4, 4, 4, 4, 4, 4, 4})
        Assert.That(Sow(form, 3), [Is].Empty)
        Assert.That(CupTexts(form), [Is].EqualTo({"5", "5", "5", "0", "6", "5", "5", "5", "5", "5", "5", "5"}))
    End Sub

    <Test>
    Public Sub MoveThatWouldTakeAllTheOpponentsSeedsCapturesNothing()
        Press(form, "SouthStartsToolStripMenuItem")
        SetPosition(form, {4, 0, 0, 0, 0, 1, 1, 0, 0, 0, 0, 0})
        Assert.That(Sow(form, 5), [Is].EqualTo({"That move would leave the opponent no seeds. Capture forfeit."}))
        Assert.That(Cup(form, 6).Text, [Is].EqualTo("2"))
        Assert.That(Find(form, "lblCupSouth").Text, [Is].EqualTo("0"))
        Assert.That(EnabledCups(form), [Is].EqualTo({6}))
    End Sub

    <Test>
    Public Sub GameEndsOnlyWhenNoReplyLeavesTheMoverSeeds()
        ' North's last seed empties North's row, and South's seeds in cups 0 and 1 cannot reach it.
        Press(form, "NorthStartsToolStripMenuItem")
        SetPosition(form, {0, 1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 1}, north:=22, south:=24)
        Assert.That(Sow(form, 11), [Is].EqualTo({"There is no move that leaves North seeds. Game over."}))
        Assert.That({Find(form, "lblCupSouth").Text, Find(form, "lblWinner").Text}, [Is].EqualTo({"26", "South Wins!"}))
        Assert.That(EnabledCups(form), [Is].Empty)

        ' South's cup 5 feeds North's empty row; or it would take all North's seeds, which is forfeit.
        For Each position In {({0, 0, 0, 0, 0, 5, 0, 0, 0, 0, 0, 1}), ({0, 0, 0, 0, 0, 1, 2, 0, 0, 0, 0, 1})}
            Press(form, "NorthStartsToolStripMenuItem")
            SetPosition(form, position)
            Assert.That(Sow(form, 11), [Is].Empty)
            Assert.That(EnabledCups(form), [Is].EqualTo({0, 5}))
            Press(form, "btnNResigns")
        Next
    End Sub

    <Test>
    Public Sub GameGoesToStalemateAtFortySixSeedsBanked()
        Press(form, "SouthStartsToolStripMenuItem")
        SetPosition(form, {0, 0, 0, 1, 0, 1, 1, 0, 0, 0, 0, 1}, north:=22, south:=22)
        Assert.That(Sow(form, 5), [Is].EqualTo({"Stalemate has been reached. Game over."}))
        Assert.That({Find(form, "lblCupNorth").Text, Find(form, "lblCupSouth").Text}, [Is].EqualTo({"23", "25"}))
        Assert.That({Find(form, "lblWinner").Text, Find(form, "lblSouthScore").Text}, [Is].EqualTo({"South Wins!", "1"}))
    End Sub
End Class
