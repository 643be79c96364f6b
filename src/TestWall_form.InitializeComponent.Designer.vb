Partial Public Class TestWall_form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.disc78 = New System.Windows.Forms.Label
        Me.disc77 = New System.Windows.Forms.Label
        Me.disc76 = New System.Windows.Forms.Label
        Me.disc75 = New System.Windows.Forms.Label
        Me.disc74 = New System.Windows.Forms.Label
        Me.disc73 = New System.Windows.Forms.Label
        Me.disc72 = New System.Windows.Forms.Label
        Me.disc71 = New System.Windows.Forms.Label
        Me.disc70 = New System.Windows.Forms.Label
        Me.disc69 = New System.Windows.Forms.Label
        Me.disc68 = New System.Windows.Forms.Label
        Me.disc67 = New System.Windows.Forms.Label
        Me.disc66 = New System.Windows.Forms.Label
        Me.disc65 = New System.Windows.Forms.Label
        Me.disc64 = New System.Windows.Forms.Label
        Me.disc63 = New System.Windows.Forms.Label
        Me.disc62 = New System.Windows.Forms.Label
        Me.disc61 = New System.Windows.Forms.Label
        Me.disc60 = New System.Windows.Forms.Label
        Me.disc59 = New System.Windows.Forms.Label
        Me.disc58 = New System.Windows.Forms.Label
        Me.disc57 = New System.Windows.Forms.Label
        Me.disc56 = New System.Windows.Forms.Label
        Me.disc55 = New System.Windows.Forms.Label
        Me.disc54 = New System.Windows.Forms.Label
        Me.disc53 = New System.Windows.Forms.Label
        Me.disc52 = New System.Windows.Forms.Label
        Me.disc51 = New System.Windows.Forms.Label
        Me.disc50 = New System.Windows.Forms.Label
        Me.disc49 = New System.Windows.Forms.Label
        Me.disc48 = New System.Windows.Forms.Label
        Me.disc47 = New System.Windows.Forms.Label
        Me.disc46 = New System.Windows.Forms.Label
        Me.disc45 = New System.Windows.Forms.Label
        Me.disc44 = New System.Windows.Forms.Label
        Me.disc43 = New System.Windows.Forms.Label
        Me.disc42 = New System.Windows.Forms.Label
        Me.disc41 = New System.Windows.Forms.Label
        Me.disc40 = New System.Windows.Forms.Label
        Me.disc39 = New System.Windows.Forms.Label
        Me.disc38 = New System.Windows.Forms.Label
        Me.disc37 = New System.Windows.Forms.Label
        Me.disc36 = New System.Windows.Forms.Label
        Me.disc35 = New System.Windows.Forms.Label
        Me.disc34 = New System.Windows.Forms.Label
        Me.disc33 = New System.Windows.Forms.Label
        Me.disc32 = New System.Windows.Forms.Label
        Me.disc31 = New System.Windows.Forms.Label
        Me.disc30 = New System.Windows.Forms.Label
        Me.disc29 = New System.Windows.Forms.Label
        Me.disc28 = New System.Windows.Forms.Label
        Me.disc27 = New System.Windows.Forms.Label
        Me.disc26 = New System.Windows.Forms.Label
        Me.disc25 = New System.Windows.Forms.Label
        Me.disc24 = New System.Windows.Forms.Label
        Me.disc23 = New System.Windows.Forms.Label
        Me.disc22 = New System.Windows.Forms.Label
        Me.disc21 = New System.Windows.Forms.Label
        Me.disc20 = New System.Windows.Forms.Label
        Me.disc19 = New System.Windows.Forms.Label
        Me.disc18 = New System.Windows.Forms.Label
        Me.disc17 = New System.Windows.Forms.Label
        Me.disc16 = New System.Windows.Forms.Label
        Me.disc15 = New System.Windows.Forms.Label
        Me.disc14 = New System.Windows.Forms.Label
        Me.disc13 = New System.Windows.Forms.Label
        Me.disc12 = New System.Windows.Forms.Label
        Me.disc11 = New System.Windows.Forms.Label
        Me.disc10 = New System.Windows.Forms.Label
        Me.disc09 = New System.Windows.Forms.Label
        Me.disc08 = New System.Windows.Forms.Label
        Me.disc07 = New System.Windows.Forms.Label
        Me.disc06 = New System.Windows.Forms.Label
        Me.disc05 = New System.Windows.Forms.Label
        Me.disc04 = New System.Windows.Forms.Label
        Me.disc03 = New System.Windows.Forms.Label
        Me.disc02 = New System.Windows.Forms.Label
        Me.disc01 = New System.Windows.Forms.Label
        Me.disc79 = New System.Windows.Forms.Label
        Me.disc105 = New System.Windows.Forms.Label
        Me.disc104 = New System.Windows.Forms.Label
        Me.disc103 = New System.Windows.Forms.Label
        Me.disc102 = New System.Windows.Forms.Label
        Me.disc101 = New System.Windows.Forms.Label
        Me.disc100 = New System.Windows.Forms.Label
        Me.disc99 = New System.Windows.Forms.Label
        Me.disc98 = New System.Windows.Forms.Label
        Me.disc97 = New System.Windows.Forms.Label
        Me.disc96 = New System.Windows.Forms.Label
        Me.disc95 = New System.Windows.Forms.Label
        Me.disc94 = New System.Windows.Forms.Label
        Me.disc93 = New System.Windows.Forms.Label
        Me.disc92 = New System.Windows.Forms.Label
        Me.disc91 = New System.Windows.Forms.Label
        Me.disc90 = New System.Windows.Forms.Label
        Me.disc89 = New System.Windows.Forms.Label
        Me.disc88 = New System.Windows.Forms.Label
        Me.disc87 = New System.Windows.Forms.Label
        Me.disc86 = New System.Windows.Forms.Label
        Me.disc85 = New System.Windows.Forms.Label
        Me.disc84 = New System.Windows.Forms.Label
        Me.disc83 = New System.Windows.Forms.Label
        Me.disc82 = New System.Windows.Forms.Label
        Me.disc81 = New System.Windows.Forms.Label
        Me.disc80 = New System.Windows.Forms.Label
        Me.disc131 = New System.Windows.Forms.Label
        Me.disc130 = New System.Windows.Forms.Label
        Me.disc129 = New System.Windows.Forms.Label
        Me.disc128 = New System.Windows.Forms.Label
        Me.disc127 = New System.Windows.Forms.Label
        Me.disc126 = New System.Windows.Forms.Label
        Me.disc125 = New System.Windows.Forms.Label
        Me.disc124 = New System.Windows.Forms.Label
        Me.disc123 = New System.Windows.Forms.Label
        Me.disc122 = New System.Windows.Forms.Label
        Me.disc121 = New System.Windows.Forms.Label
        Me.disc120 = New System.Windows.Forms.Label
        Me.disc119 = New System.Windows.Forms.Label
        Me.disc118 = New System.Windows.Forms.Label
        Me.disc117 = New System.Windows.Forms.Label
        Me.disc116 = New System.Windows.Forms.Label
        Me.disc115 = New System.Windows.Forms.Label
        Me.disc114 = New System.Windows.Forms.Label
        Me.disc113 = New System.Windows.Forms.Label
        Me.disc112 = New System.Windows.Forms.Label
        Me.disc111 = New System.Windows.Forms.Label
        Me.disc110 = New System.Windows.Forms.Label
        Me.disc109 = New System.Windows.Forms.Label
        Me.disc108 = New System.Windows.Forms.Label
        Me.disc107 = New System.Windows.Forms.Label
        Me.disc106 = New System.Windows.Forms.Label
        Me.disc144 = New System.Windows.Forms.Label
        Me.disc143 = New System.Windows.Forms.Label
        Me.disc142 = New System.Windows.Forms.Label
        Me.disc141 = New System.Windows.Forms.Label
        Me.disc140 = New System.Windows.Forms.Label
        Me.disc139 = New System.Windows.Forms.Label
        Me.disc138 = New System.Windows.Forms.Label
        Me.disc137 = New System.Windows.Forms.Label
        Me.disc136 = New System.Windows.Forms.Label
        Me.disc135 = New System.Windows.Forms.Label
        Me.disc134 = New System.Windows.Forms.Label
        Me.disc133 = New System.Windows.Forms.Label
        Me.disc132 = New System.Windows.Forms.Label
        Me.SaveWall_btn = New System.Windows.Forms.Button
        Me.SwapTiles_btn = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.LoadWall_btn = New System.Windows.Forms.Button
        Me.Testing_ckbx = New System.Windows.Forms.CheckBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'disc78
        '
        Me.disc78.AllowDrop = True
        Me.disc78.BackColor = System.Drawing.Color.Ivory
        Me.disc78.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc78.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc78.Location = New System.Drawing.Point(340, 280)
        Me.disc78.Name = "disc78"
        Me.disc78.Size = New System.Drawing.Size(25, 40)
        Me.disc78.TabIndex = 77
        '
        'disc77
        '
        Me.disc77.AllowDrop = True
        Me.disc77.BackColor = System.Drawing.Color.Ivory
        Me.disc77.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc77.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc77.Location = New System.Drawing.Point(310, 280)
        Me.disc77.Name = "disc77"
        Me.disc77.Size = New System.Drawing.Size(25, 40)
        Me.disc77.TabIndex = 76
        '
        'disc76
        '
        Me.disc76.AllowDrop = True
        Me.disc76.BackColor = System.Drawing.Color.Ivory
        Me.disc76.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc76.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc76.Location = New System.Drawing.Point(280, 280)
        Me.disc76.Name = "disc76"
        Me.disc76.Size = New System.Drawing.Size(25, 40)
        Me.disc76.TabIndex = 75
        '
        'disc75
        '
        Me.disc75.AllowDrop = True
        Me.disc75.BackColor = System.Drawing.Color.Ivory
        Me.disc75.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc75.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc75.Location = New System.Drawing.Point(250, 280)
        Me.disc75.Name = "disc75"
        Me.disc75.Size = New System.Drawing.Size(25, 40)
        Me.disc75.TabIndex = 74
        '
        'disc74
        '
        Me.disc74.AllowDrop = True
        Me.disc74.BackColor = System.Drawing.Color.Ivory
        Me.disc74.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc74.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc74.Location = New System.Drawing.Point(220, 280)
        Me.disc74.Name = "disc74"
        Me.disc74.Size = New System.Drawing.Size(25, 40)
        Me.disc74.TabIndex = 73
        '
        'disc73
        '
        Me.disc73.AllowDrop = True
        Me.disc73.BackColor = System.Drawing.Color.Ivory
        Me.disc73.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc73.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc73.Location = New System.Drawing.Point(190, 280)
        Me.disc73.Name = "disc73"
        Me.disc73.Size = New System.Drawing.Size(25, 40)
        Me.disc73.TabIndex = 72
        '
        'disc72
        '
        Me.disc72.AllowDrop = True
        Me.disc72.BackColor = System.Drawing.Color.Ivory
        Me.disc72.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc72.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc72.Location = New System.Drawing.Point(160, 280)
        Me.disc72.Name = "disc72"
        Me.disc72.Size = New System.Drawing.Size(25, 40)
        Me.disc72.TabIndex = 71
        '
        'disc71
        '
        Me.disc71.AllowDrop = True
        Me.disc71.BackColor = System.Drawing.Color.Ivory
        Me.disc71.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc71.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc71.Location = New System.Drawing.Point(130, 280)
        Me.disc71.Name = "disc71"
        Me.disc71.Size = New System.Drawing.Size(25, 40)
        Me.disc71.TabIndex = 70
        '
        'disc70
        '
        Me.disc70.AllowDrop = True
        Me.disc70.BackColor = System.Drawing.Color.Ivory
        Me.disc70.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc70.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc70.Location = New System.Drawing.Point(100, 280)
        Me.disc70.Name = "disc70"
        Me.disc70.Size = New System.Drawing.Size(25, 40)
        Me.disc70.TabIndex = 69
        '
        'disc69
        '
        Me.disc69.AllowDrop = True
        Me.disc69.BackColor = System.Drawing.Color.Ivory
        Me.disc69.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc69.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc69.Location = New System.Drawing.Point(70, 280)
        Me.disc69.Name = "disc69"
        Me.disc69.Size = New System.Drawing.Size(25, 40)
        Me.disc69.TabIndex = 68
        '
        'disc68
        '
        Me.disc68.AllowDrop = True
        Me.disc68.BackColor = System.Drawing.Color.Ivory
        Me.disc68.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc68.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc68.Location = New System.Drawing.Point(40, 280)
        Me.disc68.Name = "disc68"
        Me.disc68.Size = New System.Drawing.Size(25, 40)
        Me.disc68.TabIndex = 67
        '
        'disc67
        '
        Me.disc67.AllowDrop = True
        Me.disc67.BackColor = System.Drawing.Color.Ivory
        Me.disc67.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc67.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc67.Location = New System.Drawing.Point(10, 280)
        Me.disc67.Name = "disc67"
        Me.disc67.Size = New System.Drawing.Size(25, 40)
        Me.disc67.TabIndex = 66
        '
        'disc66
        '
        Me.disc66.AllowDrop = True
        Me.disc66.BackColor = System.Drawing.Color.Ivory
        Me.disc66.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc66.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc66.Location = New System.Drawing.Point(370, 235)
        Me.disc66.Name = "disc66"
        Me.disc66.Size = New System.Drawing.Size(25, 40)
        Me.disc66.TabIndex = 65
        '
        'disc65
        '
        Me.disc65.AllowDrop = True
        Me.disc65.BackColor = System.Drawing.Color.Ivory
        Me.disc65.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc65.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc65.Location = New System.Drawing.Point(340, 235)
        Me.disc65.Name = "disc65"
        Me.disc65.Size = New System.Drawing.Size(25, 40)
        Me.disc65.TabIndex = 64
        '
        'disc64
        '
        Me.disc64.AllowDrop = True
        Me.disc64.BackColor = System.Drawing.Color.Ivory
        Me.disc64.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc64.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc64.Location = New System.Drawing.Point(310, 235)
        Me.disc64.Name = "disc64"
        Me.disc64.Size = New System.Drawing.Size(25, 40)
        Me.disc64.TabIndex = 63
        '
        'disc63
        '
        Me.disc63.AllowDrop = True
        Me.disc63.BackColor = System.Drawing.Color.Ivory
        Me.disc63.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc63.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc63.Location = New System.Drawing.Point(280, 235)
        Me.disc63.Name = "disc63"
        Me.disc63.Size = New System.Drawing.Size(25, 40)
        Me.disc63.TabIndex = 62
        '
        'disc62
        '
        Me.disc62.AllowDrop = True
        Me.disc62.BackColor = System.Drawing.Color.Ivory
        Me.disc62.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc62.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc62.Location = New System.Drawing.Point(250, 235)
        Me.disc62.Name = "disc62"
        Me.disc62.Size = New System.Drawing.Size(25, 40)
        Me.disc62.TabIndex = 61
        '
        'disc61
        '
        Me.disc61.AllowDrop = True
        Me.disc61.BackColor = System.Drawing.Color.Ivory
        Me.disc61.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc61.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc61.Location = New System.Drawing.Point(220, 235)
        Me.disc61.Name = "disc61"
        Me.disc61.Size = New System.Drawing.Size(25, 40)
        Me.disc61.TabIndex = 60
        '
        'disc60
        '
        Me.disc60.AllowDrop = True
        Me.disc60.BackColor = System.Drawing.Color.Ivory
        Me.disc60.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc60.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc60.Location = New System.Drawing.Point(190, 235)
        Me.disc60.Name = "disc60"
        Me.disc60.Size = New System.Drawing.Size(25, 40)
        Me.disc60.TabIndex = 59
        '
        'disc59
        '
        Me.disc59.AllowDrop = True
        Me.disc59.BackColor = System.Drawing.Color.Ivory
        Me.disc59.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc59.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc59.Location = New System.Drawing.Point(160, 235)
        Me.disc59.Name = "disc59"
        Me.disc59.Size = New System.Drawing.Size(25, 40)
        Me.disc59.TabIndex = 58
        '
        'disc58
        '
        Me.disc58.AllowDrop = True
        Me.disc58.BackColor = System.Drawing.Color.Ivory
        Me.disc58.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc58.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc58.Location = New System.Drawing.Point(130, 235)
        Me.disc58.Name = "disc58"
        Me.disc58.Size = New System.Drawing.Size(25, 40)
        Me.disc58.TabIndex = 57
        '
        'disc57
        '
        Me.disc57.AllowDrop = True
        Me.disc57.BackColor = System.Drawing.Color.Ivory
        Me.disc57.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc57.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc57.Location = New System.Drawing.Point(100, 235)
        Me.disc57.Name = "disc57"
        Me.disc57.Size = New System.Drawing.Size(25, 40)
        Me.disc57.TabIndex = 56
        '
        'disc56
        '
        Me.disc56.AllowDrop = True
        Me.disc56.BackColor = System.Drawing.Color.Ivory
        Me.disc56.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc56.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc56.Location = New System.Drawing.Point(70, 235)
        Me.disc56.Name = "disc56"
        Me.disc56.Size = New System.Drawing.Size(25, 40)
        Me.disc56.TabIndex = 55
        '
        'disc55
        '
        Me.disc55.AllowDrop = True
        Me.disc55.BackColor = System.Drawing.Color.Ivory
        Me.disc55.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc55.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc55.Location = New System.Drawing.Point(40, 235)
        Me.disc55.Name = "disc55"
        Me.disc55.Size = New System.Drawing.Size(25, 40)
        Me.disc55.TabIndex = 54
        '
        'disc54
        '
        Me.disc54.AllowDrop = True
        Me.disc54.BackColor = System.Drawing.Color.Ivory
        Me.disc54.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc54.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc54.Location = New System.Drawing.Point(10, 235)
        Me.disc54.Name = "disc54"
        Me.disc54.Size = New System.Drawing.Size(25, 40)
        Me.disc54.TabIndex = 53
        '
        'disc53
        '
        Me.disc53.AllowDrop = True
        Me.disc53.BackColor = System.Drawing.Color.Ivory
        Me.disc53.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc53.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc53.Location = New System.Drawing.Point(55, 160)
        Me.disc53.Name = "disc53"
        Me.disc53.Size = New System.Drawing.Size(25, 40)
        Me.disc53.TabIndex = 52
        '
        'disc52
        '
        Me.disc52.AllowDrop = True
        Me.disc52.BackColor = System.Drawing.Color.Ivory
        Me.disc52.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc52.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc52.Location = New System.Drawing.Point(415, 160)
        Me.disc52.Name = "disc52"
        Me.disc52.Size = New System.Drawing.Size(25, 40)
        Me.disc52.TabIndex = 51
        '
        'disc51
        '
        Me.disc51.AllowDrop = True
        Me.disc51.BackColor = System.Drawing.Color.Ivory
        Me.disc51.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc51.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc51.Location = New System.Drawing.Point(285, 160)
        Me.disc51.Name = "disc51"
        Me.disc51.Size = New System.Drawing.Size(25, 40)
        Me.disc51.TabIndex = 50
        '
        'disc50
        '
        Me.disc50.AllowDrop = True
        Me.disc50.BackColor = System.Drawing.Color.Ivory
        Me.disc50.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc50.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc50.Location = New System.Drawing.Point(155, 160)
        Me.disc50.Name = "disc50"
        Me.disc50.Size = New System.Drawing.Size(25, 40)
        Me.disc50.TabIndex = 49
        '
        'disc49
        '
        Me.disc49.AllowDrop = True
        Me.disc49.BackColor = System.Drawing.Color.Ivory
        Me.disc49.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc49.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc49.Location = New System.Drawing.Point(25, 160)
        Me.disc49.Name = "disc49"
        Me.disc49.Size = New System.Drawing.Size(25, 40)
        Me.disc49.TabIndex = 48
        '
        'disc48
        '
        Me.disc48.AllowDrop = True
        Me.disc48.BackColor = System.Drawing.Color.Ivory
        Me.disc48.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc48.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc48.Location = New System.Drawing.Point(490, 110)
        Me.disc48.Name = "disc48"
        Me.disc48.Size = New System.Drawing.Size(25, 40)
        Me.disc48.TabIndex = 47
        '
        'disc47
        '
        Me.disc47.AllowDrop = True
        Me.disc47.BackColor = System.Drawing.Color.Ivory
        Me.disc47.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc47.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc47.Location = New System.Drawing.Point(460, 110)
        Me.disc47.Name = "disc47"
        Me.disc47.Size = New System.Drawing.Size(25, 40)
        Me.disc47.TabIndex = 46
        '
        'disc46
        '
        Me.disc46.AllowDrop = True
        Me.disc46.BackColor = System.Drawing.Color.Ivory
        Me.disc46.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc46.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc46.Location = New System.Drawing.Point(430, 110)
        Me.disc46.Name = "disc46"
        Me.disc46.Size = New System.Drawing.Size(25, 40)
        Me.disc46.TabIndex = 45
        '
        'disc45
        '
        Me.disc45.AllowDrop = True
        Me.disc45.BackColor = System.Drawing.Color.Ivory
        Me.disc45.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc45.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc45.Location = New System.Drawing.Point(400, 110)
        Me.disc45.Name = "disc45"
        Me.disc45.Size = New System.Drawing.Size(25, 40)
        Me.disc45.TabIndex = 44
        '
        'disc44
        '
        Me.disc44.AllowDrop = True
        Me.disc44.BackColor = System.Drawing.Color.Ivory
        Me.disc44.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc44.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc44.Location = New System.Drawing.Point(360, 110)
        Me.disc44.Name = "disc44"
        Me.disc44.Size = New System.Drawing.Size(25, 40)
        Me.disc44.TabIndex = 43
        '
        'disc43
        '
        Me.disc43.AllowDrop = True
        Me.disc43.BackColor = System.Drawing.Color.Ivory
        Me.disc43.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc43.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc43.Location = New System.Drawing.Point(330, 110)
        Me.disc43.Name = "disc43"
        Me.disc43.Size = New System.Drawing.Size(25, 40)
        Me.disc43.TabIndex = 42
        '
        'disc42
        '
        Me.disc42.AllowDrop = True
        Me.disc42.BackColor = System.Drawing.Color.Ivory
        Me.disc42.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc42.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc42.Location = New System.Drawing.Point(300, 110)
        Me.disc42.Name = "disc42"
        Me.disc42.Size = New System.Drawing.Size(25, 40)
        Me.disc42.TabIndex = 41
        '
        'disc41
        '
        Me.disc41.AllowDrop = True
        Me.disc41.BackColor = System.Drawing.Color.Ivory
        Me.disc41.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc41.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc41.Location = New System.Drawing.Point(270, 110)
        Me.disc41.Name = "disc41"
        Me.disc41.Size = New System.Drawing.Size(25, 40)
        Me.disc41.TabIndex = 40
        '
        'disc40
        '
        Me.disc40.AllowDrop = True
        Me.disc40.BackColor = System.Drawing.Color.Ivory
        Me.disc40.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc40.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc40.Location = New System.Drawing.Point(230, 110)
        Me.disc40.Name = "disc40"
        Me.disc40.Size = New System.Drawing.Size(25, 40)
        Me.disc40.TabIndex = 39
        '
        'disc39
        '
        Me.disc39.AllowDrop = True
        Me.disc39.BackColor = System.Drawing.Color.Ivory
        Me.disc39.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc39.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc39.Location = New System.Drawing.Point(200, 110)
        Me.disc39.Name = "disc39"
        Me.disc39.Size = New System.Drawing.Size(25, 40)
        Me.disc39.TabIndex = 38
        '
        'disc38
        '
        Me.disc38.AllowDrop = True
        Me.disc38.BackColor = System.Drawing.Color.Ivory
        Me.disc38.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc38.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc38.Location = New System.Drawing.Point(170, 110)
        Me.disc38.Name = "disc38"
        Me.disc38.Size = New System.Drawing.Size(25, 40)
        Me.disc38.TabIndex = 37
        '
        'disc37
        '
        Me.disc37.AllowDrop = True
        Me.disc37.BackColor = System.Drawing.Color.Ivory
        Me.disc37.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc37.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc37.Location = New System.Drawing.Point(140, 110)
        Me.disc37.Name = "disc37"
        Me.disc37.Size = New System.Drawing.Size(25, 40)
        Me.disc37.TabIndex = 36
        '
        'disc36
        '
        Me.disc36.AllowDrop = True
        Me.disc36.BackColor = System.Drawing.Color.Ivory
        Me.disc36.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc36.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc36.Location = New System.Drawing.Point(100, 110)
        Me.disc36.Name = "disc36"
        Me.disc36.Size = New System.Drawing.Size(25, 40)
        Me.disc36.TabIndex = 35
        '
        'disc35
        '
        Me.disc35.AllowDrop = True
        Me.disc35.BackColor = System.Drawing.Color.Ivory
        Me.disc35.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc35.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc35.Location = New System.Drawing.Point(70, 110)
        Me.disc35.Name = "disc35"
        Me.disc35.Size = New System.Drawing.Size(25, 40)
        Me.disc35.TabIndex = 34
        '
        'disc34
        '
        Me.disc34.AllowDrop = True
        Me.disc34.BackColor = System.Drawing.Color.Ivory
        Me.disc34.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc34.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc34.Location = New System.Drawing.Point(40, 110)
        Me.disc34.Name = "disc34"
        Me.disc34.Size = New System.Drawing.Size(25, 40)
        Me.disc34.TabIndex = 33
        '
        'disc33
        '
        Me.disc33.AllowDrop = True
        Me.disc33.BackColor = System.Drawing.Color.Ivory
        Me.disc33.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc33.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc33.Location = New System.Drawing.Point(10, 110)
        Me.disc33.Name = "disc33"
        Me.disc33.Size = New System.Drawing.Size(25, 40)
        Me.disc33.TabIndex = 32
        '
        'disc32
        '
        Me.disc32.AllowDrop = True
        Me.disc32.BackColor = System.Drawing.Color.Ivory
        Me.disc32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc32.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc32.Location = New System.Drawing.Point(490, 60)
        Me.disc32.Name = "disc32"
        Me.disc32.Size = New System.Drawing.Size(25, 40)
        Me.disc32.TabIndex = 31
        '
        'disc31
        '
        Me.disc31.AllowDrop = True
        Me.disc31.BackColor = System.Drawing.Color.Ivory
        Me.disc31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc31.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc31.Location = New System.Drawing.Point(460, 60)
        Me.disc31.Name = "disc31"
        Me.disc31.Size = New System.Drawing.Size(25, 40)
        Me.disc31.TabIndex = 30
        '
        'disc30
        '
        Me.disc30.AllowDrop = True
        Me.disc30.BackColor = System.Drawing.Color.Ivory
        Me.disc30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc30.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc30.Location = New System.Drawing.Point(430, 60)
        Me.disc30.Name = "disc30"
        Me.disc30.Size = New System.Drawing.Size(25, 40)
        Me.disc30.TabIndex = 29
        '
        'disc29
        '
        Me.disc29.AllowDrop = True
        Me.disc29.BackColor = System.Drawing.Color.Ivory
        Me.disc29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc29.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc29.Location = New System.Drawing.Point(400, 60)
        Me.disc29.Name = "disc29"
        Me.disc29.Size = New System.Drawing.Size(25, 40)
        Me.disc29.TabIndex = 28
        '
        'disc28
        '
        Me.disc28.AllowDrop = True
        Me.disc28.BackColor = System.Drawing.Color.Ivory
        Me.disc28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc28.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc28.Location = New System.Drawing.Point(360, 60)
        Me.disc28.Name = "disc28"
        Me.disc28.Size = New System.Drawing.Size(25, 40)
        Me.disc28.TabIndex = 27
        '
        'disc27
        '
        Me.disc27.AllowDrop = True
        Me.disc27.BackColor = System.Drawing.Color.Ivory
        Me.disc27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc27.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc27.Location = New System.Drawing.Point(330, 60)
        Me.disc27.Name = "disc27"
        Me.disc27.Size = New System.Drawing.Size(25, 40)
        Me.disc27.TabIndex = 26
        '
        'disc26
        '
        Me.disc26.AllowDrop = True
        Me.disc26.BackColor = System.Drawing.Color.Ivory
        Me.disc26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc26.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc26.Location = New System.Drawing.Point(300, 60)
        Me.disc26.Name = "disc26"
        Me.disc26.Size = New System.Drawing.Size(25, 40)
        Me.disc26.TabIndex = 25
        '
        'disc25
        '
        Me.disc25.AllowDrop = True
        Me.disc25.BackColor = System.Drawing.Color.Ivory
        Me.disc25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc25.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc25.Location = New System.Drawing.Point(270, 60)
        Me.disc25.Name = "disc25"
        Me.disc25.Size = New System.Drawing.Size(25, 40)
        Me.disc25.TabIndex = 24
        '
        'disc24
        '
        Me.disc24.AllowDrop = True
        Me.disc24.BackColor = System.Drawing.Color.Ivory
        Me.disc24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc24.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc24.Location = New System.Drawing.Point(230, 60)
        Me.disc24.Name = "disc24"
        Me.disc24.Size = New System.Drawing.Size(25, 40)
        Me.disc24.TabIndex = 23
        '
        'disc23
        '
        Me.disc23.AllowDrop = True
        Me.disc23.BackColor = System.Drawing.Color.Ivory
        Me.disc23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc23.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc23.Location = New System.Drawing.Point(200, 60)
        Me.disc23.Name = "disc23"
        Me.disc23.Size = New System.Drawing.Size(25, 40)
        Me.disc23.TabIndex = 22
        '
        'disc22
        '
        Me.disc22.AllowDrop = True
        Me.disc22.BackColor = System.Drawing.Color.Ivory
        Me.disc22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc22.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc22.Location = New System.Drawing.Point(170, 60)
        Me.disc22.Name = "disc22"
        Me.disc22.Size = New System.Drawing.Size(25, 40)
        Me.disc22.TabIndex = 21
        '
        'disc21
        '
        Me.disc21.AllowDrop = True
        Me.disc21.BackColor = System.Drawing.Color.Ivory
        Me.disc21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc21.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc21.Location = New System.Drawing.Point(140, 60)
        Me.disc21.Name = "disc21"
        Me.disc21.Size = New System.Drawing.Size(25, 40)
        Me.disc21.TabIndex = 20
        '
        'disc20
        '
        Me.disc20.AllowDrop = True
        Me.disc20.BackColor = System.Drawing.Color.Ivory
        Me.disc20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc20.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc20.Location = New System.Drawing.Point(100, 60)
        Me.disc20.Name = "disc20"
        Me.disc20.Size = New System.Drawing.Size(25, 40)
        Me.disc20.TabIndex = 19
        '
        'disc19
        '
        Me.disc19.AllowDrop = True
        Me.disc19.BackColor = System.Drawing.Color.Ivory
        Me.disc19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc19.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc19.Location = New System.Drawing.Point(70, 60)
        Me.disc19.Name = "disc19"
        Me.disc19.Size = New System.Drawing.Size(25, 40)
        Me.disc19.TabIndex = 18
        '
        'disc18
        '
        Me.disc18.AllowDrop = True
        Me.disc18.BackColor = System.Drawing.Color.Ivory
        Me.disc18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc18.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc18.Location = New System.Drawing.Point(40, 60)
        Me.disc18.Name = "disc18"
        Me.disc18.Size = New System.Drawing.Size(25, 40)
        Me.disc18.TabIndex = 17
        '
        'disc17
        '
        Me.disc17.AllowDrop = True
        Me.disc17.BackColor = System.Drawing.Color.Ivory
        Me.disc17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc17.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc17.Location = New System.Drawing.Point(10, 60)
        Me.disc17.Name = "disc17"
        Me.disc17.Size = New System.Drawing.Size(25, 40)
        Me.disc17.TabIndex = 16
        '
        'disc16
        '
        Me.disc16.AllowDrop = True
        Me.disc16.BackColor = System.Drawing.Color.Ivory
        Me.disc16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc16.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc16.Location = New System.Drawing.Point(490, 10)
        Me.disc16.Name = "disc16"
        Me.disc16.Size = New System.Drawing.Size(25, 40)
        Me.disc16.TabIndex = 15
        '
        'disc15
        '
        Me.disc15.AllowDrop = True
        Me.disc15.BackColor = System.Drawing.Color.Ivory
        Me.disc15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc15.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc15.Location = New System.Drawing.Point(460, 10)
        Me.disc15.Name = "disc15"
        Me.disc15.Size = New System.Drawing.Size(25, 40)
        Me.disc15.TabIndex = 14
        '
        'disc14
        '
        Me.disc14.AllowDrop = True
        Me.disc14.BackColor = System.Drawing.Color.Ivory
        Me.disc14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc14.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc14.Location = New System.Drawing.Point(430, 10)
        Me.disc14.Name = "disc14"
        Me.disc14.Size = New System.Drawing.Size(25, 40)
        Me.disc14.TabIndex = 13
        '
        'disc13
        '
        Me.disc13.AllowDrop = True
        Me.disc13.BackColor = System.Drawing.Color.Ivory
        Me.disc13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc13.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc13.Location = New System.Drawing.Point(400, 10)
        Me.disc13.Name = "disc13"
        Me.disc13.Size = New System.Drawing.Size(25, 40)
        Me.disc13.TabIndex = 12
        '
        'disc12
        '
        Me.disc12.AllowDrop = True
        Me.disc12.BackColor = System.Drawing.Color.Ivory
        Me.disc12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc12.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc12.Location = New System.Drawing.Point(360, 10)
        Me.disc12.Name = "disc12"
        Me.disc12.Size = New System.Drawing.Size(25, 40)
        Me.disc12.TabIndex = 11
        '
        'disc11
        '
        Me.disc11.AllowDrop = True
        Me.disc11.BackColor = System.Drawing.Color.Ivory
        Me.disc11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc11.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc11.Location = New System.Drawing.Point(330, 10)
        Me.disc11.Name = "disc11"
        Me.disc11.Size = New System.Drawing.Size(25, 40)
        Me.disc11.TabIndex = 10
        '
        'disc10
        '
        Me.disc10.AllowDrop = True
        Me.disc10.BackColor = System.Drawing.Color.Ivory
        Me.disc10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc10.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc10.Location = New System.Drawing.Point(300, 10)
        Me.disc10.Name = "disc10"
        Me.disc10.Size = New System.Drawing.Size(25, 40)
        Me.disc10.TabIndex = 9
        '
        'disc09
        '
        Me.disc09.AllowDrop = True
        Me.disc09.BackColor = System.Drawing.Color.Ivory
        Me.disc09.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc09.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc09.Location = New System.Drawing.Point(270, 10)
        Me.disc09.Name = "disc09"
        Me.disc09.Size = New System.Drawing.Size(25, 40)
        Me.disc09.TabIndex = 8
        '
        'disc08
        '
        Me.disc08.AllowDrop = True
        Me.disc08.BackColor = System.Drawing.Color.Ivory
        Me.disc08.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc08.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc08.Location = New System.Drawing.Point(230, 10)
        Me.disc08.Name = "disc08"
        Me.disc08.Size = New System.Drawing.Size(25, 40)
        Me.disc08.TabIndex = 7
        '
        'disc07
        '
        Me.disc07.AllowDrop = True
        Me.disc07.BackColor = System.Drawing.Color.Ivory
        Me.disc07.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc07.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc07.Location = New System.Drawing.Point(200, 10)
        Me.disc07.Name = "disc07"
        Me.disc07.Size = New System.Drawing.Size(25, 40)
        Me.disc07.TabIndex = 6
        '
        'disc06
        '
        Me.disc06.AllowDrop = True
        Me.disc06.BackColor = System.Drawing.Color.Ivory
        Me.disc06.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc06.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc06.Location = New System.Drawing.Point(170, 10)
        Me.disc06.Name = "disc06"
        Me.disc06.Size = New System.Drawing.Size(25, 40)
        Me.disc06.TabIndex = 5
        '
        'disc05
        '
        Me.disc05.AllowDrop = True
        Me.disc05.BackColor = System.Drawing.Color.Ivory
        Me.disc05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc05.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc05.Location = New System.Drawing.Point(140, 10)
        Me.disc05.Name = "disc05"
        Me.disc05.Size = New System.Drawing.Size(25, 40)
        Me.disc05.TabIndex = 4
        '
        'disc04
        '
        Me.disc04.AllowDrop = True
        Me.disc04.BackColor = System.Drawing.Color.Ivory
        Me.disc04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc04.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc04.Location = New System.Drawing.Point(100, 10)
        Me.disc04.Name = "disc04"
        Me.disc04.Size = New System.Drawing.Size(25, 40)
        Me.disc04.TabIndex = 3
        '
        'disc03
        '
        Me.disc03.AllowDrop = True
        Me.disc03.BackColor = System.Drawing.Color.Ivory
        Me.disc03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc03.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc03.Location = New System.Drawing.Point(70, 10)
        Me.disc03.Name = "disc03"
        Me.disc03.Size = New System.Drawing.Size(25, 40)
        Me.disc03.TabIndex = 2
        '
        'disc02
        '
        Me.disc02.AllowDrop = True
        Me.disc02.BackColor = System.Drawing.Color.Ivory
        Me.disc02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc02.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc02.Location = New System.Drawing.Point(40, 10)
        Me.disc02.Name = "disc02"
        Me.disc02.Size = New System.Drawing.Size(25, 40)
        Me.disc02.TabIndex = 1
        '
        'disc01
        '
        Me.disc01.AllowDrop = True
        Me.disc01.BackColor = System.Drawing.Color.Ivory
        Me.disc01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc01.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc01.Location = New System.Drawing.Point(10, 10)
        Me.disc01.Name = "disc01"
        Me.disc01.Size = New System.Drawing.Size(25, 40)
        Me.disc01.TabIndex = 0
        '
        'disc79
        '
        Me.disc79.AllowDrop = True
        Me.disc79.BackColor = System.Drawing.Color.Ivory
        Me.disc79.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc79.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc79.Location = New System.Drawing.Point(370, 280)
        Me.disc79.Name = "disc79"
        Me.disc79.Size = New System.Drawing.Size(25, 40)
        Me.disc79.TabIndex = 78
        '
        'disc105
        '
        Me.disc105.AllowDrop = True
        Me.disc105.BackColor = System.Drawing.Color.Ivory
        Me.disc105.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc105.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc105.Location = New System.Drawing.Point(370, 370)
        Me.disc105.Name = "disc105"
        Me.disc105.Size = New System.Drawing.Size(25, 40)
        Me.disc105.TabIndex = 104
        '
        'disc104
        '
        Me.disc104.AllowDrop = True
        Me.disc104.BackColor = System.Drawing.Color.Ivory
        Me.disc104.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc104.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc104.Location = New System.Drawing.Point(340, 370)
        Me.disc104.Name = "disc104"
        Me.disc104.Size = New System.Drawing.Size(25, 40)
        Me.disc104.TabIndex = 103
        '
        'disc103
        '
        Me.disc103.AllowDrop = True
        Me.disc103.BackColor = System.Drawing.Color.Ivory
        Me.disc103.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc103.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc103.Location = New System.Drawing.Point(310, 370)
        Me.disc103.Name = "disc103"
        Me.disc103.Size = New System.Drawing.Size(25, 40)
        Me.disc103.TabIndex = 102
        '
        'disc102
        '
        Me.disc102.AllowDrop = True
        Me.disc102.BackColor = System.Drawing.Color.Ivory
        Me.disc102.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc102.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc102.Location = New System.Drawing.Point(280, 370)
        Me.disc102.Name = "disc102"
        Me.disc102.Size = New System.Drawing.Size(25, 40)
        Me.disc102.TabIndex = 101
        '
        'disc101
        '
        Me.disc101.AllowDrop = True
        Me.disc101.BackColor = System.Drawing.Color.Ivory
        Me.disc101.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc101.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc101.Location = New System.Drawing.Point(250, 370)
        Me.disc101.Name = "disc101"
        Me.disc101.Size = New System.Drawing.Size(25, 40)
        Me.disc101.TabIndex = 100
        '
        'disc100
        '
        Me.disc100.AllowDrop = True
        Me.disc100.BackColor = System.Drawing.Color.Ivory
        Me.disc100.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc100.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc100.Location = New System.Drawing.Point(220, 370)
        Me.disc100.Name = "disc100"
        Me.disc100.Size = New System.Drawing.Size(25, 40)
        Me.disc100.TabIndex = 99
        '
        'disc99
        '
        Me.disc99.AllowDrop = True
        Me.disc99.BackColor = System.Drawing.Color.Ivory
        Me.disc99.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc99.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc99.Location = New System.Drawing.Point(190, 370)
        Me.disc99.Name = "disc99"
        Me.disc99.Size = New System.Drawing.Size(25, 40)
        Me.disc99.TabIndex = 98
        '
        'disc98
        '
        Me.disc98.AllowDrop = True
        Me.disc98.BackColor = System.Drawing.Color.Ivory
        Me.disc98.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc98.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc98.Location = New System.Drawing.Point(160, 370)
        Me.disc98.Name = "disc98"
        Me.disc98.Size = New System.Drawing.Size(25, 40)
        Me.disc98.TabIndex = 97
        '
        'disc97
        '
        Me.disc97.AllowDrop = True
        Me.disc97.BackColor = System.Drawing.Color.Ivory
        Me.disc97.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc97.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc97.Location = New System.Drawing.Point(130, 370)
        Me.disc97.Name = "disc97"
        Me.disc97.Size = New System.Drawing.Size(25, 40)
        Me.disc97.TabIndex = 96
        '
        'disc96
        '
        Me.disc96.AllowDrop = True
        Me.disc96.BackColor = System.Drawing.Color.Ivory
        Me.disc96.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc96.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc96.Location = New System.Drawing.Point(100, 370)
        Me.disc96.Name = "disc96"
        Me.disc96.Size = New System.Drawing.Size(25, 40)
        Me.disc96.TabIndex = 95
        '
        'disc95
        '
        Me.disc95.AllowDrop = True
        Me.disc95.BackColor = System.Drawing.Color.Ivory
        Me.disc95.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc95.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc95.Location = New System.Drawing.Point(70, 370)
        Me.disc95.Name = "disc95"
        Me.disc95.Size = New System.Drawing.Size(25, 40)
        Me.disc95.TabIndex = 94
        '
        'disc94
        '
        Me.disc94.AllowDrop = True
        Me.disc94.BackColor = System.Drawing.Color.Ivory
        Me.disc94.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc94.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc94.Location = New System.Drawing.Point(40, 370)
        Me.disc94.Name = "disc94"
        Me.disc94.Size = New System.Drawing.Size(25, 40)
        Me.disc94.TabIndex = 93
        '
        'disc93
        '
        Me.disc93.AllowDrop = True
        Me.disc93.BackColor = System.Drawing.Color.Ivory
        Me.disc93.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc93.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc93.Location = New System.Drawing.Point(10, 370)
        Me.disc93.Name = "disc93"
        Me.disc93.Size = New System.Drawing.Size(25, 40)
        Me.disc93.TabIndex = 92
        '
        'disc92
        '
        Me.disc92.AllowDrop = True
        Me.disc92.BackColor = System.Drawing.Color.Ivory
        Me.disc92.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc92.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc92.Location = New System.Drawing.Point(370, 325)
        Me.disc92.Name = "disc92"
        Me.disc92.Size = New System.Drawing.Size(25, 40)
        Me.disc92.TabIndex = 91
        '
        'disc91
        '
        Me.disc91.AllowDrop = True
        Me.disc91.BackColor = System.Drawing.Color.Ivory
        Me.disc91.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc91.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc91.Location = New System.Drawing.Point(340, 325)
        Me.disc91.Name = "disc91"
        Me.disc91.Size = New System.Drawing.Size(25, 40)
        Me.disc91.TabIndex = 90
        '
        'disc90
        '
        Me.disc90.AllowDrop = True
        Me.disc90.BackColor = System.Drawing.Color.Ivory
        Me.disc90.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc90.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc90.Location = New System.Drawing.Point(310, 325)
        Me.disc90.Name = "disc90"
        Me.disc90.Size = New System.Drawing.Size(25, 40)
        Me.disc90.TabIndex = 89
        '
        'disc89
        '
        Me.disc89.AllowDrop = True
        Me.disc89.BackColor = System.Drawing.Color.Ivory
        Me.disc89.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc89.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc89.Location = New System.Drawing.Point(280, 325)
        Me.disc89.Name = "disc89"
        Me.disc89.Size = New System.Drawing.Size(25, 40)
        Me.disc89.TabIndex = 88
        '
        'disc88
        '
        Me.disc88.AllowDrop = True
        Me.disc88.BackColor = System.Drawing.Color.Ivory
        Me.disc88.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc88.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc88.Location = New System.Drawing.Point(250, 325)
        Me.disc88.Name = "disc88"
        Me.disc88.Size = New System.Drawing.Size(25, 40)
        Me.disc88.TabIndex = 87
        '
        'disc87
        '
        Me.disc87.AllowDrop = True
        Me.disc87.BackColor = System.Drawing.Color.Ivory
        Me.disc87.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc87.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc87.Location = New System.Drawing.Point(220, 325)
        Me.disc87.Name = "disc87"
        Me.disc87.Size = New System.Drawing.Size(25, 40)
        Me.disc87.TabIndex = 86
        '
        'disc86
        '
        Me.disc86.AllowDrop = True
        Me.disc86.BackColor = System.Drawing.Color.Ivory
        Me.disc86.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc86.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc86.Location = New System.Drawing.Point(190, 325)
        Me.disc86.Name = "disc86"
        Me.disc86.Size = New System.Drawing.Size(25, 40)
        Me.disc86.TabIndex = 85
        '
        'disc85
        '
        Me.disc85.AllowDrop = True
        Me.disc85.BackColor = System.Drawing.Color.Ivory
        Me.disc85.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc85.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc85.Location = New System.Drawing.Point(160, 325)
        Me.disc85.Name = "disc85"
        Me.disc85.Size = New System.Drawing.Size(25, 40)
        Me.disc85.TabIndex = 84
        '
        'disc84
        '
        Me.disc84.AllowDrop = True
        Me.disc84.BackColor = System.Drawing.Color.Ivory
        Me.disc84.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc84.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc84.Location = New System.Drawing.Point(130, 325)
        Me.disc84.Name = "disc84"
        Me.disc84.Size = New System.Drawing.Size(25, 40)
        Me.disc84.TabIndex = 83
        '
        'disc83
        '
        Me.disc83.AllowDrop = True
        Me.disc83.BackColor = System.Drawing.Color.Ivory
        Me.disc83.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc83.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc83.Location = New System.Drawing.Point(100, 325)
        Me.disc83.Name = "disc83"
        Me.disc83.Size = New System.Drawing.Size(25, 40)
        Me.disc83.TabIndex = 82
        '
        'disc82
        '
        Me.disc82.AllowDrop = True
        Me.disc82.BackColor = System.Drawing.Color.Ivory
        Me.disc82.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc82.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc82.Location = New System.Drawing.Point(70, 325)
        Me.disc82.Name = "disc82"
        Me.disc82.Size = New System.Drawing.Size(25, 40)
        Me.disc82.TabIndex = 81
        '
        'disc81
        '
        Me.disc81.AllowDrop = True
        Me.disc81.BackColor = System.Drawing.Color.Ivory
        Me.disc81.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc81.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc81.Location = New System.Drawing.Point(40, 325)
        Me.disc81.Name = "disc81"
        Me.disc81.Size = New System.Drawing.Size(25, 40)
        Me.disc81.TabIndex = 80
        '
        'disc80
        '
        Me.disc80.AllowDrop = True
        Me.disc80.BackColor = System.Drawing.Color.Ivory
        Me.disc80.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc80.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc80.Location = New System.Drawing.Point(10, 325)
        Me.disc80.Name = "disc80"
        Me.disc80.Size = New System.Drawing.Size(25, 40)
        Me.disc80.TabIndex = 79
        '
        'disc131
        '
        Me.disc131.AllowDrop = True
        Me.disc131.BackColor = System.Drawing.Color.Ivory
        Me.disc131.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc131.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc131.Location = New System.Drawing.Point(370, 460)
        Me.disc131.Name = "disc131"
        Me.disc131.Size = New System.Drawing.Size(25, 40)
        Me.disc131.TabIndex = 130
        '
        'disc130
        '
        Me.disc130.AllowDrop = True
        Me.disc130.BackColor = System.Drawing.Color.Ivory
        Me.disc130.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc130.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc130.Location = New System.Drawing.Point(340, 460)
        Me.disc130.Name = "disc130"
        Me.disc130.Size = New System.Drawing.Size(25, 40)
        Me.disc130.TabIndex = 129
        '
        'disc129
        '
        Me.disc129.AllowDrop = True
        Me.disc129.BackColor = System.Drawing.Color.Ivory
        Me.disc129.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc129.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc129.Location = New System.Drawing.Point(310, 460)
        Me.disc129.Name = "disc129"
        Me.disc129.Size = New System.Drawing.Size(25, 40)
        Me.disc129.TabIndex = 128
        '
        'disc128
        '
        Me.disc128.AllowDrop = True
        Me.disc128.BackColor = System.Drawing.Color.Ivory
        Me.disc128.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc128.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc128.Location = New System.Drawing.Point(280, 460)
        Me.disc128.Name = "disc128"
        Me.disc128.Size = New System.Drawing.Size(25, 40)
        Me.disc128.TabIndex = 127
        '
        'disc127
        '
        Me.disc127.AllowDrop = True
        Me.disc127.BackColor = System.Drawing.Color.Ivory
        Me.disc127.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc127.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc127.Location = New System.Drawing.Point(250, 460)
        Me.disc127.Name = "disc127"
        Me.disc127.Size = New System.Drawing.Size(25, 40)
        Me.disc127.TabIndex = 126
        '
        'disc126
        '
        Me.disc126.AllowDrop = True
        Me.disc126.BackColor = System.Drawing.Color.Ivory
        Me.disc126.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc126.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc126.Location = New System.Drawing.Point(220, 460)
        Me.disc126.Name = "disc126"
        Me.disc126.Size = New System.Drawing.Size(25, 40)
        Me.disc126.TabIndex = 125
        '
        'disc125
        '
        Me.disc125.AllowDrop = True
        Me.disc125.BackColor = System.Drawing.Color.Ivory
        Me.disc125.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc125.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc125.Location = New System.Drawing.Point(190, 460)
        Me.disc125.Name = "disc125"
        Me.disc125.Size = New System.Drawing.Size(25, 40)
        Me.disc125.TabIndex = 124
        '
        'disc124
        '
        Me.disc124.AllowDrop = True
        Me.disc124.BackColor = System.Drawing.Color.Ivory
        Me.disc124.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc124.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc124.Location = New System.Drawing.Point(160, 460)
        Me.disc124.Name = "disc124"
        Me.disc124.Size = New System.Drawing.Size(25, 40)
        Me.disc124.TabIndex = 123
        '
        'disc123
        '
        Me.disc123.AllowDrop = True
        Me.disc123.BackColor = System.Drawing.Color.Ivory
        Me.disc123.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc123.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc123.Location = New System.Drawing.Point(130, 460)
        Me.disc123.Name = "disc123"
        Me.disc123.Size = New System.Drawing.Size(25, 40)
        Me.disc123.TabIndex = 122
        '
        'disc122
        '
        Me.disc122.AllowDrop = True
        Me.disc122.BackColor = System.Drawing.Color.Ivory
        Me.disc122.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc122.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc122.Location = New System.Drawing.Point(100, 460)
        Me.disc122.Name = "disc122"
        Me.disc122.Size = New System.Drawing.Size(25, 40)
        Me.disc122.TabIndex = 121
        '
        'disc121
        '
        Me.disc121.AllowDrop = True
        Me.disc121.BackColor = System.Drawing.Color.Ivory
        Me.disc121.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc121.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc121.Location = New System.Drawing.Point(70, 460)
        Me.disc121.Name = "disc121"
        Me.disc121.Size = New System.Drawing.Size(25, 40)
        Me.disc121.TabIndex = 120
        '
        'disc120
        '
        Me.disc120.AllowDrop = True
        Me.disc120.BackColor = System.Drawing.Color.Ivory
        Me.disc120.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc120.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc120.Location = New System.Drawing.Point(40, 460)
        Me.disc120.Name = "disc120"
        Me.disc120.Size = New System.Drawing.Size(25, 40)
        Me.disc120.TabIndex = 119
        '
        'disc119
        '
        Me.disc119.AllowDrop = True
        Me.disc119.BackColor = System.Drawing.Color.Ivory
        Me.disc119.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc119.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc119.Location = New System.Drawing.Point(10, 460)
        Me.disc119.Name = "disc119"
        Me.disc119.Size = New System.Drawing.Size(25, 40)
        Me.disc119.TabIndex = 118
        '
        'disc118
        '
        Me.disc118.AllowDrop = True
        Me.disc118.BackColor = System.Drawing.Color.Ivory
        Me.disc118.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc118.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc118.Location = New System.Drawing.Point(370, 415)
        Me.disc118.Name = "disc118"
        Me.disc118.Size = New System.Drawing.Size(25, 40)
        Me.disc118.TabIndex = 117
        '
        'disc117
        '
        Me.disc117.AllowDrop = True
        Me.disc117.BackColor = System.Drawing.Color.Ivory
        Me.disc117.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc117.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc117.Location = New System.Drawing.Point(340, 415)
        Me.disc117.Name = "disc117"
        Me.disc117.Size = New System.Drawing.Size(25, 40)
        Me.disc117.TabIndex = 116
        '
        'disc116
        '
        Me.disc116.AllowDrop = True
        Me.disc116.BackColor = System.Drawing.Color.Ivory
        Me.disc116.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc116.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc116.Location = New System.Drawing.Point(310, 415)
        Me.disc116.Name = "disc116"
        Me.disc116.Size = New System.Drawing.Size(25, 40)
        Me.disc116.TabIndex = 115
        '
        'disc115
        '
        Me.disc115.AllowDrop = True
        Me.disc115.BackColor = System.Drawing.Color.Ivory
        Me.disc115.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc115.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc115.Location = New System.Drawing.Point(280, 415)
        Me.disc115.Name = "disc115"
        Me.disc115.Size = New System.Drawing.Size(25, 40)
        Me.disc115.TabIndex = 114
        '
        'disc114
        '
        Me.disc114.AllowDrop = True
        Me.disc114.BackColor = System.Drawing.Color.Ivory
        Me.disc114.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc114.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc114.Location = New System.Drawing.Point(250, 415)
        Me.disc114.Name = "disc114"
        Me.disc114.Size = New System.Drawing.Size(25, 40)
        Me.disc114.TabIndex = 113
        '
        'disc113
        '
        Me.disc113.AllowDrop = True
        Me.disc113.BackColor = System.Drawing.Color.Ivory
        Me.disc113.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc113.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc113.Location = New System.Drawing.Point(220, 415)
        Me.disc113.Name = "disc113"
        Me.disc113.Size = New System.Drawing.Size(25, 40)
        Me.disc113.TabIndex = 112
        '
        'disc112
        '
        Me.disc112.AllowDrop = True
        Me.disc112.BackColor = System.Drawing.Color.Ivory
        Me.disc112.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc112.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc112.Location = New System.Drawing.Point(190, 415)
        Me.disc112.Name = "disc112"
        Me.disc112.Size = New System.Drawing.Size(25, 40)
        Me.disc112.TabIndex = 111
        '
        'disc111
        '
        Me.disc111.AllowDrop = True
        Me.disc111.BackColor = System.Drawing.Color.Ivory
        Me.disc111.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc111.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc111.Location = New System.Drawing.Point(160, 415)
        Me.disc111.Name = "disc111"
        Me.disc111.Size = New System.Drawing.Size(25, 40)
        Me.disc111.TabIndex = 110
        '
        'disc110
        '
        Me.disc110.AllowDrop = True
        Me.disc110.BackColor = System.Drawing.Color.Ivory
        Me.disc110.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc110.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc110.Location = New System.Drawing.Point(130, 415)
        Me.disc110.Name = "disc110"
        Me.disc110.Size = New System.Drawing.Size(25, 40)
        Me.disc110.TabIndex = 109
        '
        'disc109
        '
        Me.disc109.AllowDrop = True
        Me.disc109.BackColor = System.Drawing.Color.Ivory
        Me.disc109.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc109.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc109.Location = New System.Drawing.Point(100, 415)
        Me.disc109.Name = "disc109"
        Me.disc109.Size = New System.Drawing.Size(25, 40)
        Me.disc109.TabIndex = 108
        '
        'disc108
        '
        Me.disc108.AllowDrop = True
        Me.disc108.BackColor = System.Drawing.Color.Ivory
        Me.disc108.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc108.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc108.Location = New System.Drawing.Point(70, 415)
        Me.disc108.Name = "disc108"
        Me.disc108.Size = New System.Drawing.Size(25, 40)
        Me.disc108.TabIndex = 107
        '
        'disc107
        '
        Me.disc107.AllowDrop = True
        Me.disc107.BackColor = System.Drawing.Color.Ivory
        Me.disc107.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc107.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc107.Location = New System.Drawing.Point(40, 415)
        Me.disc107.Name = "disc107"
        Me.disc107.Size = New System.Drawing.Size(25, 40)
        Me.disc107.TabIndex = 106
        '
        'disc106
        '
        Me.disc106.AllowDrop = True
        Me.disc106.BackColor = System.Drawing.Color.Ivory
        Me.disc106.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc106.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc106.Location = New System.Drawing.Point(10, 415)
        Me.disc106.Name = "disc106"
        Me.disc106.Size = New System.Drawing.Size(25, 40)
        Me.disc106.TabIndex = 105
        '
        'disc144
        '
        Me.disc144.AllowDrop = True
        Me.disc144.BackColor = System.Drawing.Color.Ivory
        Me.disc144.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc144.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc144.Location = New System.Drawing.Point(370, 505)
        Me.disc144.Name = "disc144"
        Me.disc144.Size = New System.Drawing.Size(25, 40)
        Me.disc144.TabIndex = 143
        '
        'disc143
        '
        Me.disc143.AllowDrop = True
        Me.disc143.BackColor = System.Drawing.Color.Ivory
        Me.disc143.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc143.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc143.Location = New System.Drawing.Point(340, 505)
        Me.disc143.Name = "disc143"
        Me.disc143.Size = New System.Drawing.Size(25, 40)
        Me.disc143.TabIndex = 142
        '
        'disc142
        '
        Me.disc142.AllowDrop = True
        Me.disc142.BackColor = System.Drawing.Color.Ivory
        Me.disc142.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc142.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc142.Location = New System.Drawing.Point(310, 505)
        Me.disc142.Name = "disc142"
        Me.disc142.Size = New System.Drawing.Size(25, 40)
        Me.disc142.TabIndex = 141
        '
        'disc141
        '
        Me.disc141.AllowDrop = True
        Me.disc141.BackColor = System.Drawing.Color.Ivory
        Me.disc141.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc141.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc141.Location = New System.Drawing.Point(280, 505)
        Me.disc141.Name = "disc141"
        Me.disc141.Size = New System.Drawing.Size(25, 40)
        Me.disc141.TabIndex = 140
        '
        'disc140
        '
        Me.disc140.AllowDrop = True
        Me.disc140.BackColor = System.Drawing.Color.Ivory
        Me.disc140.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc140.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc140.Location = New System.Drawing.Point(250, 505)
        Me.disc140.Name = "disc140"
        Me.disc140.Size = New System.Drawing.Size(25, 40)
        Me.disc140.TabIndex = 139
        '
        'disc139
        '
        Me.disc139.AllowDrop = True
        Me.disc139.BackColor = System.Drawing.Color.Ivory
        Me.disc139.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc139.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc139.Location = New System.Drawing.Point(220, 505)
        Me.disc139.Name = "disc139"
        Me.disc139.Size = New System.Drawing.Size(25, 40)
        Me.disc139.TabIndex = 138
        '
        'disc138
        '
        Me.disc138.AllowDrop = True
        Me.disc138.BackColor = System.Drawing.Color.Ivory
        Me.disc138.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc138.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc138.Location = New System.Drawing.Point(190, 505)
        Me.disc138.Name = "disc138"
        Me.disc138.Size = New System.Drawing.Size(25, 40)
        Me.disc138.TabIndex = 137
        '
        'disc137
        '
        Me.disc137.AllowDrop = True
        Me.disc137.BackColor = System.Drawing.Color.Ivory
        Me.disc137.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc137.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc137.Location = New System.Drawing.Point(160, 505)
        Me.disc137.Name = "disc137"
        Me.disc137.Size = New System.Drawing.Size(25, 40)
        Me.disc137.TabIndex = 136
        '
        'disc136
        '
        Me.disc136.AllowDrop = True
        Me.disc136.BackColor = System.Drawing.Color.Ivory
        Me.disc136.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc136.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc136.Location = New System.Drawing.Point(130, 505)
        Me.disc136.Name = "disc136"
        Me.disc136.Size = New System.Drawing.Size(25, 40)
        Me.disc136.TabIndex = 135
        '
        'disc135
        '
        Me.disc135.AllowDrop = True
        Me.disc135.BackColor = System.Drawing.Color.Ivory
        Me.disc135.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc135.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc135.Location = New System.Drawing.Point(100, 505)
        Me.disc135.Name = "disc135"
        Me.disc135.Size = New System.Drawing.Size(25, 40)
        Me.disc135.TabIndex = 134
        '
        'disc134
        '
        Me.disc134.AllowDrop = True
        Me.disc134.BackColor = System.Drawing.Color.Ivory
        Me.disc134.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc134.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc134.Location = New System.Drawing.Point(70, 505)
        Me.disc134.Name = "disc134"
        Me.disc134.Size = New System.Drawing.Size(25, 40)
        Me.disc134.TabIndex = 133
        '
        'disc133
        '
        Me.disc133.AllowDrop = True
        Me.disc133.BackColor = System.Drawing.Color.Ivory
        Me.disc133.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc133.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc133.Location = New System.Drawing.Point(40, 505)
        Me.disc133.Name = "disc133"
        Me.disc133.Size = New System.Drawing.Size(25, 40)
        Me.disc133.TabIndex = 132
        '
        'disc132
        '
        Me.disc132.AllowDrop = True
        Me.disc132.BackColor = System.Drawing.Color.Ivory
        Me.disc132.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.disc132.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.disc132.Location = New System.Drawing.Point(10, 505)
        Me.disc132.Name = "disc132"
        Me.disc132.Size = New System.Drawing.Size(25, 40)
        Me.disc132.TabIndex = 131
        '
        'SaveWall_btn
        '
        Me.SaveWall_btn.BackColor = System.Drawing.Color.Red
        Me.SaveWall_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveWall_btn.Location = New System.Drawing.Point(540, 510)
        Me.SaveWall_btn.Name = "SaveWall_btn"
        Me.SaveWall_btn.Size = New System.Drawing.Size(90, 35)
        Me.SaveWall_btn.TabIndex = 309
        Me.SaveWall_btn.Text = "SAVE"
        '
        'SwapTiles_btn
        '
        Me.SwapTiles_btn.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.SwapTiles_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwapTiles_btn.Location = New System.Drawing.Point(535, 10)
        Me.SwapTiles_btn.Name = "SwapTiles_btn"
        Me.SwapTiles_btn.Size = New System.Drawing.Size(100, 25)
        Me.SwapTiles_btn.TabIndex = 310
        Me.SwapTiles_btn.Text = "Swap Tiles"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(580, 45)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(50, 26)
        Me.TextBox1.TabIndex = 311
        Me.TextBox1.Text = "1"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(580, 120)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(50, 26)
        Me.TextBox2.TabIndex = 312
        Me.TextBox2.Text = "2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(540, 50)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(35, 20)
        Me.RadioButton1.TabIndex = 313
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1"
        '
        'RadioButton2
        '
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(540, 125)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(35, 20)
        Me.RadioButton2.TabIndex = 314
        Me.RadioButton2.Text = "2"
        '
        'LoadWall_btn
        '
        Me.LoadWall_btn.BackColor = System.Drawing.Color.DodgerBlue
        Me.LoadWall_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadWall_btn.Location = New System.Drawing.Point(425, 235)
        Me.LoadWall_btn.Name = "LoadWall_btn"
        Me.LoadWall_btn.Size = New System.Drawing.Size(90, 35)
        Me.LoadWall_btn.TabIndex = 315
        Me.LoadWall_btn.Text = "LOAD"
        '
        'Testing_ckbx
        '
        Me.Testing_ckbx.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Testing_ckbx.Location = New System.Drawing.Point(545, 240)
        Me.Testing_ckbx.Name = "Testing_ckbx"
        Me.Testing_ckbx.Size = New System.Drawing.Size(80, 25)
        Me.Testing_ckbx.TabIndex = 316
        Me.Testing_ckbx.Text = "TEST"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(580, 75)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(50, 26)
        Me.TextBox3.TabIndex = 317
        Me.TextBox3.Text = "1"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(580, 150)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(50, 26)
        Me.TextBox4.TabIndex = 318
        Me.TextBox4.Text = "2"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.Beige
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(425, 275)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(205, 215)
        Me.TextBox5.TabIndex = 319
        Me.TextBox5.Text = "When Radio Button 1 is Selected the Tile clicked will be loaded.  When Radio Butto" & _
            "n 2 is Selected the tile clicked will be loaded and swapped with the 1st tile.  U" & _
            "se the Load button to fill the form with tiles.  Check the TEST box to use the T" & _
            "EST hand.  Hit the SAVE button to close the form and use the Test Wall. "
        '
        'Label1
        '
        Me.Label1.AllowDrop = True
        Me.Label1.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label1.Location = New System.Drawing.Point(90, 160)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 20)
        Me.Label1.TabIndex = 320
        Me.Label1.Text = "East"
        '
        'TestWall_form
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.ClientSize = New System.Drawing.Size(649, 563)
        Me.Controls.Add(Me.disc144)
        Me.Controls.Add(Me.disc143)
        Me.Controls.Add(Me.disc142)
        Me.Controls.Add(Me.disc141)
        Me.Controls.Add(Me.disc140)
        Me.Controls.Add(Me.disc139)
        Me.Controls.Add(Me.disc138)
        Me.Controls.Add(Me.disc137)
        Me.Controls.Add(Me.disc136)
        Me.Controls.Add(Me.disc135)
        Me.Controls.Add(Me.disc134)
        Me.Controls.Add(Me.disc133)
        Me.Controls.Add(Me.disc132)
        Me.Controls.Add(Me.disc131)
        Me.Controls.Add(Me.disc130)
        Me.Controls.Add(Me.disc129)
        Me.Controls.Add(Me.disc128)
        Me.Controls.Add(Me.disc127)
        Me.Controls.Add(Me.disc126)
        Me.Controls.Add(Me.disc125)
        Me.Controls.Add(Me.disc124)
        Me.Controls.Add(Me.disc123)
        Me.Controls.Add(Me.disc122)
        Me.Controls.Add(Me.disc121)
        Me.Controls.Add(Me.disc120)
        Me.Controls.Add(Me.disc119)
        Me.Controls.Add(Me.disc118)
        Me.Controls.Add(Me.disc117)
        Me.Controls.Add(Me.disc116)
        Me.Controls.Add(Me.disc115)
        Me.Controls.Add(Me.disc114)
        Me.Controls.Add(Me.disc113)
        Me.Controls.Add(Me.disc112)
        Me.Controls.Add(Me.disc111)
        Me.Controls.Add(Me.disc110)
        Me.Controls.Add(Me.disc109)
        Me.Controls.Add(Me.disc108)
        Me.Controls.Add(Me.disc107)
        Me.Controls.Add(Me.disc106)
        Me.Controls.Add(Me.disc105)
        Me.Controls.Add(Me.disc104)
        Me.Controls.Add(Me.disc103)
        Me.Controls.Add(Me.disc102)
        Me.Controls.Add(Me.disc101)
        Me.Controls.Add(Me.disc100)
        Me.Controls.Add(Me.disc99)
        Me.Controls.Add(Me.disc98)
        Me.Controls.Add(Me.disc97)
        Me.Controls.Add(Me.disc96)
        Me.Controls.Add(Me.disc95)
        Me.Controls.Add(Me.disc94)
        Me.Controls.Add(Me.disc93)
        Me.Controls.Add(Me.disc92)
        Me.Controls.Add(Me.disc91)
        Me.Controls.Add(Me.disc90)
        Me.Controls.Add(Me.disc89)
        Me.Controls.Add(Me.disc88)
        Me.Controls.Add(Me.disc87)
        Me.Controls.Add(Me.disc86)
        Me.Controls.Add(Me.disc85)
        Me.Controls.Add(Me.disc84)
        Me.Controls.Add(Me.disc83)
        Me.Controls.Add(Me.disc82)
        Me.Controls.Add(Me.disc81)
        Me.Controls.Add(Me.disc80)
        Me.Controls.Add(Me.disc79)
        Me.Controls.Add(Me.disc78)
        Me.Controls.Add(Me.disc77)
        Me.Controls.Add(Me.disc76)
        Me.Controls.Add(Me.disc75)
        Me.Controls.Add(Me.disc74)
        Me.Controls.Add(Me.disc73)
        Me.Controls.Add(Me.disc72)
        Me.Controls.Add(Me.disc71)
        Me.Controls.Add(Me.disc70)
        Me.Controls.Add(Me.disc69)
        Me.Controls.Add(Me.disc68)
        Me.Controls.Add(Me.disc67)
        Me.Controls.Add(Me.disc66)
        Me.Controls.Add(Me.disc65)
        Me.Controls.Add(Me.disc64)
        Me.Controls.Add(Me.disc63)
        Me.Controls.Add(Me.disc62)
        Me.Controls.Add(Me.disc61)
        Me.Controls.Add(Me.disc60)
        Me.Controls.Add(Me.disc59)
        Me.Controls.Add(Me.disc58)
        Me.Controls.Add(Me.disc57)
        Me.Controls.Add(Me.disc56)
        Me.Controls.Add(Me.disc55)
        Me.Controls.Add(Me.disc54)
        Me.Controls.Add(Me.disc53)
        Me.Controls.Add(Me.disc52)
        Me.Controls.Add(Me.disc51)
        Me.Controls.Add(Me.disc50)
        Me.Controls.Add(Me.disc49)
        Me.Controls.Add(Me.disc48)
        Me.Controls.Add(Me.disc47)
        Me.Controls.Add(Me.disc46)
        Me.Controls.Add(Me.disc45)
        Me.Controls.Add(Me.disc44)
        Me.Controls.Add(Me.disc43)
        Me.Controls.Add(Me.disc42)
        Me.Controls.Add(Me.disc41)
        Me.Controls.Add(Me.disc40)
        Me.Controls.Add(Me.disc39)
        Me.Controls.Add(Me.disc38)
        Me.Controls.Add(Me.disc37)
        Me.Controls.Add(Me.disc36)
        Me.Controls.Add(Me.disc35)
        Me.Controls.Add(Me.disc34)
        Me.Controls.Add(Me.disc33)
        Me.Controls.Add(Me.disc32)
        Me.Controls.Add(Me.disc31)
        Me.Controls.Add(Me.disc30)
        Me.Controls.Add(Me.disc29)
        Me.Controls.Add(Me.disc28)
        Me.Controls.Add(Me.disc27)
        Me.Controls.Add(Me.disc26)
        Me.Controls.Add(Me.disc25)
        Me.Controls.Add(Me.disc24)
        Me.Controls.Add(Me.disc23)
        Me.Controls.Add(Me.disc22)
        Me.Controls.Add(Me.disc21)
        Me.Controls.Add(Me.disc20)
        Me.Controls.Add(Me.disc19)
        Me.Controls.Add(Me.disc18)
        Me.Controls.Add(Me.disc17)
        Me.Controls.Add(Me.disc16)
        Me.Controls.Add(Me.disc15)
        Me.Controls.Add(Me.disc14)
        Me.Controls.Add(Me.disc13)
        Me.Controls.Add(Me.disc12)
        Me.Controls.Add(Me.disc11)
        Me.Controls.Add(Me.disc10)
        Me.Controls.Add(Me.disc09)
        Me.Controls.Add(Me.disc08)
        Me.Controls.Add(Me.disc07)
        Me.Controls.Add(Me.disc06)
        Me.Controls.Add(Me.disc05)
        Me.Controls.Add(Me.disc04)
        Me.Controls.Add(Me.disc03)
        Me.Controls.Add(Me.disc02)
        Me.Controls.Add(Me.disc01)
        Me.Controls.Add(Me.SaveWall_btn)
        Me.Controls.Add(Me.Testing_ckbx)
        Me.Controls.Add(Me.LoadWall_btn)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.SwapTiles_btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(327, 168)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TestWall_form"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Test Wall Form"
        Me.ResumeLayout(False)

    End Sub
End Class
