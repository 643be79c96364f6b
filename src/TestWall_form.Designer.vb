Partial Class TestWall_form
    Inherits System.Windows.Forms.Form

    Friend WithEvents disc103 As System.Windows.Forms.Label
    Friend WithEvents disc102 As System.Windows.Forms.Label
    Friend WithEvents disc101 As System.Windows.Forms.Label
    Friend WithEvents disc100 As System.Windows.Forms.Label
    Friend WithEvents disc99 As System.Windows.Forms.Label
    Friend WithEvents disc98 As System.Windows.Forms.Label
    Friend WithEvents disc97 As System.Windows.Forms.Label
    Friend WithEvents disc96 As System.Windows.Forms.Label
    Friend WithEvents disc95 As System.Windows.Forms.Label
    Friend WithEvents disc94 As System.Windows.Forms.Label
    Friend WithEvents disc130 As System.Windows.Forms.Label
    Friend WithEvents disc129 As System.Windows.Forms.Label
    Friend WithEvents disc128 As System.Windows.Forms.Label
    Friend WithEvents disc127 As System.Windows.Forms.Label
    Friend WithEvents disc126 As System.Windows.Forms.Label
    Friend WithEvents disc125 As System.Windows.Forms.Label
    Friend WithEvents disc124 As System.Windows.Forms.Label
    Friend WithEvents disc123 As System.Windows.Forms.Label
    Friend WithEvents disc122 As System.Windows.Forms.Label
    Friend WithEvents disc121 As System.Windows.Forms.Label
    Friend WithEvents disc120 As System.Windows.Forms.Label
    Friend WithEvents disc117 As System.Windows.Forms.Label
    Friend WithEvents disc116 As System.Windows.Forms.Label
    Friend WithEvents disc115 As System.Windows.Forms.Label
    Friend WithEvents disc114 As System.Windows.Forms.Label
    Friend WithEvents disc113 As System.Windows.Forms.Label
    Friend WithEvents disc112 As System.Windows.Forms.Label
    Friend WithEvents disc111 As System.Windows.Forms.Label
    Friend WithEvents disc110 As System.Windows.Forms.Label
    Friend WithEvents disc109 As System.Windows.Forms.Label
    Friend WithEvents disc108 As System.Windows.Forms.Label
    Friend WithEvents disc107 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SaveWall_btn As System.Windows.Forms.Button
    Friend WithEvents SwapTiles_btn As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents LoadWall_btn As System.Windows.Forms.Button
    Friend WithEvents Testing_ckbx As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
