' Runs the table's controls. The buttons move the game through round, game and program states
' using the shared flags RoundOverFlag, GameOverFlag and HandOverFlag. The wall is 72 labels in
' Panel1. A four-die roll picks a break point from 1 to 72. BreakWall clears the dealt stretch,
' marks the draw and loose ends, shuffles and deals, and UpdateWallDisplay repaints the ends as
' tiles are taken. Discards are tossed onto a grid in Panel3. Tile dragging works through the
' shared DragLabelIndex and DropLabelIndex: each target's DragEnter and DragDrop handlers set
' DropLabelIndex, and each source reads it after DoDragDrop returns.
Partial Public Class TableTop_form
    Inherits System.Windows.Forms.Form


#Region " Buttons "

    ''' <summary>
    ''' Each click escalates one level: the first ends the round, the second ends the game, and the
    ''' third fades the form out and raises AppExitFlag.
    ''' </summary>
    Private Sub QuitGame_btn_Click(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) Handles QuitGame_btn.Click

        WavePlayer.PlayWavFile_A("Click1")

        ' Because = binds tighter than And, this reads as RoundOverFlag And (GameOverFlag = True),
        ' so both flags must be set to reach the exit branch.
        If RoundOverFlag And GameOverFlag = True Then
            ' Game Over, no more coinage -> close()
            TheTable.Info_txt.AppendText("Quit Program" & vbCrLf)
            WavePlayer.PlayWavFile_A("Gong")

            ' Steps opacity from 1.0 down to 0.0 in 201 steps (j = 200 gives 1.0, 100 gives 0.5, 0
            ' gives 0.0), and DoEvents lets each step repaint.
            Dim j As Integer = 200
            Do
                Application.DoEvents()
                Me.Opacity = j / 200.0
                j -= 1
            Loop While j >= 0
            ' The form is not closed here; only AppExitFlag is set.
            AppExitFlag = True
            Exit Sub
        Else
            ' Second click: the round is already over, so the game ends and the New Game button
            ' becomes usable again.
            If RoundOverFlag Then
                GameOverFlag = True
                TheTable.QuitGame_btn.Text = "Quit Program"
                TheTable.Info_txt.AppendText("Quit Game" & vbCrLf)
                TheTable.NewGame_btn.Text = "New Game"
                TheTable.NewGame_btn.Enabled = True
                TheTable.Print_btn.Hide()
                TheTable.Help_btn.Hide()
                TheTable.SetUp_btn.Hide()
                TheTable.LoadGame_btn.Hide()
                TheTable.SaveGame_btn.Hide()
                TheTable.TEST_btn.Hide()
            Else
                ' First click: only the round ends and the button label advances to the next
                ' level, while the setup and file buttons are hidden in both branches.
                RoundOverFlag = True
                TheTable.Info_txt.AppendText("Quit Round" & vbCrLf)
                TheTable.QuitGame_btn.Text = "Quit Game"
                TheTable.Print_btn.Hide()
                TheTable.Help_btn.Hide()
                TheTable.SetUp_btn.Hide()
                TheTable.LoadGame_btn.Hide()
                TheTable.SaveGame_btn.Hide()
                TheTable.TEST_btn.Hide()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs a whole game inside this handler: flags are set, GameLoop is called, and everything
    ''' after that call runs only once it returns, which resets the table and leaves it in the
    ''' game-over state.
    ''' </summary>
    Private Sub NewGame_btn_Click(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) Handles NewGame_btn.Click

        TheTable.NewGame_btn.Enabled = False
        TheTable.NewGame_btn.Hide()
        TheTable.SICWOO_btn.Hide()
        TheTable.SCORE_btn.Hide()
        TheTable.KONG_btn.Hide()
        TheTable.KONG_btn.BackColor = Color.DodgerBlue

        ' All three flags start a game as if a round and hand had just ended; GameOverFlag is the
        ' only one cleared.
        HandOverFlag = True
        RoundOverFlag = True
        GameOverFlag = False
        NewBtn_timer.Stop()
        NewBtn_timer.Enabled = False

        WavePlayer.PlayWavFile_A("Click1")

        NewGame_btn.BackColor = Color.Gold

        ' A loaded game keeps its restored state and counter; only a fresh game is reset and
        ' starts at game 1.
        If SavedGameFlag = False Then
            NewGameReset()
            TheTable.Info_txt.AppendText("New Game" & vbCrLf)
            GameCounter = 1
        Else
            TheTable.Info_txt.AppendText("Saved Game" & vbCrLf)
        End If

        GameLoop()

        TheTable.BuildWall_btn.Hide()
        TheTable.Dice_pnl.Hide()
        TheTable.SICWOO_btn.Hide()
        TheTable.KONG_btn.Hide()
        TheTable.SCORE_btn.Hide()
        TheTable.PASS_btn.Hide()

        ' Resets run again after the game so the next click starts from clean state, whether or
        ' not the game was loaded.
        GameCounter = 1
        NewGameReset()
        NewHandReset()
        ShuffleReset()
        StartPoints_lstbx.Enabled = True
        LimitPoints_lstbx.Enabled = True
        NewBtn_timer.Enabled = True
        NewBtn_timer.Start()

        NewGame_btn.BackColor = Color.Gold
        TheTable.NewGame_btn.Text = "New Game"
        TheTable.NewGame_btn.Enabled = True
        TheTable.NewGame_btn.Show()

        ' Flags are forced to the finished state so the Quit button's next click takes its exit
        ' branch.
        GameOverFlag = True
        HandOverFlag = True
        RoundOverFlag = True
        TheTable.Info_txt.AppendText("Game Over!" & vbCrLf)

        TheTable.Refresh()

    End Sub


    ''' <summary>
    ''' Turns all 72 wall labels face down and restores their borders. Panel1's controls at indexes
    ''' 0 to 71 are taken to be the wall positions 1 to 72 in order.
    ''' </summary>
    Private Sub BuildWall_btn_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                Handles BuildWall_btn.Click

        TheTable.Info_txt.AppendText("Building Wall..")

        WavePlayer.PlayWavFile_A("Click1")
        BuildWall_btn.BackColor = Color.Gold

        Dim i As Integer
        For i = 1 To 72 ' reset wall to face down
            Dim WallLabel As Label
            WallLabel = Panel1.Controls.Item(i - 1)
            WallLabel.BackColor = TileColorNorm
            WallLabel.BorderStyle = BorderStyle.FixedSingle
        Next

        ' Both pile markers start dark until BreakWall and UpdateWallDisplay give them colours.
        TheTable.DRAW_lbl.BackColor = TileColorDark
        TheTable.LOOSE_lbl.BackColor = TileColorDark

        WallBuiltFlag = True
        TheTable.Info_txt.AppendText(".Done" & vbCrLf)

    End Sub


    ''' <summary>
    ''' Rolls four dice as two pairs, with dice 0 and 1 summing into RollTotal1 and dice 2 and 3
    ''' into RollTotal2. The pair totals are kept separately because GetBreakWallLocIndex uses the
    ''' first pair to choose the wall side.
    ''' </summary>
    Private Sub WallRoll_btn_Click(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) _
                    Handles WallRoll_btn.Click

        TheTable.Info_txt.AppendText("Rolling...")
        WavePlayer.PlayWavFile_S("Crinkle")
        Dim R1 As Integer = RollaDie()
        Dim DiceLabel As Button
        DiceLabel = Dice_pnl.Controls.Item(0)
        ' The image list is zero-based, so a roll of 1 shows image 0.
        DiceLabel.Image = DiceImages.Images.Item(R1 - 1)
        Dice_pnl.Update()

        WavePlayer.PlayWavFile_S("Crinkle")
        Dim R2 As Integer = RollaDie()
        DiceLabel = Dice_pnl.Controls.Item(1)
        DiceLabel.Image = DiceImages.Images.Item(R2 - 1)
        Dice_pnl.Update()

        RollTotal1 = R1 + R2

        WavePlayer.PlayWavFile_S("Crinkle")
        R1 = RollaDie()
        DiceLabel = Dice_pnl.Controls.Item(2)
        DiceLabel.Image = DiceImages.Images.Item(R1 - 1)
        Dice_pnl.Update()

        WavePlayer.PlayWavFile_S("Crinkle")
        R2 = RollaDie()
        DiceLabel = Dice_pnl.Controls.Item(3)
        DiceLabel.Image = DiceImages.Images.Item(R2 - 1)
        Dice_pnl.Update()

        RollTotal2 = (R1 + R2)

        Dim RollTotal As Integer = (RollTotal1 + RollTotal2)

        TheTable.WallRoll_btn.Text = RollTotal
        TheTable.WallRoll_btn.BackColor = Color.DimGray

        TheTable.Info_txt.AppendText(RollTotal & vbCrLf)

        ' RollTotal is reused to hold the wall position from 1 to 72; the grand total has already
        ' been shown.
        RollTotal = GetBreakWallLocIndex(RollTotal1, RollTotal2)

        If TestingFlag = True Then RollTotal = 1

        ' Position n is the Panel1 control at index n - 1, and TestingFlag forces position 1.
        WallBreakTileLabel = Panel1.Controls.Item(RollTotal - 1)
        WallRollFlag = True
    End Sub


    Private Sub RollDone_btn_Click(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) _
                            Handles RollDone_btn.Click
        ClearDicePanel()
        RollDoneFlag = True
    End Sub


    Private Sub PASS_btn_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
                            Handles PASS_btn.Click
        WavePlayer.PlayWavFile_S("Click2")
        TheTable.PASS_btn.BackColor = Color.DimGray
        PassButtonFlag = True

    End Sub


