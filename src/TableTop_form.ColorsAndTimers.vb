' Lets the user pick wall, text and table colors through color dialogs, and runs timer ticks that
' make buttons and labels flash. Each dialog stores its choice in a shared color field, and an
' Update method then repaints every control from that field, so the field must be set before its
' update runs. Each flashing tick reads a control's current color or text and swaps it for the
' other value, so the control itself holds the blink state between ticks. UpdateTableColor relies
' on the tile shades set by the wall dialog to tell tiles from empty table.
Partial Public Class TableTop_form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds three tile shades from one picked color.
    ''' </summary>
    Private Sub WallColor_lbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WallColor_lbl.Click
        Dim TheColor As System.Drawing.Color

        Dim TheBoxColor As New ColorDialog
        ' The dialog opens on the dark shade because that is the color as picked, with its alpha
        ' left as it came.
        TheBoxColor.Color = TileColorDark 'showing the current color
        TheBoxColor.AllowFullOpen = False 'to disable define custom color
        TheBoxColor.AnyColor = True 'display all available colors in the color dialog
        TheBoxColor.SolidColorOnly = True ' to only select solid colors
        If TheBoxColor.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TheColor = TheBoxColor.Color
            WallColor_lbl.ForeColor = TheColor
            ' The shades differ only in alpha: 175 for normal, 100 for lite, and the picked alpha
            ' for dark. UpdateTableColor matches labels against these exact ARGB values.
            TileColorNorm = System.Drawing.Color.FromArgb(175, TheColor)
            TileColorDark = TheColor
            TileColorLite = System.Drawing.Color.FromArgb(100, TheColor)
            TheTable.DRAW_lbl.BackColor = TileColorDark
            TheTable.LOOSE_lbl.BackColor = TileColorDark
        End If
    End Sub

    ''' <summary>
    ''' Stores the picked text color, then pushes it to every text control through UpdateTextColor.
    ''' </summary>
    Private Sub TextColor_lbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextColor_lbl.Click
        Dim TheDialog As New ColorDialog
        TheDialog.Color = TextColor   'showing the current color
        TheDialog.AllowFullOpen = False  'to disable define custom color
        TheDialog.AnyColor = True  'display all available colors in the color dialog
        TheDialog.SolidColorOnly = True  ' to only select solid colors
        If TheDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextColor = TheDialog.Color
            TextColor_lbl.ForeColor = TextColor
            UpdateTextColor()
        End If
    End Sub

    ''' <summary>
    ''' Repaints text-bearing controls from TextColor, so callers must set TextColor first.
    ''' </summary>
    Friend Sub UpdateTextColor()
        TextColor_lbl.ForeColor = TextColor
        DRAW_lbl.ForeColor = TextColor
        LOOSE_lbl.ForeColor = TextColor
        Discard_lbl.ForeColor = TextColor
        Discard_txt.ForeColor = TextColor
        Discards_txt.ForeColor = TextColor
        TilesLeft_txt.ForeColor = TextColor
        NextDraw_txt.ForeColor = TextColor
        NextLoose_txt.ForeColor = TextColor
        ' Setting ForeColor on a rack also reaches any child control that has no ForeColor of its
        ' own, because WinForms inherits that ambient property.
        EastRack.ForeColor = TextColor
        SouthRack.ForeColor = TextColor
        WestRack.ForeColor = TextColor
        NorthRack.ForeColor = TextColor
    End Sub

    Private Sub TableColor_lbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TableColor_lbl.Click
        Dim TheColorDialog As New ColorDialog
        TheColorDialog.Color = TableTopColor   'showing the current color
        TheColorDialog.AllowFullOpen = False  'to disable define custom color
        TheColorDialog.AnyColor = True  'display all available colors in the color dialog
        TheColorDialog.SolidColorOnly = True  ' to only select solid colors
        If TheColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TableTopColor = TheColorDialog.Color
            UpdateTableColor()
        End If
    End Sub

    ''' <summary>
    ''' Repaints the table, panels, dice and counters from TableTopColor, then recolors only the
    ''' wall positions that show no tile.
    ''' </summary>
    Friend Sub UpdateTableColor()
        Dim TheColor As System.Drawing.Color
        Dim Result As String = TableTopColor.ToString
        TheColor = TableTopColor
        Result = TheColor.ToString
        TheTable.BackColor = TheColor
        TableColor_lbl.ForeColor = TheColor
        Panel1.BackColor = TheColor
        Panel2.BackColor = TheColor
        Panel3.BackColor = TheColor
        Dice_pnl.BackColor = TheColor
        DRAW_lbl.BackColor = TheColor
        LOOSE_lbl.BackColor = TheColor
        Discard_lbl.BackColor = TheColor
        DieOne_btn.BackColor = TheColor
        DieTwo_btn.BackColor = TheColor
        DieThree_btn.BackColor = TheColor
        DieFour_btn.BackColor = TheColor
        ' The die buttons get the same fore and back color, so any button text blends into the
        ' table.
        DieOne_btn.ForeColor = TheColor
        DieTwo_btn.ForeColor = TheColor
        DieThree_btn.ForeColor = TheColor
        DieFour_btn.ForeColor = TheColor
        Discard_txt.BackColor = TheColor
        Discards_txt.BackColor = TheColor
        TilesLeft_txt.BackColor = TheColor
        NextDraw_txt.BackColor = TheColor
        NextLoose_txt.BackColor = TheColor
        Dim I As Integer = 1
        Dim Flag As Boolean
        Dim Lbl As Label
        ' Walks Panel1's first 72 child controls, indexes 0 to 71. Each must be a Label, and there
        ' must be at least 72 of them, or the cast or index fails.
        Do Until I > 72
            Flag = True
            Lbl = Panel1.Controls(I - 1)
            ' Colors are compared by ToArgb because Color equality also compares names, and a
            ' named color would not equal the same ARGB value. A label in any of the three tile
            ' shades keeps its color. Every other label takes the table color.
            If Lbl.BackColor.ToArgb = TileColorNorm.ToArgb Then Flag = False
            If Lbl.BackColor.ToArgb = TileColorLite.ToArgb Then Flag = False
            If Lbl.BackColor.ToArgb = TileColorDark.ToArgb Then Flag = False
            If Flag Then
                Lbl.BackColor = TheColor
            End If
            I += 1
        Loop
    End Sub

    ''' <summary>
    ''' Gives each rack, its colour label and its first 40 child labels that rack's color. Each rack
    ''' must hold at least 40 Label children.
    ''' </summary>
    Friend Sub UpdateRackColors()
        EastRack.BackColor = RackEColor1
        SouthRack.BackColor = RackSColor1
        WestRack.BackColor = RackWColor1
        NorthRack.BackColor = RackNColor1
        ' The sort checkbox follows the east rack's color.
        TheTable.Sort_ckbx.BackColor = RackEColor1

        EastColor_lbl.ForeColor = RackEColor1
        SouthColor_lbl.ForeColor = RackSColor1
        WestColor_lbl.ForeColor = RackWColor1
        NorthColor_lbl.ForeColor = RackNColor1
        Dim I As Integer = 0
        Dim Ctrl As Control.ControlCollection
        Dim L As Label
        Ctrl = EastRack.Controls
        For I = 0 To 39
            L = Ctrl(I)
            L.BackColor = RackEColor1
        Next
        Ctrl = SouthRack.Controls
        For I = 0 To 39
            L = Ctrl(I)
            L.BackColor = RackSColor1
        Next
        Ctrl = WestRack.Controls
        For I = 0 To 39
            L = Ctrl(I)
            L.BackColor = RackWColor1
        Next
        Ctrl = NorthRack.Controls
        For I = 0 To 39
            L = Ctrl(I)
            L.BackColor = RackNColor1
        Next
    End Sub

    Private Sub StartPoints_lstbx_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartPoints_lstbx.SelectedIndexChanged
        ' SelectedItem is converted implicitly to the field's type, so the list items must be
        ' values that convert.
        StartingPoints = StartPoints_lstbx.SelectedItem
    End Sub

    Private Sub LimitPoints_lstbx_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitPoints_lstbx.SelectedIndexChanged
        LimitHandPoints = LimitPoints_lstbx.SelectedItem
    End Sub

    ''' <summary>
    ''' Blinks the button between Gold and Yellow on each tick.
    ''' </summary>
    Private Sub NewBtn_timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewBtn_timer.Tick
        ' ToString of a named color gives its name, for example Color [Gold]. Only a button last
        ' set to Color.Gold matches, and any other starting color turns Gold on the first tick.
        If TheTable.NewGame_btn.BackColor.ToString = Color.Gold.ToString Then
            TheTable.NewGame_btn.BackColor = Color.Yellow
        Else
            TheTable.NewGame_btn.BackColor = Color.Gold
        End If
    End Sub

    Private Sub WallBtn_timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WallBtn_timer.Tick
        If TheTable.BuildWall_btn.BackColor.ToString = Color.Gold.ToString Then
            TheTable.BuildWall_btn.BackColor = Color.Yellow
        Else
            TheTable.BuildWall_btn.BackColor = Color.Gold
        End If
    End Sub

    Private Sub RollBtn_timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RollBtn_timer.Tick
        If TheTable.WallRoll_btn.BackColor.ToString = Color.Gold.ToString Then
            TheTable.WallRoll_btn.BackColor = Color.Yellow
        Else
            TheTable.WallRoll_btn.BackColor = Color.Gold
        End If
    End Sub

    ''' <summary>
    ''' Blinks the button and, in step with it, the wall-break tile. The tile switches between the
    ''' normal tile shade and Panel1's background.
    ''' </summary>
    Private Sub RollDoneBtn_timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RollDoneBtn_timer.Tick
        If TheTable.RollDone_btn.BackColor.ToString = Color.Gold.ToString Then
            TheTable.RollDone_btn.BackColor = Color.Yellow
            WallBreakTileLabel.BackColor = TileColorNorm
        Else
            TheTable.RollDone_btn.BackColor = Color.Gold
            WallBreakTileLabel.BackColor = Panel1.BackColor
        End If
    End Sub

    Private Sub PassBtn_timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PassBtn_timer.Tick
        ' Swapping black text for the button's own back color makes the caption vanish and
        ' reappear.
        If TheTable.PASS_btn.ForeColor.ToString = Color.Black.ToString Then
            TheTable.PASS_btn.ForeColor = TheTable.PASS_btn.BackColor
        Else
            TheTable.PASS_btn.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Flashes whichever pile label is enabled by swapping its text between TextColor and
    ''' TableTopColor, so it fades into the table.
    ''' </summary>
    Private Sub Label_timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_timer.Tick
        Dim LblFlag As Integer = 0
        ' Later checks overwrite earlier ones. If DRAW and LOOSE are both enabled, LblFlag ends as
        ' 3, so LOOSE wins. With none enabled, LblFlag stays 0 and nothing flashes.
        If Discard_lbl.Enabled Then LblFlag = 1
        If DRAW_lbl.Enabled Then LblFlag = 2
        If LOOSE_lbl.Enabled Then LblFlag = 3
        Select Case LblFlag
            Case 1
                If TheTable.Discard_lbl.ForeColor.ToString = TextColor.ToString Then
                    TheTable.Discard_lbl.ForeColor = TableTopColor
                Else
                    TheTable.Discard_lbl.ForeColor = TextColor
                End If
            Case 2
                If TheTable.DRAW_lbl.ForeColor.ToString = TextColor.ToString Then
                    TheTable.DRAW_lbl.ForeColor = TableTopColor
                Else
                    TheTable.DRAW_lbl.ForeColor = TextColor
                End If
            Case 3
                If TheTable.LOOSE_lbl.ForeColor.ToString = TextColor.ToString Then
                    TheTable.LOOSE_lbl.ForeColor = TableTopColor
                Else
                    TheTable.LOOSE_lbl.ForeColor = TextColor
                End If
        End Select
    End Sub

    Private Sub ScoreBtn_timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScoreBtn_timer.Tick
        If TheTable.SCORE_btn.BackColor.ToString = Color.Gold.ToString Then
            TheTable.SCORE_btn.BackColor = Color.Yellow
        Else
            TheTable.SCORE_btn.BackColor = Color.Gold
        End If
        ' And binds tighter than AndAlso and Is binds tighter than Not. The test reads as:
        ' SicWooFlag and not SicWooOnDeal, and also the label is not Nothing. Toggling Enabled
        ' greys the label's text and restores it, making it blink.
        If SicWooFlag And Not SicWooOnDeal AndAlso Not SicWooTileLabel Is Nothing Then
            If SicWooTileLabel.Enabled Then
                SicWooTileLabel.Enabled = False
            Else
                SicWooTileLabel.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' FlashBtnIndex picks the pattern. 0 blinks KONG between blue shades, 1 blinks CHOW and 2
    ''' blinks PUNG. 3 moves one yellow highlight across CHOW, PUNG and PAIR. Other values do
    ''' nothing.
    ''' </summary>
    Private Sub CPKPBtns_timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CPKPBtns_timer.Tick
        Select Case FlashBtnIndex
            Case 0
                Dim ButtonObj1 As Button = MJ_TileTest.TheTable.KONG_btn
                If ButtonObj1.BackColor.ToString = Color.Blue.ToString Then
                    ButtonObj1.BackColor = Color.DodgerBlue
                Else
                    ButtonObj1.BackColor = Color.Blue
                End If
            Case 1
                Dim ButtonObj1 As Button = MJ_TileTest.TheTable.CHOW_btn
                If ButtonObj1.BackColor.ToString = Color.Yellow.ToString Then
                    ButtonObj1.BackColor = Color.Gold
                Else
                    ButtonObj1.BackColor = Color.Yellow
                End If
            Case 2
                Dim ButtonObj1 As Button = MJ_TileTest.TheTable.PUNG_btn
                If ButtonObj1.BackColor.ToString = Color.Yellow.ToString Then
                    ButtonObj1.BackColor = Color.Gold
                Else
                    ButtonObj1.BackColor = Color.Yellow
                End If
            Case 3
                Dim ButtonObj1 As Button = MJ_TileTest.TheTable.CHOW_btn
                Dim ButtonObj2 As Button = MJ_TileTest.TheTable.PUNG_btn
                Dim ButtonObj3 As Button = MJ_TileTest.TheTable.PAIR_btn
                ' Trace from CHOW yellow with the others gold: CHOW is not gold, so PUNG becomes
                ' yellow. On the next tick PUNG is not gold, so PAIR becomes yellow. On the one
                ' after, all are gold but PAIR, so CHOW becomes yellow and the cycle repeats.
                If ButtonObj1.BackColor.ToString <> Color.Gold.ToString Then
                    ButtonObj1.BackColor = Color.Gold
                    ButtonObj2.BackColor = Color.Yellow
                    ButtonObj3.BackColor = Color.Gold
                Else
                    If ButtonObj2.BackColor.ToString <> Color.Gold.ToString Then
                        ButtonObj1.BackColor = Color.Gold
                        ButtonObj2.BackColor = Color.Gold
                        ButtonObj3.BackColor = Color.Yellow
                    Else
                        If ButtonObj3.BackColor.ToString <> Color.Gold.ToString Then
                            ButtonObj1.BackColor = Color.Yellow
                            ButtonObj2.BackColor = Color.Gold
                            ButtonObj3.BackColor = Color.Gold
                        Else
                            ' Reached only when all three are gold. Making CHOW yellow starts the
                            ' cycle.
                            If ButtonObj1.BackColor.ToString = Color.Gold.ToString Then
                                ButtonObj1.BackColor = Color.Yellow
                            End If
                        End If
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Blinks a seat number in EastRack's child at index FlashLblIndex + 32. With 40 children,
    ''' FlashLblIndex must stay between 0 and 7.
    ''' </summary>
    Private Sub FSLabels_timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSLabels_timer.Tick
        Dim Cntlr As Control
        Dim Tmp As Integer
        Cntlr = EastRack.Controls(FlashLblIndex + 32)
        Tmp = FlashLblIndex + 1
        ' Wraps the shown number into 1 to 4. For example, FlashLblIndex 5 gives 6, less 4, so
        ' control 37 shows 2.
        If Tmp > 4 Then Tmp -= 4
        If Cntlr.Text = "" Then
            ' The Integer is converted implicitly to the Text string.
            Cntlr.Text = Tmp
        Else
            Cntlr.Text = ""
        End If
    End Sub
End Class
