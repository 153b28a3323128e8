<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmBoard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBoard))
        Me.OwareHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnStalemate = New System.Windows.Forms.Button()
        Me.btnSResigns = New System.Windows.Forms.Button()
        Me.btnNResigns = New System.Windows.Forms.Button()
        Me.lblCupSouth = New System.Windows.Forms.Label()
        Me.lblCupNorth = New System.Windows.Forms.Label()
        Me.lblCup11 = New System.Windows.Forms.Label()
        Me.lblCup10 = New System.Windows.Forms.Label()
        Me.lblCup9 = New System.Windows.Forms.Label()
        Me.lblCup8 = New System.Windows.Forms.Label()
        Me.lblCup7 = New System.Windows.Forms.Label()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NorthStartsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SouthStartsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearScoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NorthResignsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SouthResignsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StalemateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblCup6 = New System.Windows.Forms.Label()
        Me.lblCup4 = New System.Windows.Forms.Label()
        Me.lblCup3 = New System.Windows.Forms.Label()
        Me.lblCup2 = New System.Windows.Forms.Label()
        Me.lblCup1 = New System.Windows.Forms.Label()
        Me.lblCup0 = New System.Windows.Forms.Label()
        Me.lblSouth = New System.Windows.Forms.Label()
        Me.lblNorth = New System.Windows.Forms.Label()
        Me.lblDrawScore = New System.Windows.Forms.Label()
        Me.lblSouthScore = New System.Windows.Forms.Label()
        Me.lblNorthScore = New System.Windows.Forms.Label()
        Me.btnNewGame = New System.Windows.Forms.Button()
        Me.lblCup5 = New System.Windows.Forms.Label()
        Me.optSouthStarts = New System.Windows.Forms.RadioButton()
        Me.optNorthStarts = New System.Windows.Forms.RadioButton()
        Me.lblDrawScoreLabel = New System.Windows.Forms.Label()
        Me.lblSouthScoreLabel = New System.Windows.Forms.Label()
        Me.lblNorthScoreLabel = New System.Windows.Forms.Label()
        Me.lblScore = New System.Windows.Forms.Label()
        Me.lblWinner = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.grpStart = New System.Windows.Forms.GroupBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.grpStart.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OwareHelpToolStripMenuItem
        '
        Me.OwareHelpToolStripMenuItem.Name = "OwareHelpToolStripMenuItem"
        Me.OwareHelpToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.OwareHelpToolStripMenuItem.Text = "Oware Help"
        '
        'btnStalemate
        '
        Me.btnStalemate.Location = New System.Drawing.Point(257, 150)
        Me.btnStalemate.Name = "btnStalemate"
        Me.btnStalemate.Size = New System.Drawing.Size(82, 23)
        Me.btnStalemate.TabIndex = 49
        Me.btnStalemate.Text = "Stale&mate"
        Me.btnStalemate.UseVisualStyleBackColor = True
        '
        'btnSResigns
        '
        Me.btnSResigns.Location = New System.Drawing.Point(3, 320)
        Me.btnSResigns.Name = "btnSResigns"
        Me.btnSResigns.Size = New System.Drawing.Size(85, 23)
        Me.btnSResigns.TabIndex = 51
        Me.btnSResigns.Text = "&South Resigns"
        Me.btnSResigns.UseVisualStyleBackColor = True
        '
        'btnNResigns
        '
        Me.btnNResigns.Location = New System.Drawing.Point(506, 150)
        Me.btnNResigns.Name = "btnNResigns"
        Me.btnNResigns.Size = New System.Drawing.Size(85, 23)
        Me.btnNResigns.TabIndex = 50
        Me.btnNResigns.Text = "&North Resigns"
        Me.btnNResigns.UseVisualStyleBackColor = True
        '
        'lblCupSouth
        '
        Me.lblCupSouth.BackColor = System.Drawing.Color.Transparent
        Me.lblCupSouth.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCupSouth.Location = New System.Drawing.Point(79, 239)
        Me.lblCupSouth.Name = "lblCupSouth"
        Me.lblCupSouth.Size = New System.Drawing.Size(42, 30)
        Me.lblCupSouth.TabIndex = 62
        Me.lblCupSouth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCupNorth
        '
        Me.lblCupNorth.BackColor = System.Drawing.Color.Transparent
        Me.lblCupNorth.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCupNorth.Location = New System.Drawing.Point(513, 233)
        Me.lblCupNorth.Name = "lblCupNorth"
        Me.lblCupNorth.Size = New System.Drawing.Size(44, 30)
        Me.lblCupNorth.TabIndex = 56
        Me.lblCupNorth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCup11
        '
        Me.lblCup11.BackColor = System.Drawing.Color.Transparent
        Me.lblCup11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCup11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCup11.Location = New System.Drawing.Point(139, 209)
        Me.lblCup11.Name = "lblCup11"
        Me.lblCup11.Size = New System.Drawing.Size(32, 24)
        Me.lblCup11.TabIndex = 37
        Me.lblCup11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCup10
        '
        Me.lblCup10.BackColor = System.Drawing.Color.Transparent
        Me.lblCup10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCup10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCup10.Location = New System.Drawing.Point(205, 213)
        Me.lblCup10.Name = "lblCup10"
        Me.lblCup10.Size = New System.Drawing.Size(32, 24)
        Me.lblCup10.TabIndex = 38
        Me.lblCup10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCup9
        '
        Me.lblCup9.BackColor = System.Drawing.Color.Transparent
        Me.lblCup9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCup9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCup9.Location = New System.Drawing.Point(271, 214)
        Me.lblCup9.Name = "lblCup9"
        Me.lblCup9.Size = New System.Drawing.Size(32, 24)
        Me.lblCup9.TabIndex = 39
        Me.lblCup9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCup8
        '
        Me.lblCup8.BackColor = System.Drawing.Color.Transparent
        Me.lblCup8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCup8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCup8.Location = New System.Drawing.Point(337, 217)
        Me.lblCup8.Name = "lblCup8"
        Me.lblCup8.Size = New System.Drawing.Size(32, 24)
        Me.lblCup8.TabIndex = 40
        Me.lblCup8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCup7
        '
        Me.lblCup7.BackColor = System.Drawing.Color.Transparent
        Me.lblCup7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCup7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCup7.Location = New System.Drawing.Point(399, 212)
        Me.lblCup7.Name = "lblCup7"
        Me.lblCup7.Size = New System.Drawing.Size(32, 24)
        Me.lblCup7.TabIndex = 41
        Me.lblCup7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewGameToolStripMenuItem, Me.ClearScoresToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewGameToolStripMenuItem
        '
        Me.NewGameToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NorthStartsToolStripMenuItem, Me.SouthStartsToolStripMenuItem})
        Me.NewGameToolStripMenuItem.Name = "NewGameToolStripMenuItem"
        Me.NewGameToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.NewGameToolStripMenuItem.Text = "New Game"
        '
        'NorthStartsToolStripMenuItem
        '
        Me.NorthStartsToolStripMenuItem.Name = "NorthStartsToolStripMenuItem"
        Me.NorthStartsToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.NorthStartsToolStripMenuItem.Text = "North Starts"
        '
        'SouthStartsToolStripMenuItem
        '
        Me.SouthStartsToolStripMenuItem.Name = "SouthStartsToolStripMenuItem"
        Me.SouthStartsToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.SouthStartsToolStripMenuItem.Text = "South Starts"
        '
        'ClearScoresToolStripMenuItem
        '
        Me.ClearScoresToolStripMenuItem.Name = "ClearScoresToolStripMenuItem"
        Me.ClearScoresToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.ClearScoresToolStripMenuItem.Text = "Clear Scores"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'GameToolStripMenuItem
        '
        Me.GameToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NorthResignsToolStripMenuItem, Me.SouthResignsToolStripMenuItem, Me.StalemateToolStripMenuItem})
        Me.GameToolStripMenuItem.Name = "GameToolStripMenuItem"
        Me.GameToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.GameToolStripMenuItem.Text = "Game"
        '
        'NorthResignsToolStripMenuItem
        '
        Me.NorthResignsToolStripMenuItem.Name = "NorthResignsToolStripMenuItem"
        Me.NorthResignsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NorthResignsToolStripMenuItem.Text = "North Resigns"
        '
        'SouthResignsToolStripMenuItem
        '
        Me.SouthResignsToolStripMenuItem.Name = "SouthResignsToolStripMenuItem"
        Me.SouthResignsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SouthResignsToolStripMenuItem.Text = "South Resigns"
        '
        'StalemateToolStripMenuItem
        '
        Me.StalemateToolStripMenuItem.Name = "StalemateToolStripMenuItem"
        Me.StalemateToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.StalemateToolStripMenuItem.Text = "Stalemate"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OwareHelpToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'lblCup6
        '
        Me.lblCup6.BackColor = System.Drawing.Color.Transparent
        Me.lblCup6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCup6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCup6.Location = New System.Drawing.Point(459, 211)
        Me.lblCup6.Name = "lblCup6"
        Me.lblCup6.Size = New System.Drawing.Size(32, 24)
        Me.lblCup6.TabIndex = 42
        Me.lblCup6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCup4
        '
        Me.lblCup4.BackColor = System.Drawing.Color.Transparent
        Me.lblCup4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCup4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCup4.Location = New System.Drawing.Point(403, 267)
        Me.lblCup4.Name = "lblCup4"
        Me.lblCup4.Size = New System.Drawing.Size(32, 24)
        Me.lblCup4.TabIndex = 44
        Me.lblCup4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCup3
        '
        Me.lblCup3.BackColor = System.Drawing.Color.Transparent
        Me.lblCup3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCup3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCup3.Location = New System.Drawing.Point(341, 273)
        Me.lblCup3.Name = "lblCup3"
        Me.lblCup3.Size = New System.Drawing.Size(32, 24)
        Me.lblCup3.TabIndex = 45
        Me.lblCup3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCup2
        '
        Me.lblCup2.BackColor = System.Drawing.Color.Transparent
        Me.lblCup2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCup2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCup2.Location = New System.Drawing.Point(277, 272)
        Me.lblCup2.Name = "lblCup2"
        Me.lblCup2.Size = New System.Drawing.Size(32, 24)
        Me.lblCup2.TabIndex = 46
        Me.lblCup2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCup1
        '
        Me.lblCup1.BackColor = System.Drawing.Color.Transparent
        Me.lblCup1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCup1.Location = New System.Drawing.Point(212, 271)
        Me.lblCup1.Name = "lblCup1"
        Me.lblCup1.Size = New System.Drawing.Size(32, 24)
        Me.lblCup1.TabIndex = 47
        Me.lblCup1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCup0
        '
        Me.lblCup0.BackColor = System.Drawing.Color.Transparent
        Me.lblCup0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCup0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCup0.Location = New System.Drawing.Point(146, 271)
        Me.lblCup0.Name = "lblCup0"
        Me.lblCup0.Size = New System.Drawing.Size(32, 24)
        Me.lblCup0.TabIndex = 48
        Me.lblCup0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSouth
        '
        Me.lblSouth.AutoSize = True
        Me.lblSouth.BackColor = System.Drawing.Color.Transparent
        Me.lblSouth.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSouth.Location = New System.Drawing.Point(61, 278)
        Me.lblSouth.Name = "lblSouth"
        Me.lblSouth.Size = New System.Drawing.Size(64, 24)
        Me.lblSouth.TabIndex = 63
        Me.lblSouth.Text = "South"
        '
        'lblNorth
        '
        Me.lblNorth.AutoSize = True
        Me.lblNorth.BackColor = System.Drawing.Color.Transparent
        Me.lblNorth.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNorth.Location = New System.Drawing.Point(503, 196)
        Me.lblNorth.Name = "lblNorth"
        Me.lblNorth.Size = New System.Drawing.Size(61, 24)
        Me.lblNorth.TabIndex = 52
        Me.lblNorth.Text = "North"
        '
        'lblDrawScore
        '
        Me.lblDrawScore.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDrawScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrawScore.Location = New System.Drawing.Point(537, 110)
        Me.lblDrawScore.Name = "lblDrawScore"
        Me.lblDrawScore.Size = New System.Drawing.Size(45, 23)
        Me.lblDrawScore.TabIndex = 53
        Me.lblDrawScore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSouthScore
        '
        Me.lblSouthScore.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSouthScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSouthScore.Location = New System.Drawing.Point(422, 110)
        Me.lblSouthScore.Name = "lblSouthScore"
        Me.lblSouthScore.Size = New System.Drawing.Size(45, 23)
        Me.lblSouthScore.TabIndex = 54
        Me.lblSouthScore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNorthScore
        '
        Me.lblNorthScore.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNorthScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNorthScore.Location = New System.Drawing.Point(311, 110)
        Me.lblNorthScore.Name = "lblNorthScore"
        Me.lblNorthScore.Size = New System.Drawing.Size(45, 23)
        Me.lblNorthScore.TabIndex = 55
        Me.lblNorthScore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnNewGame
        '
        Me.btnNewGame.Location = New System.Drawing.Point(89, 22)
        Me.btnNewGame.Name = "btnNewGame"
        Me.btnNewGame.Size = New System.Drawing.Size(76, 34)
        Me.btnNewGame.TabIndex = 2
        Me.btnNewGame.Text = "&New Game"
        Me.btnNewGame.UseVisualStyleBackColor = True
        '
        'lblCup5
        '
        Me.lblCup5.BackColor = System.Drawing.Color.Transparent
        Me.lblCup5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCup5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCup5.Location = New System.Drawing.Point(460, 262)
        Me.lblCup5.Name = "lblCup5"
        Me.lblCup5.Size = New System.Drawing.Size(32, 24)
        Me.lblCup5.TabIndex = 43
        Me.lblCup5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optSouthStarts
        '
        Me.optSouthStarts.AutoSize = True
        Me.optSouthStarts.Location = New System.Drawing.Point(8, 41)
        Me.optSouthStarts.Name = "optSouthStarts"
        Me.optSouthStarts.Size = New System.Drawing.Size(83, 17)
        Me.optSouthStarts.TabIndex = 1
        Me.optSouthStarts.Text = "South Starts"
        Me.optSouthStarts.UseVisualStyleBackColor = True
        '
        'optNorthStarts
        '
        Me.optNorthStarts.AutoSize = True
        Me.optNorthStarts.Checked = True
        Me.optNorthStarts.Location = New System.Drawing.Point(8, 19)
        Me.optNorthStarts.Name = "optNorthStarts"
        Me.optNorthStarts.Size = New System.Drawing.Size(81, 17)
        Me.optNorthStarts.TabIndex = 0
        Me.optNorthStarts.TabStop = True
        Me.optNorthStarts.Text = "North Starts"
        Me.optNorthStarts.UseVisualStyleBackColor = True
        '
        'lblDrawScoreLabel
        '
        Me.lblDrawScoreLabel.AutoSize = True
        Me.lblDrawScoreLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrawScoreLabel.Location = New System.Drawing.Point(472, 111)
        Me.lblDrawScoreLabel.Name = "lblDrawScoreLabel"
        Me.lblDrawScoreLabel.Size = New System.Drawing.Size(67, 24)
        Me.lblDrawScoreLabel.TabIndex = 57
        Me.lblDrawScoreLabel.Text = "Draws"
        '
        'lblSouthScoreLabel
        '
        Me.lblSouthScoreLabel.AutoSize = True
        Me.lblSouthScoreLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSouthScoreLabel.Location = New System.Drawing.Point(361, 111)
        Me.lblSouthScoreLabel.Name = "lblSouthScoreLabel"
        Me.lblSouthScoreLabel.Size = New System.Drawing.Size(64, 24)
        Me.lblSouthScoreLabel.TabIndex = 58
        Me.lblSouthScoreLabel.Text = "South"
        '
        'lblNorthScoreLabel
        '
        Me.lblNorthScoreLabel.AutoSize = True
        Me.lblNorthScoreLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNorthScoreLabel.Location = New System.Drawing.Point(253, 111)
        Me.lblNorthScoreLabel.Name = "lblNorthScoreLabel"
        Me.lblNorthScoreLabel.Size = New System.Drawing.Size(61, 24)
        Me.lblNorthScoreLabel.TabIndex = 59
        Me.lblNorthScoreLabel.Text = "North"
        '
        'lblScore
        '
        Me.lblScore.AutoSize = True
        Me.lblScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore.Location = New System.Drawing.Point(175, 111)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.Size = New System.Drawing.Size(81, 24)
        Me.lblScore.TabIndex = 60
        Me.lblScore.Text = "Scores:"
        '
        'lblWinner
        '
        Me.lblWinner.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWinner.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWinner.Location = New System.Drawing.Point(13, 106)
        Me.lblWinner.Name = "lblWinner"
        Me.lblWinner.Size = New System.Drawing.Size(158, 31)
        Me.lblWinner.TabIndex = 61
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(496, 60)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(76, 34)
        Me.btnExit.TabIndex = 36
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(405, 60)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(76, 34)
        Me.btnClear.TabIndex = 35
        Me.btnClear.Text = "&Clear Scores"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'grpStart
        '
        Me.grpStart.Controls.Add(Me.btnNewGame)
        Me.grpStart.Controls.Add(Me.optSouthStarts)
        Me.grpStart.Controls.Add(Me.optNorthStarts)
        Me.grpStart.Location = New System.Drawing.Point(219, 38)
        Me.grpStart.Name = "grpStart"
        Me.grpStart.Size = New System.Drawing.Size(170, 63)
        Me.grpStart.TabIndex = 34
        Me.grpStart.TabStop = False
        Me.grpStart.Text = "New Game"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(0, 29)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(226, 73)
        Me.lblName.TabIndex = 33
        Me.lblName.Text = "Oware"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.GameToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(594, 24)
        Me.MenuStrip1.TabIndex = 64
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'frmBoard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.board
        Me.ClientSize = New System.Drawing.Size(594, 345)
        Me.Controls.Add(Me.btnStalemate)
        Me.Controls.Add(Me.btnSResigns)
        Me.Controls.Add(Me.btnNResigns)
        Me.Controls.Add(Me.lblCupSouth)
        Me.Controls.Add(Me.lblCupNorth)
        Me.Controls.Add(Me.lblCup11)
        Me.Controls.Add(Me.lblCup10)
        Me.Controls.Add(Me.lblCup9)
        Me.Controls.Add(Me.lblCup8)
        Me.Controls.Add(Me.lblCup7)
        Me.Controls.Add(Me.lblCup6)
        Me.Controls.Add(Me.lblCup4)
        Me.Controls.Add(Me.lblCup3)
        Me.Controls.Add(Me.lblCup2)
        Me.Controls.Add(Me.lblCup1)
        Me.Controls.Add(Me.lblCup0)
        Me.Controls.Add(Me.lblSouth)
        Me.Controls.Add(Me.lblNorth)
        Me.Controls.Add(Me.lblDrawScore)
        Me.Controls.Add(Me.lblSouthScore)
        Me.Controls.Add(Me.lblNorthScore)
        Me.Controls.Add(Me.lblCup5)
        Me.Controls.Add(Me.lblDrawScoreLabel)
        Me.Controls.Add(Me.lblSouthScoreLabel)
        Me.Controls.Add(Me.lblNorthScoreLabel)
        Me.Controls.Add(Me.lblScore)
        Me.Controls.Add(Me.lblWinner)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.grpStart)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBoard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Oware"
        Me.grpStart.ResumeLayout(False)
        Me.grpStart.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OwareHelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btnStalemate As Button
    Friend WithEvents btnSResigns As Button
    Friend WithEvents btnNResigns As Button
    Friend WithEvents lblCupSouth As Label
    Friend WithEvents lblCupNorth As Label
    Friend WithEvents lblCup11 As Label
    Friend WithEvents lblCup10 As Label
    Friend WithEvents lblCup9 As Label
    Friend WithEvents lblCup8 As Label
    Friend WithEvents lblCup7 As Label
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NewGameToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NorthStartsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SouthStartsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearScoresToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GameToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NorthResignsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SouthResignsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StalemateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lblCup6 As Label
    Friend WithEvents lblCup4 As Label
    Friend WithEvents lblCup3 As Label
    Friend WithEvents lblCup2 As Label
    Friend WithEvents lblCup1 As Label
    Friend WithEvents lblCup0 As Label
    Friend WithEvents lblSouth As Label
    Friend WithEvents lblNorth As Label
    Friend WithEvents lblDrawScore As Label
    Friend WithEvents lblSouthScore As Label
    Friend WithEvents lblNorthScore As Label
    Friend WithEvents btnNewGame As Button
    Friend WithEvents lblCup5 As Label
    Friend WithEvents optSouthStarts As RadioButton
    Friend WithEvents optNorthStarts As RadioButton
    Friend WithEvents lblDrawScoreLabel As Label
    Friend WithEvents lblSouthScoreLabel As Label
    Friend WithEvents lblNorthScoreLabel As Label
    Friend WithEvents lblScore As Label
    Friend WithEvents lblWinner As Label
    Friend WithEvents btnExit As Button
    Friend WithEvents btnClear As Button
    Friend WithEvents grpStart As GroupBox
    Friend WithEvents lblName As Label
    Friend WithEvents MenuStrip1 As MenuStrip

End Class