#End Region


#Region " Wall"

    ''' <summary>
    ''' Turns the two pair totals into a wall position from 1 to 72. The first pair's total picks a
    ''' seat offset, which is added to EastWindPlayer and wrapped to 0 to 3. That seat is remapped
    ''' to an 18-tile wall side, and the full roll is counted along that side. Example: eRoll1 7,
    ''' eRoll2 5, EastWindPlayer 3 gives offset 2, seat 5 - 4 = 1, side 1, and position 18 + 12 =
    ''' 30.
    ''' </summary>
    Private Function GetBreakWallLocIndex(ByVal eRoll1 As Integer, _
                                          ByVal eRoll2 As Integer) _
                                          As Integer
        Dim Roll As Integer = eRoll1 + eRoll2
        Dim WallSegment As Integer
        Dim PlayerCounter As Integer
        ' A first-pair total that is not listed leaves PlayerCounter at 0.
        Select Case eRoll1
            Case 5, 9
                PlayerCounter = 0
            Case 2, 6, 10
                PlayerCounter = 1
            Case 3, 7, 11
                PlayerCounter = 2
            Case 4, 8, 12
                PlayerCounter = 3
        End Select
        WallSegment = PlayerCounter + EastWindPlayer
        ' A single subtraction keeps the seat in 0 to 3 only while EastWindPlayer is itself 0 to
        ' 3.
        If WallSegment > 3 Then WallSegment = WallSegment - 4
        Select Case WallSegment 'remap wall direction for N,E,S,W seating
            Case 0
                WallSegment = 2
            Case 1
                WallSegment = 1
            Case 2
                WallSegment = 0
            Case 3
                WallSegment = 3
        End Select

        ' Side 3 with the largest roll of 24 gives 54 + 24 = 78, which wraps to 6; one subtraction
        ' covers every reachable value.
        Roll = WallSegment * 18 + Roll
        If Roll > 72 Then Roll = Roll - 72
        Return Roll
    End Function


    ''' <summary>
    ''' Recomputes the break position from RollTotal1 and RollTotal2, so WallRoll_btn_Click must
    ''' have run first. It clears the 28 dealt positions from Tile to Tile + 27 and darkens the two
    ''' positions behind the break. It places the draw end after the dealt stretch and the loose end
    ''' behind the break, then shuffles, deals and redraws every rack.
    ''' </summary>
    Private Sub BreakWall() ' Wall Break & Deal

        TheTable.Info_txt.AppendText("Break Wall & Deal" & vbCrLf)
        Dim Tile As Integer = GetBreakWallLocIndex(RollTotal1, RollTotal2)
        If TestingFlag = True Then Tile = 1
        ' Counting starts one position before the roll's tile, and 0 wraps to 72. Example: a roll
        ' position of 30 gives Tile 29, N1 56, N1_Wrap -16, P1 28 and P2 26.
        Tile = Tile - 1
        If Tile = 0 Then Tile = 72
        Dim N1 As Integer = Tile + 27
        Dim j, P1, P2 As Integer
        Dim DiceLabelText As String
        Dim CompareLabelName As String
        Dim LabelNum As Integer
        Dim DiceLabel As Label


        Dim N1_Wrap As Integer = N1 - 72
        ' P1 and P2 are Tile - 1 and Tile - 3 wrapped into 1 to 72; the first four cases spell out
        ' the wrap, for example Tile 2 gives 1 and 71.
        Select Case Tile
            Case 1
                P1 = 72
                P2 = 70
            Case 2
                P1 = 1
                P2 = 71
            Case 3
                P1 = 2
                P2 = 72
            Case 4
                P1 = 3
                P2 = 1
            Case Else
                P1 = Tile - 1
                P2 = Tile - 3
        End Select

        For j = 1 To 72
            DiceLabel = Panel1.Controls.Item(j - 1)
            ' The last two characters of the label's name give its wall number. A label whose name
            ' does not start with wall keeps the previous LabelNum.
            DiceLabelText = Mid(DiceLabel.Name.ToString, 1, 4)
            If DiceLabelText = "wall" Then
                CompareLabelName = Mid(DiceLabel.Name.ToString, _
                                        (DiceLabel.Name.Length - 1), 2)
                LabelNum = CInt(CompareLabelName)
            End If

            ' wall tiles not in play 
            If LabelNum = P1 Then DiceLabel.BackColor = TileColorDark
            ' Checks run in order, so a dark P1 or P2 that also lies in the dealt stretch ends up
            ' table-coloured.
            If LabelNum = P2 Then DiceLabel.BackColor = TileColorDark

            ' wrap around condition
            If N1_Wrap > 0 Then ' wrap around
                ' When the stretch passes 72 it continues from 1. Example: Tile 59 gives N1 86 and
                ' N1_Wrap 14, so positions 59 to 72 and 1 to 14 are cleared.
                If LabelNum >= 1 And LabelNum <= N1_Wrap Then
                    DiceLabel.BackColor = TableTopColor
                    DiceLabel.BorderStyle = BorderStyle.None
                End If
            End If

            ' Without wrap this single range is the whole dealt stretch. With wrap, N1 is above 72
            ' and this covers Tile to 72.
            If LabelNum >= Tile And LabelNum <= N1 Then
                DiceLabel.BackColor = TableTopColor
                DiceLabel.BorderStyle = BorderStyle.None
            End If

        Next

        '  setup draw/loose end "label" color 
        If N1_Wrap > 0 Then
            ' The draw end is the last cleared position, so 14 in the wrap example and 56 in the
            ' plain example.
            Wall_DrawEndLoc = N1_Wrap
        Else
            Wall_DrawEndLoc = N1
        End If

        ' Position n lives at control index n - 1.
        DiceLabel = Panel1.Controls.Item(Wall_DrawEndLoc - 1)
        DiceLabel.BackColor = TileColorLite
        DiceLabel.BorderStyle = BorderStyle.FixedSingle

        '  setup draw/loose end "label" color 
        Wall_LooseEndLoc = P1
        ' P1 is always at least 1 after the Select above, so this guard never changes it here.
        If Wall_LooseEndLoc < 1 Then Wall_LooseEndLoc = 72

        TheWall = Shuffle()

        If TestingFlag = True Then
            ' In testing, a saved wall replaces the shuffle when its first slot is nonzero.
            If SaveWall(1) <> 0 Then TheWall = SaveWall
        End If

        DealTiles()
        ' An argument of 4 falls to ShowHand's Case Else, which updates all four racks.
        TheTable.ShowHand(4)
        UpdateWallInfo()
    End Sub

    ''' <summary>
    ''' Paints every wall position the table colour without a border, which hides the whole wall.
    ''' </summary>
    Private Sub ClearWall()
        Dim j As Integer
        For j = 1 To 72 ' clear wall
            Dim WallLabel As Label
            WallLabel = Panel1.Controls.Item(j - 1)
            WallLabel.BackColor = TableTopColor
            WallLabel.BorderStyle = BorderStyle.None
        Next
    End Sub

    ''' <summary>
    ''' Blanks the images of slots 0 to 39 on each of the four racks, then redraws all racks through
    ''' ShowHand(4).
    ''' </summary>
    Friend Sub ClearHands()
        Dim ClearCard As Label
        Dim j As Integer
        For j = 0 To 39
            ClearCard = EastRack.Controls.Item(j)
            ClearCard.Image = Nothing
        Next

        For j = 0 To 39
            ClearCard = SouthRack.Controls.Item(j)
            ClearCard.Image = Nothing
        Next

        For j = 0 To 39
            ClearCard = WestRack.Controls.Item(j)
            ClearCard.Image = Nothing
        Next

        For j = 0 To 39
            ClearCard = NorthRack.Controls.Item(j)
            ClearCard.Image = Nothing
        Next

        TheTable.ShowHand(4)
    End Sub

    ''' <summary>
    ''' Restores the roll buttons' caption and colour and empties all four dice faces, ready for the
    ''' next roll.
    ''' </summary>
    Friend Sub ClearDicePanel()
        TheTable.WallRoll_btn.Text = "ROLL"
        TheTable.WallRoll_btn.BackColor = Color.Gold
        TheTable.RollDone_btn.BackColor = Color.Gold
        Dim DiceLabel As Button
        Dim j As Integer
        For j = 0 To 3
            DiceLabel = Dice_pnl.Controls.Item(j)
            DiceLabel.Image = Nothing
        Next
    End Sub

    Public Sub UpdateWallDisplay(ByVal UpdateIndex As Integer)
        ' set end tiles of Draw & Loose piles
        '  UpdateIndex = 0 - update draw end tile
        '  UpdateIndex = 1 - update loose end tile

        If NextDrawTileIndex > NextLooseTileIndex Then Exit Sub

        ' Runs only while the draw index has not passed the loose index. The two pile markers are
        ' reset dark before the wall positions are repainted.
        TheTable.DRAW_lbl.BackColor = TileColorDark
        TheTable.LOOSE_lbl.BackColor = TileColorDark

        Dim DrawColor As Color
        Dim WhichColor As Boolean
        ' Parity of the next draw index decides two things: an even index paints the draw end
        ' light, and an odd one advances the draw end when UpdateIndex is 0.
        If (NextDrawTileIndex Mod 2) = 0 Then
            WhichColor = True
        Else
            WhichColor = False
        End If
        Dim LooseColorN, LooseColorO As Color
        Dim i As Integer
        Dim LooseDrawEven As Boolean
        If (NextLooseTileIndex Mod 2) = 0 Then
            LooseDrawEven = True
        Else
            LooseDrawEven = False
        End If

        If WhichColor = True Then
            DrawColor = TileColorLite
        Else
            DrawColor = TileColorNorm
        End If

        ' An odd loose index paints the position two behind the loose end in the normal colour; an
        ' even one leaves both dark.
        If LooseDrawEven = True Then
            LooseColorN = TileColorDark
            LooseColorO = TileColorDark
        Else
            LooseColorN = TileColorDark
            LooseColorO = TileColorNorm
        End If

        ' Example: with NextDrawTileIndex 5 and the draw end at 72, the end moves to 1.
        If UpdateIndex = 0 And WhichColor = False Then
            Wall_DrawEndLoc += 1
            If Wall_DrawEndLoc > 72 Then Wall_DrawEndLoc = 1
        End If

        ' The loose end steps back one position only on an even loose index, and 0 wraps to 72.
        If UpdateIndex = 1 And LooseDrawEven = True Then
            Wall_LooseEndLoc -= 1
            If Wall_LooseEndLoc < 1 Then Wall_LooseEndLoc = 72
        End If

        Dim Wall_LooseOldTileLoc As Integer = Wall_LooseEndLoc - 2
        ' Example: a loose end at 1 gives an old-tile position of -1 + 72 = 71.
        If Wall_LooseOldTileLoc < 1 Then Wall_LooseOldTileLoc = 72 + Wall_LooseOldTileLoc

        ' determine if wall in play is normal 
        Dim NormalWallAreFlag As Boolean
        ' With the loose end below the draw end, the remaining wall is split: positions up to the
        ' loose end and from the draw end on. Example: loose 28 and draw 56 keep 1 to 28 and 56 to
        ' 72. Otherwise the wall is the single run from the draw end to the loose end.
        If Wall_LooseEndLoc < Wall_DrawEndLoc Then
            NormalWallAreFlag = True
        Else
            NormalWallAreFlag = False
        End If

        Dim LooseTile As Label
        For i = 1 To 72
            LooseTile = Panel1.Controls.Item(i - 1)
            Dim NewTileColor As Color
            If NormalWallAreFlag = True Then
                If i <= Wall_LooseEndLoc Or i >= Wall_DrawEndLoc Then
                    NewTileColor = TileColorNorm
                Else
                    NewTileColor = TableTopColor
                    LooseTile.BorderStyle = BorderStyle.None
                End If
            Else
                If i <= Wall_LooseEndLoc And i >= Wall_DrawEndLoc Then
                    NewTileColor = TileColorNorm
                Else
                    NewTileColor = TableTopColor
                    LooseTile.BorderStyle = BorderStyle.None
                End If
            End If

            LooseTile.BackColor = NewTileColor
        Next
        ' Marker colours are painted after the base pass so they override it. When positions
        ' coincide, the later check (loose, then old loose) wins.
        For i = 1 To 72
            LooseTile = Panel1.Controls.Item(i - 1)
            If i = Wall_DrawEndLoc Then LooseTile.BackColor = DrawColor
            If i = Wall_LooseEndLoc Then LooseTile.BackColor = LooseColorN
            If i = Wall_LooseOldTileLoc Then LooseTile.BackColor = LooseColorO
        Next
    End Sub

    ''' <summary>
    ''' Copies the pile counters to the info boxes. Discards shows the next discard index minus one,
    ''' so a next index of 1 shows 0.
    ''' </summary>
    Friend Sub UpdateWallInfo()
        TheTable.NextDraw_txt.Text = NextDrawTileIndex
        TheTable.NextLoose_txt.Text = NextLooseTileIndex
        TheTable.Discards_txt.Text = (NextDiscardTileIndex - 1)
        TheTable.TilesLeft_txt.Text = WallTilesCount
    End Sub

