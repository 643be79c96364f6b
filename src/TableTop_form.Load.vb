' Sets the table form's opening state when it loads, before any game has started. The Load handler
' fills the name and wind tables and sets the starting round and game values. It marks the hand,
' round and game as over, and turns off or hides the play controls so that only the game-starting
' and quitting controls are ready. It then attaches tooltips and fills the ReplyStrings table. The
' name and wind arrays it fills are used right away to build the rack caption and the round label.
Partial Public Class TableTop_form
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "


#End Region

    ''' <summary>
    ''' Runs once when the form loads. It only writes arrays, flags and control properties; any
    ''' names and controls not set in this handler must already exist when it runs.
    ''' </summary>
    Sub TableTop_form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Seat 0 takes whatever text PlayersName_txtbx holds at load time. Seats 1 to 3 always get
        ' the fixed names below.
        PlayersName(0) = TheTable.PlayersName_txtbx.Text
        PlayersName(1) = "Sara"
        PlayersName(2) = "Walt"
        PlayersName(3) = "Nora"
        WindNames(0) = "East"
        WindNames(1) = "South"
        WindNames(2) = "West"
        WindNames(3) = "North"
        ' PlayersWind maps each seat to an index into WindNames, so every value must stay between
        ' 0 and 3. Here seat 0 gets East, seat 1 South, seat 2 West and seat 3 North.
        PlayersWind(0) = 0
        PlayersWind(1) = 1
        PlayersWind(2) = 2
        PlayersWind(3) = 3
        ' PrevailingWind is also an index into WindNames; 0 selects "East".
        PrevailingWind = 0

        ' Only EastRack gets a caption and is enabled. Example: if the textbox holds "Ann",
        ' PlayersWind(0) is 0, so the caption reads "Ann - East".
        EastRack.Text = PlayersName(0) & " - " & WindNames(PlayersWind(0))
        WestRack.Show()
        NorthRack.Show()
        SouthRack.Show()
        EastRack.Show()
        EastRack.Enabled = True

        ' Setting all three over flags to True and SavedGameFlag to False records that nothing is
        ' in progress at startup.
        HandOverFlag = True
        RoundOverFlag = True
        GameOverFlag = True
        SavedGameFlag = False
        TheTable.TakeOptions_Listbx.Hide()
        TheTable.NewGame_btn.Enabled = True
        ' With no game running, quitting can only end the program, which matches the sequential
        ' quitting described in the tooltip below.
        TheTable.QuitGame_btn.Text = "Quit Program"

        ' The wall, draw, discard and claim controls stay disabled until a game begins. Options,
        ' Print, Help, SetUp and TEST are enabled but hidden, so they do nothing until shown.
        TheTable.BuildWall_btn.Enabled = False
        TheTable.BuildWall_btn.Hide()
        TheTable.WallRoll_btn.Enabled = False
        TheTable.DRAW_lbl.Enabled = False
        TheTable.Discard_lbl.Enabled = False
        TheTable.LOOSE_lbl.Enabled = False
        TheTable.PASS_btn.BackColor = Color.Green
        TheTable.PASS_btn.Enabled = False
        TheTable.PASS_btn.Hide()
        TheTable.CHOW_btn.Enabled = False
        TheTable.PUNG_btn.Enabled = False
        TheTable.KONG_btn.Enabled = False
        TheTable.SICWOO_btn.Enabled = False
        TheTable.PAIR_btn.Enabled = False
        TheTable.SCORE_btn.Enabled = False
        TheTable.SCORE_btn.Hide()
        TheTable.Options_btn.Enabled = True
        TheTable.Print_btn.Enabled = True
        TheTable.Print_btn.Hide()
        TheTable.Help_btn.Enabled = True
        TheTable.Help_btn.Hide()
        TheTable.SetUp_btn.Enabled = True
        TheTable.SetUp_btn.Hide()
        TheTable.TEST_btn.Enabled = True
        TheTable.TEST_btn.Hide()
        TestingFlag = False
        TheTable.Dice_pnl.Hide()
        ' The counter starts at 1, so the label below reads "1 - East".
        GameCounter = 1
        TheTable.Discard_txt.Text = ""
        TheTable.GameRound_lbl.Text = CStr(GameCounter) & " - " & WindNames(PrevailingWind)
        TheTable.Info_txt.Clear()
        TheTable.ShowHand(4)

        'Assign Tooltips to the Controls

        TableTopTips.ShowAlways = True
        ' Setting AutomaticDelay also resets the other tooltip delays from it, AutoPopDelay
        ' included. AutoPopDelay must therefore be set afterwards for its 5000 ms value to hold.
        TableTopTips.AutomaticDelay = 1000
        TableTopTips.Active = True
        TableTopTips.AutoPopDelay = 5000
        ' These calls only attach hover text; they do not change how any control behaves.
        TableTopTips.SetToolTip(TheTable.Options_btn, "Shows or Hides the Game Option Buttons")
        TableTopTips.SetToolTip(TheTable.QuitGame_btn, "Sequentialy Quits the Round, Game or Program")
        TableTopTips.SetToolTip(EastRack, "Use the Mouse to Drag tiles to/from tile locations within in the Rack or from the Draw or Loose tiles, and to the Discard Box")
        TableTopTips.SetToolTip(TheTable.Sort_ckbx, "Enables or Disables Automatic Sorting of Rack's Tiles")
        TableTopTips.SetToolTip(WestRack, "The West Player's Rack-Computer Opponent")
        TableTopTips.SetToolTip(TheTable.GameRound_lbl, "Game round counter and Prevailing Wind")
        TableTopTips.SetToolTip(TheTable.Panel1, "Wall Area - Draws and Discards")
        TableTopTips.SetToolTip(TheTable.Panel2, "Draw, Loose, Discard and Options")
        TableTopTips.SetToolTip(TheTable.Dice_pnl, "Dice Roll Area and Buttons")
        TableTopTips.SetToolTip(TheTable.TilesLeft_txt, "Number of Tiles remaining in Wall")
        TableTopTips.SetToolTip(TheTable.Discards_txt, "Number of Discards on Table")
        TableTopTips.SetToolTip(TheTable.NextDraw_txt, "Index of Next Draw Tile")
        TableTopTips.SetToolTip(TheTable.NextLoose_txt, "Index of Next Loose Tile")
        TableTopTips.SetToolTip(TheTable.Discard_txt, "Hand that Discarded the tile shown")
        TableTopTips.SetToolTip(TheTable.Info_txt, "Shows Game Action and Scoring")
        TableTopTips.SetToolTip(TheTable.WallRoll_btn, "Click to roll the Dice, then shows roll total")
        TableTopTips.SetToolTip(TheTable.RollDone_btn, "Click to break wall and deal after dice roll")
        TableTopTips.SetToolTip(TheTable.SCORE_btn, "Click to Score hands-shows points info and DONE button")
        TableTopTips.SetToolTip(TheTable.PASS_btn, "Click to Take Action Shown on button when its flashing")
        TableTopTips.SetToolTip(TheTable.KONG_btn, "Sets a Kong after dragging the Tile(s) to an open group in the exposed portion of the rack")
        TableTopTips.SetToolTip(TheTable.CHOW_btn, "Sets a Chow after dragging the Tile(s) to an open group in the exposed portion of the rack")
        TableTopTips.SetToolTip(TheTable.PUNG_btn, "Sets a Pung after dragging the Tile(s) to an open group in the exposed portion of the rack")
        TableTopTips.SetToolTip(TheTable.PAIR_btn, "Sets a Pair after dragging the Tile(s) to the open pair group at the end of the exposed portion of the rack")
        TableTopTips.SetToolTip(TheTable.SICWOO_btn, "Declares Sic Woo and shows the Chow, Pung And Pair buttons to hit after dragging all the Tile(s) to the open groups in the exposed portion of the rack")
        TableTopTips.SetToolTip(TheTable.Help_btn, "Shows a form with game help and other game information")
        TableTopTips.SetToolTip(TheTable.SetUp_btn, "Shows a form that allows the user to change the games setup options")
        TableTopTips.SetToolTip(TheTable.TEST_btn, "Shows a form that allows the creation a test wall to deal")
        TableTopTips.SetToolTip(TheTable.Print_btn, "Sends a Screen Shot to the local printer")
        TableTopTips.SetToolTip(TheTable.SaveGame_btn, "Saves the current game, but only between hands")
        TableTopTips.SetToolTip(TheTable.LoadGame_btn, "Loads a saved game")

        ' Each of the 16 slots, indexed 0 to 15, holds one reply name. Slot 0 is "Pass", and slots
        ' 7 to 15 carry the "SW_" prefix.
        ReplyStrings(0) = "Pass"
        ReplyStrings(1) = "ExpChow"
        ReplyStrings(2) = "ExpPung"
        ReplyStrings(3) = "AddKong"
        ReplyStrings(4) = "ExpKong"
        ReplyStrings(5) = "ConKong"
        ReplyStrings(6) = "DealtKong"
        ReplyStrings(7) = "SW_ExpChow"
        ReplyStrings(8) = "SW_ConChow"
        ReplyStrings(9) = "SW_ExpPung"
        ReplyStrings(10) = "SW_ConPung"
        ReplyStrings(11) = "SW_ExpPair"
        ReplyStrings(12) = "SW_ConPair"
        ReplyStrings(13) = "SW_ExpOnlyPair"
        ReplyStrings(14) = "SW_ConOnlyPair"
        ReplyStrings(15) = "SW_DealtHand"

    End Sub

End Class
