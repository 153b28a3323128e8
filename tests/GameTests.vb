''' <summary>
''' One test for each thing a player does on the board, played through the real frmBoard.
''' </summary>
Public Class GameTests
    Inherits BoardTest

    <Test>
    Public Sub StartShowsTwelveCupsOfFourAndBlankTotals()
        Assert.That(CupTexts(form), [Is].EqualTo(Enumerable.Repeat("4", 12)))
        Assert.That(EnabledCups(form), [Is].Empty)
        Assert.That({Find(form, "lblCupNorth").Text, Find(form, "lblCupSouth").Text}, [Is].EqualTo({"0", "0"}))
        Assert.That({Find(form, "lblNorthScore").Text, Find(form, "lblSouthScore").Text, Find(form, "lblDrawScore").Text}, [Is].All.Empty)
    End Sub

    <Test>
    Public Sub NewGameEnablesOnlyTheStartersCups()
        ' Each tuple is (option button to check, or blank, then the control to press, then the
        ' first cup of the starter's row), so 6 means North's cups 6 to 11 and 0 means South's
        ' cups 0 to 5.
        Dim ways = {("optNorthStarts", "btnNewGame", 6), ("optSouthStarts", "btnNewGame", 0),
                    ("", "NorthStartsToolStripMenuItem", 6), ("", "SouthStartsToolStripMenuItem", 0)}
        For Each way In ways
            ' A blank first item skips the option button, since the menu items need none set.
            If way.Item1 <> "" Then Find(form, way.Item1).Checked = True
            Press(form, way.Item2)
            Assert.That(EnabledCups(form), [Is].EqualTo(Enumerable.Range(way.Item3, 6)), way.Item2)
            Assert.That({"btnStalemate", "btnNResigns", "btnSResigns"}.Select(Function(n) Find(form, n).Enabled), [Is].All.True)
            Assert.That({"btnNewGame", "btnClear"}.Select(Function(n) Find(form, n).Enabled), [Is].All.False)
            ' Resigning ends this game so that the next way can start a new one, because
            ' btnNewGame stays disabled while a game is running.
            Press(form, "btnNResigns")
        Next
    End Sub

    <Test>
    Public Sub SowDropsOneSeedInEachFollowingCupAndPassesTheTurn()
        Press(form, "btnNewGame")
        Assert.That(Sow(form, 8), [Is].Empty)
        ' Cup 8's four seeds go to cups 9, 10, 11 and 0, so each of those holds 5 and cup 8 holds
        ' 0.
        Assert.That(CupTexts(form), [Is].EqualTo({"5", "4", "4", "4", "4", "4", "4", "4", "0", "5", "5", "5"}))
        Assert.That(EnabledCups(form), [Is].EqualTo({0, 1, 2, 3, 4, 5}))
    End Sub

    <Test>
    Public Sub CaptureBanksTheTwosAndThreesBackAlongTheOpponentsRow()
        Press(form, "btnNewGame")
        ' South's last move lands in cup 7, making 2; cup 6 before it also holds 2.
        Assert.That(Sow(form, 6, 0, 7, 2, 8, 1), [Is].Empty)
        ' Tracing the six sows leaves cups 6 and 7 holding 2 each; both are emptied into South's
        ' bank for 4, and the walk back stops at cup 5 on South's own row.
        Assert.That(CupTexts(form), [Is].EqualTo({"2", "0", "2", "7", "7", "6", "0", "0", "0", "7", "7", "6"}))
        Assert.That(Find(form, "lblCupSouth").Text, [Is].EqualTo("4"))
        Assert.That(Find(form, "lblCupNorth").Text, [Is].EqualTo("0"))
    End Sub

    <Test>
    Public Sub StalemateBanksEachRowAndShowsTheResult()
        Press(form, "btnNewGame")
        Press(form, "btnStalemate")
        ' A stalemate banks each row to its owner: six cups of 4 give 24 each, and an even split
        ' counts as a draw.
        Assert.That(CupTexts(form), [Is].All.EqualTo("0"))
        Assert.That({Find(form, "lblCupNorth").Text, Find(form, "lblCupSouth").Text}, [Is].EqualTo({"24", "24"}))
        Assert.That({Find(form, "lblWinner").Text, Find(form, "lblDrawScore").Text}, [Is].EqualTo({"Draw", "1"}))

        Press(form, "btnNewGame")
        Sow(form, 8)
        Press(form, "StalemateToolStripMenuItem")
        ' After sowing cup 8, North's row holds 4+4+0+5+5+5 = 23 and South's holds 5+4+4+4+4+4 =
        ' 25.
        Assert.That({Find(form, "lblCupNorth").Text, Find(form, "lblCupSouth").Text}, [Is].EqualTo({"23", "25"}))
        Assert.That({Find(form, "lblWinner").Text, Find(form, "lblSouthScore").Text}, [Is].EqualTo({"South Wins!", "1"}))
    End Sub

    <Test>
    Public Sub ResignCountsAWinForTheOtherSide()
        ' Each tuple is (control to press, expected winner, South total, North total); the totals
        ' build up across the four ways because scores carry over between games, and blank means
        ' no wins yet.
        Dim ways = {("btnNResigns", "South Wins!", "1", ""), ("SouthResignsToolStripMenuItem", "North Wins!", "1", "1"),
                    ("btnSResigns", "North Wins!", "1", "2"), ("NorthResignsToolStripMenuItem", "South Wins!", "2", "2")}
        For Each way In ways
            Press(form, "btnNewGame")
            Press(form, way.Item1)
            Assert.That(Find(form, "lblWinner").Text, [Is].EqualTo(way.Item2), way.Item1)
            Assert.That({Find(form, "lblSouthScore").Text, Find(form, "lblNorthScore").Text}, [Is].EqualTo({way.Item3, way.Item4}))
            Assert.That(EnabledCups(form), [Is].Empty)
            Assert.That(Find(form, "btnNewGame").Enabled, [Is].True)
        Next
    End Sub

    <Test>
    Public Sub ClearScoresBlanksTheTotals()
        For Each clear In {"btnClear", "ClearScoresToolStripMenuItem"}
            Press(form, "btnNewGame")
            ' A draw and a North win are recorded first, so the clear has totals to blank.
            Press(form, "btnStalemate")
            Press(form, "btnNewGame")
            Press(form, "btnSResigns")
            Press(form, clear)
            Assert.That({Find(form, "lblNorthScore").Text, Find(form, "lblSouthScore").Text, Find(form, "lblDrawScore").Text}, [Is].All.Empty, clear)
        Next
    End Sub

    <Test>
    Public Sub ExitClosesTheBoard()
        Press(form, "btnExit")
        Assert.That(form.IsDisposed, [Is].True)
        ' The first board is disposed, so a fresh one is opened for the menu route.
        form = NewBoard()
        Press(form, "ExitToolStripMenuItem")
        Assert.That(form.IsDisposed, [Is].True)
    End Sub

    <Test>
    Public Sub AboutShowsTheAboutWindow()
        Press(form, "AboutToolStripMenuItem")
        ' Single throws unless exactly one About window is open.
        Dim about = Application.OpenForms.OfType(Of frmAboutOware).Single()
        Assert.That(about.Visible, [Is].True)
        Assert.That(Find(about, "lblTitle").Text, [Is].EqualTo("Oware"))
        Press(about, "btnOK")
        Assert.That(about.IsDisposed, [Is].True)
    End Sub

    <Test>
    Public Sub HelpFileIsACompiledHelpFileBesideTheProgram()
        Dim help = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(frmBoard).Assembly.Location), "Oware help.chm")
        ' A compiled help file begins with the ASCII signature ITSF, so only its first four bytes
        ' are compared.
        Assert.That(IO.File.ReadAllBytes(help).Take(4), [Is].EqualTo(Text.Encoding.ASCII.GetBytes("ITSF")))
    End Sub
End Class
