Partial Class TableTop_form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GameRound_lbl = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.wall01 = New System.Windows.Forms.Label
        Me.wall02 = New System.Windows.Forms.Label
        Me.wall03 = New System.Windows.Forms.Label
        Me.wall04 = New System.Windows.Forms.Label
        Me.wall05 = New System.Windows.Forms.Label
        Me.wall06 = New System.Windows.Forms.Label
        Me.wall07 = New System.Windows.Forms.Label
        Me.wall08 = New System.Windows.Forms.Label
        Me.wall09 = New System.Windows.Forms.Label
        Me.wall10 = New System.Windows.Forms.Label
        Me.wall11 = New System.Windows.Forms.Label
        Me.wall12 = New System.Windows.Forms.Label
        Me.wall13 = New System.Windows.Forms.Label
        Me.wall14 = New System.Windows.Forms.Label
        Me.wall15 = New System.Windows.Forms.Label
        Me.wall16 = New System.Windows.Forms.Label
        Me.wall17 = New System.Windows.Forms.Label
        Me.wall18 = New System.Windows.Forms.Label
        Me.wall19 = New System.Windows.Forms.Label
        Me.wall20 = New System.Windows.Forms.Label
        Me.wall21 = New System.Windows.Forms.Label
        Me.wall22 = New System.Windows.Forms.Label
        Me.wall23 = New System.Windows.Forms.Label
        Me.wall24 = New System.Windows.Forms.Label
        Me.wall25 = New System.Windows.Forms.Label
        Me.wall26 = New System.Windows.Forms.Label
        Me.wall27 = New System.Windows.Forms.Label
        Me.wall28 = New System.Windows.Forms.Label
        Me.wall29 = New System.Windows.Forms.Label
        Me.wall30 = New System.Windows.Forms.Label
        Me.wall31 = New System.Windows.Forms.Label
        Me.wall32 = New System.Windows.Forms.Label
        Me.wall33 = New System.Windows.Forms.Label
        Me.wall34 = New System.Windows.Forms.Label
        Me.wall35 = New System.Windows.Forms.Label
        Me.wall36 = New System.Windows.Forms.Label
        Me.wall37 = New System.Windows.Forms.Label
        Me.wall38 = New System.Windows.Forms.Label
        Me.wall39 = New System.Windows.Forms.Label
        Me.wall40 = New System.Windows.Forms.Label
        Me.wall41 = New System.Windows.Forms.Label
        Me.wall42 = New System.Windows.Forms.Label
        Me.wall43 = New System.Windows.Forms.Label
        Me.wall44 = New System.Windows.Forms.Label
        Me.wall45 = New System.Windows.Forms.Label
        Me.wall46 = New System.Windows.Forms.Label
        Me.wall47 = New System.Windows.Forms.Label
        Me.wall48 = New System.Windows.Forms.Label
        Me.wall49 = New System.Windows.Forms.Label
        Me.wall50 = New System.Windows.Forms.Label
        Me.wall51 = New System.Windows.Forms.Label
        Me.wall52 = New System.Windows.Forms.Label
        Me.wall53 = New System.Windows.Forms.Label
        Me.wall54 = New System.Windows.Forms.Label
        Me.wall55 = New System.Windows.Forms.Label
        Me.wall56 = New System.Windows.Forms.Label
        Me.wall57 = New System.Windows.Forms.Label
        Me.wall58 = New System.Windows.Forms.Label
        Me.wall59 = New System.Windows.Forms.Label
        Me.wall60 = New System.Windows.Forms.Label
        Me.wall61 = New System.Windows.Forms.Label
        Me.wall62 = New System.Windows.Forms.Label
        Me.wall63 = New System.Windows.Forms.Label
        Me.wall64 = New System.Windows.Forms.Label
        Me.wall65 = New System.Windows.Forms.Label
        Me.wall66 = New System.Windows.Forms.Label
        Me.wall67 = New System.Windows.Forms.Label
        Me.wall68 = New System.Windows.Forms.Label
        Me.wall69 = New System.Windows.Forms.Label
        Me.wall70 = New System.Windows.Forms.Label
        Me.wall71 = New System.Windows.Forms.Label
        Me.wall72 = New System.Windows.Forms.Label
        Me.TakeOptions_Listbx = New System.Windows.Forms.ListBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Discard_txt = New System.Windows.Forms.TextBox
        Me.Discards_txt = New System.Windows.Forms.TextBox
        Me.NextLoose_txt = New System.Windows.Forms.TextBox
        Me.TilesLeft_txt = New System.Windows.Forms.TextBox
        Me.NextDraw_txt = New System.Windows.Forms.TextBox
        Me.LOOSE_lbl = New System.Windows.Forms.Label
        Me.DRAW_lbl = New System.Windows.Forms.Label
        Me.Discard_lbl = New System.Windows.Forms.Label
        Me.PASS_btn = New System.Windows.Forms.Button
        Me.SCORE_btn = New System.Windows.Forms.Button
        Me.Dice_pnl = New System.Windows.Forms.Panel
        Me.DieOne_btn = New System.Windows.Forms.Button
        Me.DieTwo_btn = New System.Windows.Forms.Button
        Me.DieThree_btn = New System.Windows.Forms.Button
        Me.DieFour_btn = New System.Windows.Forms.Button
        Me.WallRoll_btn = New System.Windows.Forms.Button
        Me.RollDone_btn = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.SouthHand_grpbx = New System.Windows.Forms.GroupBox
        Me.TILE01_S = New System.Windows.Forms.Label
        Me.TILE02_S = New System.Windows.Forms.Label
        Me.TILE03_S = New System.Windows.Forms.Label
        Me.TILE04_S = New System.Windows.Forms.Label
        Me.TILE05_S = New System.Windows.Forms.Label
        Me.TILE06_S = New System.Windows.Forms.Label
        Me.TILE07_S = New System.Windows.Forms.Label
        Me.TILE08_S = New System.Windows.Forms.Label
        Me.TILE09_S = New System.Windows.Forms.Label
        Me.TILE10_S = New System.Windows.Forms.Label
        Me.TILE11_S = New System.Windows.Forms.Label
        Me.TILE12_S = New System.Windows.Forms.Label
        Me.TILE13_S = New System.Windows.Forms.Label
        Me.TILE14_S = New System.Windows.Forms.Label
        Me.TILE15_S = New System.Windows.Forms.Label
        Me.TILE16_S = New System.Windows.Forms.Label
        Me.TILE17_S = New System.Windows.Forms.Label
        Me.TILE18_S = New System.Windows.Forms.Label
        Me.TILE19_S = New System.Windows.Forms.Label
        Me.TILE20_S = New System.Windows.Forms.Label
        Me.TILE21_S = New System.Windows.Forms.Label
        Me.TILE22_S = New System.Windows.Forms.Label
        Me.TILE23_S = New System.Windows.Forms.Label
        Me.TILE24_S = New System.Windows.Forms.Label
        Me.TILE25_S = New System.Windows.Forms.Label
        Me.TILE26_S = New System.Windows.Forms.Label
        Me.TILE27_S = New System.Windows.Forms.Label
        Me.TILE28_S = New System.Windows.Forms.Label
        Me.TILE29_S = New System.Windows.Forms.Label
        Me.TILE30_S = New System.Windows.Forms.Label
        Me.TILE31_S = New System.Windows.Forms.Label
        Me.TILE32_S = New System.Windows.Forms.Label
        Me.TILE33_S = New System.Windows.Forms.Label
        Me.TILE34_S = New System.Windows.Forms.Label
        Me.TILE35_S = New System.Windows.Forms.Label
        Me.TILE36_S = New System.Windows.Forms.Label
        Me.TILE37_S = New System.Windows.Forms.Label
        Me.TILE38_S = New System.Windows.Forms.Label
        Me.TILE39_S = New System.Windows.Forms.Label
        Me.TILE40_S = New System.Windows.Forms.Label
        Me.QuitGame_btn = New System.Windows.Forms.Button
        Me.SaveGame_btn = New System.Windows.Forms.Button
        Me.NewGame_btn = New System.Windows.Forms.Button
        Me.BuildWall_btn = New System.Windows.Forms.Button
        Me.Info_txt = New System.Windows.Forms.TextBox
        Me.Score_txt = New System.Windows.Forms.TextBox
        Me.SICWOO_btn = New System.Windows.Forms.Button
        Me.PAIR_btn = New System.Windows.Forms.Button
        Me.KONG_btn = New System.Windows.Forms.Button
        Me.PUNG_btn = New System.Windows.Forms.Button
        Me.CHOW_btn = New System.Windows.Forms.Button
        Me.Options_btn = New System.Windows.Forms.Button
        Me.SetUp_btn = New System.Windows.Forms.Button
        Me.Help_btn = New System.Windows.Forms.Button
        Me.Print_btn = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.GAMETAB = New System.Windows.Forms.TabPage
        Me.TextColor_lbl = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.LimitPoints_lstbx = New System.Windows.Forms.ListBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.StartPoints_lstbx = New System.Windows.Forms.ListBox
        Me.TableColor_lbl = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.WallColor_lbl = New System.Windows.Forms.Label
        Me.RACKTAB = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.PlayersName_txtbx = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.NorthColor_lbl = New System.Windows.Forms.Label
        Me.WestColor_lbl = New System.Windows.Forms.Label
        Me.SouthColor_lbl = New System.Windows.Forms.Label
        Me.EastColor_lbl = New System.Windows.Forms.Label
        Me.ShowHands_ckbx = New System.Windows.Forms.CheckBox
        Me.PlayersHand_grpbx = New System.Windows.Forms.GroupBox
        Me.PH01_lbl = New System.Windows.Forms.Label
        Me.PH02_lbl = New System.Windows.Forms.Label
        Me.PH03_lbl = New System.Windows.Forms.Label
        Me.PH04_lbl = New System.Windows.Forms.Label
        Me.PH05_lbl = New System.Windows.Forms.Label
        Me.PH06_lbl = New System.Windows.Forms.Label
        Me.PH07_lbl = New System.Windows.Forms.Label
        Me.PH08_lbl = New System.Windows.Forms.Label
        Me.PH09_lbl = New System.Windows.Forms.Label
        Me.PH10_lbl = New System.Windows.Forms.Label
        Me.PH11_lbl = New System.Windows.Forms.Label
        Me.PH12_lbl = New System.Windows.Forms.Label
        Me.PH13_lbl = New System.Windows.Forms.Label
        Me.PH14_lbl = New System.Windows.Forms.Label
        Me.PH15_lbl = New System.Windows.Forms.Label
        Me.PH16_lbl = New System.Windows.Forms.Label
        Me.PH17_lbl = New System.Windows.Forms.Label
        Me.PH18_lbl = New System.Windows.Forms.Label
        Me.PH19_lbl = New System.Windows.Forms.Label
        Me.PH20_lbl = New System.Windows.Forms.Label
        Me.PH21_lbl = New System.Windows.Forms.Label
        Me.PH22_lbl = New System.Windows.Forms.Label
        Me.PH23_lbl = New System.Windows.Forms.Label
        Me.PH24_lbl = New System.Windows.Forms.Label
        Me.PH25_lbl = New System.Windows.Forms.Label
        Me.PH26_lbl = New System.Windows.Forms.Label
        Me.PH27_lbl = New System.Windows.Forms.Label
        Me.PH28_lbl = New System.Windows.Forms.Label
        Me.PH29_lbl = New System.Windows.Forms.Label
        Me.PH30_lbl = New System.Windows.Forms.Label
        Me.PH31_lbl = New System.Windows.Forms.Label
        Me.PH32_lbl = New System.Windows.Forms.Label
        Me.PH33_lbl = New System.Windows.Forms.Label
        Me.PH34_lbl = New System.Windows.Forms.Label
        Me.PH35_lbl = New System.Windows.Forms.Label
        Me.PH36_lbl = New System.Windows.Forms.Label
        Me.PH37_lbl = New System.Windows.Forms.Label
        Me.PH38_lbl = New System.Windows.Forms.Label
        Me.PH39_lbl = New System.Windows.Forms.Label
        Me.PH40_lbl = New System.Windows.Forms.Label
        Me.Sort_ckbx = New System.Windows.Forms.CheckBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NorthHand_grpbx = New System.Windows.Forms.GroupBox
        Me.TILE01_N = New System.Windows.Forms.Label
        Me.TILE02_N = New System.Windows.Forms.Label
        Me.TILE03_N = New System.Windows.Forms.Label
        Me.TILE04_N = New System.Windows.Forms.Label
        Me.TILE05_N = New System.Windows.Forms.Label
        Me.TILE06_N = New System.Windows.Forms.Label
        Me.TILE07_N = New System.Windows.Forms.Label
        Me.TILE08_N = New System.Windows.Forms.Label
        Me.TILE09_N = New System.Windows.Forms.Label
        Me.TILE10_N = New System.Windows.Forms.Label
        Me.TILE11_N = New System.Windows.Forms.Label
        Me.TILE12_N = New System.Windows.Forms.Label
        Me.TILE13_N = New System.Windows.Forms.Label
        Me.TILE14_N = New System.Windows.Forms.Label
        Me.TILE15_N = New System.Windows.Forms.Label
        Me.TILE16_N = New System.Windows.Forms.Label
        Me.TILE17_N = New System.Windows.Forms.Label
        Me.TILE18_N = New System.Windows.Forms.Label
        Me.TILE19_N = New System.Windows.Forms.Label
        Me.TILE20_N = New System.Windows.Forms.Label
        Me.TILE21_N = New System.Windows.Forms.Label
        Me.TILE22_N = New System.Windows.Forms.Label
        Me.TILE23_N = New System.Windows.Forms.Label
        Me.TILE24_N = New System.Windows.Forms.Label
        Me.TILE25_N = New System.Windows.Forms.Label
        Me.TILE26_N = New System.Windows.Forms.Label
        Me.TILE27_N = New System.Windows.Forms.Label
        Me.TILE28_N = New System.Windows.Forms.Label
        Me.TILE29_N = New System.Windows.Forms.Label
        Me.TILE30_N = New System.Windows.Forms.Label
        Me.TILE31_N = New System.Windows.Forms.Label
        Me.TILE32_N = New System.Windows.Forms.Label
        Me.TILE33_N = New System.Windows.Forms.Label
        Me.TILE34_N = New System.Windows.Forms.Label
        Me.TILE35_N = New System.Windows.Forms.Label
        Me.TILE36_N = New System.Windows.Forms.Label
        Me.TILE37_N = New System.Windows.Forms.Label
        Me.TILE38_N = New System.Windows.Forms.Label
        Me.TILE39_N = New System.Windows.Forms.Label
        Me.TILE40_N = New System.Windows.Forms.Label
        Me.WestHand_grpbx = New System.Windows.Forms.GroupBox
        Me.TILE01_W = New System.Windows.Forms.Label
        Me.TILE02_W = New System.Windows.Forms.Label
        Me.TILE03_W = New System.Windows.Forms.Label
        Me.TILE04_W = New System.Windows.Forms.Label
        Me.TILE05_W = New System.Windows.Forms.Label
        Me.TILE06_W = New System.Windows.Forms.Label
        Me.TILE07_W = New System.Windows.Forms.Label
        Me.TILE08_W = New System.Windows.Forms.Label
        Me.TILE09_W = New System.Windows.Forms.Label
        Me.TILE10_W = New System.Windows.Forms.Label
        Me.TILE11_W = New System.Windows.Forms.Label
        Me.TILE12_W = New System.Windows.Forms.Label
        Me.TILE13_W = New System.Windows.Forms.Label
        Me.TILE14_W = New System.Windows.Forms.Label
        Me.TILE15_W = New System.Windows.Forms.Label
        Me.TILE16_W = New System.Windows.Forms.Label
        Me.TILE17_W = New System.Windows.Forms.Label
        Me.TILE18_W = New System.Windows.Forms.Label
        Me.TILE19_W = New System.Windows.Forms.Label
        Me.TILE20_W = New System.Windows.Forms.Label
        Me.TILE21_W = New System.Windows.Forms.Label
        Me.TILE22_W = New System.Windows.Forms.Label
        Me.TILE23_W = New System.Windows.Forms.Label
        Me.TILE24_W = New System.Windows.Forms.Label
        Me.TILE25_W = New System.Windows.Forms.Label
        Me.TILE26_W = New System.Windows.Forms.Label
        Me.TILE27_W = New System.Windows.Forms.Label
        Me.TILE28_W = New System.Windows.Forms.Label
        Me.TILE29_W = New System.Windows.Forms.Label
        Me.TILE30_W = New System.Windows.Forms.Label
        Me.TILE31_W = New System.Windows.Forms.Label
        Me.TILE32_W = New System.Windows.Forms.Label
        Me.TILE33_W = New System.Windows.Forms.Label
        Me.TILE34_W = New System.Windows.Forms.Label
        Me.TILE35_W = New System.Windows.Forms.Label
        Me.TILE36_W = New System.Windows.Forms.Label
        Me.TILE37_W = New System.Windows.Forms.Label
        Me.TILE38_W = New System.Windows.Forms.Label
        Me.TILE39_W = New System.Windows.Forms.Label
        Me.TILE40_W = New System.Windows.Forms.Label
        Me.PassBtn_timer = New System.Windows.Forms.Timer(Me.components)
        Me.NewBtn_timer = New System.Windows.Forms.Timer(Me.components)
        Me.WallBtn_timer = New System.Windows.Forms.Timer(Me.components)
        Me.RollBtn_timer = New System.Windows.Forms.Timer(Me.components)
        Me.RollDoneBtn_timer = New System.Windows.Forms.Timer(Me.components)
        Me.Label_timer = New System.Windows.Forms.Timer(Me.components)
        Me.ScoreBtn_timer = New System.Windows.Forms.Timer(Me.components)
        Me.CPKPBtns_timer = New System.Windows.Forms.Timer(Me.components)
        Me.FSLabels_timer = New System.Windows.Forms.Timer(Me.components)
        Me.LoadGame_btn = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.TEST_btn = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Dice_pnl.SuspendLayout()
        Me.SouthHand_grpbx.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.GAMETAB.SuspendLayout()
        Me.RACKTAB.SuspendLayout()
        Me.PlayersHand_grpbx.SuspendLayout()
        Me.NorthHand_grpbx.SuspendLayout()
        Me.WestHand_grpbx.SuspendLayout()
        Me.SuspendLayout()
        '
        'GameRound_lbl
        '
        Me.GameRound_lbl.BackColor = System.Drawing.Color.Beige
        Me.GameRound_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GameRound_lbl.Font = New System.Drawing.Font("Viner Hand ITC", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameRound_lbl.ForeColor = System.Drawing.Color.Brown
        Me.GameRound_lbl.Location = New System.Drawing.Point(5, 5)
        Me.GameRound_lbl.Name = "GameRound_lbl"
        Me.GameRound_lbl.Size = New System.Drawing.Size(190, 25)
        Me.GameRound_lbl.TabIndex = 2
        Me.GameRound_lbl.Text = "R:0 - East"
        Me.GameRound_lbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SeaGreen
        Me.Panel1.Controls.Add(Me.wall01)
        Me.Panel1.Controls.Add(Me.wall02)
        Me.Panel1.Controls.Add(Me.wall03)
        Me.Panel1.Controls.Add(Me.wall04)
        Me.Panel1.Controls.Add(Me.wall05)
        Me.Panel1.Controls.Add(Me.wall06)
        Me.Panel1.Controls.Add(Me.wall07)
        Me.Panel1.Controls.Add(Me.wall08)
        Me.Panel1.Controls.Add(Me.wall09)
        Me.Panel1.Controls.Add(Me.wall10)
        Me.Panel1.Controls.Add(Me.wall11)
        Me.Panel1.Controls.Add(Me.wall12)
        Me.Panel1.Controls.Add(Me.wall13)
        Me.Panel1.Controls.Add(Me.wall14)
        Me.Panel1.Controls.Add(Me.wall15)
        Me.Panel1.Controls.Add(Me.wall16)
        Me.Panel1.Controls.Add(Me.wall17)
        Me.Panel1.Controls.Add(Me.wall18)
        Me.Panel1.Controls.Add(Me.wall19)
        Me.Panel1.Controls.Add(Me.wall20)
        Me.Panel1.Controls.Add(Me.wall21)
        Me.Panel1.Controls.Add(Me.wall22)
        Me.Panel1.Controls.Add(Me.wall23)
        Me.Panel1.Controls.Add(Me.wall24)
        Me.Panel1.Controls.Add(Me.wall25)
        Me.Panel1.Controls.Add(Me.wall26)
        Me.Panel1.Controls.Add(Me.wall27)
        Me.Panel1.Controls.Add(Me.wall28)
        Me.Panel1.Controls.Add(Me.wall29)
        Me.Panel1.Controls.Add(Me.wall30)
        Me.Panel1.Controls.Add(Me.wall31)
        Me.Panel1.Controls.Add(Me.wall32)
        Me.Panel1.Controls.Add(Me.wall33)
        Me.Panel1.Controls.Add(Me.wall34)
        Me.Panel1.Controls.Add(Me.wall35)
        Me.Panel1.Controls.Add(Me.wall36)
        Me.Panel1.Controls.Add(Me.wall37)
        Me.Panel1.Controls.Add(Me.wall38)
        Me.Panel1.Controls.Add(Me.wall39)
        Me.Panel1.Controls.Add(Me.wall40)
        Me.Panel1.Controls.Add(Me.wall41)
        Me.Panel1.Controls.Add(Me.wall42)
        Me.Panel1.Controls.Add(Me.wall43)
        Me.Panel1.Controls.Add(Me.wall44)
        Me.Panel1.Controls.Add(Me.wall45)
        Me.Panel1.Controls.Add(Me.wall46)
        Me.Panel1.Controls.Add(Me.wall47)
        Me.Panel1.Controls.Add(Me.wall48)
        Me.Panel1.Controls.Add(Me.wall49)
        Me.Panel1.Controls.Add(Me.wall50)
        Me.Panel1.Controls.Add(Me.wall51)
        Me.Panel1.Controls.Add(Me.wall52)
        Me.Panel1.Controls.Add(Me.wall53)
        Me.Panel1.Controls.Add(Me.wall54)
        Me.Panel1.Controls.Add(Me.wall55)
        Me.Panel1.Controls.Add(Me.wall56)
        Me.Panel1.Controls.Add(Me.wall57)
        Me.Panel1.Controls.Add(Me.wall58)
        Me.Panel1.Controls.Add(Me.wall59)
        Me.Panel1.Controls.Add(Me.wall60)
        Me.Panel1.Controls.Add(Me.wall61)
        Me.Panel1.Controls.Add(Me.wall62)
        Me.Panel1.Controls.Add(Me.wall63)
        Me.Panel1.Controls.Add(Me.wall64)
        Me.Panel1.Controls.Add(Me.wall65)
        Me.Panel1.Controls.Add(Me.wall66)
        Me.Panel1.Controls.Add(Me.wall67)
        Me.Panel1.Controls.Add(Me.wall68)
        Me.Panel1.Controls.Add(Me.wall69)
        Me.Panel1.Controls.Add(Me.wall70)
        Me.Panel1.Controls.Add(Me.wall71)
        Me.Panel1.Controls.Add(Me.wall72)
        Me.Panel1.Controls.Add(Me.TakeOptions_Listbx)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.PASS_btn)
        Me.Panel1.Controls.Add(Me.SCORE_btn)
        Me.Panel1.Controls.Add(Me.Dice_pnl)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel1.Location = New System.Drawing.Point(330, 125)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(540, 460)
        Me.Panel1.TabIndex = 3
        '
        'wall01
        '
        Me.wall01.AllowDrop = True
        Me.wall01.BackColor = System.Drawing.Color.SeaGreen
        Me.wall01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall01.Location = New System.Drawing.Point(45, 5)
        Me.wall01.Name = "wall01"
        Me.wall01.Size = New System.Drawing.Size(25, 40)
        Me.wall01.TabIndex = 1
        '
        'wall02
        '
        Me.wall02.AllowDrop = True
        Me.wall02.BackColor = System.Drawing.Color.SeaGreen
        Me.wall02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall02.Location = New System.Drawing.Point(70, 5)
        Me.wall02.Name = "wall02"
        Me.wall02.Size = New System.Drawing.Size(25, 40)
        Me.wall02.TabIndex = 2
        '
        'wall03
        '
        Me.wall03.AllowDrop = True
        Me.wall03.BackColor = System.Drawing.Color.SeaGreen
        Me.wall03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall03.Location = New System.Drawing.Point(95, 5)
        Me.wall03.Name = "wall03"
        Me.wall03.Size = New System.Drawing.Size(25, 40)
        Me.wall03.TabIndex = 3
        '
        'wall04
        '
        Me.wall04.AllowDrop = True
        Me.wall04.BackColor = System.Drawing.Color.SeaGreen
        Me.wall04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall04.Location = New System.Drawing.Point(120, 5)
        Me.wall04.Name = "wall04"
        Me.wall04.Size = New System.Drawing.Size(25, 40)
        Me.wall04.TabIndex = 4
        '
        'wall05
        '
        Me.wall05.AllowDrop = True
        Me.wall05.BackColor = System.Drawing.Color.SeaGreen
        Me.wall05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall05.Location = New System.Drawing.Point(145, 5)
        Me.wall05.Name = "wall05"
        Me.wall05.Size = New System.Drawing.Size(25, 40)
        Me.wall05.TabIndex = 5
        '
        'wall06
        '
        Me.wall06.AllowDrop = True
        Me.wall06.BackColor = System.Drawing.Color.SeaGreen
        Me.wall06.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall06.Location = New System.Drawing.Point(170, 5)
        Me.wall06.Name = "wall06"
        Me.wall06.Size = New System.Drawing.Size(25, 40)
        Me.wall06.TabIndex = 6
        '
        'wall07
        '
        Me.wall07.AllowDrop = True
        Me.wall07.BackColor = System.Drawing.Color.SeaGreen
        Me.wall07.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall07.Location = New System.Drawing.Point(195, 5)
        Me.wall07.Name = "wall07"
        Me.wall07.Size = New System.Drawing.Size(25, 40)
        Me.wall07.TabIndex = 7
        '
        'wall08
        '
        Me.wall08.AllowDrop = True
        Me.wall08.BackColor = System.Drawing.Color.SeaGreen
        Me.wall08.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall08.Location = New System.Drawing.Point(220, 5)
        Me.wall08.Name = "wall08"
        Me.wall08.Size = New System.Drawing.Size(25, 40)
        Me.wall08.TabIndex = 8
        '
        'wall09
        '
        Me.wall09.AllowDrop = True
        Me.wall09.BackColor = System.Drawing.Color.SeaGreen
        Me.wall09.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall09.Location = New System.Drawing.Point(245, 5)
        Me.wall09.Name = "wall09"
        Me.wall09.Size = New System.Drawing.Size(25, 40)
        Me.wall09.TabIndex = 9
        '
        'wall10
        '
        Me.wall10.AllowDrop = True
        Me.wall10.BackColor = System.Drawing.Color.SeaGreen
        Me.wall10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall10.Location = New System.Drawing.Point(270, 5)
        Me.wall10.Name = "wall10"
        Me.wall10.Size = New System.Drawing.Size(25, 40)
        Me.wall10.TabIndex = 10
        '
        'wall11
        '
        Me.wall11.AllowDrop = True
        Me.wall11.BackColor = System.Drawing.Color.SeaGreen
        Me.wall11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall11.Location = New System.Drawing.Point(295, 5)
        Me.wall11.Name = "wall11"
        Me.wall11.Size = New System.Drawing.Size(25, 40)
        Me.wall11.TabIndex = 11
        '
        'wall12
        '
        Me.wall12.AllowDrop = True
        Me.wall12.BackColor = System.Drawing.Color.SeaGreen
        Me.wall12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall12.Location = New System.Drawing.Point(320, 5)
        Me.wall12.Name = "wall12"
        Me.wall12.Size = New System.Drawing.Size(25, 40)
        Me.wall12.TabIndex = 12
        '
        'wall13
        '
        Me.wall13.AllowDrop = True
        Me.wall13.BackColor = System.Drawing.Color.SeaGreen
        Me.wall13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall13.Location = New System.Drawing.Point(345, 5)
        Me.wall13.Name = "wall13"
        Me.wall13.Size = New System.Drawing.Size(25, 40)
        Me.wall13.TabIndex = 13
        '
        'wall14
        '
        Me.wall14.AllowDrop = True
        Me.wall14.BackColor = System.Drawing.Color.SeaGreen
        Me.wall14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall14.Location = New System.Drawing.Point(370, 5)
        Me.wall14.Name = "wall14"
        Me.wall14.Size = New System.Drawing.Size(25, 40)
        Me.wall14.TabIndex = 14
        '
        'wall15
        '
        Me.wall15.AllowDrop = True
        Me.wall15.BackColor = System.Drawing.Color.SeaGreen
        Me.wall15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall15.Location = New System.Drawing.Point(395, 5)
        Me.wall15.Name = "wall15"
        Me.wall15.Size = New System.Drawing.Size(25, 40)
        Me.wall15.TabIndex = 15
        '
        'wall16
        '
        Me.wall16.AllowDrop = True
        Me.wall16.BackColor = System.Drawing.Color.SeaGreen
        Me.wall16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall16.Location = New System.Drawing.Point(420, 5)
        Me.wall16.Name = "wall16"
        Me.wall16.Size = New System.Drawing.Size(25, 40)
        Me.wall16.TabIndex = 16
        '
        'wall17
        '
        Me.wall17.AllowDrop = True
        Me.wall17.BackColor = System.Drawing.Color.SeaGreen
        Me.wall17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall17.Location = New System.Drawing.Point(445, 5)
        Me.wall17.Name = "wall17"
        Me.wall17.Size = New System.Drawing.Size(25, 40)
        Me.wall17.TabIndex = 17
        '
        'wall18
        '
        Me.wall18.AllowDrop = True
        Me.wall18.BackColor = System.Drawing.Color.SeaGreen
        Me.wall18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall18.Location = New System.Drawing.Point(470, 5)
        Me.wall18.Name = "wall18"
        Me.wall18.Size = New System.Drawing.Size(25, 40)
        Me.wall18.TabIndex = 18
        '
        'wall19
        '
        Me.wall19.AllowDrop = True
        Me.wall19.BackColor = System.Drawing.Color.SeaGreen
        Me.wall19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall19.Location = New System.Drawing.Point(495, 5)
        Me.wall19.Name = "wall19"
        Me.wall19.Size = New System.Drawing.Size(40, 25)
        Me.wall19.TabIndex = 55
        '
        'wall20
        '
        Me.wall20.AllowDrop = True
        Me.wall20.BackColor = System.Drawing.Color.SeaGreen
        Me.wall20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall20.Location = New System.Drawing.Point(495, 30)
        Me.wall20.Name = "wall20"
        Me.wall20.Size = New System.Drawing.Size(40, 25)
        Me.wall20.TabIndex = 56
        '
        'wall21
        '
        Me.wall21.AllowDrop = True
        Me.wall21.BackColor = System.Drawing.Color.SeaGreen
        Me.wall21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall21.Location = New System.Drawing.Point(495, 55)
        Me.wall21.Name = "wall21"
        Me.wall21.Size = New System.Drawing.Size(40, 25)
        Me.wall21.TabIndex = 57
        '
        'wall22
        '
        Me.wall22.AllowDrop = True
        Me.wall22.BackColor = System.Drawing.Color.SeaGreen
        Me.wall22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall22.Location = New System.Drawing.Point(495, 80)
        Me.wall22.Name = "wall22"
        Me.wall22.Size = New System.Drawing.Size(40, 25)
        Me.wall22.TabIndex = 58
        '
        'wall23
        '
        Me.wall23.AllowDrop = True
        Me.wall23.BackColor = System.Drawing.Color.SeaGreen
        Me.wall23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall23.Location = New System.Drawing.Point(495, 105)
        Me.wall23.Name = "wall23"
        Me.wall23.Size = New System.Drawing.Size(40, 25)
        Me.wall23.TabIndex = 59
        '
        'wall24
        '
        Me.wall24.AllowDrop = True
        Me.wall24.BackColor = System.Drawing.Color.SeaGreen
        Me.wall24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall24.Location = New System.Drawing.Point(495, 130)
        Me.wall24.Name = "wall24"
        Me.wall24.Size = New System.Drawing.Size(40, 25)
        Me.wall24.TabIndex = 60
        '
        'wall25
        '
        Me.wall25.AllowDrop = True
        Me.wall25.BackColor = System.Drawing.Color.SeaGreen
        Me.wall25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall25.Location = New System.Drawing.Point(495, 155)
        Me.wall25.Name = "wall25"
        Me.wall25.Size = New System.Drawing.Size(40, 25)
        Me.wall25.TabIndex = 61
        '
        'wall26
        '
        Me.wall26.AllowDrop = True
        Me.wall26.BackColor = System.Drawing.Color.SeaGreen
        Me.wall26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall26.Location = New System.Drawing.Point(495, 180)
        Me.wall26.Name = "wall26"
        Me.wall26.Size = New System.Drawing.Size(40, 25)
        Me.wall26.TabIndex = 62
        '
        'wall27
        '
        Me.wall27.AllowDrop = True
        Me.wall27.BackColor = System.Drawing.Color.SeaGreen
        Me.wall27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall27.Location = New System.Drawing.Point(495, 205)
        Me.wall27.Name = "wall27"
        Me.wall27.Size = New System.Drawing.Size(40, 25)
        Me.wall27.TabIndex = 63
        '
        'wall28
        '
        Me.wall28.AllowDrop = True
        Me.wall28.BackColor = System.Drawing.Color.SeaGreen
        Me.wall28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall28.Location = New System.Drawing.Point(495, 230)
        Me.wall28.Name = "wall28"
        Me.wall28.Size = New System.Drawing.Size(40, 25)
        Me.wall28.TabIndex = 64
        '
        'wall29
        '
        Me.wall29.AllowDrop = True
        Me.wall29.BackColor = System.Drawing.Color.SeaGreen
        Me.wall29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall29.Location = New System.Drawing.Point(495, 255)
        Me.wall29.Name = "wall29"
        Me.wall29.Size = New System.Drawing.Size(40, 25)
        Me.wall29.TabIndex = 65
        '
        'wall30
        '
        Me.wall30.AllowDrop = True
        Me.wall30.BackColor = System.Drawing.Color.SeaGreen
        Me.wall30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall30.Location = New System.Drawing.Point(495, 280)
        Me.wall30.Name = "wall30"
        Me.wall30.Size = New System.Drawing.Size(40, 25)
        Me.wall30.TabIndex = 66
        '
        'wall31
        '
        Me.wall31.AllowDrop = True
        Me.wall31.BackColor = System.Drawing.Color.SeaGreen
        Me.wall31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall31.Location = New System.Drawing.Point(495, 305)
        Me.wall31.Name = "wall31"
        Me.wall31.Size = New System.Drawing.Size(40, 25)
        Me.wall31.TabIndex = 67
        '
        'wall32
        '
        Me.wall32.AllowDrop = True
        Me.wall32.BackColor = System.Drawing.Color.SeaGreen
        Me.wall32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall32.Location = New System.Drawing.Point(495, 330)
        Me.wall32.Name = "wall32"
        Me.wall32.Size = New System.Drawing.Size(40, 25)
        Me.wall32.TabIndex = 68
        '
        'wall33
        '
        Me.wall33.AllowDrop = True
        Me.wall33.BackColor = System.Drawing.Color.SeaGreen
        Me.wall33.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall33.Location = New System.Drawing.Point(495, 355)
        Me.wall33.Name = "wall33"
        Me.wall33.Size = New System.Drawing.Size(40, 25)
        Me.wall33.TabIndex = 69
        '
        'wall34
        '
        Me.wall34.AllowDrop = True
        Me.wall34.BackColor = System.Drawing.Color.SeaGreen
        Me.wall34.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall34.Location = New System.Drawing.Point(495, 380)
        Me.wall34.Name = "wall34"
        Me.wall34.Size = New System.Drawing.Size(40, 25)
        Me.wall34.TabIndex = 70
        '
        'wall35
        '
        Me.wall35.AllowDrop = True
        Me.wall35.BackColor = System.Drawing.Color.SeaGreen
        Me.wall35.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall35.Location = New System.Drawing.Point(495, 405)
        Me.wall35.Name = "wall35"
        Me.wall35.Size = New System.Drawing.Size(40, 25)
        Me.wall35.TabIndex = 71
        '
        'wall36
        '
        Me.wall36.AllowDrop = True
        Me.wall36.BackColor = System.Drawing.Color.SeaGreen
        Me.wall36.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall36.Location = New System.Drawing.Point(495, 430)
        Me.wall36.Name = "wall36"
        Me.wall36.Size = New System.Drawing.Size(40, 25)
        Me.wall36.TabIndex = 72
        '
        'wall37
        '
        Me.wall37.AllowDrop = True
        Me.wall37.BackColor = System.Drawing.Color.SeaGreen
        Me.wall37.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall37.Location = New System.Drawing.Point(470, 415)
        Me.wall37.Name = "wall37"
        Me.wall37.Size = New System.Drawing.Size(25, 40)
        Me.wall37.TabIndex = 36
        '
        'wall38
        '
        Me.wall38.AllowDrop = True
        Me.wall38.BackColor = System.Drawing.Color.SeaGreen
        Me.wall38.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall38.Location = New System.Drawing.Point(445, 415)
        Me.wall38.Name = "wall38"
        Me.wall38.Size = New System.Drawing.Size(25, 40)
        Me.wall38.TabIndex = 35
        '
        'wall39
        '
        Me.wall39.AllowDrop = True
        Me.wall39.BackColor = System.Drawing.Color.SeaGreen
        Me.wall39.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall39.Location = New System.Drawing.Point(420, 415)
        Me.wall39.Name = "wall39"
        Me.wall39.Size = New System.Drawing.Size(25, 40)
        Me.wall39.TabIndex = 34
        '
        'wall40
        '
        Me.wall40.AllowDrop = True
        Me.wall40.BackColor = System.Drawing.Color.SeaGreen
        Me.wall40.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall40.Location = New System.Drawing.Point(395, 415)
        Me.wall40.Name = "wall40"
        Me.wall40.Size = New System.Drawing.Size(25, 40)
        Me.wall40.TabIndex = 33
        '
        'wall41
        '
        Me.wall41.AllowDrop = True
        Me.wall41.BackColor = System.Drawing.Color.SeaGreen
        Me.wall41.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall41.Location = New System.Drawing.Point(370, 415)
        Me.wall41.Name = "wall41"
        Me.wall41.Size = New System.Drawing.Size(25, 40)
        Me.wall41.TabIndex = 32
        '
        'wall42
        '
        Me.wall42.AllowDrop = True
        Me.wall42.BackColor = System.Drawing.Color.SeaGreen
        Me.wall42.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall42.Location = New System.Drawing.Point(345, 415)
        Me.wall42.Name = "wall42"
        Me.wall42.Size = New System.Drawing.Size(25, 40)
        Me.wall42.TabIndex = 31
        '
        'wall43
        '
        Me.wall43.AllowDrop = True
        Me.wall43.BackColor = System.Drawing.Color.SeaGreen
        Me.wall43.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall43.Location = New System.Drawing.Point(320, 415)
        Me.wall43.Name = "wall43"
        Me.wall43.Size = New System.Drawing.Size(25, 40)
        Me.wall43.TabIndex = 30
        '
        'wall44
        '
        Me.wall44.AllowDrop = True
        Me.wall44.BackColor = System.Drawing.Color.SeaGreen
        Me.wall44.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall44.Location = New System.Drawing.Point(295, 415)
        Me.wall44.Name = "wall44"
        Me.wall44.Size = New System.Drawing.Size(25, 40)
        Me.wall44.TabIndex = 29
        '
        'wall45
        '
        Me.wall45.AllowDrop = True
        Me.wall45.BackColor = System.Drawing.Color.SeaGreen
        Me.wall45.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall45.Location = New System.Drawing.Point(270, 415)
        Me.wall45.Name = "wall45"
        Me.wall45.Size = New System.Drawing.Size(25, 40)
        Me.wall45.TabIndex = 28
        '
        'wall46
        '
        Me.wall46.AllowDrop = True
        Me.wall46.BackColor = System.Drawing.Color.SeaGreen
        Me.wall46.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall46.Location = New System.Drawing.Point(245, 415)
        Me.wall46.Name = "wall46"
        Me.wall46.Size = New System.Drawing.Size(25, 40)
        Me.wall46.TabIndex = 27
        '
        'wall47
        '
        Me.wall47.AllowDrop = True
        Me.wall47.BackColor = System.Drawing.Color.SeaGreen
        Me.wall47.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall47.Location = New System.Drawing.Point(220, 415)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
End Class
