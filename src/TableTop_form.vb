' Declares, as Friend WithEvents fields, the controls and components of a Windows Forms form: 72
' wall labels, 40 PH labels, 24 TILE labels, further labels, text boxes, list boxes, four die
' buttons, a check box, panels, group boxes, a tab control with two tab pages, nine timers, a
' tooltip, a file dialog and a print document. Every field starts as Nothing and is only declared
' here, so each must be assigned a control before anything reads it. Because the fields are
' WithEvents, any procedure that names one in a Handles clause is attached to whatever control the
' field currently holds.
Partial Public Class TableTop_form : Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The wall01 to wall72 labels are declared out of numeric order, but field order has no
    ''' runtime effect, so code that walks them in sequence must build that order itself rather than
    ''' rely on declaration order.
    ''' </summary>
    Friend WithEvents wall31 As System.Windows.Forms.Label
    Friend WithEvents wall30 As System.Windows.Forms.Label
    Friend WithEvents wall29 As System.Windows.Forms.Label
    Friend WithEvents wall32 As System.Windows.Forms.Label
    Friend WithEvents wall28 As System.Windows.Forms.Label
    Friend WithEvents wall33 As System.Windows.Forms.Label
    Friend WithEvents wall34 As System.Windows.Forms.Label
    Friend WithEvents wall35 As System.Windows.Forms.Label
    Friend WithEvents wall36 As System.Windows.Forms.Label
    Friend WithEvents wall19 As System.Windows.Forms.Label
    Friend WithEvents wall20 As System.Windows.Forms.Label
    Friend WithEvents wall21 As System.Windows.Forms.Label
    Friend WithEvents wall22 As System.Windows.Forms.Label
    Friend WithEvents wall23 As System.Windows.Forms.Label
    Friend WithEvents wall24 As System.Windows.Forms.Label
    Friend WithEvents wall13 As System.Windows.Forms.Label
    Friend WithEvents wall14 As System.Windows.Forms.Label
    Friend WithEvents wall15 As System.Windows.Forms.Label
    Friend WithEvents wall16 As System.Windows.Forms.Label
    Friend WithEvents wall17 As System.Windows.Forms.Label
    Friend WithEvents wall18 As System.Windows.Forms.Label
    Friend WithEvents wall10 As System.Windows.Forms.Label
    Friend WithEvents wall11 As System.Windows.Forms.Label
    Friend WithEvents wall12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a different Label to a WithEvents field such as this one detaches Handles-clause
    ''' handlers from the old instance and attaches them to the new one, so swapping controls at
    ''' runtime keeps their event wiring.
    ''' </summary>
    Friend WithEvents Discard_lbl As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The dialog returns a DialogResult from ShowDialog, and FileName is only meaningful after
    ''' that result is OK.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' PH01_lbl to PH40_lbl are 40 Label fields declared in mixed order, so any loop over them
    ''' needs an explicit list or name lookup to get them in numeric order.
    ''' </summary>
    Friend WithEvents PH14_lbl As System.Windows.Forms.Label
    Friend WithEvents PH15_lbl As System.Windows.Forms.Label
    Friend WithEvents PH16_lbl As System.Windows.Forms.Label
    Friend WithEvents PH17_lbl As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents wall27 As System.Windows.Forms.Label
    Friend WithEvents wall26 As System.Windows.Forms.Label
    Friend WithEvents wall25 As System.Windows.Forms.Label
    Friend WithEvents wall55 As System.Windows.Forms.Label
    Friend WithEvents wall56 As System.Windows.Forms.Label
    Friend WithEvents wall57 As System.Windows.Forms.Label
    Friend WithEvents wall58 As System.Windows.Forms.Label
    Friend WithEvents wall59 As System.Windows.Forms.Label
    Friend WithEvents wall60 As System.Windows.Forms.Label
    Friend WithEvents wall61 As System.Windows.Forms.Label
    Friend WithEvents wall62 As System.Windows.Forms.Label
    Friend WithEvents wall63 As System.Windows.Forms.Label
    Friend WithEvents PH18_lbl As System.Windows.Forms.Label
    Friend WithEvents PH19_lbl As System.Windows.Forms.Label
    Friend WithEvents PH20_lbl As System.Windows.Forms.Label
    Friend WithEvents PH21_lbl As System.Windows.Forms.Label
    Friend WithEvents wall64 As System.Windows.Forms.Label
    Friend WithEvents wall65 As System.Windows.Forms.Label
    Friend WithEvents wall66 As System.Windows.Forms.Label
    Friend WithEvents PH22_lbl As System.Windows.Forms.Label
    Friend WithEvents PH23_lbl As System.Windows.Forms.Label
    Friend WithEvents PH24_lbl As System.Windows.Forms.Label
    Friend WithEvents PH12_lbl As System.Windows.Forms.Label
    Friend WithEvents wall67 As System.Windows.Forms.Label
    Friend WithEvents wall68 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents wall69 As System.Windows.Forms.Label
    Friend WithEvents PH25_lbl As System.Windows.Forms.Label
    Friend WithEvents PH26_lbl As System.Windows.Forms.Label
    Friend WithEvents PH27_lbl As System.Windows.Forms.Label
    Friend WithEvents PH28_lbl As System.Windows.Forms.Label
    Friend WithEvents PH29_lbl As System.Windows.Forms.Label
    Friend WithEvents PH30_lbl As System.Windows.Forms.Label
    Friend WithEvents PH31_lbl As System.Windows.Forms.Label
    Friend WithEvents PH32_lbl As System.Windows.Forms.Label
    Friend WithEvents wall70 As System.Windows.Forms.Label
    Friend WithEvents wall71 As System.Windows.Forms.Label
    Friend WithEvents wall72 As System.Windows.Forms.Label
    Friend WithEvents wall37 As System.Windows.Forms.Label
    Friend WithEvents PH37_lbl As System.Windows.Forms.Label
    Friend WithEvents PH38_lbl As System.Windows.Forms.Label
    Friend WithEvents PH39_lbl As System.Windows.Forms.Label
    Friend WithEvents PH40_lbl As System.Windows.Forms.Label
    Friend WithEvents PH11_lbl As System.Windows.Forms.Label
    Friend WithEvents PH33_lbl As System.Windows.Forms.Label
    Friend WithEvents PH34_lbl As System.Windows.Forms.Label
    Friend WithEvents PH35_lbl As System.Windows.Forms.Label
    Friend WithEvents PH36_lbl As System.Windows.Forms.Label
    Friend WithEvents PlayersHand_grpbx As System.Windows.Forms.GroupBox
    Friend WithEvents PH01_lbl As System.Windows.Forms.Label
    ''' <summary>
    ''' Windows.Forms timers raise Tick on the UI thread, so their handlers can update these labels
    ''' and buttons directly, and a Tick only fires while Enabled is True and the message loop is
    ''' running.
    ''' </summary>
    Friend WithEvents FSLabels_timer As System.Windows.Forms.Timer
    Friend WithEvents wall38 As System.Windows.Forms.Label
    Friend WithEvents CPKPBtns_timer As System.Windows.Forms.Timer
    Friend WithEvents ScoreBtn_timer As System.Windows.Forms.Timer
    Friend WithEvents Label_timer As System.Windows.Forms.Timer
    Friend WithEvents RollDoneBtn_timer As System.Windows.Forms.Timer
    Friend WithEvents RollBtn_timer As System.Windows.Forms.Timer
    Friend WithEvents PH10_lbl As System.Windows.Forms.Label
    Friend WithEvents WallBtn_timer As System.Windows.Forms.Timer
    Friend WithEvents NewBtn_timer As System.Windows.Forms.Timer
    Friend WithEvents PassBtn_timer As System.Windows.Forms.Timer
    ''' <summary>
    ''' A single ToolTip can carry a separate tip for each control through SetToolTip, so one field
    ''' serves the whole form.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Both list boxes raise SelectedIndexChanged, which can be handled through this WithEvents
    ''' declaration. SelectedIndex is -1 while nothing is selected.
    ''' </summary>
    Friend WithEvents LimitPoints_lstbx As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StartPoints_lstbx As System.Windows.Forms.ListBox
    Friend WithEvents TableColor_lbl As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents WallColor_lbl As System.Windows.Forms.Label
    Friend WithEvents NorthColor_lbl As System.Windows.Forms.Label
    Friend WithEvents PH09_lbl As System.Windows.Forms.Label
    Friend WithEvents WestColor_lbl As System.Windows.Forms.Label
    Friend WithEvents SouthColor_lbl As System.Windows.Forms.Label
    Friend WithEvents EastColor_lbl As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckedChanged fires on each change of Checked, including changes made in code, not only on
    ''' user clicks.
    ''' </summary>
    Friend WithEvents ShowHands_ckbx As System.Windows.Forms.CheckBox
    Friend WithEvents RACKTAB As System.Windows.Forms.TabPage
    Friend WithEvents GAMETAB As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Only one of the two tab pages is visible at a time. Controls on the hidden page still exist
    ''' and keep their values.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Score_txt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The four die buttons are separate fields, so code that treats them as a set must gather them
    ''' itself.
    ''' </summary>
    Friend WithEvents DieThree_btn As System.Windows.Forms.Button
    Friend WithEvents DieFour_btn As System.Windows.Forms.Button
    Friend WithEvents Dice_pnl As System.Windows.Forms.Panel
    Friend WithEvents DieTwo_btn As System.Windows.Forms.Button
    Friend WithEvents DieOne_btn As System.Windows.Forms.Button
    Friend WithEvents PH08_lbl As System.Windows.Forms.Label
    ''' <summary>
    ''' Printing output is produced in PrintPage handlers attached through WithEvents. HasMorePages
    ''' must be set True to get a further page, and Print starts the sequence.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Discard_txt As System.Windows.Forms.TextBox
    Friend WithEvents TakeOptions_Listbx As System.Windows.Forms.ListBox
    Friend WithEvents TilesLeft_txt As System.Windows.Forms.TextBox
    Friend WithEvents Info_txt As System.Windows.Forms.TextBox
    Friend WithEvents wall01 As System.Windows.Forms.Label
    Friend WithEvents wall02 As System.Windows.Forms.Label
    Friend WithEvents PH07_lbl As System.Windows.Forms.Label
    Friend WithEvents wall03 As System.Windows.Forms.Label
    Friend WithEvents wall04 As System.Windows.Forms.Label
    Friend WithEvents wall05 As System.Windows.Forms.Label
    Friend WithEvents wall06 As System.Windows.Forms.Label
    Friend WithEvents wall39 As System.Windows.Forms.Label
    Friend WithEvents wall40 As System.Windows.Forms.Label
    Friend WithEvents wall41 As System.Windows.Forms.Label
    Friend WithEvents wall42 As System.Windows.Forms.Label
    Friend WithEvents wall07 As System.Windows.Forms.Label
    Friend WithEvents wall08 As System.Windows.Forms.Label
    Friend WithEvents wall09 As System.Windows.Forms.Label
    Friend WithEvents Discards_txt As System.Windows.Forms.TextBox
    Friend WithEvents PH06_lbl As System.Windows.Forms.Label
    Friend WithEvents NextLoose_txt As System.Windows.Forms.TextBox
    Friend WithEvents NextDraw_txt As System.Windows.Forms.TextBox
    Friend WithEvents LOOSE_lbl As System.Windows.Forms.Label
    Friend WithEvents GameRound_lbl As System.Windows.Forms.Label
    Friend WithEvents DRAW_lbl As System.Windows.Forms.Label
    Friend WithEvents wall43 As System.Windows.Forms.Label
    Friend WithEvents wall44 As System.Windows.Forms.Label
    Friend WithEvents PH05_lbl As System.Windows.Forms.Label
    Friend WithEvents wall54 As System.Windows.Forms.Label
    Friend WithEvents wall53 As System.Windows.Forms.Label
    Friend WithEvents wall52 As System.Windows.Forms.Label
    Friend WithEvents wall51 As System.Windows.Forms.Label
    Friend WithEvents wall50 As System.Windows.Forms.Label
    Friend WithEvents wall49 As System.Windows.Forms.Label
    Friend WithEvents wall48 As System.Windows.Forms.Label
    Friend WithEvents wall47 As System.Windows.Forms.Label
    Friend WithEvents PH04_lbl As System.Windows.Forms.Label
    Friend WithEvents wall46 As System.Windows.Forms.Label
    Friend WithEvents PH03_lbl As System.Windows.Forms.Label
    Friend WithEvents PH02_lbl As System.Windows.Forms.Label
    Friend WithEvents SouthHand_grpbx As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' TILE01_S to TILE24_S are 24 Label fields inside the SouthHand_grpbx naming range. A GroupBox
    ''' parents its controls, so moving or hiding the box moves or hides every label placed in it.
    ''' </summary>
    Friend WithEvents TILE01_S As System.Windows.Forms.Label
    Friend WithEvents TILE02_S As System.Windows.Forms.Label
    Friend WithEvents TILE03_S As System.Windows.Forms.Label
    Friend WithEvents TILE04_S As System.Windows.Forms.Label
    Friend WithEvents TILE05_S As System.Windows.Forms.Label
    Friend WithEvents TILE06_S As System.Windows.Forms.Label
    Friend WithEvents TILE07_S As System.Windows.Forms.Label
    Friend WithEvents wall45 As System.Windows.Forms.Label
    Friend WithEvents TILE08_S As System.Windows.Forms.Label
    Friend WithEvents TILE09_S As System.Windows.Forms.Label
    Friend WithEvents TILE10_S As System.Windows.Forms.Label
    Friend WithEvents TILE11_S As System.Windows.Forms.Label
    Friend WithEvents TILE12_S As System.Windows.Forms.Label
    Friend WithEvents TILE13_S As System.Windows.Forms.Label
    Friend WithEvents TILE14_S As System.Windows.Forms.Label
    Friend WithEvents TILE15_S As System.Windows.Forms.Label
    Friend WithEvents TILE16_S As System.Windows.Forms.Label
    Friend WithEvents TILE17_S As System.Windows.Forms.Label
    Friend WithEvents TILE18_S As System.Windows.Forms.Label
    Friend WithEvents TILE19_S As System.Windows.Forms.Label
    Friend WithEvents TILE20_S As System.Windows.Forms.Label
    Friend WithEvents TILE21_S As System.Windows.Forms.Label
    Friend WithEvents TILE22_S As System.Windows.Forms.Label
    Friend WithEvents PH13_lbl As System.Windows.Forms.Label
    Friend WithEvents TILE23_S As System.Windows.Forms.Label
    Friend WithEvents TILE24_S As System.Windows.Forms.Label

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

End Class
