Partial Class TableTop_form
    Inherits System.Windows.Forms.Form

    Friend WithEvents TILE21_W As System.Windows.Forms.Label
    Friend WithEvents TILE22_W As System.Windows.Forms.Label
    Friend WithEvents TILE23_W As System.Windows.Forms.Label
    Friend WithEvents TILE24_W As System.Windows.Forms.Label
    Friend WithEvents TILE25_W As System.Windows.Forms.Label
    Friend WithEvents TILE26_W As System.Windows.Forms.Label
    Friend WithEvents TILE27_W As System.Windows.Forms.Label
    Friend WithEvents TILE28_W As System.Windows.Forms.Label
    Friend WithEvents TILE29_W As System.Windows.Forms.Label
    Friend WithEvents TILE30_W As System.Windows.Forms.Label
    Friend WithEvents TILE31_W As System.Windows.Forms.Label
    Friend WithEvents TILE32_W As System.Windows.Forms.Label
    Friend WithEvents TILE33_W As System.Windows.Forms.Label
    Friend WithEvents TILE34_W As System.Windows.Forms.Label
    Friend WithEvents TILE35_W As System.Windows.Forms.Label
    Friend WithEvents TILE36_W As System.Windows.Forms.Label
    Friend WithEvents TILE37_W As System.Windows.Forms.Label
    Friend WithEvents TILE38_W As System.Windows.Forms.Label
    Friend WithEvents TILE39_W As System.Windows.Forms.Label
    Friend WithEvents TILE40_W As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents LoadGame_btn As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Public WithEvents TEST_btn As System.Windows.Forms.Button
    Friend WithEvents PlayersName_txtbx As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
End Class
