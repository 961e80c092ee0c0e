<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainFrm))
        Me.die = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.lbl_player2 = New System.Windows.Forms.Label()
        Me.lbl_player1 = New System.Windows.Forms.Label()
        Me.purple_counter6 = New System.Windows.Forms.PictureBox()
        Me.purple_counter8 = New System.Windows.Forms.PictureBox()
        Me.purple_counter7 = New System.Windows.Forms.PictureBox()
        Me.purple_counter5 = New System.Windows.Forms.PictureBox()
        Me.purple_counter2 = New System.Windows.Forms.PictureBox()
        Me.purple_counter4 = New System.Windows.Forms.PictureBox()
        Me.purple_counter3 = New System.Windows.Forms.PictureBox()
        Me.purple_counter1 = New System.Windows.Forms.PictureBox()
        Me.blue_counter6 = New System.Windows.Forms.PictureBox()
        Me.blue_counter8 = New System.Windows.Forms.PictureBox()
        Me.blue_counter7 = New System.Windows.Forms.PictureBox()
        Me.blue_counter5 = New System.Windows.Forms.PictureBox()
        Me.blue_counter2 = New System.Windows.Forms.PictureBox()
        Me.blue_counter4 = New System.Windows.Forms.PictureBox()
        Me.blue_counter3 = New System.Windows.Forms.PictureBox()
        Me.blue_counter1 = New System.Windows.Forms.PictureBox()
        Me.pctCurrPlayer = New System.Windows.Forms.PictureBox()
        Me.txt_info = New System.Windows.Forms.TextBox()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopGame = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GameRulesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutZohnAhlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutProfessorIrvingFinkelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProfessorFinkelsZohnAhlGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbl_status = New System.Windows.Forms.StatusStrip()
        Me.status = New System.Windows.Forms.ToolStripStatusLabel()
        Me.c2 = New System.Windows.Forms.PictureBox()
        Me.c1 = New System.Windows.Forms.PictureBox()
        Me.c4 = New System.Windows.Forms.PictureBox()
        Me.c3 = New System.Windows.Forms.PictureBox()
        Me.c0 = New System.Windows.Forms.PictureBox()
        Me.c26 = New System.Windows.Forms.PictureBox()
        Me.c27 = New System.Windows.Forms.PictureBox()
        Me.c28 = New System.Windows.Forms.PictureBox()
        Me.c16 = New System.Windows.Forms.PictureBox()
        Me.c17 = New System.Windows.Forms.PictureBox()
        Me.c18 = New System.Windows.Forms.PictureBox()
        Me.c13 = New System.Windows.Forms.PictureBox()
        Me.c12 = New System.Windows.Forms.PictureBox()
        Me.c15 = New System.Windows.Forms.PictureBox()
        Me.c14 = New System.Windows.Forms.PictureBox()
        Me.c8 = New System.Windows.Forms.PictureBox()
        Me.c7 = New System.Windows.Forms.PictureBox()
        Me.c6 = New System.Windows.Forms.PictureBox()
        Me.c5 = New System.Windows.Forms.PictureBox()
        Me.c9 = New System.Windows.Forms.PictureBox()
        Me.c10 = New System.Windows.Forms.PictureBox()
        Me.c11 = New System.Windows.Forms.PictureBox()
        Me.c19 = New System.Windows.Forms.PictureBox()
        Me.c20 = New System.Windows.Forms.PictureBox()
        Me.c21 = New System.Windows.Forms.PictureBox()
        Me.c25 = New System.Windows.Forms.PictureBox()
        Me.c24 = New System.Windows.Forms.PictureBox()
        Me.c23 = New System.Windows.Forms.PictureBox()
        Me.c22 = New System.Windows.Forms.PictureBox()
        Me.lst_log = New System.Windows.Forms.ListBox()
        Me.spinner = New System.Windows.Forms.PictureBox()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Sam = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_clear = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pb_new = New System.Windows.Forms.PictureBox()
        Me.pb_bullet = New System.Windows.Forms.PictureBox()
        Me.pb_temp = New System.Windows.Forms.PictureBox()
        Me.pb_stop = New System.Windows.Forms.PictureBox()
        CType(Me.die, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.purple_counter6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.purple_counter8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.purple_counter7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.purple_counter5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.purple_counter2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.purple_counter4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.purple_counter3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.purple_counter1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blue_counter6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blue_counter8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blue_counter7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blue_counter5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blue_counter2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blue_counter4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blue_counter3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blue_counter1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctCurrPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip.SuspendLayout()
        Me.lbl_status.SuspendLayout()
        CType(Me.c2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_new, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_bullet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_temp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_stop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'die
        '
        Me.die.BackColor = System.Drawing.Color.Transparent
        Me.die.Image = CType(resources.GetObject("die.Image"), System.Drawing.Image)
        Me.die.Location = New System.Drawing.Point(638, 509)
        Me.die.Name = "die"
        Me.die.Size = New System.Drawing.Size(100, 100)
        Me.die.TabIndex = 2
        Me.die.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(678, 610)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'lbl_player2
        '
        Me.lbl_player2.AutoSize = True
        Me.lbl_player2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_player2.Location = New System.Drawing.Point(646, 347)
        Me.lbl_player2.Name = "lbl_player2"
        Me.lbl_player2.Size = New System.Drawing.Size(45, 13)
        Me.lbl_player2.TabIndex = 17
        Me.lbl_player2.Text = "Player 2"
        '
        'lbl_player1
        '
        Me.lbl_player1.AutoSize = True
        Me.lbl_player1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_player1.Location = New System.Drawing.Point(646, 275)
        Me.lbl_player1.Name = "lbl_player1"
        Me.lbl_player1.Size = New System.Drawing.Size(45, 13)
        Me.lbl_player1.TabIndex = 16
        Me.lbl_player1.Text = "Player 1"
        '
        'purple_counter6
        '
        Me.purple_counter6.BackColor = System.Drawing.Color.Transparent
        Me.purple_counter6.Image = CType(resources.GetObject("purple_counter6.Image"), System.Drawing.Image)
        Me.purple_counter6.Location = New System.Drawing.Point(871, 363)
        Me.purple_counter6.Name = "purple_counter6"
        Me.purple_counter6.Size = New System.Drawing.Size(40, 40)
        Me.purple_counter6.TabIndex = 15
        Me.purple_counter6.TabStop = False
        '
        'purple_counter8
        '
        Me.purple_counter8.BackColor = System.Drawing.Color.Transparent
        Me.purple_counter8.Image = CType(resources.GetObject("purple_counter8.Image"), System.Drawing.Image)
        Me.purple_counter8.Location = New System.Drawing.Point(961, 363)
        Me.purple_counter8.Name = "purple_counter8"
        Me.purple_counter8.Size = New System.Drawing.Size(40, 40)
        Me.purple_counter8.TabIndex = 14
        Me.purple_counter8.TabStop = False
        '
        'purple_counter7
        '
        Me.purple_counter7.BackColor = System.Drawing.Color.Transparent
        Me.purple_counter7.Image = CType(resources.GetObject("purple_counter7.Image"), System.Drawing.Image)
        Me.purple_counter7.Location = New System.Drawing.Point(916, 363)
        Me.purple_counter7.Name = "purple_counter7"
        Me.purple_counter7.Size = New System.Drawing.Size(40, 40)
        Me.purple_counter7.TabIndex = 13
        Me.purple_counter7.TabStop = False
        '
        'purple_counter5
        '
        Me.purple_counter5.BackColor = System.Drawing.Color.Transparent
        Me.purple_counter5.Image = CType(resources.GetObject("purple_counter5.Image"), System.Drawing.Image)
        Me.purple_counter5.Location = New System.Drawing.Point(826, 363)
        Me.purple_counter5.Name = "purple_counter5"
        Me.purple_counter5.Size = New System.Drawing.Size(40, 40)
        Me.purple_counter5.TabIndex = 12
        Me.purple_counter5.TabStop = False
        '
        'purple_counter2
        '
        Me.purple_counter2.BackColor = System.Drawing.Color.Transparent
        Me.purple_counter2.Image = CType(resources.GetObject("purple_counter2.Image"), System.Drawing.Image)
        Me.purple_counter2.Location = New System.Drawing.Point(691, 363)
        Me.purple_counter2.Name = "purple_counter2"
        Me.purple_counter2.Size = New System.Drawing.Size(40, 40)
        Me.purple_counter2.TabIndex = 11
        Me.purple_counter2.TabStop = False
        '
        'purple_counter4
        '
        Me.purple_counter4.BackColor = System.Drawing.Color.Transparent
        Me.purple_counter4.Image = CType(resources.GetObject("purple_counter4.Image"), System.Drawing.Image)
        Me.purple_counter4.Location = New System.Drawing.Point(781, 363)
        Me.purple_counter4.Name = "purple_counter4"
        Me.purple_counter4.Size = New System.Drawing.Size(40, 40)
        Me.purple_counter4.TabIndex = 10
        Me.purple_counter4.TabStop = False
        '
        'purple_counter3
        '
        Me.purple_counter3.BackColor = System.Drawing.Color.Transparent
        Me.purple_counter3.Image = CType(resources.GetObject("purple_counter3.Image"), System.Drawing.Image)
        Me.purple_counter3.Location = New System.Drawing.Point(736, 363)
        Me.purple_counter3.Name = "purple_counter3"
        Me.purple_counter3.Size = New System.Drawing.Size(40, 40)
        Me.purple_counter3.TabIndex = 9
        Me.purple_counter3.TabStop = False
        '
        'purple_counter1
        '
        Me.purple_counter1.BackColor = System.Drawing.Color.Transparent
        Me.purple_counter1.Image = CType(resources.GetObject("purple_counter1.Image"), System.Drawing.Image)
        Me.purple_counter1.Location = New System.Drawing.Point(646, 363)
        Me.purple_counter1.Name = "purple_counter1"
        Me.purple_counter1.Size = New System.Drawing.Size(40, 40)
        Me.purple_counter1.TabIndex = 8
        Me.purple_counter1.TabStop = False
        '
        'blue_counter6
        '
        Me.blue_counter6.BackColor = System.Drawing.Color.Transparent
        Me.blue_counter6.Image = CType(resources.GetObject("blue_counter6.Image"), System.Drawing.Image)
        Me.blue_counter6.Location = New System.Drawing.Point(871, 291)
        Me.blue_counter6.Name = "blue_counter6"
        Me.blue_counter6.Size = New System.Drawing.Size(40, 40)
        Me.blue_counter6.TabIndex = 7
        Me.blue_counter6.TabStop = False
        '
        'blue_counter8
        '
        Me.blue_counter8.BackColor = System.Drawing.Color.Transparent
        Me.blue_counter8.Image = CType(resources.GetObject("blue_counter8.Image"), System.Drawing.Image)
        Me.blue_counter8.Location = New System.Drawing.Point(961, 291)
        Me.blue_counter8.Name = "blue_counter8"
        Me.blue_counter8.Size = New System.Drawing.Size(40, 40)
        Me.blue_counter8.TabIndex = 6
        Me.blue_counter8.TabStop = False
        '
        'blue_counter7
        '
        Me.blue_counter7.BackColor = System.Drawing.Color.Transparent
        Me.blue_counter7.Image = CType(resources.GetObject("blue_counter7.Image"), System.Drawing.Image)
        Me.blue_counter7.Location = New System.Drawing.Point(916, 291)
        Me.blue_counter7.Name = "blue_counter7"
        Me.blue_counter7.Size = New System.Drawing.Size(40, 40)
        Me.blue_counter7.TabIndex = 5
        Me.blue_counter7.TabStop = False
        '
        'blue_counter5
        '
        Me.blue_counter5.BackColor = System.Drawing.Color.Transparent
        Me.blue_counter5.Image = CType(resources.GetObject("blue_counter5.Image"), System.Drawing.Image)
        Me.blue_counter5.Location = New System.Drawing.Point(826, 291)
        Me.blue_counter5.Name = "blue_counter5"
        Me.blue_counter5.Size = New System.Drawing.Size(40, 40)
        Me.blue_counter5.TabIndex = 4
        Me.blue_counter5.TabStop = False
        '
        'blue_counter2
        '
        Me.blue_counter2.BackColor = System.Drawing.Color.Transparent
        Me.blue_counter2.Image = CType(resources.GetObject("blue_counter2.Image"), System.Drawing.Image)
        Me.blue_counter2.Location = New System.Drawing.Point(691, 291)
        Me.blue_counter2.Name = "blue_counter2"
        Me.blue_counter2.Size = New System.Drawing.Size(40, 40)
        Me.blue_counter2.TabIndex = 3
        Me.blue_counter2.TabStop = False
        '
        'blue_counter4
        '
        Me.blue_counter4.BackColor = System.Drawing.Color.Transparent
        Me.blue_counter4.Image = CType(resources.GetObject("blue_counter4.Image"), System.Drawing.Image)
        Me.blue_counter4.Location = New System.Drawing.Point(781, 291)
        Me.blue_counter4.Name = "blue_counter4"
        Me.blue_counter4.Size = New System.Drawing.Size(40, 40)
        Me.blue_counter4.TabIndex = 2
        Me.blue_counter4.TabStop = False
        '
        'blue_counter3
        '
        Me.blue_counter3.BackColor = System.Drawing.Color.Transparent
        Me.blue_counter3.ErrorImage = Nothing
        Me.blue_counter3.Image = CType(resources.GetObject("blue_counter3.Image"), System.Drawing.Image)
        Me.blue_counter3.Location = New System.Drawing.Point(736, 291)
        Me.blue_counter3.Name = "blue_counter3"
        Me.blue_counter3.Size = New System.Drawing.Size(40, 40)
        Me.blue_counter3.TabIndex = 1
        Me.blue_counter3.TabStop = False
        '
        'blue_counter1
        '
        Me.blue_counter1.BackColor = System.Drawing.Color.Transparent
        Me.blue_counter1.Image = CType(resources.GetObject("blue_counter1.Image"), System.Drawing.Image)
        Me.blue_counter1.Location = New System.Drawing.Point(646, 291)
        Me.blue_counter1.Name = "blue_counter1"
        Me.blue_counter1.Size = New System.Drawing.Size(40, 40)
        Me.blue_counter1.TabIndex = 0
        Me.blue_counter1.TabStop = False
        '
        'pctCurrPlayer
        '
        Me.pctCurrPlayer.BackColor = System.Drawing.Color.Transparent
        Me.pctCurrPlayer.Image = CType(resources.GetObject("pctCurrPlayer.Image"), System.Drawing.Image)
        Me.pctCurrPlayer.Location = New System.Drawing.Point(657, 429)
        Me.pctCurrPlayer.Name = "pctCurrPlayer"
        Me.pctCurrPlayer.Size = New System.Drawing.Size(60, 60)
        Me.pctCurrPlayer.TabIndex = 5
        Me.pctCurrPlayer.TabStop = False
        '
        'txt_info
        '
        Me.txt_info.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txt_info.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_info.Location = New System.Drawing.Point(739, 422)
        Me.txt_info.Multiline = True
        Me.txt_info.Name = "txt_info"
        Me.txt_info.ReadOnly = True
        Me.txt_info.Size = New System.Drawing.Size(271, 71)
        Me.txt_info.TabIndex = 6
        Me.txt_info.Text = "Game Idle"
        '
        'MenuStrip
        '
        Me.MenuStrip.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1026, 24)
        Me.MenuStrip.TabIndex = 92
        Me.MenuStrip.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewGameToolStripMenuItem, Me.StopGame, Me.ToolStripMenuItem1, Me.ExitGameToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewGameToolStripMenuItem
        '
        Me.NewGameToolStripMenuItem.Name = "NewGameToolStripMenuItem"
        Me.NewGameToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.NewGameToolStripMenuItem.Text = "New Game ..."
        '
        'StopGame
        '
        Me.StopGame.Enabled = False
        Me.StopGame.Name = "StopGame"
        Me.StopGame.Size = New System.Drawing.Size(179, 22)
        Me.StopGame.Text = "Stop Currrent Game"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(176, 6)
        '
        'ExitGameToolStripMenuItem
        '
        Me.ExitGameToolStripMenuItem.Name = "ExitGameToolStripMenuItem"
        Me.ExitGameToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.ExitGameToolStripMenuItem.Text = "Exit Game"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GameRulesToolStripMenuItem, Me.AboutZohnAhlToolStripMenuItem, Me.AboutProfessorIrvingFinkelToolStripMenuItem, Me.ProfessorFinkelsZohnAhlGameToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'GameRulesToolStripMenuItem
        '
        Me.GameRulesToolStripMenuItem.Name = "GameRulesToolStripMenuItem"
        Me.GameRulesToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.GameRulesToolStripMenuItem.Text = "Game Rules ..."
        '
        'AboutZohnAhlToolStripMenuItem
        '
        Me.AboutZohnAhlToolStripMenuItem.Name = "AboutZohnAhlToolStripMenuItem"
        Me.AboutZohnAhlToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.AboutZohnAhlToolStripMenuItem.Text = "About Zohn Ahl ..."
        '
        'AboutProfessorIrvingFinkelToolStripMenuItem
        '
        Me.AboutProfessorIrvingFinkelToolStripMenuItem.Name = "AboutProfessorIrvingFinkelToolStripMenuItem"
        Me.AboutProfessorIrvingFinkelToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.AboutProfessorIrvingFinkelToolStripMenuItem.Text = "About Professor Irving Finkel ..."
        '
        'ProfessorFinkelsZohnAhlGameToolStripMenuItem
        '
        Me.ProfessorFinkelsZohnAhlGameToolStripMenuItem.Name = "ProfessorFinkelsZohnAhlGameToolStripMenuItem"
        Me.ProfessorFinkelsZohnAhlGameToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.ProfessorFinkelsZohnAhlGameToolStripMenuItem.Text = "Professor Finkel's Zohn Ahl Game (PDF) ..."
        '
        'lbl_status
        '
        Me.lbl_status.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_status.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.lbl_status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.status})
        Me.lbl_status.Location = New System.Drawing.Point(0, 643)
        Me.lbl_status.Name = "lbl_status"
        Me.lbl_status.Size = New System.Drawing.Size(1026, 22)
        Me.lbl_status.TabIndex = 93
        Me.lbl_status.Text = "StatusStrip1"
        '
        'status
        '
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(0, 17)
        '
        'c2
        '
        Me.c2.BackColor = System.Drawing.Color.Transparent
        Me.c2.Location = New System.Drawing.Point(356, 562)
        Me.c2.Name = "c2"
        Me.c2.Size = New System.Drawing.Size(40, 40)
        Me.c2.TabIndex = 16
        Me.c2.TabStop = False
        '
        'c1
        '
        Me.c1.BackColor = System.Drawing.Color.Transparent
        Me.c1.Image = CType(resources.GetObject("c1.Image"), System.Drawing.Image)
        Me.c1.Location = New System.Drawing.Point(299, 562)
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(40, 40)
        Me.c1.TabIndex = 98
        Me.c1.TabStop = False
        '
        'c4
        '
        Me.c4.BackColor = System.Drawing.Color.Transparent
        Me.c4.Location = New System.Drawing.Point(453, 562)
        Me.c4.Name = "c4"
        Me.c4.Size = New System.Drawing.Size(40, 40)
        Me.c4.TabIndex = 99
        Me.c4.TabStop = False
        '
        'c3
        '
        Me.c3.BackColor = System.Drawing.Color.Transparent
        Me.c3.Location = New System.Drawing.Point(404, 562)
        Me.c3.Name = "c3"
        Me.c3.Size = New System.Drawing.Size(40, 40)
        Me.c3.TabIndex = 100
        Me.c3.TabStop = False
        '
        'c0
        '
        Me.c0.BackColor = System.Drawing.Color.Transparent
        Me.c0.Image = CType(resources.GetObject("c0.Image"), System.Drawing.Image)
        Me.c0.Location = New System.Drawing.Point(299, 522)
        Me.c0.Name = "c0"
        Me.c0.Size = New System.Drawing.Size(40, 40)
        Me.c0.TabIndex = 16
        Me.c0.TabStop = False
        '
        'c26
        '
        Me.c26.BackColor = System.Drawing.Color.Transparent
        Me.c26.Location = New System.Drawing.Point(143, 562)
        Me.c26.Name = "c26"
        Me.c26.Size = New System.Drawing.Size(40, 40)
        Me.c26.TabIndex = 101
        Me.c26.TabStop = False
        '
        'c27
        '
        Me.c27.BackColor = System.Drawing.Color.Transparent
        Me.c27.Location = New System.Drawing.Point(194, 562)
        Me.c27.Name = "c27"
        Me.c27.Size = New System.Drawing.Size(40, 40)
        Me.c27.TabIndex = 102
        Me.c27.TabStop = False
        '
        'c28
        '
        Me.c28.BackColor = System.Drawing.Color.Transparent
        Me.c28.Location = New System.Drawing.Point(242, 562)
        Me.c28.Name = "c28"
        Me.c28.Size = New System.Drawing.Size(40, 40)
        Me.c28.TabIndex = 103
        Me.c28.TabStop = False
        '
        'c16
        '
        Me.c16.BackColor = System.Drawing.Color.Transparent
        Me.c16.Location = New System.Drawing.Point(242, 64)
        Me.c16.Name = "c16"
        Me.c16.Size = New System.Drawing.Size(40, 40)
        Me.c16.TabIndex = 110
        Me.c16.TabStop = False
        '
        'c17
        '
        Me.c17.BackColor = System.Drawing.Color.Transparent
        Me.c17.Location = New System.Drawing.Point(194, 64)
        Me.c17.Name = "c17"
        Me.c17.Size = New System.Drawing.Size(40, 40)
        Me.c17.TabIndex = 109
        Me.c17.TabStop = False
        '
        'c18
        '
        Me.c18.BackColor = System.Drawing.Color.Transparent
        Me.c18.Location = New System.Drawing.Point(143, 64)
        Me.c18.Name = "c18"
        Me.c18.Size = New System.Drawing.Size(40, 40)
        Me.c18.TabIndex = 108
        Me.c18.TabStop = False
        '
        'c13
        '
        Me.c13.BackColor = System.Drawing.Color.Transparent
        Me.c13.Location = New System.Drawing.Point(404, 64)
        Me.c13.Name = "c13"
        Me.c13.Size = New System.Drawing.Size(40, 40)
        Me.c13.TabIndex = 107
        Me.c13.TabStop = False
        '
        'c12
        '
        Me.c12.BackColor = System.Drawing.Color.Transparent
        Me.c12.Location = New System.Drawing.Point(453, 64)
        Me.c12.Name = "c12"
        Me.c12.Size = New System.Drawing.Size(40, 40)
        Me.c12.TabIndex = 106
        Me.c12.TabStop = False
        '
        'c15
        '
        Me.c15.BackColor = System.Drawing.Color.Transparent
        Me.c15.Location = New System.Drawing.Point(299, 64)
        Me.c15.Name = "c15"
        Me.c15.Size = New System.Drawing.Size(40, 40)
        Me.c15.TabIndex = 105
        Me.c15.TabStop = False
        '
        'c14
        '
        Me.c14.BackColor = System.Drawing.Color.Transparent
        Me.c14.Location = New System.Drawing.Point(356, 64)
        Me.c14.Name = "c14"
        Me.c14.Size = New System.Drawing.Size(40, 40)
        Me.c14.TabIndex = 104
        Me.c14.TabStop = False
        '
        'c8
        '
        Me.c8.BackColor = System.Drawing.Color.Transparent
        Me.c8.Location = New System.Drawing.Point(548, 312)
        Me.c8.Name = "c8"
        Me.c8.Size = New System.Drawing.Size(40, 40)
        Me.c8.TabIndex = 112
        Me.c8.TabStop = False
        '
        'c7
        '
        Me.c7.BackColor = System.Drawing.Color.Transparent
        Me.c7.Location = New System.Drawing.Point(548, 370)
        Me.c7.Name = "c7"
        Me.c7.Size = New System.Drawing.Size(40, 40)
        Me.c7.TabIndex = 113
        Me.c7.TabStop = False
        '
        'c6
        '
        Me.c6.BackColor = System.Drawing.Color.Transparent
        Me.c6.Location = New System.Drawing.Point(548, 416)
        Me.c6.Name = "c6"
        Me.c6.Size = New System.Drawing.Size(40, 40)
        Me.c6.TabIndex = 114
        Me.c6.TabStop = False
        '
        'c5
        '
        Me.c5.BackColor = System.Drawing.Color.Transparent
        Me.c5.Location = New System.Drawing.Point(548, 468)
        Me.c5.Name = "c5"
        Me.c5.Size = New System.Drawing.Size(40, 40)
        Me.c5.TabIndex = 115
        Me.c5.TabStop = False
        '
        'c9
        '
        Me.c9.BackColor = System.Drawing.Color.Transparent
        Me.c9.Location = New System.Drawing.Point(548, 255)
        Me.c9.Name = "c9"
        Me.c9.Size = New System.Drawing.Size(40, 40)
        Me.c9.TabIndex = 116
        Me.c9.TabStop = False
        '
        'c10
        '
        Me.c10.BackColor = System.Drawing.Color.Transparent
        Me.c10.Location = New System.Drawing.Point(548, 206)
        Me.c10.Name = "c10"
        Me.c10.Size = New System.Drawing.Size(40, 40)
        Me.c10.TabIndex = 117
        Me.c10.TabStop = False
        '
        'c11
        '
        Me.c11.BackColor = System.Drawing.Color.Transparent
        Me.c11.Location = New System.Drawing.Point(548, 156)
        Me.c11.Name = "c11"
        Me.c11.Size = New System.Drawing.Size(40, 40)
        Me.c11.TabIndex = 118
        Me.c11.TabStop = False
        '
        'c19
        '
        Me.c19.BackColor = System.Drawing.Color.Transparent
        Me.c19.Location = New System.Drawing.Point(49, 156)
        Me.c19.Name = "c19"
        Me.c19.Size = New System.Drawing.Size(40, 40)
        Me.c19.TabIndex = 125
        Me.c19.TabStop = False
        '
        'c20
        '
        Me.c20.BackColor = System.Drawing.Color.Transparent
        Me.c20.Location = New System.Drawing.Point(49, 206)
        Me.c20.Name = "c20"
        Me.c20.Size = New System.Drawing.Size(40, 40)
        Me.c20.TabIndex = 124
        Me.c20.TabStop = False
        '
        'c21
        '
        Me.c21.BackColor = System.Drawing.Color.Transparent
        Me.c21.Location = New System.Drawing.Point(49, 255)
        Me.c21.Name = "c21"
        Me.c21.Size = New System.Drawing.Size(40, 40)
        Me.c21.TabIndex = 123
        Me.c21.TabStop = False
        '
        'c25
        '
        Me.c25.BackColor = System.Drawing.Color.Transparent
        Me.c25.Location = New System.Drawing.Point(49, 468)
        Me.c25.Name = "c25"
        Me.c25.Size = New System.Drawing.Size(40, 40)
        Me.c25.TabIndex = 122
        Me.c25.TabStop = False
        '
        'c24
        '
        Me.c24.BackColor = System.Drawing.Color.Transparent
        Me.c24.Location = New System.Drawing.Point(49, 416)
        Me.c24.Name = "c24"
        Me.c24.Size = New System.Drawing.Size(40, 40)
        Me.c24.TabIndex = 121
        Me.c24.TabStop = False
        '
        'c23
        '
        Me.c23.BackColor = System.Drawing.Color.Transparent
        Me.c23.Location = New System.Drawing.Point(49, 370)
        Me.c23.Name = "c23"
        Me.c23.Size = New System.Drawing.Size(40, 40)
        Me.c23.TabIndex = 120
        Me.c23.TabStop = False
        '
        'c22
        '
        Me.c22.BackColor = System.Drawing.Color.Transparent
        Me.c22.Location = New System.Drawing.Point(49, 312)
        Me.c22.Name = "c22"
        Me.c22.Size = New System.Drawing.Size(40, 40)
        Me.c22.TabIndex = 119
        Me.c22.TabStop = False
        '
        'lst_log
        '
        Me.lst_log.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.lst_log.FormattingEnabled = True
        Me.lst_log.Items.AddRange(New Object() {"Game Idle"})
        Me.lst_log.Location = New System.Drawing.Point(635, 73)
        Me.lst_log.Name = "lst_log"
        Me.lst_log.Size = New System.Drawing.Size(377, 186)
        Me.lst_log.TabIndex = 126
        '
        'spinner
        '
        Me.spinner.Enabled = False
        Me.spinner.Image = CType(resources.GetObject("spinner.Image"), System.Drawing.Image)
        Me.spinner.Location = New System.Drawing.Point(781, 604)
        Me.spinner.Name = "spinner"
        Me.spinner.Size = New System.Drawing.Size(158, 26)
        Me.spinner.TabIndex = 127
        Me.spinner.TabStop = False
        '
        'Timer
        '
        Me.Timer.Interval = 1000
        '
        'Sam
        '
        Me.Sam.Image = CType(resources.GetObject("Sam.Image"), System.Drawing.Image)
        Me.Sam.Location = New System.Drawing.Point(790, 502)
        Me.Sam.Name = "Sam"
        Me.Sam.Size = New System.Drawing.Size(130, 97)
        Me.Sam.TabIndex = 128
        Me.Sam.TabStop = False
        Me.Sam.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(636, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 13)
        Me.Label1.TabIndex = 129
        Me.Label1.Text = "Game Info, most recent on top:"
        '
        'btn_clear
        '
        Me.btn_clear.Location = New System.Drawing.Point(986, 61)
        Me.btn_clear.Name = "btn_clear"
        Me.btn_clear.Size = New System.Drawing.Size(24, 9)
        Me.btn_clear.TabIndex = 415
        Me.ToolTip1.SetToolTip(Me.btn_clear, "Clear Game Info")
        Me.btn_clear.UseVisualStyleBackColor = True
        '
        'pb_new
        '
        Me.pb_new.BackColor = System.Drawing.Color.Transparent
        Me.pb_new.Image = CType(resources.GetObject("pb_new.Image"), System.Drawing.Image)
        Me.pb_new.Location = New System.Drawing.Point(824, 36)
        Me.pb_new.Name = "pb_new"
        Me.pb_new.Size = New System.Drawing.Size(32, 33)
        Me.pb_new.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pb_new.TabIndex = 560
        Me.pb_new.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_new, "Start New Game")
        '
        'pb_bullet
        '
        Me.pb_bullet.BackColor = System.Drawing.Color.Transparent
        Me.pb_bullet.Image = CType(resources.GetObject("pb_bullet.Image"), System.Drawing.Image)
        Me.pb_bullet.Location = New System.Drawing.Point(558, 64)
        Me.pb_bullet.Name = "pb_bullet"
        Me.pb_bullet.Size = New System.Drawing.Size(20, 20)
        Me.pb_bullet.TabIndex = 558
        Me.pb_bullet.TabStop = False
        Me.pb_bullet.Visible = False
        '
        'pb_temp
        '
        Me.pb_temp.BackColor = System.Drawing.Color.Transparent
        Me.pb_temp.Location = New System.Drawing.Point(548, 59)
        Me.pb_temp.Name = "pb_temp"
        Me.pb_temp.Size = New System.Drawing.Size(40, 40)
        Me.pb_temp.TabIndex = 559
        Me.pb_temp.TabStop = False
        Me.pb_temp.Visible = False
        '
        'pb_stop
        '
        Me.pb_stop.BackColor = System.Drawing.Color.Transparent
        Me.pb_stop.Enabled = False
        Me.pb_stop.Image = CType(resources.GetObject("pb_stop.Image"), System.Drawing.Image)
        Me.pb_stop.Location = New System.Drawing.Point(871, 36)
        Me.pb_stop.Name = "pb_stop"
        Me.pb_stop.Size = New System.Drawing.Size(32, 32)
        Me.pb_stop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pb_stop.TabIndex = 561
        Me.pb_stop.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_stop, "Stop current Game")
        '
        'MainFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1026, 665)
        Me.Controls.Add(Me.pb_stop)
        Me.Controls.Add(Me.lbl_player2)
        Me.Controls.Add(Me.pb_new)
        Me.Controls.Add(Me.lbl_player1)
        Me.Controls.Add(Me.pb_temp)
        Me.Controls.Add(Me.purple_counter6)
        Me.Controls.Add(Me.pb_bullet)
        Me.Controls.Add(Me.purple_counter8)
        Me.Controls.Add(Me.btn_clear)
        Me.Controls.Add(Me.purple_counter7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.purple_counter5)
        Me.Controls.Add(Me.Sam)
        Me.Controls.Add(Me.purple_counter2)
        Me.Controls.Add(Me.spinner)
        Me.Controls.Add(Me.purple_counter4)
        Me.Controls.Add(Me.lst_log)
        Me.Controls.Add(Me.purple_counter3)
        Me.Controls.Add(Me.c19)
        Me.Controls.Add(Me.purple_counter1)
        Me.Controls.Add(Me.c20)
        Me.Controls.Add(Me.blue_counter6)
        Me.Controls.Add(Me.c21)
        Me.Controls.Add(Me.blue_counter8)
        Me.Controls.Add(Me.c25)
        Me.Controls.Add(Me.blue_counter7)
        Me.Controls.Add(Me.c24)
        Me.Controls.Add(Me.blue_counter5)
        Me.Controls.Add(Me.blue_counter2)
        Me.Controls.Add(Me.c23)
        Me.Controls.Add(Me.blue_counter4)
        Me.Controls.Add(Me.c22)
        Me.Controls.Add(Me.blue_counter3)
        Me.Controls.Add(Me.c11)
        Me.Controls.Add(Me.blue_counter1)
        Me.Controls.Add(Me.c10)
        Me.Controls.Add(Me.c9)
        Me.Controls.Add(Me.c5)
        Me.Controls.Add(Me.c6)
        Me.Controls.Add(Me.c7)
        Me.Controls.Add(Me.c8)
        Me.Controls.Add(Me.c16)
        Me.Controls.Add(Me.c17)
        Me.Controls.Add(Me.c18)
        Me.Controls.Add(Me.c13)
        Me.Controls.Add(Me.c12)
        Me.Controls.Add(Me.c15)
        Me.Controls.Add(Me.c14)
        Me.Controls.Add(Me.c28)
        Me.Controls.Add(Me.c27)
        Me.Controls.Add(Me.c26)
        Me.Controls.Add(Me.c0)
        Me.Controls.Add(Me.c3)
        Me.Controls.Add(Me.c4)
        Me.Controls.Add(Me.c1)
        Me.Controls.Add(Me.c2)
        Me.Controls.Add(Me.lbl_status)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.txt_info)
        Me.Controls.Add(Me.pctCurrPlayer)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.die)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zohn Ahl"
        CType(Me.die, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.purple_counter6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.purple_counter8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.purple_counter7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.purple_counter5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.purple_counter2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.purple_counter4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.purple_counter3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.purple_counter1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.blue_counter6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.blue_counter8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.blue_counter7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.blue_counter5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.blue_counter2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.blue_counter4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.blue_counter3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.blue_counter1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctCurrPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.lbl_status.ResumeLayout(False)
        Me.lbl_status.PerformLayout()
        CType(Me.c2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_new, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_bullet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_temp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_stop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents die As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents purple_counter6 As System.Windows.Forms.PictureBox
    Friend WithEvents purple_counter8 As System.Windows.Forms.PictureBox
    Friend WithEvents purple_counter7 As System.Windows.Forms.PictureBox
    Friend WithEvents purple_counter5 As System.Windows.Forms.PictureBox
    Friend WithEvents purple_counter2 As System.Windows.Forms.PictureBox
    Friend WithEvents purple_counter4 As System.Windows.Forms.PictureBox
    Friend WithEvents purple_counter3 As System.Windows.Forms.PictureBox
    Friend WithEvents purple_counter1 As System.Windows.Forms.PictureBox
    Friend WithEvents blue_counter6 As System.Windows.Forms.PictureBox
    Friend WithEvents blue_counter8 As System.Windows.Forms.PictureBox
    Friend WithEvents blue_counter7 As System.Windows.Forms.PictureBox
    Friend WithEvents blue_counter5 As System.Windows.Forms.PictureBox
    Friend WithEvents blue_counter2 As System.Windows.Forms.PictureBox
    Friend WithEvents blue_counter4 As System.Windows.Forms.PictureBox
    Friend WithEvents blue_counter3 As System.Windows.Forms.PictureBox
    Friend WithEvents blue_counter1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctCurrPlayer As System.Windows.Forms.PictureBox
    Friend WithEvents txt_info As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewGameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopGame As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitGameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GameRulesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutZohnAhlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutProfessorIrvingFinkelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProfessorFinkelsZohnAhlGameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_status As System.Windows.Forms.StatusStrip
    Friend WithEvents status As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents c2 As System.Windows.Forms.PictureBox
    Friend WithEvents c1 As System.Windows.Forms.PictureBox
    Friend WithEvents c4 As System.Windows.Forms.PictureBox
    Friend WithEvents c3 As System.Windows.Forms.PictureBox
    Friend WithEvents c0 As System.Windows.Forms.PictureBox
    Friend WithEvents c26 As System.Windows.Forms.PictureBox
    Friend WithEvents c27 As System.Windows.Forms.PictureBox
    Friend WithEvents c28 As System.Windows.Forms.PictureBox
    Friend WithEvents c16 As System.Windows.Forms.PictureBox
    Friend WithEvents c17 As System.Windows.Forms.PictureBox
    Friend WithEvents c18 As System.Windows.Forms.PictureBox
    Friend WithEvents c13 As System.Windows.Forms.PictureBox
    Friend WithEvents c12 As System.Windows.Forms.PictureBox
    Friend WithEvents c15 As System.Windows.Forms.PictureBox
    Friend WithEvents c14 As System.Windows.Forms.PictureBox
    Friend WithEvents c8 As System.Windows.Forms.PictureBox
    Friend WithEvents c7 As System.Windows.Forms.PictureBox
    Friend WithEvents c6 As System.Windows.Forms.PictureBox
    Friend WithEvents c5 As System.Windows.Forms.PictureBox
    Friend WithEvents c9 As System.Windows.Forms.PictureBox
    Friend WithEvents c10 As System.Windows.Forms.PictureBox
    Friend WithEvents c11 As System.Windows.Forms.PictureBox
    Friend WithEvents c19 As System.Windows.Forms.PictureBox
    Friend WithEvents c20 As System.Windows.Forms.PictureBox
    Friend WithEvents c21 As System.Windows.Forms.PictureBox
    Friend WithEvents c25 As System.Windows.Forms.PictureBox
    Friend WithEvents c24 As System.Windows.Forms.PictureBox
    Friend WithEvents c23 As System.Windows.Forms.PictureBox
    Friend WithEvents c22 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_player2 As System.Windows.Forms.Label
    Friend WithEvents lbl_player1 As System.Windows.Forms.Label
    Friend WithEvents lst_log As System.Windows.Forms.ListBox
    Friend WithEvents spinner As System.Windows.Forms.PictureBox
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents Sam As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_clear As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pb_bullet As System.Windows.Forms.PictureBox
    Friend WithEvents pb_temp As System.Windows.Forms.PictureBox
    Friend WithEvents pb_new As System.Windows.Forms.PictureBox
    Friend WithEvents pb_stop As System.Windows.Forms.PictureBox

End Class
