Partial Public Class TableTop_form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(TableTop_form))
        '
        'wall47
        '
        Me.wall47.Name = "wall47"
        Me.wall47.Size = New System.Drawing.Size(25, 40)
        Me.wall47.TabIndex = 26
        '
        'wall48
        '
        Me.wall48.AllowDrop = True
        Me.wall48.BackColor = System.Drawing.Color.SeaGreen
        Me.wall48.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall48.Location = New System.Drawing.Point(195, 415)
        Me.wall48.Name = "wall48"
        Me.wall48.Size = New System.Drawing.Size(25, 40)
        Me.wall48.TabIndex = 25
        '
        'wall49
        '
        Me.wall49.AllowDrop = True
        Me.wall49.BackColor = System.Drawing.Color.SeaGreen
        Me.wall49.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall49.Location = New System.Drawing.Point(170, 415)
        Me.wall49.Name = "wall49"
        Me.wall49.Size = New System.Drawing.Size(25, 40)
        Me.wall49.TabIndex = 24
        '
        'wall50
        '
        Me.wall50.AllowDrop = True
        Me.wall50.BackColor = System.Drawing.Color.SeaGreen
        Me.wall50.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall50.Location = New System.Drawing.Point(145, 415)
        Me.wall50.Name = "wall50"
        Me.wall50.Size = New System.Drawing.Size(25, 40)
        Me.wall50.TabIndex = 23
        '
        'wall51
        '
        Me.wall51.AllowDrop = True
        Me.wall51.BackColor = System.Drawing.Color.SeaGreen
        Me.wall51.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall51.Location = New System.Drawing.Point(120, 415)
        Me.wall51.Name = "wall51"
        Me.wall51.Size = New System.Drawing.Size(25, 40)
        Me.wall51.TabIndex = 22
        '
        'wall52
        '
        Me.wall52.AllowDrop = True
        Me.wall52.BackColor = System.Drawing.Color.SeaGreen
        Me.wall52.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall52.Location = New System.Drawing.Point(95, 415)
        Me.wall52.Name = "wall52"
        Me.wall52.Size = New System.Drawing.Size(25, 40)
        Me.wall52.TabIndex = 21
        '
        'wall53
        '
        Me.wall53.AllowDrop = True
        Me.wall53.BackColor = System.Drawing.Color.SeaGreen
        Me.wall53.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall53.Location = New System.Drawing.Point(70, 415)
        Me.wall53.Name = "wall53"
        Me.wall53.Size = New System.Drawing.Size(25, 40)
        Me.wall53.TabIndex = 20
        '
        'wall54
        '
        Me.wall54.AllowDrop = True
        Me.wall54.BackColor = System.Drawing.Color.SeaGreen
        Me.wall54.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall54.Location = New System.Drawing.Point(45, 415)
        Me.wall54.Name = "wall54"
        Me.wall54.Size = New System.Drawing.Size(25, 40)
        Me.wall54.TabIndex = 19
        '
        'wall55
        '
        Me.wall55.AllowDrop = True
        Me.wall55.BackColor = System.Drawing.Color.SeaGreen
        Me.wall55.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall55.Location = New System.Drawing.Point(5, 430)
        Me.wall55.Name = "wall55"
        Me.wall55.Size = New System.Drawing.Size(40, 25)
        Me.wall55.TabIndex = 54
        '
        'wall56
        '
        Me.wall56.AllowDrop = True
        Me.wall56.BackColor = System.Drawing.Color.SeaGreen
        Me.wall56.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall56.Location = New System.Drawing.Point(5, 405)
        Me.wall56.Name = "wall56"
        Me.wall56.Size = New System.Drawing.Size(40, 25)
        Me.wall56.TabIndex = 53
        '
        'wall57
        '
        Me.wall57.AllowDrop = True
        Me.wall57.BackColor = System.Drawing.Color.SeaGreen
        Me.wall57.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall57.Location = New System.Drawing.Point(5, 380)
        Me.wall57.Name = "wall57"
        Me.wall57.Size = New System.Drawing.Size(40, 25)
        Me.wall57.TabIndex = 52
        '
        'wall58
        '
        Me.wall58.AllowDrop = True
        Me.wall58.BackColor = System.Drawing.Color.SeaGreen
        Me.wall58.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall58.Location = New System.Drawing.Point(5, 355)
        Me.wall58.Name = "wall58"
        Me.wall58.Size = New System.Drawing.Size(40, 25)
        Me.wall58.TabIndex = 51
        '
        'wall59
        '
        Me.wall59.AllowDrop = True
        Me.wall59.BackColor = System.Drawing.Color.SeaGreen
        Me.wall59.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall59.Location = New System.Drawing.Point(5, 330)
        Me.wall59.Name = "wall59"
        Me.wall59.Size = New System.Drawing.Size(40, 25)
        Me.wall59.TabIndex = 50
        '
        'wall60
        '
        Me.wall60.AllowDrop = True
        Me.wall60.BackColor = System.Drawing.Color.SeaGreen
        Me.wall60.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall60.Location = New System.Drawing.Point(5, 305)
        Me.wall60.Name = "wall60"
        Me.wall60.Size = New System.Drawing.Size(40, 25)
        Me.wall60.TabIndex = 49
        '
        'wall61
        '
        Me.wall61.AllowDrop = True
        Me.wall61.BackColor = System.Drawing.Color.SeaGreen
        Me.wall61.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall61.Location = New System.Drawing.Point(5, 280)
        Me.wall61.Name = "wall61"
        Me.wall61.Size = New System.Drawing.Size(40, 25)
        Me.wall61.TabIndex = 48
        '
        'wall62
        '
        Me.wall62.AllowDrop = True
        Me.wall62.BackColor = System.Drawing.Color.SeaGreen
        Me.wall62.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall62.Location = New System.Drawing.Point(5, 255)
        Me.wall62.Name = "wall62"
        Me.wall62.Size = New System.Drawing.Size(40, 25)
        Me.wall62.TabIndex = 47
        '
        'wall63
        '
        Me.wall63.AllowDrop = True
        Me.wall63.BackColor = System.Drawing.Color.SeaGreen
        Me.wall63.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall63.Location = New System.Drawing.Point(5, 230)
        Me.wall63.Name = "wall63"
        Me.wall63.Size = New System.Drawing.Size(40, 25)
        Me.wall63.TabIndex = 46
        '
        'wall64
        '
        Me.wall64.AllowDrop = True
        Me.wall64.BackColor = System.Drawing.Color.SeaGreen
        Me.wall64.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall64.Location = New System.Drawing.Point(5, 205)
        Me.wall64.Name = "wall64"
        Me.wall64.Size = New System.Drawing.Size(40, 25)
        Me.wall64.TabIndex = 45
        '
        'wall65
        '
        Me.wall65.AllowDrop = True
        Me.wall65.BackColor = System.Drawing.Color.SeaGreen
        Me.wall65.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall65.Location = New System.Drawing.Point(5, 180)
        Me.wall65.Name = "wall65"
        Me.wall65.Size = New System.Drawing.Size(40, 25)
        Me.wall65.TabIndex = 44
        '
        'wall66
        '
        Me.wall66.AllowDrop = True
        Me.wall66.BackColor = System.Drawing.Color.SeaGreen
        Me.wall66.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall66.Location = New System.Drawing.Point(5, 155)
        Me.wall66.Name = "wall66"
        Me.wall66.Size = New System.Drawing.Size(40, 25)
        Me.wall66.TabIndex = 43
        '
        'wall67
        '
        Me.wall67.AllowDrop = True
        Me.wall67.BackColor = System.Drawing.Color.SeaGreen
        Me.wall67.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall67.Location = New System.Drawing.Point(5, 130)
        Me.wall67.Name = "wall67"
        Me.wall67.Size = New System.Drawing.Size(40, 25)
        Me.wall67.TabIndex = 42
        '
        'wall68
        '
        Me.wall68.AllowDrop = True
        Me.wall68.BackColor = System.Drawing.Color.SeaGreen
        Me.wall68.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall68.Location = New System.Drawing.Point(5, 105)
        Me.wall68.Name = "wall68"
        Me.wall68.Size = New System.Drawing.Size(40, 25)
        Me.wall68.TabIndex = 41
        '
        'wall69
        '
        Me.wall69.AllowDrop = True
        Me.wall69.BackColor = System.Drawing.Color.SeaGreen
        Me.wall69.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall69.Location = New System.Drawing.Point(5, 80)
        Me.wall69.Name = "wall69"
        Me.wall69.Size = New System.Drawing.Size(40, 25)
        Me.wall69.TabIndex = 40
        '
        'wall70
        '
        Me.wall70.AllowDrop = True
        Me.wall70.BackColor = System.Drawing.Color.SeaGreen
        Me.wall70.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall70.Location = New System.Drawing.Point(5, 55)
        Me.wall70.Name = "wall70"
        Me.wall70.Size = New System.Drawing.Size(40, 25)
        Me.wall70.TabIndex = 39
        '
        'wall71
        '
        Me.wall71.AllowDrop = True
        Me.wall71.BackColor = System.Drawing.Color.SeaGreen
        Me.wall71.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall71.Location = New System.Drawing.Point(5, 30)
        Me.wall71.Name = "wall71"
        Me.wall71.Size = New System.Drawing.Size(40, 25)
        Me.wall71.TabIndex = 38
        '
        'wall72
        '
        Me.wall72.AllowDrop = True
        Me.wall72.BackColor = System.Drawing.Color.SeaGreen
        Me.wall72.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wall72.Location = New System.Drawing.Point(5, 5)
        Me.wall72.Name = "wall72"
        Me.wall72.Size = New System.Drawing.Size(40, 25)
        Me.wall72.TabIndex = 37
        '
        'TakeOptions_Listbx
        '
        Me.TakeOptions_Listbx.BackColor = System.Drawing.Color.Beige
        Me.TakeOptions_Listbx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TakeOptions_Listbx.Font = New System.Drawing.Font("Viner Hand ITC", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TakeOptions_Listbx.ForeColor = System.Drawing.Color.Brown
        Me.TakeOptions_Listbx.ItemHeight = 18
        Me.TakeOptions_Listbx.Items.AddRange(New Object() {"PASS", "CHOW", "PUNG", "KONG", "SW-CHOW", "SW-PUNG", "SW-PAIR"})
        Me.TakeOptions_Listbx.Location = New System.Drawing.Point(385, 305)
        Me.TakeOptions_Listbx.Name = "TakeOptions_Listbx"
        Me.TakeOptions_Listbx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TakeOptions_Listbx.Size = New System.Drawing.Size(100, 56)
        Me.TakeOptions_Listbx.TabIndex = 87
        Me.ToolTip1.SetToolTip(Me.TakeOptions_Listbx, "Discard action options")
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.SeaGreen
        Me.Panel2.Controls.Add(Me.Discard_txt)
        Me.Panel2.Controls.Add(Me.Discards_txt)
        Me.Panel2.Controls.Add(Me.NextLoose_txt)
        Me.Panel2.Controls.Add(Me.TilesLeft_txt)
        Me.Panel2.Controls.Add(Me.NextDraw_txt)
        Me.Panel2.Controls.Add(Me.LOOSE_lbl)
        Me.Panel2.Controls.Add(Me.DRAW_lbl)
        Me.Panel2.Controls.Add(Me.Discard_lbl)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(50, 305)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(330, 105)
        Me.Panel2.TabIndex = 0
        '
        'Discard_txt
        '
        Me.Discard_txt.AutoSize = False
        Me.Discard_txt.BackColor = System.Drawing.Color.SeaGreen
        Me.Discard_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Discard_txt.Cursor = System.Windows.Forms.Cursors.No
        Me.Discard_txt.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Discard_txt.Location = New System.Drawing.Point(260, 85)
        Me.Discard_txt.Name = "Discard_txt"
        Me.Discard_txt.Size = New System.Drawing.Size(65, 20)
        Me.Discard_txt.TabIndex = 11
        Me.Discard_txt.Text = "East"
        Me.Discard_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Discard_txt.WordWrap = False
        '
        'Discards_txt
        '
        Me.Discards_txt.AutoSize = False
        Me.Discards_txt.BackColor = System.Drawing.Color.SeaGreen
        Me.Discards_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Discards_txt.Cursor = System.Windows.Forms.Cursors.No
        Me.Discards_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Discards_txt.Location = New System.Drawing.Point(225, 65)
        Me.Discards_txt.Name = "Discards_txt"
        Me.Discards_txt.Size = New System.Drawing.Size(35, 20)
        Me.Discards_txt.TabIndex = 7
        Me.Discards_txt.Text = "0"
        Me.Discards_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Discards_txt.WordWrap = False
        '
        'NextLoose_txt
        '
        Me.NextLoose_txt.AutoSize = False
        Me.NextLoose_txt.BackColor = System.Drawing.Color.SeaGreen
        Me.NextLoose_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NextLoose_txt.Cursor = System.Windows.Forms.Cursors.No
        Me.NextLoose_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextLoose_txt.Location = New System.Drawing.Point(205, 5)
        Me.NextLoose_txt.Name = "NextLoose_txt"
        Me.NextLoose_txt.Size = New System.Drawing.Size(35, 20)
        Me.NextLoose_txt.TabIndex = 5
        Me.NextLoose_txt.Text = "Next"
        Me.NextLoose_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NextLoose_txt.WordWrap = False
        '
        'TilesLeft_txt
        '
        Me.TilesLeft_txt.AutoSize = False
        Me.TilesLeft_txt.BackColor = System.Drawing.Color.SeaGreen
        Me.TilesLeft_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TilesLeft_txt.Cursor = System.Windows.Forms.Cursors.No
        Me.TilesLeft_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TilesLeft_txt.Location = New System.Drawing.Point(75, 70)
        Me.TilesLeft_txt.Name = "TilesLeft_txt"
        Me.TilesLeft_txt.Size = New System.Drawing.Size(35, 20)
        Me.TilesLeft_txt.TabIndex = 4
        Me.TilesLeft_txt.Text = "Last"
        Me.TilesLeft_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TilesLeft_txt.WordWrap = False
        '
        'NextDraw_txt
        '
        Me.NextDraw_txt.AutoSize = False
        Me.NextDraw_txt.BackColor = System.Drawing.Color.SeaGreen
        Me.NextDraw_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NextDraw_txt.Cursor = System.Windows.Forms.Cursors.No
        Me.NextDraw_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextDraw_txt.Location = New System.Drawing.Point(75, 5)
        Me.NextDraw_txt.Name = "NextDraw_txt"
        Me.NextDraw_txt.Size = New System.Drawing.Size(35, 20)
        Me.NextDraw_txt.TabIndex = 3
        Me.NextDraw_txt.Text = "Next"
        Me.NextDraw_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NextDraw_txt.WordWrap = False
        '
        'LOOSE_lbl
        '
        Me.LOOSE_lbl.BackColor = System.Drawing.Color.SeaGreen
        Me.LOOSE_lbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LOOSE_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LOOSE_lbl.Enabled = False
        Me.LOOSE_lbl.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOOSE_lbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LOOSE_lbl.Image = CType(resources.GetObject("LOOSE_lbl.Image"), System.Drawing.Image)
        Me.LOOSE_lbl.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LOOSE_lbl.Location = New System.Drawing.Point(140, 5)
        Me.LOOSE_lbl.Name = "LOOSE_lbl"
        Me.LOOSE_lbl.Size = New System.Drawing.Size(60, 80)
        Me.LOOSE_lbl.TabIndex = 2
        Me.LOOSE_lbl.Text = "LOOSE"
        Me.LOOSE_lbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.LOOSE_lbl, "Loose Tile...drag to rack when its enabled")
        '
        'DRAW_lbl
        '
        Me.DRAW_lbl.BackColor = System.Drawing.Color.SeaGreen
        Me.DRAW_lbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DRAW_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DRAW_lbl.Enabled = False
        Me.DRAW_lbl.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRAW_lbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DRAW_lbl.Image = CType(resources.GetObject("DRAW_lbl.Image"), System.Drawing.Image)
        Me.DRAW_lbl.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DRAW_lbl.Location = New System.Drawing.Point(10, 5)
        Me.DRAW_lbl.Name = "DRAW_lbl"
        Me.DRAW_lbl.Size = New System.Drawing.Size(60, 80)
        Me.DRAW_lbl.TabIndex = 1
        Me.DRAW_lbl.Text = "DRAW"
        Me.DRAW_lbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.DRAW_lbl, "Draw tile...drag to rack when its enabled")
        '
        'Discard_lbl
        '
        Me.Discard_lbl.AllowDrop = True
        Me.Discard_lbl.BackColor = System.Drawing.Color.SeaGreen
        Me.Discard_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Discard_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Discard_lbl.Font = New System.Drawing.Font("Viner Hand ITC", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Discard_lbl.ForeColor = System.Drawing.Color.Black
        Me.Discard_lbl.Location = New System.Drawing.Point(260, 5)
        Me.Discard_lbl.Name = "Discard_lbl"
        Me.Discard_lbl.Size = New System.Drawing.Size(65, 80)
        Me.Discard_lbl.TabIndex = 0
        Me.Discard_lbl.Text = "DISCARD"
        Me.Discard_lbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.Discard_lbl, "Discard Pile...drag a tile from the rack to discard it")
        '
        'PASS_btn
        '
        Me.PASS_btn.BackColor = System.Drawing.Color.Green
        Me.PASS_btn.Enabled = False
        Me.PASS_btn.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PASS_btn.Location = New System.Drawing.Point(385, 365)
        Me.PASS_btn.Name = "PASS_btn"
        Me.PASS_btn.Size = New System.Drawing.Size(100, 35)
        Me.PASS_btn.TabIndex = 85
        Me.PASS_btn.Text = "PASS"
        Me.ToolTip1.SetToolTip(Me.PASS_btn, "Select an option then click the button")
        '
        'SCORE_btn
        '
        Me.SCORE_btn.BackColor = System.Drawing.Color.Gold
        Me.SCORE_btn.Enabled = False
        Me.SCORE_btn.Font = New System.Drawing.Font("Viner Hand ITC", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCORE_btn.Location = New System.Drawing.Point(385, 365)
        Me.SCORE_btn.Name = "SCORE_btn"
        Me.SCORE_btn.Size = New System.Drawing.Size(100, 35)
        Me.SCORE_btn.TabIndex = 78
        Me.SCORE_btn.Text = "SCORE"
        Me.SCORE_btn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Dice_pnl
        '
        Me.Dice_pnl.BackColor = System.Drawing.Color.SeaGreen
        Me.Dice_pnl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Dice_pnl.Controls.Add(Me.DieOne_btn)
        Me.Dice_pnl.Controls.Add(Me.DieTwo_btn)
        Me.Dice_pnl.Controls.Add(Me.DieThree_btn)
        Me.Dice_pnl.Controls.Add(Me.DieFour_btn)
        Me.Dice_pnl.Controls.Add(Me.WallRoll_btn)
        Me.Dice_pnl.Controls.Add(Me.RollDone_btn)
        Me.Dice_pnl.Controls.Add(Me.Label6)
        Me.Dice_pnl.Controls.Add(Me.Label5)
        Me.Dice_pnl.Cursor = System.Windows.Forms.Cursors.No
        Me.Dice_pnl.Location = New System.Drawing.Point(185, 50)
        Me.Dice_pnl.Name = "Dice_pnl"
        Me.Dice_pnl.Size = New System.Drawing.Size(175, 250)
        Me.Dice_pnl.TabIndex = 94
        '
        'DieOne_btn
        '
        Me.DieOne_btn.BackColor = System.Drawing.Color.SeaGreen
        Me.DieOne_btn.Cursor = System.Windows.Forms.Cursors.No
        Me.DieOne_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DieOne_btn.ForeColor = System.Drawing.Color.SeaGreen
        Me.DieOne_btn.Location = New System.Drawing.Point(15, 25)
        Me.DieOne_btn.Name = "DieOne_btn"
        Me.DieOne_btn.Size = New System.Drawing.Size(70, 70)
        Me.DieOne_btn.TabIndex = 0
        '
        'DieTwo_btn
        '
        Me.DieTwo_btn.BackColor = System.Drawing.Color.SeaGreen
        Me.DieTwo_btn.Cursor = System.Windows.Forms.Cursors.No
        Me.DieTwo_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DieTwo_btn.ForeColor = System.Drawing.Color.SeaGreen
        Me.DieTwo_btn.Location = New System.Drawing.Point(85, 25)
        Me.DieTwo_btn.Name = "DieTwo_btn"
        Me.DieTwo_btn.Size = New System.Drawing.Size(70, 70)
        Me.DieTwo_btn.TabIndex = 1
        '
        'DieThree_btn
        '
        Me.DieThree_btn.BackColor = System.Drawing.Color.SeaGreen
        Me.DieThree_btn.Cursor = System.Windows.Forms.Cursors.No
        Me.DieThree_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DieThree_btn.ForeColor = System.Drawing.Color.SeaGreen
        Me.DieThree_btn.Location = New System.Drawing.Point(15, 120)
        Me.DieThree_btn.Name = "DieThree_btn"
        Me.DieThree_btn.Size = New System.Drawing.Size(70, 70)
        Me.DieThree_btn.TabIndex = 84
        '
        'DieFour_btn
        '
        Me.DieFour_btn.BackColor = System.Drawing.Color.SeaGreen
        Me.DieFour_btn.Cursor = System.Windows.Forms.Cursors.No
        Me.DieFour_btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DieFour_btn.ForeColor = System.Drawing.Color.SeaGreen
        Me.DieFour_btn.Location = New System.Drawing.Point(85, 120)
        Me.DieFour_btn.Name = "DieFour_btn"
        Me.DieFour_btn.Size = New System.Drawing.Size(70, 70)
        Me.DieFour_btn.TabIndex = 85
        '
        'WallRoll_btn
        '
        Me.WallRoll_btn.BackColor = System.Drawing.Color.Gold
        Me.WallRoll_btn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.WallRoll_btn.Enabled = False
        Me.WallRoll_btn.Font = New System.Drawing.Font("Viner Hand ITC", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WallRoll_btn.Location = New System.Drawing.Point(15, 200)
        Me.WallRoll_btn.Name = "WallRoll_btn"
        Me.WallRoll_btn.Size = New System.Drawing.Size(65, 35)
        Me.WallRoll_btn.TabIndex = 83
        Me.WallRoll_btn.Text = "ROLL"
        '
        'RollDone_btn
        '
        Me.RollDone_btn.BackColor = System.Drawing.Color.Gold
        Me.RollDone_btn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RollDone_btn.Enabled = False
        Me.RollDone_btn.Font = New System.Drawing.Font("Viner Hand ITC", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RollDone_btn.Location = New System.Drawing.Point(90, 200)
        Me.RollDone_btn.Name = "RollDone_btn"
        Me.RollDone_btn.Size = New System.Drawing.Size(65, 35)
        Me.RollDone_btn.TabIndex = 86
        Me.RollDone_btn.Text = "OK"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Viner Hand ITC", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 25)
        Me.Label6.TabIndex = 88
        Me.Label6.Text = "Tile Selection Roll"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Viner Hand ITC", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 25)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "Wall Selection Roll"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(45, 45)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(445, 260)
        Me.Panel3.TabIndex = 95
        '
        'SouthHand_grpbx
        '
        Me.SouthHand_grpbx.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SouthHand_grpbx.BackColor = System.Drawing.Color.PaleVioletRed
        Me.SouthHand_grpbx.Controls.Add(Me.TILE01_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE02_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE03_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE04_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE05_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE06_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE07_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE08_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE09_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE10_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE11_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE12_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE13_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE14_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE15_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE16_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE17_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE18_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE19_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE20_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE21_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE22_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE23_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE24_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE25_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE26_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE27_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE28_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE29_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE30_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE31_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE32_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE33_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE34_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE35_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE36_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE37_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE38_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE39_S)
        Me.SouthHand_grpbx.Controls.Add(Me.TILE40_S)
        Me.SouthHand_grpbx.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SouthHand_grpbx.Font = New System.Drawing.Font("Viner Hand ITC", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SouthHand_grpbx.Location = New System.Drawing.Point(895, 5)
        Me.SouthHand_grpbx.Name = "SouthHand_grpbx"
        Me.SouthHand_grpbx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SouthHand_grpbx.Size = New System.Drawing.Size(110, 575)
        Me.SouthHand_grpbx.TabIndex = 100
        Me.SouthHand_grpbx.TabStop = False
        Me.SouthHand_grpbx.Text = "South"
        Me.ToolTip1.SetToolTip(Me.SouthHand_grpbx, "South Rack")
        '
        'TILE01_S
        '
        Me.TILE01_S.BackColor = System.Drawing.Color.Silver
        Me.TILE01_S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE01_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE01_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE01_S.Location = New System.Drawing.Point(65, 545)
        Me.TILE01_S.Name = "TILE01_S"
        Me.TILE01_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE01_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE01_S.TabIndex = 18
        Me.TILE01_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE02_S
        '
        Me.TILE02_S.BackColor = System.Drawing.Color.Silver
        Me.TILE02_S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE02_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE02_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE02_S.Location = New System.Drawing.Point(65, 520)
        Me.TILE02_S.Name = "TILE02_S"
        Me.TILE02_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE02_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE02_S.TabIndex = 19
        Me.TILE02_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE03_S
        '
        Me.TILE03_S.BackColor = System.Drawing.Color.Silver
        Me.TILE03_S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE03_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE03_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE03_S.Location = New System.Drawing.Point(65, 495)
        Me.TILE03_S.Name = "TILE03_S"
        Me.TILE03_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE03_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE03_S.TabIndex = 20
        Me.TILE03_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE04_S
        '
        Me.TILE04_S.BackColor = System.Drawing.Color.Silver
        Me.TILE04_S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE04_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE04_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE04_S.Location = New System.Drawing.Point(65, 470)
        Me.TILE04_S.Name = "TILE04_S"
        Me.TILE04_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE04_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE04_S.TabIndex = 21
        Me.TILE04_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE05_S
        '
        Me.TILE05_S.BackColor = System.Drawing.Color.Silver
        Me.TILE05_S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE05_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE05_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE05_S.Location = New System.Drawing.Point(65, 445)
        Me.TILE05_S.Name = "TILE05_S"
        Me.TILE05_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE05_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE05_S.TabIndex = 22
        Me.TILE05_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE06_S
        '
        Me.TILE06_S.BackColor = System.Drawing.Color.Silver
        Me.TILE06_S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE06_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE06_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE06_S.Location = New System.Drawing.Point(65, 420)
        Me.TILE06_S.Name = "TILE06_S"
        Me.TILE06_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE06_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE06_S.TabIndex = 23
        Me.TILE06_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE07_S
        '
        Me.TILE07_S.BackColor = System.Drawing.Color.Silver
        Me.TILE07_S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE07_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE07_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE07_S.Location = New System.Drawing.Point(65, 395)
        Me.TILE07_S.Name = "TILE07_S"
        Me.TILE07_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE07_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE07_S.TabIndex = 24
        Me.TILE07_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE08_S
        '
        Me.TILE08_S.BackColor = System.Drawing.Color.Silver
        Me.TILE08_S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE08_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE08_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE08_S.Location = New System.Drawing.Point(65, 370)
        Me.TILE08_S.Name = "TILE08_S"
        Me.TILE08_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE08_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE08_S.TabIndex = 25
        Me.TILE08_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE09_S
        '
        Me.TILE09_S.BackColor = System.Drawing.Color.Silver
        Me.TILE09_S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE09_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE09_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE09_S.Location = New System.Drawing.Point(65, 345)
        Me.TILE09_S.Name = "TILE09_S"
        Me.TILE09_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE09_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE09_S.TabIndex = 26
        Me.TILE09_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE10_S
        '
        Me.TILE10_S.BackColor = System.Drawing.Color.Silver
        Me.TILE10_S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE10_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE10_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE10_S.Location = New System.Drawing.Point(65, 320)
        Me.TILE10_S.Name = "TILE10_S"
        Me.TILE10_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE10_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE10_S.TabIndex = 27
        Me.TILE10_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE11_S
        '
        Me.TILE11_S.BackColor = System.Drawing.Color.Silver
        Me.TILE11_S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE11_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE11_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE11_S.Location = New System.Drawing.Point(65, 295)
        Me.TILE11_S.Name = "TILE11_S"
        Me.TILE11_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE11_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE11_S.TabIndex = 28
        Me.TILE11_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE12_S
        '
        Me.TILE12_S.BackColor = System.Drawing.Color.Silver
        Me.TILE12_S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE12_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE12_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
    End Sub

End Class