#End Region

#Region " Discards "

    ''' <summary>
    ''' Adds a new label for discard number LD to Panel3, laid out in rows of 15 with a 29-pixel
    ''' pitch. Numbers 76 and above all go into the sixth row. Example: LD 17 is row 2, column 1,
    ''' giving Left 2 + 29 + 7 = 38 and Top 46.
    ''' </summary>
    Friend Sub TossLastDiscard(ByVal LD As Integer)

        Dim BigImage As Image
        Dim DiscardLabel As New System.Windows.Forms.Label

        If LD < 1 Then Exit Sub

        ' toss the LAST discarded tile from the DiscardPile onto the DiscardTable
        DiscardLabel.Width = 25
        ' The tile image is scaled to 23 by 38 so it sits inside the 25 by 40 bordered label.
        DiscardLabel.Height = 40
        DiscardLabel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Dim DiscardTile As Integer
        Dim DiscardImage As Image
        Dim LeftStart, TopStart As Integer


        Select Case LD
            Case 1 To 15
                LeftStart = 2 + (LD - 1) * 29
                TopStart = 3
            Case 16 To 30
                LeftStart = 2 + (LD - 16) * 29
                TopStart = 46
            Case 31 To 45
                LeftStart = 2 + (LD - 31) * 29
                TopStart = 89
            Case 46 To 60
                LeftStart = 2 + (LD - 46) * 29
                TopStart = 131 ' +/- 42
            Case 61 To 75
                LeftStart = 2 + (LD - 61) * 29
                TopStart = 173
            Case Else
                LeftStart = 2 + (LD - 76) * 29
                TopStart = 215
        End Select

        DiscardLabel.Left = LeftStart + 7
        DiscardLabel.Top = TopStart + 0
        DiscardLabel.BorderStyle = BorderStyle.FixedSingle

        ' DiscardPile is read at LD itself, so its numbering matches LD from 1.
        DiscardTile = DiscardPile(LD)
        BigImage = TileImages.Images(GetTileImageIndex(DiscardTile))
        DiscardImage = New Bitmap(BigImage, 23, 38)
        DiscardLabel.Image = DiscardImage

        ' Again = binds first, so the label is disabled only when SicWooFlag is set and
        ' FinalTossFlag is True; a dead hand disables it as well.
        If SicWooFlag And FinalTossFlag = True Then
            DiscardLabel.Enabled = False
        End If

        If DeadHandFlag Then
            DiscardLabel.Enabled = False
        End If

        TheTable.Panel3.Controls.Add(DiscardLabel)

    End Sub


    ''' <summary>
    ''' Moves every tile still in the wall onto the discard pile under player -1, then hides the
    ''' wall. The loop's end is fixed from the indexes at entry, and a 0 tile ends it early.
    ''' </summary>
    Friend Sub DumpWallToPile() ' to support Dead Hand ONLY
        Dim CurrentTile, j As Integer

        Dim TempDrawIndex As Integer
        TempDrawIndex = NextDrawTileIndex
        ' FinalTossFlag is cleared both before and after, so none of the dumped tiles is marked as
        ' a final toss.
        FinalTossFlag = False
        For j = TempDrawIndex To NextLooseTileIndex
            CurrentTile = GetNextDrawTile()
            If CurrentTile = 0 Then Exit For
            DropDiscardInPile(-1, CurrentTile)

        Next
        FinalTossFlag = False
        ClearWall()
    End Sub

    ''' <summary>
    ''' Maps 0 to the player's rack, 1 to south, 2 to west and 3 to north. Any other value redraws
    ''' all four.
    ''' </summary>
    Friend Sub ShowHand(ByVal eHand As Integer) ' update displayed hand rack
        Select Case eHand
            Case 0
                UpdatePlayersRack()
            Case 1
                UpdateSouthRack()
            Case 2
                UpdateWestRack()
            Case 3
                UpdateNorthRack()
            Case Else
                UpdatePlayersRack()
                UpdateSouthRack()
                UpdateWestRack()
                UpdateNorthRack()
        End Select
    End Sub

    ''' <summary>
    ''' A target index of 0 means the discard area; the tile drag handler's Case Else treats it as a
    ''' discard.
    ''' </summary>
    Private Sub Discard_lbl_DragEnter(ByVal sender As Object, _
                                      ByVal e As System.Windows.Forms.DragEventArgs _
                                     ) Handles Discard_lbl.DragEnter

        e.Effect = DragDropEffects.Copy
        DropLabelIndex = 0
    End Sub

    Private Sub Discard_lbl_DragDrop(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.DragEventArgs _
                                    ) Handles Discard_lbl.DragDrop

        ' Setting 0 again at drop time matters because passing over rack labels makes their
        ' DragEnter overwrite DropLabelIndex.
        DropLabelIndex = 0
    End Sub

    Private Sub LOOSE_lbl_MouseDown(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.MouseEventArgs _
                                   ) Handles LOOSE_lbl.MouseDown
        Dim DragResults As DragDropEffects = 0
        ' DoDragDrop returns only when the drop ends, so DropLabelIndex has by then been set by
        ' the target's handlers.
        DragResults = LOOSE_lbl.DoDragDrop(LOOSE_lbl.Name, DragDropEffects.Copy)

        ' Only an empty rack slot takes a loose tile, not the discard area or a slot in use.
        If DragResults = DragDropEffects.Copy _
                And DropLabelIndex > 0 And DropLabelIndex < 15 _
                And PlayersHand(0, DropLabelIndex) = 0 Then
            ' The loose tile goes only into rack slots 1 to 14 that are empty; a drop on the
            ' discard area leaves index 0 and fails the test.
            PlayersHand(0, DropLabelIndex) = GetNextLooseTileIndex()
            ShowHand(0)
        End If
    End Sub


    Private Sub DRAW_lbl_MouseDown(ByVal sender As Object, _
                                   ByVal e As System.Windows.Forms.MouseEventArgs _
                                  ) Handles DRAW_lbl.MouseDown

        Dim DragResults As DragDropEffects = 0
        DragResults = DRAW_lbl.DoDragDrop(DRAW_lbl.Name, DragDropEffects.Copy)

        ' A drawn tile is accepted only in the slot after the index held in PlayersHand(0, 0).
        ' Example: if that holds 13, only slot 14 accepts the draw.
        If DragResults = DragDropEffects.Copy _
                    And DropLabelIndex = PlayersHand(0, 0) + 1 Then
            PlayersHand(0, DropLabelIndex) = GetNextDrawTile()
            ShowHand(0)
        End If

    End Sub


    Private Sub PH01_lbl_MouseDown(ByVal sender As Object, _
                                   ByVal e As System.Windows.Forms.MouseEventArgs _
                                 ) Handles PH01_lbl.MouseDown, _
                                           PH02_lbl.MouseDown, _
                                           PH03_lbl.MouseDown, _
                                           PH04_lbl.MouseDown, _
                                           PH05_lbl.MouseDown, _
                                           PH06_lbl.MouseDown, _
                                           PH07_lbl.MouseDown, _
                                           PH08_lbl.MouseDown, _
                                           PH09_lbl.MouseDown, _
                                           PH10_lbl.MouseDown, _
                                           PH11_lbl.MouseDown, _
                                           PH12_lbl.MouseDown, _
                                           PH13_lbl.MouseDown, _
                                           PH14_lbl.MouseDown

        ' get the label that we're going to work with
        If NoMoreDragsFlag Then Exit Sub
        ' The rack slot comes from TabIndex plus one, so TabIndex 0 is hand slot 1. A slot whose
        ' value is below 1 holds no tile and starts no drag.
        Dim DragLabel As Label = CType(sender, Label)

        DragLabelIndex = DragLabel.TabIndex + 1

        Dim DragTile As Integer = (PlayersHand(0, DragLabelIndex))
        DragTileIndex = DragTile
        If DragTile < 1 Then Exit Sub
        Dim DragResults As DragDropEffects = 0
        DragResults = DragLabel.DoDragDrop(DragLabel.Name, DragDropEffects.Copy)

        ' After the drop, DropLabelIndex chooses the action: 1 to 14 reorders the rack, 15 to 40
        ' moves the tile out of the rack, and anything else, including 0 from the discard area,
        ' discards it.
        If DragResults = DragDropEffects.Copy Then
            Select Case DropLabelIndex
                Case 1 To 14 ' move all tiles down - or shuffle
                    ' After ShiftTiles reorders the hand, all 14 labels are redrawn from
                    ' PlayersHand at 34 by 55 pixels. Empty slots get a blank image and
                    ' RackEColor2.
                    ShiftTiles(0, DropLabelIndex, DragLabelIndex)
                    Dim i As Integer
                    For i = 1 To 14
                        DragTile = (PlayersHand(0, i))
                        Dim ShiftLabel As Label = EastRack.Controls.Item(i - 1)
                        ShiftLabel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
                        Dim NewTileImage As Image = TileImages.Images( _
                                        GetTileImageIndex(DragTile))
                        Dim DisplayImage As Image = New Bitmap(NewTileImage, 34, 55)
                        If DragTile > 0 Then
                            ShiftLabel.Image = DisplayImage

                            WavePlayer.PlayWavFile_A("Swoosh_Up")

                        Else
                            ShiftLabel.Image = Nothing
                            ShiftLabel.BackColor = RackEColor2
                        End If
                    Next
                    ShowHand(0)

                Case 15 To 32 ' just drop the drag tile
                    PlayersHand(0, DropLabelIndex) = DragTile
                    Dim DropTileIndex As Integer = DropLabelIndex - 1
                    Dim DropTileLabel As Label = EastRack.Controls.Item(DropTileIndex)

                    WavePlayer.PlayWavFile_A("Swoosh_Down")

                    ' The source slot is emptied and ShiftTilesLeft closes the gap.
                    PlayersHand(0, DragLabelIndex) = 0 ' delete from Hand
                    ShiftTilesLeft(0, DragLabelIndex)
                    TheTable.ShowHand(0)

                Case 33 To 40 ' just drop the drag tile in LOOSE position (can)
                    PlayersHand(0, DropLabelIndex) = DragTile
                    Dim DropTileIndex As Integer = DropLabelIndex - 1
                    Dim DropTileLabel As Label = EastRack.Controls.Item(DropTileIndex)

                    WavePlayer.PlayWavFile_A("Swoosh_Down")

                    PlayersHand(0, DragLabelIndex) = 0 ' delete from Hand
                    ShiftTilesLeft(0, DragLabelIndex)
                    TheTable.ShowHand(0)
                    ' Enables the loose-tile label after a tile lands in this range.
                    TheTable.LOOSE_lbl.Enabled = True

                Case Else
                    ' drop onto table area - if allowed - discard tile
                    If DiscardAllowedFlag = True Then
                        ' Discards are accepted only while the next discard index is below 78.
                        ' After that the hand is declared dead: drawing, discarding, loose tiles
                        ' and SicWoo are disabled, and only scoring and a new game remain
                        ' available.
                        If NextDiscardTileIndex < 78 Then
                            DropDiscardInPile(0, DragTile)
                            PlayersHand(0, DragLabelIndex) = 0 ' delete from Hand
                            ShiftTilesLeft(0, DragLabelIndex)
                            TheTable.ShowHand(0)
                        Else
                            HandOverFlag = True
                            DeadHandFlag = True
                            TheTable.Info_txt.AppendText("Max Discards: Dead Hand!" & vbCrLf)
                            TheTable.DRAW_lbl.Enabled = False
                            TheTable.Discard_lbl.Enabled = False
                            TheTable.LOOSE_lbl.Enabled = False
                            TheTable.SICWOO_btn.Enabled = False
                            TheTable.SCORE_btn.Enabled = True
                            TheTable.NewGame_btn.Enabled = True
                        End If
                    End If
            End Select
        End If
    End Sub


    Private Sub PH01_lbl_DragEnter(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.DragEventArgs _
                                  ) Handles PH01_lbl.DragEnter, _
                                            PH02_lbl.DragEnter, _
                                            PH03_lbl.DragEnter, _
                                            PH04_lbl.DragEnter, _
                                            PH05_lbl.DragEnter, _
                                            PH06_lbl.DragEnter, _
                                            PH07_lbl.DragEnter, _
                                            PH08_lbl.DragEnter, _
                                            PH09_lbl.DragEnter, _
                                            PH10_lbl.DragEnter, _
                                            PH11_lbl.DragEnter, _
                                            PH12_lbl.DragEnter, _
                                            PH13_lbl.DragEnter, _
                                            PH14_lbl.DragEnter
        ' this allows the other labels to accept the mouse dragged tile 
        Dim DragLabel As Label = CType(sender, Label)
        ' Records the slot under the pointer as the drop target. An empty slot always accepts. An
        ' occupied slot accepts only when the dragged tile came from slots 1 to 14; a tile from
        ' slot 15 or higher may only go to an empty slot.
        DropLabelIndex = DragLabel.TabIndex + 1

        If PlayersHand(0, DropLabelIndex) > 0 Then
            If DragLabelIndex <= 14 Then
                e.Effect = DragDropEffects.Copy
            Else ' rules say can't put kong tiles into rack -  4 per hand
                e.Effect = DragDropEffects.None
            End If
        Else
            e.Effect = DragDropEffects.Copy
        End If

    End Sub


    Private Sub PH01_lbl_DragDrop(ByVal sender As Object, _
                                   ByVal e As System.Windows.Forms.DragEventArgs _
                                  ) Handles PH01_lbl.DragDrop, _
                                            PH02_lbl.DragDrop, _
                                            PH03_lbl.DragDrop, _
                                            PH04_lbl.DragDrop, _
                                            PH05_lbl.DragDrop, _
                                            PH06_lbl.DragDrop, _
                                            PH07_lbl.DragDrop, _
                                            PH08_lbl.DragDrop, _
                                            PH09_lbl.DragDrop, _
                                            PH10_lbl.DragDrop, _
                                            PH11_lbl.DragDrop, _
                                            PH12_lbl.DragDrop, _
                                            PH13_lbl.DragDrop, _
                                            PH14_lbl.DragDrop

        Dim DragLabel As Label = CType(sender, Label)
        ' Re-reads the target on release so DropLabelIndex names the slot actually dropped on,
        ' overriding a 0 left by passing over the discard area.
        DropLabelIndex = DragLabel.TabIndex + 1
    End Sub

#End Region


End Class
