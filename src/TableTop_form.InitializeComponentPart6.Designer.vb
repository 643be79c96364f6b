Partial Public Class TableTop_form
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(TableTop_form))
        '
        'TILE02_W
        '
        Me.TILE02_W.TabIndex = 19
        Me.TILE02_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE03_W
        '
        Me.TILE03_W.BackColor = System.Drawing.Color.Silver
        Me.TILE03_W.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE03_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE03_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE03_W.Location = New System.Drawing.Point(485, 15)
        Me.TILE03_W.Name = "TILE03_W"
        Me.TILE03_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE03_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE03_W.TabIndex = 20
        Me.TILE03_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE04_W
        '
        Me.TILE04_W.BackColor = System.Drawing.Color.Silver
        Me.TILE04_W.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE04_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE04_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE04_W.Location = New System.Drawing.Point(460, 15)
        Me.TILE04_W.Name = "TILE04_W"
        Me.TILE04_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE04_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE04_W.TabIndex = 21
        Me.TILE04_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE05_W
        '
        Me.TILE05_W.BackColor = System.Drawing.Color.Silver
        Me.TILE05_W.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE05_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE05_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE05_W.Location = New System.Drawing.Point(435, 15)
        Me.TILE05_W.Name = "TILE05_W"
        Me.TILE05_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE05_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE05_W.TabIndex = 22
        Me.TILE05_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE06_W
        '
        Me.TILE06_W.BackColor = System.Drawing.Color.Silver
        Me.TILE06_W.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE06_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE06_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE06_W.Location = New System.Drawing.Point(410, 15)
        Me.TILE06_W.Name = "TILE06_W"
        Me.TILE06_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE06_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE06_W.TabIndex = 23
        Me.TILE06_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE07_W
        '
        Me.TILE07_W.BackColor = System.Drawing.Color.Silver
        Me.TILE07_W.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE07_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE07_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE07_W.Location = New System.Drawing.Point(385, 15)
        Me.TILE07_W.Name = "TILE07_W"
        Me.TILE07_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE07_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE07_W.TabIndex = 24
        Me.TILE07_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE08_W
        '
        Me.TILE08_W.BackColor = System.Drawing.Color.Silver
        Me.TILE08_W.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE08_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE08_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE08_W.Location = New System.Drawing.Point(360, 15)
        Me.TILE08_W.Name = "TILE08_W"
        Me.TILE08_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE08_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE08_W.TabIndex = 25
        Me.TILE08_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE09_W
        '
        Me.TILE09_W.BackColor = System.Drawing.Color.Silver
        Me.TILE09_W.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE09_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE09_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE09_W.Location = New System.Drawing.Point(335, 15)
        Me.TILE09_W.Name = "TILE09_W"
        Me.TILE09_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE09_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE09_W.TabIndex = 26
        Me.TILE09_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE10_W
        '
        Me.TILE10_W.BackColor = System.Drawing.Color.Silver
        Me.TILE10_W.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE10_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE10_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE10_W.Location = New System.Drawing.Point(310, 15)
        Me.TILE10_W.Name = "TILE10_W"
        Me.TILE10_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE10_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE10_W.TabIndex = 27
        Me.TILE10_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE11_W
        '
        Me.TILE11_W.BackColor = System.Drawing.Color.Silver
        Me.TILE11_W.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE11_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE11_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE11_W.Location = New System.Drawing.Point(285, 15)
        Me.TILE11_W.Name = "TILE11_W"
        Me.TILE11_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE11_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE11_W.TabIndex = 28
        Me.TILE11_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE12_W
        '
        Me.TILE12_W.BackColor = System.Drawing.Color.Silver
        Me.TILE12_W.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE12_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE12_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE12_W.Location = New System.Drawing.Point(260, 15)
        Me.TILE12_W.Name = "TILE12_W"
        Me.TILE12_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE12_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE12_W.TabIndex = 29
        Me.TILE12_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE13_W
        '
        Me.TILE13_W.BackColor = System.Drawing.Color.Silver
        Me.TILE13_W.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE13_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE13_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE13_W.Location = New System.Drawing.Point(235, 15)
        Me.TILE13_W.Name = "TILE13_W"
        Me.TILE13_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE13_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE13_W.TabIndex = 30
        Me.TILE13_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE14_W
        '
        Me.TILE14_W.BackColor = System.Drawing.Color.Silver
        Me.TILE14_W.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TILE14_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE14_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE14_W.Location = New System.Drawing.Point(210, 15)
        Me.TILE14_W.Name = "TILE14_W"
        Me.TILE14_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE14_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE14_W.TabIndex = 31
        Me.TILE14_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE15_W
        '
        Me.TILE15_W.BackColor = System.Drawing.Color.Coral
        Me.TILE15_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE15_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE15_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE15_W.Location = New System.Drawing.Point(520, 60)
        Me.TILE15_W.Name = "TILE15_W"
        Me.TILE15_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE15_W.Size = New System.Drawing.Size(30, 48)
        Me.TILE15_W.TabIndex = 0
        Me.TILE15_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE16_W
        '
        Me.TILE16_W.BackColor = System.Drawing.Color.Coral
        Me.TILE16_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE16_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE16_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE16_W.Location = New System.Drawing.Point(490, 60)
        Me.TILE16_W.Name = "TILE16_W"
        Me.TILE16_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE16_W.Size = New System.Drawing.Size(30, 48)
        Me.TILE16_W.TabIndex = 1
        Me.TILE16_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE17_W
        '
        Me.TILE17_W.BackColor = System.Drawing.Color.Coral
        Me.TILE17_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE17_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE17_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE17_W.Location = New System.Drawing.Point(460, 60)
        Me.TILE17_W.Name = "TILE17_W"
        Me.TILE17_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE17_W.Size = New System.Drawing.Size(30, 48)
        Me.TILE17_W.TabIndex = 2
        Me.TILE17_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE18_W
        '
        Me.TILE18_W.BackColor = System.Drawing.Color.Coral
        Me.TILE18_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE18_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE18_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE18_W.Location = New System.Drawing.Point(430, 60)
        Me.TILE18_W.Name = "TILE18_W"
        Me.TILE18_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE18_W.Size = New System.Drawing.Size(30, 48)
        Me.TILE18_W.TabIndex = 3
        Me.TILE18_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE19_W
        '
        Me.TILE19_W.BackColor = System.Drawing.Color.Coral
        Me.TILE19_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE19_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE19_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE19_W.Location = New System.Drawing.Point(400, 60)
        Me.TILE19_W.Name = "TILE19_W"
        Me.TILE19_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE19_W.Size = New System.Drawing.Size(30, 48)
        Me.TILE19_W.TabIndex = 4
        Me.TILE19_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE20_W
        '
        Me.TILE20_W.BackColor = System.Drawing.Color.Coral
        Me.TILE20_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE20_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE20_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE20_W.Location = New System.Drawing.Point(370, 60)
        Me.TILE20_W.Name = "TILE20_W"
        Me.TILE20_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE20_W.Size = New System.Drawing.Size(30, 48)
        Me.TILE20_W.TabIndex = 5
        Me.TILE20_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE21_W
        '
        Me.TILE21_W.BackColor = System.Drawing.Color.Coral
        Me.TILE21_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE21_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE21_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE21_W.Location = New System.Drawing.Point(340, 60)
        Me.TILE21_W.Name = "TILE21_W"
        Me.TILE21_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE21_W.Size = New System.Drawing.Size(30, 48)
        Me.TILE21_W.TabIndex = 6
        Me.TILE21_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE22_W
        '
        Me.TILE22_W.BackColor = System.Drawing.Color.Coral
        Me.TILE22_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE22_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE22_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE22_W.Location = New System.Drawing.Point(310, 60)
        Me.TILE22_W.Name = "TILE22_W"
        Me.TILE22_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE22_W.Size = New System.Drawing.Size(30, 48)
        Me.TILE22_W.TabIndex = 7
        Me.TILE22_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE23_W
        '
        Me.TILE23_W.BackColor = System.Drawing.Color.Coral
        Me.TILE23_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE23_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE23_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE23_W.Location = New System.Drawing.Point(280, 60)
        Me.TILE23_W.Name = "TILE23_W"
        Me.TILE23_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE23_W.Size = New System.Drawing.Size(30, 48)
        Me.TILE23_W.TabIndex = 8
        Me.TILE23_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE24_W
        '
        Me.TILE24_W.BackColor = System.Drawing.Color.Coral
        Me.TILE24_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE24_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE24_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE24_W.Location = New System.Drawing.Point(250, 60)
        Me.TILE24_W.Name = "TILE24_W"
        Me.TILE24_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE24_W.Size = New System.Drawing.Size(30, 48)
        Me.TILE24_W.TabIndex = 9
        Me.TILE24_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE25_W
        '
        Me.TILE25_W.BackColor = System.Drawing.Color.Coral
        Me.TILE25_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE25_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE25_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE25_W.Location = New System.Drawing.Point(220, 60)
        Me.TILE25_W.Name = "TILE25_W"
        Me.TILE25_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE25_W.Size = New System.Drawing.Size(30, 48)
        Me.TILE25_W.TabIndex = 10
        Me.TILE25_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE26_W
        '
        Me.TILE26_W.BackColor = System.Drawing.Color.Coral
        Me.TILE26_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE26_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE26_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE26_W.Location = New System.Drawing.Point(190, 60)
        Me.TILE26_W.Name = "TILE26_W"
        Me.TILE26_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE26_W.Size = New System.Drawing.Size(30, 48)
        Me.TILE26_W.TabIndex = 11
        Me.TILE26_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE27_W
        '
        Me.TILE27_W.BackColor = System.Drawing.Color.Coral
        Me.TILE27_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE27_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE27_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE27_W.Location = New System.Drawing.Point(160, 60)
        Me.TILE27_W.Name = "TILE27_W"
        Me.TILE27_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE27_W.Size = New System.Drawing.Size(30, 48)
        Me.TILE27_W.TabIndex = 12
        Me.TILE27_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE28_W
        '
        Me.TILE28_W.BackColor = System.Drawing.Color.Coral
        Me.TILE28_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE28_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE28_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE28_W.Location = New System.Drawing.Point(130, 60)
        Me.TILE28_W.Name = "TILE28_W"
        Me.TILE28_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE28_W.Size = New System.Drawing.Size(30, 48)
        Me.TILE28_W.TabIndex = 13
        Me.TILE28_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE29_W
        '
        Me.TILE29_W.BackColor = System.Drawing.Color.Coral
        Me.TILE29_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE29_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE29_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE29_W.Location = New System.Drawing.Point(100, 60)
        Me.TILE29_W.Name = "TILE29_W"
        Me.TILE29_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE29_W.Size = New System.Drawing.Size(30, 48)
        Me.TILE29_W.TabIndex = 14
        Me.TILE29_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE30_W
        '
        Me.TILE30_W.BackColor = System.Drawing.Color.Coral
        Me.TILE30_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE30_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE30_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE30_W.Location = New System.Drawing.Point(70, 60)
        Me.TILE30_W.Name = "TILE30_W"
        Me.TILE30_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE30_W.Size = New System.Drawing.Size(30, 48)
        Me.TILE30_W.TabIndex = 15
        Me.TILE30_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE31_W
        '
        Me.TILE31_W.BackColor = System.Drawing.Color.Coral
        Me.TILE31_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE31_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE31_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE31_W.Location = New System.Drawing.Point(40, 60)
        Me.TILE31_W.Name = "TILE31_W"
        Me.TILE31_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE31_W.Size = New System.Drawing.Size(30, 48)
        Me.TILE31_W.TabIndex = 16
        Me.TILE31_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE32_W
        '
        Me.TILE32_W.BackColor = System.Drawing.Color.Coral
        Me.TILE32_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE32_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE32_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE32_W.Location = New System.Drawing.Point(10, 60)
        Me.TILE32_W.Name = "TILE32_W"
        Me.TILE32_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE32_W.Size = New System.Drawing.Size(30, 48)
        Me.TILE32_W.TabIndex = 17
        Me.TILE32_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE33_W
        '
        Me.TILE33_W.BackColor = System.Drawing.Color.Coral
        Me.TILE33_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE33_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE33_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE33_W.Location = New System.Drawing.Point(180, 15)
        Me.TILE33_W.Name = "TILE33_W"
        Me.TILE33_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE33_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE33_W.TabIndex = 32
        Me.TILE33_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE34_W
        '
        Me.TILE34_W.BackColor = System.Drawing.Color.Coral
        Me.TILE34_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE34_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE34_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE34_W.Location = New System.Drawing.Point(155, 15)
        Me.TILE34_W.Name = "TILE34_W"
        Me.TILE34_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE34_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE34_W.TabIndex = 33
        Me.TILE34_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE35_W
        '
        Me.TILE35_W.BackColor = System.Drawing.Color.Coral
        Me.TILE35_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE35_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE35_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE35_W.Location = New System.Drawing.Point(130, 15)
        Me.TILE35_W.Name = "TILE35_W"
        Me.TILE35_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE35_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE35_W.TabIndex = 34
        Me.TILE35_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE36_W
        '
        Me.TILE36_W.BackColor = System.Drawing.Color.Coral
        Me.TILE36_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE36_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE36_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE36_W.Location = New System.Drawing.Point(105, 15)
        Me.TILE36_W.Name = "TILE36_W"
        Me.TILE36_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE36_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE36_W.TabIndex = 35
        Me.TILE36_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE37_W
        '
        Me.TILE37_W.BackColor = System.Drawing.Color.Coral
        Me.TILE37_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE37_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE37_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE37_W.Location = New System.Drawing.Point(80, 15)
        Me.TILE37_W.Name = "TILE37_W"
        Me.TILE37_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE37_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE37_W.TabIndex = 36
        Me.TILE37_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE38_W
        '
        Me.TILE38_W.BackColor = System.Drawing.Color.Coral
        Me.TILE38_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE38_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE38_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE38_W.Location = New System.Drawing.Point(55, 15)
        Me.TILE38_W.Name = "TILE38_W"
        Me.TILE38_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE38_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE38_W.TabIndex = 37
        Me.TILE38_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE39_W
        '
        Me.TILE39_W.BackColor = System.Drawing.Color.Coral
        Me.TILE39_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE39_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE39_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE39_W.Location = New System.Drawing.Point(30, 15)
        Me.TILE39_W.Name = "TILE39_W"
        Me.TILE39_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE39_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE39_W.TabIndex = 38
        Me.TILE39_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TILE40_W
        '
        Me.TILE40_W.BackColor = System.Drawing.Color.Coral
        Me.TILE40_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TILE40_W.ForeColor = System.Drawing.Color.Transparent
        Me.TILE40_W.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TILE40_W.Location = New System.Drawing.Point(5, 15)
        Me.TILE40_W.Name = "TILE40_W"
        Me.TILE40_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TILE40_W.Size = New System.Drawing.Size(25, 39)
        Me.TILE40_W.TabIndex = 39
        Me.TILE40_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PassBtn_timer
        '
        Me.PassBtn_timer.Interval = 600
        '
        'NewBtn_timer
        '
        Me.NewBtn_timer.Interval = 600
        '
        'WallBtn_timer
        '
        Me.WallBtn_timer.Interval = 600
        '
        'RollBtn_timer
        '
        Me.RollBtn_timer.Interval = 600
        '
        'RollDoneBtn_timer
        '
        Me.RollDoneBtn_timer.Interval = 600
        '
        'Label_timer
        '
        Me.Label_timer.Interval = 600
        '
        'ScoreBtn_timer
        '
        Me.ScoreBtn_timer.Interval = 500
        '
        'CPKPBtns_timer
        '
        Me.CPKPBtns_timer.Interval = 600
        '
        'FSLabels_timer
        '
        Me.FSLabels_timer.Interval = 500
        '
        'LoadGame_btn
        '
        Me.LoadGame_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LoadGame_btn.BackColor = System.Drawing.Color.Plum
        Me.LoadGame_btn.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadGame_btn.Location = New System.Drawing.Point(20, 680)
        Me.LoadGame_btn.Name = "LoadGame_btn"
        Me.LoadGame_btn.Size = New System.Drawing.Size(75, 30)
        Me.LoadGame_btn.TabIndex = 103
        Me.LoadGame_btn.Text = "LOAD"
        Me.LoadGame_btn.Visible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Title = "Save a Game File"
        '
        'TEST_btn
        '
        Me.TEST_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TEST_btn.BackColor = System.Drawing.Color.Plum
        Me.TEST_btn.Enabled = False
        Me.TEST_btn.Font = New System.Drawing.Font("Viner Hand ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEST_btn.Location = New System.Drawing.Point(65, 650)
        Me.TEST_btn.Name = "TEST_btn"
        Me.TEST_btn.Size = New System.Drawing.Size(75, 30)
        Me.TEST_btn.TabIndex = 104
        Me.TEST_btn.Text = "TEST"
        Me.TEST_btn.Visible = False
        '
        'TableTop_form
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.SeaGreen
        Me.ClientSize = New System.Drawing.Size(1027, 746)
        Me.Controls.Add(Me.Score_txt)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TEST_btn)
        Me.Controls.Add(Me.PlayersHand_grpbx)
        Me.Controls.Add(Me.WestHand_grpbx)
        Me.Controls.Add(Me.NorthHand_grpbx)
        Me.Controls.Add(Me.SouthHand_grpbx)
        Me.Controls.Add(Me.KONG_btn)
        Me.Controls.Add(Me.PAIR_btn)
        Me.Controls.Add(Me.PUNG_btn)
        Me.Controls.Add(Me.CHOW_btn)
        Me.Controls.Add(Me.SICWOO_btn)
        Me.Controls.Add(Me.QuitGame_btn)
        Me.Controls.Add(Me.NewGame_btn)
        Me.Controls.Add(Me.BuildWall_btn)
        Me.Controls.Add(Me.Options_btn)
        Me.Controls.Add(Me.GameRound_lbl)
        Me.Controls.Add(Me.Info_txt)
        Me.Controls.Add(Me.Print_btn)
        Me.Controls.Add(Me.SaveGame_btn)
        Me.Controls.Add(Me.SetUp_btn)
        Me.Controls.Add(Me.Help_btn)
        Me.Controls.Add(Me.LoadGame_btn)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1035, 785)
        Me.Name = "TableTop_form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "1924 Mandarin Mah Jong"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Dice_pnl.ResumeLayout(False)
        Me.SouthHand_grpbx.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.GAMETAB.ResumeLayout(False)
        Me.RACKTAB.ResumeLayout(False)
        Me.PlayersHand_grpbx.ResumeLayout(False)
        Me.NorthHand_grpbx.ResumeLayout(False)
        Me.WestHand_grpbx.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
