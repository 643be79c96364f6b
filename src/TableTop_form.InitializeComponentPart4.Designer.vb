Option Strict On
Option Explicit On
Partial Public Class TableTop_form : Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.PlayersName_txtbx.Font = New Drawing.Font("Microsoft Sans Serif", 12.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayersName_txtbx.Location = New Point(220, 200)
        Me.PlayersName_txtbx.MaxLength = 12
        Me.PlayersName_txtbx.Name = "PlayersName_txtbx"
        Me.PlayersName_txtbx.Size = New System.Drawing.Size(110, 26)
        Me.PlayersName_txtbx.TabIndex = 6
        Me.PlayersName_txtbx.Text = "Demo"
        Me.ToolTip1.SetToolTip(Me.PlayersName_txtbx, "Player's Name")
        Me.PlayersName_txtbx.WordWrap = False
        ' 
        ' Label1
        ' 
        Me.Label1.Font = New Drawing.Font("Microsoft Sans Serif", 12.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New Point(20, 155)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(420, 20)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Click on the Racks label above to change the color."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' NorthColor_lbl
        ' 
        Me.NorthColor_lbl.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NorthColor_lbl.Font = New Drawing.Font("Microsoft Sans Serif", 12.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorthColor_lbl.ForeColor = System.Drawing.Color.Khaki
        Me.NorthColor_lbl.Location = New Point(40, 70)
        Me.NorthColor_lbl.Name = "NorthColor_lbl"
        Me.NorthColor_lbl.Size = New System.Drawing.Size(125, 35)
        Me.NorthColor_lbl.TabIndex = 4
        Me.NorthColor_lbl.Text = "North's Color"
        Me.NorthColor_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' WestColor_lbl
        ' 
        Me.WestColor_lbl.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WestColor_lbl.Font = New Drawing.Font("Microsoft Sans Serif", 12.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WestColor_lbl.ForeColor = System.Drawing.Color.Coral
        Me.WestColor_lbl.Location = New Point(165, 30)
        Me.WestColor_lbl.Name = "WestColor_lbl"
        Me.WestColor_lbl.Size = New System.Drawing.Size(125, 35)
        Me.WestColor_lbl.TabIndex = 3
        Me.WestColor_lbl.Text = "West's Color"
        Me.WestColor_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' SouthColor_lbl
        ' 
        Me.SouthColor_lbl.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SouthColor_lbl.Font = New Drawing.Font("Microsoft Sans Serif", 12.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SouthColor_lbl.ForeColor = System.Drawing.Color.PaleVioletRed
        Me.SouthColor_lbl.Location = New Point(290, 70)
        Me.SouthColor_lbl.Name = "SouthColor_lbl"
        Me.SouthColor_lbl.Size = New System.Drawing.Size(125, 35)
        Me.SouthColor_lbl.TabIndex = 2
        Me.SouthColor_lbl.Text = "South's Color"
        Me.SouthColor_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' EastColor_lbl
        ' 
        Me.EastColor_lbl.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EastColor_lbl.Font = New Drawing.Font("Microsoft Sans Serif", 12.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EastColor_lbl.ForeColor = System.Drawing.Color.DodgerBlue
        Me.EastColor_lbl.Location = New Point(165, 110)
        Me.EastColor_lbl.Name = "EastColor_lbl"
        Me.EastColor_lbl.Size = New System.Drawing.Size(125, 35)
        Me.EastColor_lbl.TabIndex = 1
        Me.EastColor_lbl.Text = "East's  Color"
        Me.EastColor_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' ShowHands_ckbx
        ' 
        Me.ShowHands_ckbx.Font = New Drawing.Font("Microsoft Sans Serif", 12.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowHands_ckbx.Location = New Point(20, 15)
        Me.ShowHands_ckbx.Name = "ShowHands_ckbx"
        Me.ShowHands_ckbx.Size = New System.Drawing.Size(130, 25)
        Me.ShowHands_ckbx.TabIndex = 0
        Me.ShowHands_ckbx.Text = "Show Hands"
        Me.ToolTip1.SetToolTip(Me.ShowHands_ckbx, "Shows or Hides Opponents Hidden tiles")
        ' 
        ' PlayersHand_grpbx
        ' 
        Me.PlayersHand_grpbx.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.PlayersHand_grpbx.BackColor = System.Drawing.Color.DodgerBlue
        Me.PlayersHand_grpbx.Controls.Add(Me.PH01_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH02_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH03_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH04_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH05_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH06_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH07_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH08_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH09_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH10_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH11_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH12_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH13_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH14_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH15_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH16_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH17_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH18_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH19_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH20_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH21_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH22_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH23_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH24_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH25_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH26_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH27_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH28_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH29_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH30_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH31_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH32_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH33_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH34_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH35_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH36_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH37_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH38_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH39_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.PH40_lbl)
        Me.PlayersHand_grpbx.Controls.Add(Me.Sort_ckbx)
        Me.PlayersHand_grpbx.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PlayersHand_grpbx.Font = New Drawing.Font("Viner Hand ITC", 12.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayersHand_grpbx.Location = New Point(200, 590)
        Me.PlayersHand_grpbx.Name = "PlayersHand_grpbx"
        Me.PlayersHand_grpbx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PlayersHand_grpbx.Size = New System.Drawing.Size(710, 150)
        Me.PlayersHand_grpbx.TabIndex = 99
        Me.PlayersHand_grpbx.TabStop = False
        Me.PlayersHand_grpbx.Text = "Demo - East"
        Me.ToolTip1.SetToolTip(Me.PlayersHand_grpbx, "Players Rack")
        ' 
        ' PH01_lbl
        ' 
        Me.PH01_lbl.AllowDrop = True
        Me.PH01_lbl.BackColor = System.Drawing.Color.Silver
        Me.PH01_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH01_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH01_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH01_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH01_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH01_lbl.Location = New Point(15, 85)
        Me.PH01_lbl.Name = "PH01_lbl"
        Me.PH01_lbl.Size = New System.Drawing.Size(36, 57)
        Me.PH01_lbl.TabIndex = 0
        Me.PH01_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH01_lbl, "Player's Concealed Tile 1")
        ' 
        ' PH02_lbl
        ' 
        Me.PH02_lbl.AllowDrop = True
        Me.PH02_lbl.BackColor = System.Drawing.Color.Silver
        Me.PH02_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH02_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH02_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH02_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH02_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH02_lbl.Location = New Point(55, 85)
        Me.PH02_lbl.Name = "PH02_lbl"
        Me.PH02_lbl.Size = New System.Drawing.Size(36, 57)
        Me.PH02_lbl.TabIndex = 1
        Me.PH02_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH02_lbl, "Player's Concealed Tile 2")
        ' 
        ' PH03_lbl
        ' 
        Me.PH03_lbl.AllowDrop = True
        Me.PH03_lbl.BackColor = System.Drawing.Color.Silver
        Me.PH03_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH03_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH03_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH03_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH03_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH03_lbl.Location = New Point(95, 85)
        Me.PH03_lbl.Name = "PH03_lbl"
        Me.PH03_lbl.Size = New System.Drawing.Size(36, 57)
        Me.PH03_lbl.TabIndex = 2
        Me.PH03_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH03_lbl, "Player's Concealed Tile 3")
        ' 
        ' PH04_lbl
        ' 
        Me.PH04_lbl.AllowDrop = True
        Me.PH04_lbl.BackColor = System.Drawing.Color.Silver
        Me.PH04_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH04_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH04_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH04_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH04_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH04_lbl.Location = New Point(135, 85)
        Me.PH04_lbl.Name = "PH04_lbl"
        Me.PH04_lbl.Size = New System.Drawing.Size(36, 57)
        Me.PH04_lbl.TabIndex = 3
        Me.PH04_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH04_lbl, "Player's Concealed Tile 4")
        ' 
        ' PH05_lbl
        ' 
        Me.PH05_lbl.AllowDrop = True
        Me.PH05_lbl.BackColor = System.Drawing.Color.Silver
        Me.PH05_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH05_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH05_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH05_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH05_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH05_lbl.Location = New Point(175, 85)
        Me.PH05_lbl.Name = "PH05_lbl"
        Me.PH05_lbl.Size = New System.Drawing.Size(36, 57)
        Me.PH05_lbl.TabIndex = 4
        Me.PH05_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH05_lbl, "Player's Concealed Tile 5")
        ' 
        ' PH06_lbl
        ' 
        Me.PH06_lbl.AllowDrop = True
        Me.PH06_lbl.BackColor = System.Drawing.Color.Silver
        Me.PH06_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH06_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH06_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH06_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH06_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH06_lbl.Location = New Point(215, 85)
        Me.PH06_lbl.Name = "PH06_lbl"
        Me.PH06_lbl.Size = New System.Drawing.Size(36, 57)
        Me.PH06_lbl.TabIndex = 5
        Me.PH06_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH06_lbl, "Player's Concealed Tile 6")
        ' 
        ' PH07_lbl
        ' 
        Me.PH07_lbl.AllowDrop = True
        Me.PH07_lbl.BackColor = System.Drawing.Color.Silver
        Me.PH07_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH07_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH07_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH07_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH07_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH07_lbl.Location = New Point(255, 85)
        Me.PH07_lbl.Name = "PH07_lbl"
        Me.PH07_lbl.Size = New System.Drawing.Size(36, 57)
        Me.PH07_lbl.TabIndex = 6
        Me.PH07_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH07_lbl, "Player's Concealed Tile 7")
        ' 
        ' PH08_lbl
        ' 
        Me.PH08_lbl.AllowDrop = True
        Me.PH08_lbl.BackColor = System.Drawing.Color.Silver
        Me.PH08_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH08_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH08_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH08_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH08_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH08_lbl.Location = New Point(295, 85)
        Me.PH08_lbl.Name = "PH08_lbl"
        Me.PH08_lbl.Size = New System.Drawing.Size(36, 57)
        Me.PH08_lbl.TabIndex = 7
        Me.PH08_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH08_lbl, "Player's Concealed Tile 8")
        ' 
        ' PH09_lbl
        ' 
        Me.PH09_lbl.AllowDrop = True
        Me.PH09_lbl.BackColor = System.Drawing.Color.Silver
        Me.PH09_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH09_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH09_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH09_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH09_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH09_lbl.Location = New Point(335, 85)
        Me.PH09_lbl.Name = "PH09_lbl"
        Me.PH09_lbl.Size = New System.Drawing.Size(36, 57)
        Me.PH09_lbl.TabIndex = 8
        Me.PH09_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH09_lbl, "Player's Concealed Tile 9")
        ' 
        ' PH10_lbl
        ' 
        Me.PH10_lbl.AllowDrop = True
        Me.PH10_lbl.BackColor = System.Drawing.Color.Silver
        Me.PH10_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH10_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH10_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH10_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH10_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH10_lbl.Location = New Point(375, 85)
        Me.PH10_lbl.Name = "PH10_lbl"
        Me.PH10_lbl.Size = New System.Drawing.Size(36, 57)
        Me.PH10_lbl.TabIndex = 9
        Me.PH10_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH10_lbl, "Player's Concealed Tile 10")
        ' 
        ' PH11_lbl
        ' 
        Me.PH11_lbl.AllowDrop = True
        Me.PH11_lbl.BackColor = System.Drawing.Color.Silver
        Me.PH11_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH11_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH11_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH11_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH11_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH11_lbl.Location = New Point(415, 85)
        Me.PH11_lbl.Name = "PH11_lbl"
        Me.PH11_lbl.Size = New System.Drawing.Size(36, 57)
        Me.PH11_lbl.TabIndex = 10
        Me.PH11_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH11_lbl, "Player's Concealed Tile 11")
        ' 
        ' PH12_lbl
        ' 
        Me.PH12_lbl.AllowDrop = True
        Me.PH12_lbl.BackColor = System.Drawing.Color.Silver
        Me.PH12_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH12_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH12_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH12_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH12_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH12_lbl.Location = New Point(455, 85)
        Me.PH12_lbl.Name = "PH12_lbl"
        Me.PH12_lbl.Size = New System.Drawing.Size(36, 57)
        Me.PH12_lbl.TabIndex = 11
        Me.PH12_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH12_lbl, "Player's Concealed Tile 12")
        ' 
        ' PH13_lbl
        ' 
        Me.PH13_lbl.AllowDrop = True
        Me.PH13_lbl.BackColor = System.Drawing.Color.Silver
        Me.PH13_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH13_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH13_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH13_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH13_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH13_lbl.Location = New Point(495, 85)
        Me.PH13_lbl.Name = "PH13_lbl"
        Me.PH13_lbl.Size = New System.Drawing.Size(36, 57)
        Me.PH13_lbl.TabIndex = 12
        Me.PH13_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH13_lbl, "Player's Concealed Tile 13")
        ' 
        ' PH14_lbl
        ' 
        Me.PH14_lbl.AllowDrop = True
        Me.PH14_lbl.BackColor = System.Drawing.Color.Silver
        Me.PH14_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH14_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH14_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH14_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH14_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH14_lbl.Location = New Point(535, 85)
        Me.PH14_lbl.Name = "PH14_lbl"
        Me.PH14_lbl.Size = New System.Drawing.Size(36, 57)
        Me.PH14_lbl.TabIndex = 13
        Me.PH14_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH14_lbl, "Player's Concealed Tile 14")
        ' 
        ' PH15_lbl
        ' 
        Me.PH15_lbl.AllowDrop = True
        Me.PH15_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH15_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH15_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH15_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH15_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH15_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH15_lbl.Location = New Point(10, 30)
        Me.PH15_lbl.Name = "PH15_lbl"
        Me.PH15_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH15_lbl.TabIndex = 14
        Me.PH15_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH15_lbl, "First Exposed Group 1")
        ' 
        ' PH16_lbl
        ' 
        Me.PH16_lbl.AllowDrop = True
        Me.PH16_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH16_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH16_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH16_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH16_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH16_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH16_lbl.Location = New Point(40, 30)
        Me.PH16_lbl.Name = "PH16_lbl"
        Me.PH16_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH16_lbl.TabIndex = 15
        Me.PH16_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH16_lbl, "First Exposed Group 2")
        ' 
        ' PH17_lbl
        ' 
        Me.PH17_lbl.AllowDrop = True
        Me.PH17_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH17_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH17_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH17_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH17_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH17_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH17_lbl.Location = New Point(70, 30)
        Me.PH17_lbl.Name = "PH17_lbl"
        Me.PH17_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH17_lbl.TabIndex = 16
        Me.PH17_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH17_lbl, "First Exposed Group 3")
        ' 
        ' PH18_lbl
        ' 
        Me.PH18_lbl.AllowDrop = True
        Me.PH18_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH18_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH18_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH18_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH18_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH18_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH18_lbl.Location = New Point(100, 30)
        Me.PH18_lbl.Name = "PH18_lbl"
        Me.PH18_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH18_lbl.TabIndex = 17
        Me.PH18_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH18_lbl, "First Exposed Group 4")
        ' 
        ' PH19_lbl
        ' 
        Me.PH19_lbl.AllowDrop = True
        Me.PH19_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH19_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH19_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH19_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH19_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH19_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH19_lbl.Location = New Point(135, 30)
        Me.PH19_lbl.Name = "PH19_lbl"
        Me.PH19_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH19_lbl.TabIndex = 18
        Me.PH19_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH19_lbl, "Second Exposed Group 1")
        ' 
        ' PH20_lbl
        ' 
        Me.PH20_lbl.AllowDrop = True
        Me.PH20_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH20_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH20_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH20_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH20_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH20_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH20_lbl.Location = New Point(165, 30)
        Me.PH20_lbl.Name = "PH20_lbl"
        Me.PH20_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH20_lbl.TabIndex = 19
        Me.PH20_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' PH21_lbl
        ' 
        Me.PH21_lbl.AllowDrop = True
        Me.PH21_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH21_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH21_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH21_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH21_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH21_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH21_lbl.Location = New Point(195, 30)
        Me.PH21_lbl.Name = "PH21_lbl"
        Me.PH21_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH21_lbl.TabIndex = 20
        Me.PH21_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' PH22_lbl
        ' 
        Me.PH22_lbl.AllowDrop = True
        Me.PH22_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH22_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH22_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH22_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH22_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH22_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH22_lbl.Location = New Point(225, 30)
        Me.PH22_lbl.Name = "PH22_lbl"
        Me.PH22_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH22_lbl.TabIndex = 21
        Me.PH22_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' PH23_lbl
        ' 
        Me.PH23_lbl.AllowDrop = True
        Me.PH23_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH23_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH23_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH23_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH23_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH23_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH23_lbl.Location = New Point(260, 30)
        Me.PH23_lbl.Name = "PH23_lbl"
        Me.PH23_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH23_lbl.TabIndex = 22
        Me.PH23_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH23_lbl, "Third Exposed Group 1")
        ' 
        ' PH24_lbl
        ' 
        Me.PH24_lbl.AllowDrop = True
        Me.PH24_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH24_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH24_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH24_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH24_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH24_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH24_lbl.Location = New Point(290, 30)
        Me.PH24_lbl.Name = "PH24_lbl"
        Me.PH24_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH24_lbl.TabIndex = 23
        Me.PH24_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' PH25_lbl
        ' 
        Me.PH25_lbl.AllowDrop = True
        Me.PH25_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH25_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH25_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH25_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH25_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH25_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH25_lbl.Location = New Point(320, 30)
        Me.PH25_lbl.Name = "PH25_lbl"
        Me.PH25_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH25_lbl.TabIndex = 24
        Me.PH25_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' PH26_lbl
        ' 
        Me.PH26_lbl.AllowDrop = True
        Me.PH26_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH26_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH26_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH26_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH26_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH26_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH26_lbl.Location = New Point(350, 30)
        Me.PH26_lbl.Name = "PH26_lbl"
        Me.PH26_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH26_lbl.TabIndex = 25
        Me.PH26_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' PH27_lbl
        ' 
        Me.PH27_lbl.AllowDrop = True
        Me.PH27_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH27_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH27_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH27_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH27_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH27_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH27_lbl.Location = New Point(385, 30)
        Me.PH27_lbl.Name = "PH27_lbl"
        Me.PH27_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH27_lbl.TabIndex = 26
        Me.PH27_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH27_lbl, "Fourth Exposed Group 1")
        ' 
        ' PH28_lbl
        ' 
        Me.PH28_lbl.AllowDrop = True
        Me.PH28_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH28_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH28_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH28_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH28_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH28_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH28_lbl.Location = New Point(415, 30)
        Me.PH28_lbl.Name = "PH28_lbl"
        Me.PH28_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH28_lbl.TabIndex = 27
        Me.PH28_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' PH29_lbl
        ' 
        Me.PH29_lbl.AllowDrop = True
        Me.PH29_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH29_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH29_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH29_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH29_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH29_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH29_lbl.Location = New Point(445, 30)
        Me.PH29_lbl.Name = "PH29_lbl"
        Me.PH29_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH29_lbl.TabIndex = 28
        Me.PH29_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' PH30_lbl
        ' 
        Me.PH30_lbl.AllowDrop = True
        Me.PH30_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH30_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH30_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH30_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH30_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH30_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH30_lbl.Location = New Point(475, 30)
        Me.PH30_lbl.Name = "PH30_lbl"
        Me.PH30_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH30_lbl.TabIndex = 29
        Me.PH30_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' PH31_lbl
        ' 
        Me.PH31_lbl.AllowDrop = True
        Me.PH31_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH31_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH31_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH31_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH31_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH31_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH31_lbl.Location = New Point(510, 30)
        Me.PH31_lbl.Name = "PH31_lbl"
        Me.PH31_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH31_lbl.TabIndex = 30
        Me.PH31_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH31_lbl, "Pair Group 1")
        ' 
        ' PH32_lbl
        ' 
        Me.PH32_lbl.AllowDrop = True
        Me.PH32_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH32_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH32_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH32_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH32_lbl.Font = New Drawing.Font("Tahoma", 8.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH32_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH32_lbl.Location = New Point(540, 30)
        Me.PH32_lbl.Name = "PH32_lbl"
        Me.PH32_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH32_lbl.TabIndex = 31
        Me.PH32_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH32_lbl, "Pair Group 2")
        ' 
        ' PH33_lbl
        ' 
        Me.PH33_lbl.AllowDrop = True
        Me.PH33_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH33_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH33_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH33_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH33_lbl.Font = New Drawing.Font("Viner Hand ITC", 12.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH33_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH33_lbl.Location = New Point(580, 75)
        Me.PH33_lbl.Name = "PH33_lbl"
        Me.PH33_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH33_lbl.TabIndex = 32
        Me.PH33_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH33_lbl, "Flower or Season")
        ' 
        ' PH34_lbl
        ' 
        Me.PH34_lbl.AllowDrop = True
        Me.PH34_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH34_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH34_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH34_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH34_lbl.Font = New Drawing.Font("Viner Hand ITC", 12.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH34_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH34_lbl.Location = New Point(610, 75)
        Me.PH34_lbl.Name = "PH34_lbl"
        Me.PH34_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH34_lbl.TabIndex = 33
        Me.PH34_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH34_lbl, "Flower or Season")
        ' 
        ' PH35_lbl
        ' 
        Me.PH35_lbl.AllowDrop = True
        Me.PH35_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH35_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH35_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH35_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH35_lbl.Font = New Drawing.Font("Viner Hand ITC", 12.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH35_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH35_lbl.Location = New Point(640, 75)
        Me.PH35_lbl.Name = "PH35_lbl"
        Me.PH35_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH35_lbl.TabIndex = 34
        Me.PH35_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH35_lbl, "Flower or Season")
        ' 
        ' PH36_lbl
        ' 
        Me.PH36_lbl.AllowDrop = True
        Me.PH36_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH36_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH36_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH36_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH36_lbl.Font = New Drawing.Font("Viner Hand ITC", 12.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH36_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH36_lbl.Location = New Point(670, 75)
        Me.PH36_lbl.Name = "PH36_lbl"
        Me.PH36_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH36_lbl.TabIndex = 35
        Me.PH36_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH36_lbl, "Flower or Season")
        ' 
        ' PH37_lbl
        ' 
        Me.PH37_lbl.AllowDrop = True
        Me.PH37_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH37_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH37_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH37_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH37_lbl.Font = New Drawing.Font("Viner Hand ITC", 12.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH37_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH37_lbl.Location = New Point(580, 20)
        Me.PH37_lbl.Name = "PH37_lbl"
        Me.PH37_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH37_lbl.TabIndex = 36
        Me.PH37_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH37_lbl, "Flower or Season")
        ' 
        ' PH38_lbl
        ' 
        Me.PH38_lbl.AllowDrop = True
        Me.PH38_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH38_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH38_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH38_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH38_lbl.Font = New Drawing.Font("Viner Hand ITC", 12.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH38_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH38_lbl.Location = New Point(610, 20)
        Me.PH38_lbl.Name = "PH38_lbl"
        Me.PH38_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH38_lbl.TabIndex = 37
    End Sub 'InitializeComponentPart4

End Class
