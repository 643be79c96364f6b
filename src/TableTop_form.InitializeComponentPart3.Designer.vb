#Region "Imports"
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Media
Imports System.Drawing.Drawing2D

#End Region

Partial Public Class TableTop_form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.TILE12_S.Location = New System.Drawing.Point(65, 270)
        Me.TILE12_S.Name = "TILE12_S"
        Me.TILE12_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE12_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE12_S.TabIndex = 29
        Me.TILE12_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE13_S.BackColor = System.Drawing.Color.Silver
        Me.TILE13_S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE13_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE13_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE13_S.Location = New System.Drawing.Point(65, 245)
        Me.TILE13_S.Name = "TILE13_S"
        Me.TILE13_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE13_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE13_S.TabIndex = 30
        Me.TILE13_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE14_S.BackColor = System.Drawing.Color.Silver
        Me.TILE14_S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE14_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE14_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE14_S.Location = New System.Drawing.Point(65, 220)
        Me.TILE14_S.Name = "TILE14_S"
        Me.TILE14_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE14_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE14_S.TabIndex = 31
        Me.TILE14_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE15_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE15_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE15_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE15_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE15_S.Location = New System.Drawing.Point(10, 530)
        Me.TILE15_S.Name = "TILE15_S"
        Me.TILE15_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE15_S.Size = New System.Drawing.Size(48, 30)
        Me.TILE15_S.TabIndex = 0
        Me.TILE15_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE16_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE16_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE16_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE16_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE16_S.Location = New System.Drawing.Point(10, 500)
        Me.TILE16_S.Name = "TILE16_S"
        Me.TILE16_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE16_S.Size = New System.Drawing.Size(48, 30)
        Me.TILE16_S.TabIndex = 1
        Me.TILE16_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE17_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE17_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE17_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE17_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE17_S.Location = New System.Drawing.Point(10, 470)
        Me.TILE17_S.Name = "TILE17_S"
        Me.TILE17_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE17_S.Size = New System.Drawing.Size(48, 30)
        Me.TILE17_S.TabIndex = 2
        Me.TILE17_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE18_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE18_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE18_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE18_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE18_S.Location = New System.Drawing.Point(10, 440)
        Me.TILE18_S.Name = "TILE18_S"
        Me.TILE18_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE18_S.Size = New System.Drawing.Size(48, 30)
        Me.TILE18_S.TabIndex = 3
        Me.TILE18_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE19_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE19_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE19_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE19_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE19_S.Location = New System.Drawing.Point(10, 410)
        Me.TILE19_S.Name = "TILE19_S"
        Me.TILE19_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE19_S.Size = New System.Drawing.Size(48, 30)
        Me.TILE19_S.TabIndex = 4
        Me.TILE19_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE20_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE20_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE20_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE20_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE20_S.Location = New System.Drawing.Point(10, 380)
        Me.TILE20_S.Name = "TILE20_S"
        Me.TILE20_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE20_S.Size = New System.Drawing.Size(48, 30)
        Me.TILE20_S.TabIndex = 5
        Me.TILE20_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE21_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE21_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE21_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE21_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE21_S.Location = New System.Drawing.Point(10, 350)
        Me.TILE21_S.Name = "TILE21_S"
        Me.TILE21_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE21_S.Size = New System.Drawing.Size(48, 30)
        Me.TILE21_S.TabIndex = 6
        Me.TILE21_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE22_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE22_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE22_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE22_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE22_S.Location = New System.Drawing.Point(10, 320)
        Me.TILE22_S.Name = "TILE22_S"
        Me.TILE22_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE22_S.Size = New System.Drawing.Size(48, 30)
        Me.TILE22_S.TabIndex = 7
        Me.TILE22_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE23_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE23_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE23_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE23_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE23_S.Location = New System.Drawing.Point(10, 290)
        Me.TILE23_S.Name = "TILE23_S"
        Me.TILE23_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE23_S.Size = New System.Drawing.Size(48, 30)
        Me.TILE23_S.TabIndex = 8
        Me.TILE23_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE24_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE24_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE24_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE24_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE24_S.Location = New System.Drawing.Point(10, 260)
        Me.TILE24_S.Name = "TILE24_S"
        Me.TILE24_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE24_S.Size = New System.Drawing.Size(48, 30)
        Me.TILE24_S.TabIndex = 9
        Me.TILE24_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE25_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE25_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE25_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE25_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE25_S.Location = New System.Drawing.Point(10, 230)
        Me.TILE25_S.Name = "TILE25_S"
        Me.TILE25_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE25_S.Size = New System.Drawing.Size(48, 30)
        Me.TILE25_S.TabIndex = 10
        Me.TILE25_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE26_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE26_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE26_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE26_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE26_S.Location = New System.Drawing.Point(10, 200)
        Me.TILE26_S.Name = "TILE26_S"
        Me.TILE26_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE26_S.Size = New System.Drawing.Size(48, 30)
        Me.TILE26_S.TabIndex = 11
        Me.TILE26_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE27_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE27_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE27_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE27_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE27_S.Location = New System.Drawing.Point(10, 170)
        Me.TILE27_S.Name = "TILE27_S"
        Me.TILE27_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE27_S.Size = New System.Drawing.Size(48, 30)
        Me.TILE27_S.TabIndex = 12
        Me.TILE27_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE28_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE28_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE28_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE28_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE28_S.Location = New System.Drawing.Point(10, 140)
        Me.TILE28_S.Name = "TILE28_S"
        Me.TILE28_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE28_S.Size = New System.Drawing.Size(48, 30)
        Me.TILE28_S.TabIndex = 13
        Me.TILE28_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE29_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE29_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE29_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE29_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE29_S.Location = New System.Drawing.Point(10, 110)
        Me.TILE29_S.Name = "TILE29_S"
        Me.TILE29_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE29_S.Size = New System.Drawing.Size(48, 30)
        Me.TILE29_S.TabIndex = 14
        Me.TILE29_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE30_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE30_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE30_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE30_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE30_S.Location = New System.Drawing.Point(10, 80)
        Me.TILE30_S.Name = "TILE30_S"
        Me.TILE30_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE30_S.Size = New System.Drawing.Size(48, 30)
        Me.TILE30_S.TabIndex = 15
        Me.TILE30_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE31_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE31_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE31_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE31_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE31_S.Location = New System.Drawing.Point(10, 50)
        Me.TILE31_S.Name = "TILE31_S"
        Me.TILE31_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE31_S.Size = New System.Drawing.Size(48, 30)
        Me.TILE31_S.TabIndex = 16
        Me.TILE31_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE32_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE32_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE32_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE32_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE32_S.Location = New System.Drawing.Point(10, 20)
        Me.TILE32_S.Name = "TILE32_S"
        Me.TILE32_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE32_S.Size = New System.Drawing.Size(48, 30)
        Me.TILE32_S.TabIndex = 17
        Me.TILE32_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE33_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE33_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE33_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE33_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE33_S.Location = New System.Drawing.Point(65, 190)
        Me.TILE33_S.Name = "TILE33_S"
        Me.TILE33_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE33_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE33_S.TabIndex = 32
        Me.TILE33_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE34_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE34_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE34_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE34_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE34_S.Location = New System.Drawing.Point(65, 165)
        Me.TILE34_S.Name = "TILE34_S"
        Me.TILE34_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE34_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE34_S.TabIndex = 33
        Me.TILE34_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE35_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE35_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE35_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE35_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE35_S.Location = New System.Drawing.Point(65, 140)
        Me.TILE35_S.Name = "TILE35_S"
        Me.TILE35_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE35_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE35_S.TabIndex = 34
        Me.TILE35_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE36_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE36_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE36_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE36_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE36_S.Location = New System.Drawing.Point(65, 115)
        Me.TILE36_S.Name = "TILE36_S"
        Me.TILE36_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE36_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE36_S.TabIndex = 35
        Me.TILE36_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE37_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE37_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE37_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE37_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE37_S.Location = New System.Drawing.Point(65, 90)
        Me.TILE37_S.Name = "TILE37_S"
        Me.TILE37_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE37_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE37_S.TabIndex = 36
        Me.TILE37_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE38_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE38_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE38_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE38_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE38_S.Location = New System.Drawing.Point(65, 65)
        Me.TILE38_S.Name = "TILE38_S"
        Me.TILE38_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE38_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE38_S.TabIndex = 37
        Me.TILE38_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE39_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE39_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE39_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE39_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE39_S.Location = New System.Drawing.Point(65, 40)
        Me.TILE39_S.Name = "TILE39_S"
        Me.TILE39_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE39_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE39_S.TabIndex = 38
        Me.TILE39_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.TILE40_S.BackColor = System.Drawing.Color.PaleVioletRed
        Me.TILE40_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE40_S.ForeColor = System.Drawing.Color.SandyBrown
        Me.TILE40_S.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE40_S.Location = New System.Drawing.Point(65, 15)
        Me.TILE40_S.Name = "TILE40_S"
        Me.TILE40_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE40_S.Size = New System.Drawing.Size(39, 25)
        Me.TILE40_S.TabIndex = 39
        Me.TILE40_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.QuitGame_btn.BackColor = System.Drawing.Color.Gold
        Me.QuitGame_btn.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuitGame_btn.Location = New System.Drawing.Point(25, 40)
        Me.QuitGame_btn.Name = "QuitGame_btn"
        Me.QuitGame_btn.Size = New System.Drawing.Size(115, 30)
        Me.QuitGame_btn.TabIndex = 85
        Me.QuitGame_btn.Text = "Quit"

        Me.SaveGame_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SaveGame_btn.BackColor = System.Drawing.Color.Plum
        Me.SaveGame_btn.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveGame_btn.Location = New System.Drawing.Point(110, 680)
        Me.SaveGame_btn.Name = "SaveGame_btn"
        Me.SaveGame_btn.Size = New System.Drawing.Size(70, 30)
        Me.SaveGame_btn.TabIndex = 80
        Me.SaveGame_btn.Text = "SAVE"
        Me.SaveGame_btn.Visible = False

        Me.NewGame_btn.BackColor = System.Drawing.Color.Gold
        Me.NewGame_btn.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewGame_btn.Location = New System.Drawing.Point(45, 70)
        Me.NewGame_btn.Name = "NewGame_btn"
        Me.NewGame_btn.Size = New System.Drawing.Size(115, 30)
        Me.NewGame_btn.TabIndex = 79
        Me.NewGame_btn.Text = "New Game"
        Me.ToolTip1.SetToolTip(Me.NewGame_btn, "Starts a new or saved game")

        Me.BuildWall_btn.BackColor = System.Drawing.Color.Gold
        Me.BuildWall_btn.Enabled = False
        Me.BuildWall_btn.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuildWall_btn.Location = New System.Drawing.Point(25, 100)
        Me.BuildWall_btn.Name = "BuildWall_btn"
        Me.BuildWall_btn.Size = New System.Drawing.Size(115, 30)
        Me.BuildWall_btn.TabIndex = 82
        Me.BuildWall_btn.Text = "Build Wall"
        Me.ToolTip1.SetToolTip(Me.BuildWall_btn, "Builds wall and shows Dice panel")

        Me.Info_txt.BackColor = System.Drawing.Color.Beige
        Me.Info_txt.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Info_txt.ForeColor = System.Drawing.Color.Brown
        Me.Info_txt.Location = New System.Drawing.Point(5, 140)
        Me.Info_txt.Multiline = True
        Me.Info_txt.Name = "Info_txt"
        Me.Info_txt.ReadOnly = True
        Me.Info_txt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Info_txt.Size = New System.Drawing.Size(190, 440)
        Me.Info_txt.TabIndex = 84
        Me.Info_txt.Text = "Game Info"
        Me.Info_txt.WordWrap = False

        Me.Score_txt.AutoSize = False
        Me.Score_txt.BackColor = System.Drawing.Color.Beige
        Me.Score_txt.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Score_txt.ForeColor = System.Drawing.Color.Brown
        Me.Score_txt.Location = New System.Drawing.Point(335, 135)
        Me.Score_txt.Multiline = True
        Me.Score_txt.Name = "Score_txt"
        Me.Score_txt.ReadOnly = True
        Me.Score_txt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Score_txt.Size = New System.Drawing.Size(365, 430)
        Me.Score_txt.TabIndex = 96
        Me.Score_txt.Text = ""
        Me.Score_txt.Visible = False
        Me.Score_txt.WordWrap = False

        Me.SICWOO_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SICWOO_btn.BackColor = System.Drawing.Color.DodgerBlue
        Me.SICWOO_btn.Enabled = False
        Me.SICWOO_btn.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SICWOO_btn.Location = New System.Drawing.Point(919, 710)
        Me.SICWOO_btn.Name = "SICWOO_btn"
        Me.SICWOO_btn.Size = New System.Drawing.Size(85, 30)
        Me.SICWOO_btn.TabIndex = 77
        Me.SICWOO_btn.Text = "SIC WOO"
        Me.SICWOO_btn.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me.PAIR_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PAIR_btn.BackColor = System.Drawing.Color.Gold
        Me.PAIR_btn.Enabled = False
        Me.PAIR_btn.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAIR_btn.Location = New System.Drawing.Point(934, 680)
        Me.PAIR_btn.Name = "PAIR_btn"
        Me.PAIR_btn.Size = New System.Drawing.Size(85, 30)
        Me.PAIR_btn.TabIndex = 76
        Me.PAIR_btn.Text = "PAIR"
        Me.PAIR_btn.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me.KONG_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KONG_btn.BackColor = System.Drawing.Color.DodgerBlue
        Me.KONG_btn.Enabled = False
        Me.KONG_btn.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KONG_btn.Location = New System.Drawing.Point(919, 590)
        Me.KONG_btn.Name = "KONG_btn"
        Me.KONG_btn.Size = New System.Drawing.Size(85, 30)
        Me.KONG_btn.TabIndex = 75
        Me.KONG_btn.Text = "KONG"
        Me.KONG_btn.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me.PUNG_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PUNG_btn.BackColor = System.Drawing.Color.Gold
        Me.PUNG_btn.Enabled = False
        Me.PUNG_btn.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PUNG_btn.Location = New System.Drawing.Point(919, 650)
        Me.PUNG_btn.Name = "PUNG_btn"
        Me.PUNG_btn.Size = New System.Drawing.Size(85, 30)
        Me.PUNG_btn.TabIndex = 74
        Me.PUNG_btn.Text = "PUNG"
        Me.PUNG_btn.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me.CHOW_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CHOW_btn.BackColor = System.Drawing.Color.Gold
        Me.CHOW_btn.Enabled = False
        Me.CHOW_btn.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHOW_btn.Location = New System.Drawing.Point(934, 620)
        Me.CHOW_btn.Name = "CHOW_btn"
        Me.CHOW_btn.Size = New System.Drawing.Size(85, 30)
        Me.CHOW_btn.TabIndex = 73
        Me.CHOW_btn.Text = "CHOW"
        Me.CHOW_btn.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me.Options_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Options_btn.BackColor = System.Drawing.Color.Plum
        Me.Options_btn.Enabled = False
        Me.Options_btn.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Options_btn.Location = New System.Drawing.Point(55, 590)
        Me.Options_btn.Name = "Options_btn"
        Me.Options_btn.Size = New System.Drawing.Size(95, 30)
        Me.Options_btn.TabIndex = 89
        Me.Options_btn.Text = "OPTIONS"
        Me.ToolTip1.SetToolTip(Me.Options_btn, "1")

        Me.SetUp_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SetUp_btn.BackColor = System.Drawing.Color.Plum
        Me.SetUp_btn.Enabled = False
        Me.SetUp_btn.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetUp_btn.Location = New System.Drawing.Point(110, 620)
        Me.SetUp_btn.Name = "SetUp_btn"
        Me.SetUp_btn.Size = New System.Drawing.Size(70, 30)
        Me.SetUp_btn.TabIndex = 93
        Me.SetUp_btn.Text = "SETUP"
        Me.SetUp_btn.Visible = False

        Me.Help_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Help_btn.BackColor = System.Drawing.Color.Plum
        Me.Help_btn.Enabled = False
        Me.Help_btn.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Help_btn.Location = New System.Drawing.Point(20, 620)
        Me.Help_btn.Name = "Help_btn"
        Me.Help_btn.Size = New System.Drawing.Size(75, 30)
        Me.Help_btn.TabIndex = 91
        Me.Help_btn.Text = "HELP"
        Me.Help_btn.Visible = False

        Me.Print_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Print_btn.BackColor = System.Drawing.Color.Plum
        Me.Print_btn.Enabled = False
        Me.Print_btn.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print_btn.Location = New System.Drawing.Point(65, 710)
        Me.Print_btn.Name = "Print_btn"
        Me.Print_btn.Size = New System.Drawing.Size(75, 30)
        Me.Print_btn.TabIndex = 90
        Me.Print_btn.Text = "PRINT"
        Me.Print_btn.Visible = False

        Me.TabControl1.Controls.Add(Me.GAMETAB)
        Me.TabControl1.Controls.Add(Me.RACKTAB)
        Me.TabControl1.Location = New System.Drawing.Point(370, 145)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(10, 5)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(460, 285)
        Me.TabControl1.TabIndex = 98
        Me.TabControl1.Visible = False

        Me.GAMETAB.BackColor = System.Drawing.Color.Beige
        Me.GAMETAB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GAMETAB.Controls.Add(Me.TextColor_lbl)
        Me.GAMETAB.Controls.Add(Me.Label4)
        Me.GAMETAB.Controls.Add(Me.LimitPoints_lstbx)
        Me.GAMETAB.Controls.Add(Me.Label3)
        Me.GAMETAB.Controls.Add(Me.StartPoints_lstbx)
        Me.GAMETAB.Controls.Add(Me.TableColor_lbl)
        Me.GAMETAB.Controls.Add(Me.Label2)
        Me.GAMETAB.Controls.Add(Me.WallColor_lbl)
        Me.GAMETAB.Font = New System.Drawing.Font("Viner Hand ITC", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GAMETAB.Location = New System.Drawing.Point(4, 22)
        Me.GAMETAB.Name = "GAMETAB"
        Me.GAMETAB.Size = New System.Drawing.Size(452, 259)
        Me.GAMETAB.TabIndex = 0
        Me.GAMETAB.Text = "GAME"

        Me.TextColor_lbl.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextColor_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextColor_lbl.ForeColor = System.Drawing.Color.Black
        Me.TextColor_lbl.Location = New System.Drawing.Point(215, 125)
        Me.TextColor_lbl.Name = "TextColor_lbl"
        Me.TextColor_lbl.Size = New System.Drawing.Size(165, 35)
        Me.TextColor_lbl.TabIndex = 12
        Me.TextColor_lbl.Text = "Text Color"
        Me.TextColor_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 20)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Limit Hand  Points"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me.LimitPoints_lstbx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitPoints_lstbx.Items.AddRange(New Object() {"2000", "4000", "8000", "10000"})
        Me.LimitPoints_lstbx.Location = New System.Drawing.Point(25, 135)
        Me.LimitPoints_lstbx.Name = "LimitPoints_lstbx"
        Me.LimitPoints_lstbx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LimitPoints_lstbx.Size = New System.Drawing.Size(100, 56)
        Me.LimitPoints_lstbx.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.LimitPoints_lstbx, "Sets Limit Hand Points-Disabled after a game starts")

        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 20)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Starting Points"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me.StartPoints_lstbx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartPoints_lstbx.Items.AddRange(New Object() {"2000", "4000", "8000", "10000"})
        Me.StartPoints_lstbx.Location = New System.Drawing.Point(25, 35)
        Me.StartPoints_lstbx.Name = "StartPoints_lstbx"
        Me.StartPoints_lstbx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPoints_lstbx.Size = New System.Drawing.Size(100, 56)
        Me.StartPoints_lstbx.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.StartPoints_lstbx, "Sets Starting Points-Disabled after a game starts")

        Me.TableColor_lbl.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableColor_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableColor_lbl.ForeColor = System.Drawing.Color.SeaGreen
        Me.TableColor_lbl.Location = New System.Drawing.Point(215, 20)
        Me.TableColor_lbl.Name = "TableColor_lbl"
        Me.TableColor_lbl.Size = New System.Drawing.Size(165, 35)
        Me.TableColor_lbl.TabIndex = 7
        Me.TableColor_lbl.Text = "Table Top Color"
        Me.TableColor_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(175, 170)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(240, 20)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Click on the labels to change the colors."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.WallColor_lbl.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WallColor_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WallColor_lbl.ForeColor = System.Drawing.Color.Firebrick
        Me.WallColor_lbl.Location = New System.Drawing.Point(215, 70)
        Me.WallColor_lbl.Name = "WallColor_lbl"
        Me.WallColor_lbl.Size = New System.Drawing.Size(165, 35)
        Me.WallColor_lbl.TabIndex = 5
        Me.WallColor_lbl.Text = "Wall Tile's Color"
        Me.WallColor_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.RACKTAB.BackColor = System.Drawing.Color.Beige
        Me.RACKTAB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RACKTAB.Controls.Add(Me.Label7)
        Me.RACKTAB.Controls.Add(Me.PlayersName_txtbx)
        Me.RACKTAB.Controls.Add(Me.Label1)
        Me.RACKTAB.Controls.Add(Me.NorthColor_lbl)
        Me.RACKTAB.Controls.Add(Me.WestColor_lbl)
        Me.RACKTAB.Controls.Add(Me.SouthColor_lbl)
        Me.RACKTAB.Controls.Add(Me.EastColor_lbl)
        Me.RACKTAB.Controls.Add(Me.ShowHands_ckbx)
        Me.RACKTAB.Location = New System.Drawing.Point(4, 22)
        Me.RACKTAB.Name = "RACKTAB"
        Me.RACKTAB.Size = New System.Drawing.Size(452, 259)
        Me.RACKTAB.TabIndex = 1
        Me.RACKTAB.Text = "RACK"

        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(25, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(195, 25)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Enter Player's Name"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        Me.PlayersName_txtbx.BackColor = System.Drawing.Color.LightGray
        Me.PlayersName_txtbx.Enabled = False
    End Sub

End Class
