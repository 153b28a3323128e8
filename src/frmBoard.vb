''' <summary>
''' Runs a two-player Oware game on twelve cups, with South playing cups 0 to 5 and North playing
''' cups 6 to 11, and keeps a running tally of wins and draws across games. A cup click sends its
''' index to Sow. Sow first simulates the move with shadowsow and shadowcaptureseeds on a scratch
''' copy of the board, then plays it for real and captures with captureseeds. It then simulates the
''' replies to see whether the game is over, and either hands the turn over through GoNorth or
''' GoSouth or ends the game. checkforresult decides wins, draws and stalemate from the captured
''' scores. endgame and prepbuttons switch the controls between the in-game and between-games
''' states.
''' </summary>
Public Class frmBoard
    ''' <summary>
    ''' Labels shown for the cups; cup(i) always displays and is enabled for board(i), so both
    ''' arrays must share the same index order.
    ''' </summary>
    Dim cup As Label()
    Dim board(11) As Integer
    ''' <summary>
    ''' Scratch copy that each shadowsow call overwrites from board, so a simulation never changes
    ''' the real position.
    ''' </summary>
    Dim shadowboard(11) As Integer
    ''' <summary>
    ''' Seeds captured by each side in the current game and shown in the two pot labels; setupboard
    ''' zeroes them.
    ''' </summary>
    Dim NScore, SScore As Integer
    ''' <summary>
    ''' Match tallies that persist across games until clear_totals runs.
    ''' </summary>
    Dim NTotal, STotal, DrawTotal As Integer
    ''' <summary>
    ''' True while North is to move; inside Sow it still names the player who just moved until the
    ''' turn is handed over.
    ''' </summary>
    Dim Northgoes As Boolean
    Public Sub frmBoard_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' setupboard indexes cup(0) to cup(11), so the array must be filled before setupboard
        ' runs.
        cup = ControlArrayUtils.getControlArray(Me, "lblCup")
        NTotal = 0
        STotal = 0
        setupboard()
    End Sub
    ''' <summary>
    ''' Puts 4 seeds in each cup, 48 in all, which the win thresholds in checkforresult rely on. It
    ''' disables every cup and the resign and stalemate controls, so a caller must then run GoNorth
    ''' or GoSouth and prepbuttons to start play. Match tallies are left alone.
    ''' </summary>
    Private Sub setupboard()
        For i As Integer = 0 To 11
            board(i) = 4
            cup(i).Text = "4"
            cup(i).Enabled = False
        Next
        NScore = 0
        SScore = 0
        btnStalemate.Enabled = False
        btnNResigns.Enabled = False
        btnSResigns.Enabled = False
        StalemateToolStripMenuItem.Enabled = False
        NorthResignsToolStripMenuItem.Enabled = False
        SouthResignsToolStripMenuItem.Enabled = False
        lblCupNorth.Text = NScore
        lblCupSouth.Text = SScore
    End Sub
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub ClearScoresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearScoresToolStripMenuItem.Click
        clear_totals()
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        clear_totals()
    End Sub

    Private Sub btnNResigns_Click(sender As Object, e As EventArgs) Handles btnNResigns.Click
        ' A resignation counts as a match win for the other side and locks the board through
        ' endgame.
        STotal = STotal + 1
        lblSouthScore.Text = STotal
        lblWinner.Text = "South Wins!"
        endgame()
    End Sub

    Private Sub NorthResignsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NorthResignsToolStripMenuItem.Click
        STotal = STotal + 1
        lblSouthScore.Text = STotal
        lblWinner.Text = "South Wins!"
        endgame()
    End Sub

    Private Sub btnSResigns_Click(sender As Object, e As EventArgs) Handles btnSResigns.Click
        NTotal = NTotal + 1
        lblNorthScore.Text = NTotal
        lblWinner.Text = "North Wins!"
        endgame()
    End Sub

    Private Sub SouthResignsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SouthResignsToolStripMenuItem.Click
        NTotal = NTotal + 1
        lblNorthScore.Text = NTotal
        lblWinner.Text = "North Wins!"
        endgame()
    End Sub
    ''' <summary>
    ''' Blanks the tally labels instead of showing 0; the in-game scores are untouched.
    ''' </summary>
    Private Sub clear_totals()
        NTotal = 0
        STotal = 0
        DrawTotal = 0
        lblNorthScore.Text = ""
        lblSouthScore.Text = ""
        lblDrawScore.Text = ""
    End Sub

    Private Sub NorthStartsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NorthStartsToolStripMenuItem.Click
        ' Order matters: setupboard disables every cup first, then GoNorth enables North's cups.
        setupboard()
        GoNorth()
        prepbuttons()
    End Sub

    Private Sub SouthStartsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SouthStartsToolStripMenuItem.Click
        setupboard()
        GoSouth()
        prepbuttons()

    End Sub

    Private Sub btnStalemate_Click(sender As Object, e As EventArgs) Handles btnStalemate.Click
        Stalemate()
    End Sub

    Private Sub StalemateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StalemateToolStripMenuItem.Click
        Stalemate()
    End Sub

    Private Sub btnNewGame_Click(sender As Object, e As EventArgs) Handles btnNewGame.Click
        setupboard()
        ' The option button picks which side opens when the game starts from the button rather
        ' than the menu.
        If optNorthStarts.Checked = True Then
            GoNorth()
        Else
            GoSouth()
        End If
        prepbuttons()
    End Sub
    ''' <summary>
    ''' Enables only North's non-empty cups, so a click can never sow from an empty cup, and
    ''' disables South's row.
    ''' </summary>
    Private Sub GoNorth()
        For i As Integer = 0 To 5
            cup(i).Enabled = False
        Next
        For i As Integer = 6 To 11
            If board(i) <> 0 Then
                cup(i).Enabled = True
            End If
        Next
        Northgoes = True

    End Sub
    Private Sub GoSouth()
        For i As Integer = 0 To 5
            If board(i) <> 0 Then
                cup(i).Enabled = True
            End If
        Next
        For i As Integer = 6 To 11
            cup(i).Enabled = False
        Next
        Northgoes = False
    End Sub
    ''' <summary>
    ''' Disables new-game and clear-score controls while a game runs; endgame turns them back on.
    ''' </summary>
    Private Sub prepbuttons()

        btnStalemate.Enabled = True
        btnNResigns.Enabled = True
        btnSResigns.Enabled = True
        btnNewGame.Enabled = False
        StalemateToolStripMenuItem.Enabled = True
        NorthResignsToolStripMenuItem.Enabled = True
        SouthResignsToolStripMenuItem.Enabled = True
        btnClear.Enabled = False
        ClearScoresToolStripMenuItem.Enabled = False

        NewGameToolStripMenuItem.Enabled = False
        lblWinner.Text = ""
    End Sub

    Private Sub OwareHelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OwareHelpToolStripMenuItem.Click
        ' The relative file name is resolved against the process's current directory.
        Process.Start("Oware help.chm")

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        frmAboutOware.Visible = True
    End Sub

    ''' <summary>
    ''' Each cup label passes its own index to Sow; the twelve handlers differ only in that number.
    ''' </summary>
    Private Sub lblCup0_Click(sender As Object, e As EventArgs) Handles lblCup0.Click
        Sow(0)
    End Sub

    Private Sub lblCup1_Click(sender As Object, e As EventArgs) Handles lblCup1.Click
        Sow(1)
    End Sub

    Private Sub lblCup2_Click(sender As Object, e As EventArgs) Handles lblCup2.Click
        Sow(2)
    End Sub

    Private Sub lblCup3_Click(sender As Object, e As EventArgs) Handles lblCup3.Click
        Sow(3)
    End Sub

    Private Sub lblCup4_Click(sender As Object, e As EventArgs) Handles lblCup4.Click
        Sow(4)
    End Sub

    Private Sub lblCup5_Click(sender As Object, e As EventArgs) Handles lblCup5.Click
        Sow(5)
    End Sub

    Private Sub lblCup6_Click(sender As Object, e As EventArgs) Handles lblCup6.Click
        Sow(6)
    End Sub

    Private Sub lblCup7_Click(sender As Object, e As EventArgs) Handles lblCup7.Click
        Sow(7)
    End Sub

    Private Sub lblCup8_Click(sender As Object, e As EventArgs) Handles lblCup8.Click
        Sow(8)
    End Sub

    Private Sub lblCup9_Click(sender As Object, e As EventArgs) Handles lblCup9.Click
        Sow(9)
    End Sub

    Private Sub lblCup10_Click(sender As Object, e As EventArgs) Handles lblCup10.Click
        Sow(10)
    End Sub

    Private Sub lblCup11_Click(sender As Object, e As EventArgs) Handles lblCup11.Click
        Sow(11)
    End Sub
    Private Sub Sow(source As Integer)
        Dim capture As Boolean
        Dim gameover As Boolean
        Dim moverkeepsseeds As Boolean
        Dim i As Integer
        ' The simulation runs before board is changed, because shadowsow copies board and needs
        ' the position before the move.
        capture = shadowsow(source, True)
        Dim seeds As Integer = board(source)
        board(source) = 0
        cup(source).Text = "0"
        i = source
        ' The loop sows one seed per cup and wraps from 11 to 0. For example, 12 seeds from cup 3
        ' fill cups 4 to 11 and 0 to 2, skip cup 3, and end at cup 4, which gains two seeds.
        While seeds > 0
            If i = 11 Then
                i = 0
            Else
                i = i + 1
            End If
            ' The source cup is skipped, so a lap of 12 or more seeds never refills it.
            If i <> source Then
                If seeds <> 0 Then
                    board(i) = board(i) + 1
                    cup(i).Text = board(i)
                End If
                seeds = seeds - 1
            End If
        End While
        ' i is the last cup sown, where captureseeds starts walking back.
        If capture = True Then
            captureseeds(i)
        Else
            ' The sowing still stands; only the capture is dropped.
            MessageBox.Show("That move would leave the opponent no seeds. Capture forfeit.", "Message from Oware", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        gameover = False
        ' Each of the next player's six moves is simulated. moverkeepsseeds is False only if none of
        ' them leaves the player who just moved any seeds.
        If Northgoes = True Then
            ' VB's Or evaluates all six calls, and each call recopies board, so one simulation
            ' never affects the next.
            moverkeepsseeds = shadowsow(0, False) Or shadowsow(1, False) Or shadowsow(2, False) Or shadowsow(3, False) Or shadowsow(4, False) Or shadowsow(5, False)
        Else
            moverkeepsseeds = shadowsow(6, False) Or shadowsow(7, False) Or shadowsow(8, False) Or shadowsow(9, False) Or shadowsow(10, False) Or shadowsow(11, False)
        End If
        If moverkeepsseeds = False Then
            gameover = True

            ' When the game ends this way, the player who was to reply collects the seeds left in
            ' their own row.
            If Northgoes = True Then
                MessageBox.Show("There is no move that leaves North seeds. Game over.", "Message from Oware", MessageBoxButtons.OK, MessageBoxIcon.Information)
                For i = 0 To 5
                    SScore = SScore + board(i)
                    board(i) = 0
                    cup(i).Text = board(i)
                Next
                lblCupSouth.Text = SScore
            Else
                MessageBox.Show("There is no move that leaves South seeds. Game over.", "Message from Oware", MessageBoxButtons.OK, MessageBoxIcon.Information)
                For i = 6 To 11
                    NScore = NScore + board(i)
                    board(i) = 0
                    cup(i).Text = board(i)
                Next
                lblCupNorth.Text = NScore
            End If
            endgame()
        End If
        ' The turn passes only when the game goes on; setting Northgoes here is repeated by
        ' GoSouth or GoNorth.
        If gameover = False Then
            If Northgoes = True Then
                Northgoes = False
                GoSouth()
            Else
                Northgoes = True
                GoNorth()
            End If
        End If

        ' Runs after every move, including one that ended the game above.
        checkforresult()

    End Sub

    ''' <summary>
    ''' Plays the move on a copy of the board and reports whether it may capture. ownmove True
    ''' means the mover's own move; False means a reply by the player who moves next, while
    ''' Northgoes still names the player who just moved.
    ''' </summary>
    Private Function shadowsow(source As Integer, ownmove As Boolean)


        ' The copy is refreshed on every call so each simulation starts from the real position.
        For k As Integer = 0 To 11
            shadowboard(k) = board(k)
        Next
        Dim seeds As Integer = shadowboard(source)
        shadowboard(source) = 0
        Dim i As Integer = source
        While (seeds > 0)
            If i = 11 Then
                i = 0
            Else
                i = i + 1
            End If
            If i <> source Then
                If seeds <> 0 Then
                    shadowboard(i) = shadowboard(i) + 1
                End If
                seeds = seeds - 1
            End If
        End While
        ' With an empty source cup the loop never runs and i stays at source, so the move is
        ' tested as leaving the board unchanged.
        Return shadowcaptureseeds(i, ownmove)
    End Function
    ''' <summary>
    ''' Returns False when the simulated capture leaves the row under test empty. That row is the
    ''' opponent's when ownmove is True and the mover's when it is False.
    ''' </summary>
    Private Function shadowcaptureseeds(seedcup As Integer, ownmove As Boolean)
        ' Applies the same capture walk as captureseeds to shadowboard without scoring, then tests
        ' whether the target row is empty.
        Dim capture As Boolean
        Dim rowempty As Boolean
        capture = True
        If ownmove = True Then

            If seedcup >= 6 Then
                ' The Northgoes test confines captures to the row opposite the simulated mover.
                ' The ownmove False branch below inverts these tests because the simulated mover
                ' is the next player.
                While ((shadowboard(seedcup) = 2 Or shadowboard(seedcup) = 3) And seedcup >= 6 And Northgoes = False)
                    shadowboard(seedcup) = 0
                    seedcup = seedcup - 1
                End While
            Else
                While ((shadowboard(seedcup) = 2 Or shadowboard(seedcup) = 3) And seedcup >= 0 And Northgoes = True)
                    shadowboard(seedcup) = 0
                    If seedcup <> 0 Then
                        seedcup = seedcup - 1
                    End If
                End While
            End If
            If Northgoes = True Then
                rowempty = (shadowboard(0) = 0 And shadowboard(1) = 0 And shadowboard(2) = 0 And shadowboard(3) = 0 And shadowboard(4) = 0 And shadowboard(5) = 0)
                If rowempty = True Then
                    capture = False
                End If
            Else
                rowempty = (shadowboard(6) = 0 And shadowboard(7) = 0 And shadowboard(8) = 0 And shadowboard(9) = 0 And shadowboard(10) = 0 And shadowboard(11) = 0)
                If rowempty = True Then
                    capture = False
                End If
            End If
        Else
            If seedcup >= 6 Then
                While ((shadowboard(seedcup) = 2 Or shadowboard(seedcup) = 3) And seedcup >= 6 And Northgoes = True)
                    shadowboard(seedcup) = 0
                    seedcup = seedcup - 1
                End While
            Else
                While ((shadowboard(seedcup) = 2 Or shadowboard(seedcup) = 3) And seedcup >= 0 And Northgoes = False)
                    shadowboard(seedcup) = 0
                    If seedcup <> 0 Then
                        seedcup = seedcup - 1
                    End If
                End While
            End If
            If Northgoes = False Then
                rowempty = (shadowboard(0) = 0 And shadowboard(1) = 0 And shadowboard(2) = 0 And shadowboard(3) = 0 And shadowboard(4) = 0 And shadowboard(5) = 0)
                If rowempty = True Then
                    capture = False
                End If
            Else
                rowempty = (shadowboard(6) = 0 And shadowboard(7) = 0 And shadowboard(8) = 0 And shadowboard(9) = 0 And shadowboard(10) = 0 And shadowboard(11) = 0)
                If rowempty = True Then
                    capture = False
                End If
            End If
        End If
        Return capture
    End Function
    ''' <summary>
    ''' Walks back from the last cup sown while it holds 2 or 3 seeds, adding them to the mover's
    ''' score. For example, if South ends at cup 8 holding 3 and cup 7 holds 2, both are taken and
    ''' the walk stops at cup 6 unless it also holds 2 or 3. The walk never crosses from 6 into 5.
    ''' </summary>
    Private Sub captureseeds(seedcup As Integer)
        If seedcup >= 6 Then
            While ((board(seedcup) = 2 Or board(seedcup) = 3) And seedcup >= 6 And Northgoes = False)
                SScore = SScore + board(seedcup)
                lblCupSouth.Text = SScore
                board(seedcup) = 0
                cup(seedcup).Text = 0
                seedcup = seedcup - 1
            End While
        Else
            ' At cup 0 the index stays put; the loop still ends because cup 0 has just been
            ' zeroed.
            While ((board(seedcup) = 2 Or board(seedcup) = 3) And seedcup >= 0 And Northgoes = True)
                NScore = NScore + board(seedcup)
                lblCupNorth.Text = NScore
                board(seedcup) = 0
                cup(seedcup).Text = 0
                If seedcup <> 0 Then
                    seedcup = seedcup - 1
                End If
            End While
        End If
    End Sub
    Private Sub checkforresult()
        Dim resultfound As Boolean
        resultfound = False
        ' With 48 seeds in play, more than 24 is a majority that no later capture can overturn.
        If NScore > 24 Then
            resultfound = True
            NTotal = NTotal + 1
            lblNorthScore.Text = NTotal
            lblWinner.Text = "North Wins!"
            endgame()
        End If
        If SScore > 24 Then
            resultfound = True
            STotal = STotal + 1
            lblSouthScore.Text = STotal
            endgame()
            lblWinner.Text = "South Wins!"
        End If
        If (NScore = 24 And SScore = 24) Then
            resultfound = True
            DrawTotal = DrawTotal + 1
            lblDrawScore.Text = DrawTotal
            lblWinner.Text = "Draw"
            endgame()
        End If
        ' resultfound stops a finished game from also being sent to Stalemate.
        If resultfound = False Then
            ' A total of 46 means at most two seeds remain on the board.
            If NScore + SScore >= 46 Then
                MessageBox.Show("Stalemate has been reached. Game over.", "Message from Oware", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Stalemate()

            End If
        End If
    End Sub
    ''' <summary>
    ''' Locks every cup and resign or stalemate control and re-enables new-game and clear-score
    ''' controls; lblWinner is left as the caller set it.
    ''' </summary>
    Private Sub endgame()
        For i As Integer = 0 To 11
            cup(i).Enabled = False
        Next

        btnNResigns.Enabled = False
        btnSResigns.Enabled = False
        btnStalemate.Enabled = False
        btnNewGame.Enabled = True
        StalemateToolStripMenuItem.Enabled = False
        NorthResignsToolStripMenuItem.Enabled = False
        SouthResignsToolStripMenuItem.Enabled = False
        btnClear.Enabled = True
        ClearScoresToolStripMenuItem.Enabled = True

        NewGameToolStripMenuItem.Enabled = True
    End Sub
    ''' <summary>
    ''' Each row goes to the side that plays it: cups 0 to 5 to South and 6 to 11 to North.
    ''' </summary>
    Private Sub Stalemate()
        For i As Integer = 0 To 5
            SScore = SScore + board(i)
            board(i) = 0
            cup(i).Text = 0
        Next
        lblCupSouth.Text = SScore
        For i As Integer = 6 To 11
            NScore = NScore + board(i)
            board(i) = 0
            cup(i).Text = 0
        Next
        lblCupNorth.Text = NScore
        ' Seeds only move between cups and the two scores, so after the sweep the scores sum to
        ' 48. This call therefore finds a win or a 24–24 draw and does not reach Stalemate again.
        checkforresult()



    End Sub

End Class
