Partial Public Class TableTop_form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.PH38_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH38_lbl, "Flower or Season")
        Me.PH39_lbl.AllowDrop = True
        Me.PH39_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH39_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH39_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH39_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH39_lbl.Font = New System.Drawing.Font("Viner Hand ITC", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH39_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH39_lbl.Location = New System.Drawing.Point(640, 20)
        Me.PH39_lbl.Name = "PH39_lbl"
        Me.PH39_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH39_lbl.TabIndex = 38
        Me.PH39_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH39_lbl, "Flower or Season")
        Me.PH40_lbl.AllowDrop = True
        Me.PH40_lbl.BackColor = System.Drawing.Color.DodgerBlue
        Me.PH40_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PH40_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PH40_lbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PH40_lbl.Font = New System.Drawing.Font("Viner Hand ITC", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PH40_lbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PH40_lbl.Location = New System.Drawing.Point(670, 20)
        Me.PH40_lbl.Name = "PH40_lbl"
        Me.PH40_lbl.Size = New System.Drawing.Size(30, 48)
        Me.PH40_lbl.TabIndex = 39
        Me.PH40_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PH40_lbl, "Flower or Season")
        Me.Sort_ckbx.BackColor = System.Drawing.Color.DodgerBlue
        Me.Sort_ckbx.Checked = True
        Me.Sort_ckbx.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Sort_ckbx.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Sort_ckbx.Font = New System.Drawing.Font("Viner Hand ITC", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sort_ckbx.Location = New System.Drawing.Point(610, 125)
        Me.Sort_ckbx.Name = "Sort_ckbx"
        Me.Sort_ckbx.Size = New System.Drawing.Size(65, 20)
        Me.Sort_ckbx.TabIndex = 40
        Me.Sort_ckbx.Text = "sort"
        Me.Sort_ckbx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpenFileDialog1.Multiselect = True
        Me.OpenFileDialog1.Title = "Load a Saved Game"
        Me.NorthHand_grpbx.BackColor = System.Drawing.Color.Khaki
        Me.NorthHand_grpbx.Controls.Add(Me.TILE01_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE02_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE03_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE04_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE05_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE06_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE07_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE08_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE09_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE10_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE11_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE12_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE13_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE14_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE15_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE16_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE17_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE18_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE19_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE20_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE21_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE22_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE23_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE24_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE25_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE26_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE27_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE28_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE29_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE30_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE31_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE32_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE33_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE34_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE35_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE36_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE37_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE38_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE39_N)
        Me.NorthHand_grpbx.Controls.Add(Me.TILE40_N)
        Me.NorthHand_grpbx.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.NorthHand_grpbx.Font = New System.Drawing.Font("Viner Hand ITC", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorthHand_grpbx.Location = New System.Drawing.Point(200, 5)
        Me.NorthHand_grpbx.Name = "NorthHand_grpbx"
        Me.NorthHand_grpbx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NorthHand_grpbx.Size = New System.Drawing.Size(110, 575)
        Me.NorthHand_grpbx.TabIndex = 101
        Me.NorthHand_grpbx.TabStop = False
        Me.NorthHand_grpbx.Text = "North"
        Me.ToolTip1.SetToolTip(Me.NorthHand_grpbx, "North Rack")
        Me.TILE01_N.BackColor = System.Drawing.Color.Silver
        Me.TILE01_N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE01_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE01_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE01_N.Location = New System.Drawing.Point(10, 15)
        Me.TILE01_N.Name = "TILE01_N"
        Me.TILE01_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE01_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE01_N.TabIndex = 18
        Me.TILE01_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE02_N.BackColor = System.Drawing.Color.Silver
        Me.TILE02_N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE02_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE02_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE02_N.Location = New System.Drawing.Point(10, 40)
        Me.TILE02_N.Name = "TILE02_N"
        Me.TILE02_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE02_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE02_N.TabIndex = 19
        Me.TILE02_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE03_N.BackColor = System.Drawing.Color.Silver
        Me.TILE03_N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE03_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE03_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE03_N.Location = New System.Drawing.Point(10, 65)
        Me.TILE03_N.Name = "TILE03_N"
        Me.TILE03_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE03_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE03_N.TabIndex = 20
        Me.TILE03_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE04_N.BackColor = System.Drawing.Color.Silver
        Me.TILE04_N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE04_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE04_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE04_N.Location = New System.Drawing.Point(10, 90)
        Me.TILE04_N.Name = "TILE04_N"
        Me.TILE04_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE04_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE04_N.TabIndex = 21
        Me.TILE04_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE05_N.BackColor = System.Drawing.Color.Silver
        Me.TILE05_N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE05_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE05_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE05_N.Location = New System.Drawing.Point(10, 115)
        Me.TILE05_N.Name = "TILE05_N"
        Me.TILE05_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE05_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE05_N.TabIndex = 22
        Me.TILE05_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE06_N.BackColor = System.Drawing.Color.Silver
        Me.TILE06_N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE06_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE06_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE06_N.Location = New System.Drawing.Point(10, 140)
        Me.TILE06_N.Name = "TILE06_N"
        Me.TILE06_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE06_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE06_N.TabIndex = 23
        Me.TILE06_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE07_N.BackColor = System.Drawing.Color.Silver
        Me.TILE07_N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE07_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE07_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE07_N.Location = New System.Drawing.Point(10, 165)
        Me.TILE07_N.Name = "TILE07_N"
        Me.TILE07_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE07_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE07_N.TabIndex = 24
        Me.TILE07_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE08_N.BackColor = System.Drawing.Color.Silver
        Me.TILE08_N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE08_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE08_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE08_N.Location = New System.Drawing.Point(10, 190)
        Me.TILE08_N.Name = "TILE08_N"
        Me.TILE08_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE08_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE08_N.TabIndex = 25
        Me.TILE08_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE09_N.BackColor = System.Drawing.Color.Silver
        Me.TILE09_N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE09_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE09_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE09_N.Location = New System.Drawing.Point(10, 215)
        Me.TILE09_N.Name = "TILE09_N"
        Me.TILE09_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE09_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE09_N.TabIndex = 26
        Me.TILE09_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE10_N.BackColor = System.Drawing.Color.Silver
        Me.TILE10_N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE10_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE10_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE10_N.Location = New System.Drawing.Point(10, 240)
        Me.TILE10_N.Name = "TILE10_N"
        Me.TILE10_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE10_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE10_N.TabIndex = 27
        Me.TILE10_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE11_N.BackColor = System.Drawing.Color.Silver
        Me.TILE11_N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE11_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE11_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE11_N.Location = New System.Drawing.Point(10, 265)
        Me.TILE11_N.Name = "TILE11_N"
        Me.TILE11_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE11_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE11_N.TabIndex = 28
        Me.TILE11_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE12_N.BackColor = System.Drawing.Color.Silver
        Me.TILE12_N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE12_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE12_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE12_N.Location = New System.Drawing.Point(10, 290)
        Me.TILE12_N.Name = "TILE12_N"
        Me.TILE12_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE12_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE12_N.TabIndex = 29
        Me.TILE12_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE13_N.BackColor = System.Drawing.Color.Silver
        Me.TILE13_N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE13_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE13_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE13_N.Location = New System.Drawing.Point(10, 315)
        Me.TILE13_N.Name = "TILE13_N"
        Me.TILE13_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE13_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE13_N.TabIndex = 30
        Me.TILE13_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE14_N.BackColor = System.Drawing.Color.Silver
        Me.TILE14_N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE14_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE14_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE14_N.Location = New System.Drawing.Point(10, 340)
        Me.TILE14_N.Name = "TILE14_N"
        Me.TILE14_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE14_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE14_N.TabIndex = 31
        Me.TILE14_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE15_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE15_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE15_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE15_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE15_N.Location = New System.Drawing.Point(55, 25)
        Me.TILE15_N.Name = "TILE15_N"
        Me.TILE15_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE15_N.Size = New System.Drawing.Size(48, 30)
        Me.TILE15_N.TabIndex = 0
        Me.TILE15_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE16_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE16_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE16_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE16_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE16_N.Location = New System.Drawing.Point(55, 55)
        Me.TILE16_N.Name = "TILE16_N"
        Me.TILE16_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE16_N.Size = New System.Drawing.Size(48, 30)
        Me.TILE16_N.TabIndex = 1
        Me.TILE16_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE17_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE17_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE17_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE17_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE17_N.Location = New System.Drawing.Point(55, 85)
        Me.TILE17_N.Name = "TILE17_N"
        Me.TILE17_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE17_N.Size = New System.Drawing.Size(48, 30)
        Me.TILE17_N.TabIndex = 2
        Me.TILE17_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE18_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE18_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE18_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE18_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE18_N.Location = New System.Drawing.Point(55, 115)
        Me.TILE18_N.Name = "TILE18_N"
        Me.TILE18_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE18_N.Size = New System.Drawing.Size(48, 30)
        Me.TILE18_N.TabIndex = 3
        Me.TILE18_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE19_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE19_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE19_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE19_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE19_N.Location = New System.Drawing.Point(55, 145)
        Me.TILE19_N.Name = "TILE19_N"
        Me.TILE19_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE19_N.Size = New System.Drawing.Size(48, 30)
        Me.TILE19_N.TabIndex = 4
        Me.TILE19_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE20_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE20_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE20_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE20_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE20_N.Location = New System.Drawing.Point(55, 175)
        Me.TILE20_N.Name = "TILE20_N"
        Me.TILE20_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE20_N.Size = New System.Drawing.Size(48, 30)
        Me.TILE20_N.TabIndex = 5
        Me.TILE20_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE21_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE21_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE21_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE21_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE21_N.Location = New System.Drawing.Point(55, 205)
        Me.TILE21_N.Name = "TILE21_N"
        Me.TILE21_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE21_N.Size = New System.Drawing.Size(48, 30)
        Me.TILE21_N.TabIndex = 6
        Me.TILE21_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE22_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE22_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE22_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE22_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE22_N.Location = New System.Drawing.Point(55, 235)
        Me.TILE22_N.Name = "TILE22_N"
        Me.TILE22_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE22_N.Size = New System.Drawing.Size(48, 30)
        Me.TILE22_N.TabIndex = 7
        Me.TILE22_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE23_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE23_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE23_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE23_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE23_N.Location = New System.Drawing.Point(55, 265)
        Me.TILE23_N.Name = "TILE23_N"
        Me.TILE23_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE23_N.Size = New System.Drawing.Size(48, 30)
        Me.TILE23_N.TabIndex = 8
        Me.TILE23_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE24_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE24_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE24_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE24_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE24_N.Location = New System.Drawing.Point(55, 295)
        Me.TILE24_N.Name = "TILE24_N"
        Me.TILE24_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE24_N.Size = New System.Drawing.Size(48, 30)
        Me.TILE24_N.TabIndex = 9
        Me.TILE24_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE25_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE25_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE25_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE25_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE25_N.Location = New System.Drawing.Point(55, 325)
        Me.TILE25_N.Name = "TILE25_N"
        Me.TILE25_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE25_N.Size = New System.Drawing.Size(48, 30)
        Me.TILE25_N.TabIndex = 10
        Me.TILE25_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE26_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE26_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE26_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE26_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE26_N.Location = New System.Drawing.Point(55, 355)
        Me.TILE26_N.Name = "TILE26_N"
        Me.TILE26_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE26_N.Size = New System.Drawing.Size(48, 30)
        Me.TILE26_N.TabIndex = 11
        Me.TILE26_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE27_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE27_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE27_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE27_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE27_N.Location = New System.Drawing.Point(55, 385)
        Me.TILE27_N.Name = "TILE27_N"
        Me.TILE27_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE27_N.Size = New System.Drawing.Size(48, 30)
        Me.TILE27_N.TabIndex = 12
        Me.TILE27_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE28_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE28_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE28_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE28_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE28_N.Location = New System.Drawing.Point(55, 415)
        Me.TILE28_N.Name = "TILE28_N"
        Me.TILE28_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE28_N.Size = New System.Drawing.Size(48, 30)
        Me.TILE28_N.TabIndex = 13
        Me.TILE28_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE29_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE29_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE29_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE29_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE29_N.Location = New System.Drawing.Point(55, 445)
        Me.TILE29_N.Name = "TILE29_N"
        Me.TILE29_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE29_N.Size = New System.Drawing.Size(48, 30)
        Me.TILE29_N.TabIndex = 14
        Me.TILE29_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE30_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE30_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE30_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE30_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE30_N.Location = New System.Drawing.Point(55, 475)
        Me.TILE30_N.Name = "TILE30_N"
        Me.TILE30_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE30_N.Size = New System.Drawing.Size(48, 30)
        Me.TILE30_N.TabIndex = 15
        Me.TILE30_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE31_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE31_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE31_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE31_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE31_N.Location = New System.Drawing.Point(55, 505)
        Me.TILE31_N.Name = "TILE31_N"
        Me.TILE31_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE31_N.Size = New System.Drawing.Size(48, 30)
        Me.TILE31_N.TabIndex = 16
        Me.TILE31_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE32_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE32_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE32_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE32_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE32_N.Location = New System.Drawing.Point(55, 535)
        Me.TILE32_N.Name = "TILE32_N"
        Me.TILE32_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE32_N.Size = New System.Drawing.Size(48, 30)
        Me.TILE32_N.TabIndex = 17
        Me.TILE32_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE33_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE33_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE33_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE33_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE33_N.Location = New System.Drawing.Point(10, 370)
        Me.TILE33_N.Name = "TILE33_N"
        Me.TILE33_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE33_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE33_N.TabIndex = 32
        Me.TILE33_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE34_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE34_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE34_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE34_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE34_N.Location = New System.Drawing.Point(10, 395)
        Me.TILE34_N.Name = "TILE34_N"
        Me.TILE34_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE34_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE34_N.TabIndex = 33
        Me.TILE34_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE35_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE35_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE35_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE35_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE35_N.Location = New System.Drawing.Point(10, 420)
        Me.TILE35_N.Name = "TILE35_N"
        Me.TILE35_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE35_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE35_N.TabIndex = 34
        Me.TILE35_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE36_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE36_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE36_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE36_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE36_N.Location = New System.Drawing.Point(10, 445)
        Me.TILE36_N.Name = "TILE36_N"
        Me.TILE36_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE36_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE36_N.TabIndex = 35
        Me.TILE36_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE37_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE37_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE37_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE37_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE37_N.Location = New System.Drawing.Point(10, 470)
        Me.TILE37_N.Name = "TILE37_N"
        Me.TILE37_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE37_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE37_N.TabIndex = 36
        Me.TILE37_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE38_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE38_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE38_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE38_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE38_N.Location = New System.Drawing.Point(10, 495)
        Me.TILE38_N.Name = "TILE38_N"
        Me.TILE38_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE38_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE38_N.TabIndex = 37
        Me.TILE38_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE39_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE39_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE39_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE39_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE39_N.Location = New System.Drawing.Point(10, 520)
        Me.TILE39_N.Name = "TILE39_N"
        Me.TILE39_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE39_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE39_N.TabIndex = 38
        Me.TILE39_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE40_N.BackColor = System.Drawing.Color.Khaki
        Me.TILE40_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE40_N.ForeColor = System.Drawing.Color.Transparent
        Me.TILE40_N.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE40_N.Location = New System.Drawing.Point(10, 545)
        Me.TILE40_N.Name = "TILE40_N"
        Me.TILE40_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE40_N.Size = New System.Drawing.Size(39, 25)
        Me.TILE40_N.TabIndex = 39
        Me.TILE40_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WestHand_grpbx.BackColor = System.Drawing.Color.Coral
        Me.WestHand_grpbx.Controls.Add(Me.TILE01_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE02_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE03_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE04_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE05_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE06_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE07_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE08_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE09_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE10_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE11_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE12_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE13_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE14_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE15_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE16_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE17_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE18_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE19_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE20_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE21_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE22_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE23_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE24_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE25_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE26_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE27_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE28_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE29_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE30_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE31_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE32_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE33_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE34_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE35_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE36_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE37_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE38_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE39_W)
        Me.WestHand_grpbx.Controls.Add(Me.TILE40_W)
        Me.WestHand_grpbx.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.WestHand_grpbx.Font = New System.Drawing.Font("Viner Hand ITC", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WestHand_grpbx.Location = New System.Drawing.Point(320, 5)
        Me.WestHand_grpbx.Name = "WestHand_grpbx"
        Me.WestHand_grpbx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WestHand_grpbx.Size = New System.Drawing.Size(565, 115)
        Me.WestHand_grpbx.TabIndex = 102
        Me.WestHand_grpbx.TabStop = False
        Me.WestHand_grpbx.Text = "West"
        Me.ToolTip1.SetToolTip(Me.WestHand_grpbx, "West Rack")
        Me.TILE01_W.BackColor = System.Drawing.Color.Silver
        Me.TILE01_W.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE01_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE01_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE01_W.Location = New System.Drawing.Point(535, 15)
        Me.TILE01_W.Name = "TILE01_W"
        Me.TILE01_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE01_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE01_W.TabIndex = 18
        Me.TILE01_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TILE02_W.BackColor = System.Drawing.Color.Silver
        Me.TILE02_W.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE02_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE02_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE02_W.Location = New System.Drawing.Point(510, 15)
        Me.TILE02_W.Name = "TILE02_W"
        Me.TILE02_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE02_W.Size = New System.Drawing.Size(25, 39)
    End Sub

End Class
