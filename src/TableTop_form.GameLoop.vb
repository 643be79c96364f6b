' Runs a four-seat tile game as one long method on the form. Seat 0 is played through the listbox,
' buttons and labels, while seats 1 to 3 are answered by CheckDiscard and CheckDraw. GameLoop
' nests three loops: rounds until GameOverFlag, turns until HandOverFlag, and a claim routine that
' offers the latest discard to the other seats. Each wait for a click is a busy loop that pumps
' Application.DoEvents until a shared flag turns True, with a timer started before it and stopped
' after it. Once the wall is built, every wait also ends when RoundOverFlag turns True, so a round
' can be abandoned at any prompt and still reach the shared cleanup.
Partial Public Class TableTop_form
    Inherits System.Windows.Forms.Form

#Region " Game Loop Sub "
    ''' <summary>
    ''' Returns only after GameOverFlag is True. That happens either when the flag is set during the
    ''' wall prompt or when GameCounter passes its limit at the end of a round, and the table is
    ''' reset for the welcome mode on the way out.
    ''' </summary>
    Sub GameLoop()

        ' The quit button caption follows the stage: Quit Game while no wall is in play, Quit
        ' Round once the wall is built, and Quit Program after the loop ends.
        TheTable.QuitGame_btn.Text = "Quit Game"

        TheTable.Info_txt.Clear()
        TheTable.Info_txt.AppendText("Game Sub Entered" & vbNewLine)


        TheTable.NewGame_btn.Enabled = False
        TheTable.PASS_btn.Hide()
        TheTable.Dice_pnl.Hide()


        ' Rows are seats 0 to 3 and columns 0 to 4 hold the five reply values. Column 0 is the
        ' reply code, and for seat 0 only column 0 is ever filled, from the listbox.
        Dim ResultsArray(3, 4) As Integer 'reply from CheckDiscard, 4 tiles
        Dim X As Integer
        Dim TempPlayer As Integer
        Dim LooseForKongFlag As Boolean
        Dim HowMany As Integer
        Dim HighIndex As Integer
        Dim NewTileIndex As Integer
        Dim UpDateSortCB As Boolean
        Dim PlayerScore() As Integer = {0, 0, 0, 0}
        Dim PlayerResponse As String
        Dim DiscardIndex As Integer
        Dim LooseTileIndex As Integer
        ' Five elements (0 to 4), the same width as a ResultsArray row, so a row can be copied
        ' into it. Reply(0) is the code, and Reply(4) is read as the tile a computer seat discards
        ' after a chow, pung or plain draw.
        Dim Reply(4) As Integer
        Dim ClaimingPlayer As Integer
        Dim FSTileCount As Integer
        Dim FSTileNumber As Integer
        Dim PlayExit As Boolean

        'init
        LooseForKongFlag = False

        'start of game loop
        '------------------
        GameOverFlag = False
        RoundOverFlag = True

        Do Until GameOverFlag

            ' RoundOverFlag is True until the wall is built. A round abandoned before it turns
            ' False is therefore not counted in GameCounter during cleanup.
            RoundOverFlag = True
            StartHandFlag = False
            DoneScoreFlag = False
            ' The hand state and shuffle state are reset before the wall prompt, so each round
            ' starts from the same state whether or not the previous round was abandoned.
            NewHandReset()
            ShuffleReset()

            TheTable.SICWOO_btn.Hide()
            TheTable.KONG_btn.Hide()
            TheTable.SCORE_btn.Hide()

            Info_txt.Clear()
            TheTable.Info_txt.AppendText("Game Loop Start" & vbNewLine)

            'show build WALL button
            TheTable.BuildWall_btn.Enabled = True
            TheTable.BuildWall_btn.BackColor = Color.Gold
            TheTable.BuildWall_btn.Show()
            TheTable.Info_txt.AppendText("Build Wall Enabled" & vbNewLine)


            '----- BUILD WALL BUTTON -----
            '-----------------------------
            WallBuiltFlag = False

            WallBtn_timer.Enabled = True
            WallBtn_timer.Start()

            ' The wall prompt can only end when WallBuiltFlag or GameOverFlag is set. A
            ' GameOverFlag set here leaves the round loop directly, skipping the round cleanup;
            ' the final cleanup after the loop still runs.
            Do Until WallBuiltFlag

                Application.DoEvents()

                If GameOverFlag = True Then
                    WallBuiltFlag = True
                End If

            Loop

            WallBtn_timer.Stop()
            WallBtn_timer.Enabled = False

            TheTable.BuildWall_btn.Enabled = False
            TheTable.BuildWall_btn.BackColor = Color.Gold
            TheTable.BuildWall_btn.Hide()
            '-----------------------------

            'exit game loop if game ended before the wall was built
            If GameOverFlag = True Then
                Exit Do
            End If

            'show QUIT ROUND button
            TheTable.QuitGame_btn.Text = "Quit Round"
            ' From here on, RoundOverFlag turning True means the round was abandoned. While it
            ' stays False, the round end increments GameCounter.
            RoundOverFlag = False

            'hide scoreboard(screen components)
            TheTable.Panel3.Hide()
            ClearDicePanel()

            '----- ROLL DUCE BUTTON -----
            '----------------------------
            TheTable.WallRoll_btn.Enabled = True
            TheTable.RollDone_btn.Enabled = False
            TheTable.Dice_pnl.Show()

            TheTable.Info_txt.AppendText("Ready to Roll" & vbNewLine)

            WallRollFlag = False
            RollBtn_timer.Enabled = True
            RollBtn_timer.Start()

            ' Waits for the roll; an abandoned round sets WallRollFlag itself so the loop can end.
            Do Until WallRollFlag

                Application.DoEvents()

                If RoundOverFlag = True Then
                    WallRollFlag = True
                End If

            Loop

            RollBtn_timer.Stop()
            RollBtn_timer.Enabled = False

            TheTable.WallRoll_btn.BackColor = Color.Gray
            TheTable.WallRoll_btn.Enabled = False
            '-----------------------------

            If RoundOverFlag = True Then
                ' An abandoned roll goes straight to the round cleanup and skips the deal
                ' entirely.
                GoTo ExitGameLoop
            End If

            '----- DEAL TILES BUTTON -----
            '-----------------------------

            TheTable.Info_txt.AppendText("Click OK to Deal" & vbNewLine)
            'show DONE! button 
            TheTable.RollDone_btn.Enabled = True

            RollDoneFlag = False
            RollDoneBtn_timer.Enabled = True
            RollDoneBtn_timer.Start()

            ' Second wait, for the DONE button after the roll, which releases the deal.
            Do Until RollDoneFlag = True

                Application.DoEvents()

                If RoundOverFlag = True Then
                    RollDoneFlag = True
                End If

            Loop

            RollDoneBtn_timer.Stop()
            RollDoneBtn_timer.Enabled = False

            'show scoreboard(screen components)
            TheTable.Dice_pnl.Hide()
            ' The dice panel is swapped for the scoreboard panel before the abandon check, so the
            ' cleanup always finds Panel3 in use.
            TheTable.Panel3.Show()

            If RoundOverFlag = True Then
                GoTo ExitGameLoop
            End If

            'auto sort 
            'turn on SORT checkbox, change to true if didn't alread
            If TheTable.Sort_ckbx.Checked = True Then
                ' Sorting is forced on for the deal so tiles arrive sorted. UpDateSortCB remembers
                ' whether the user had it on, so the hand loop can turn it back off.
                UpDateSortCB = True
            Else
                UpDateSortCB = False
                TheTable.Sort_ckbx.Checked = True
            End If
            'If sort browbox is set, tiles sorted upon actual arrival

            BreakWall()
            ' Claim, win and dealt-kong flags are cleared after the wall is broken and before the
            ' first reply is read, and turn order starts from seat 0.
            NewDiscardFlag = False
            SicWooOnDiscard = False
            SicWooOnDeal = False
            DealtKongFlag = False
            CurrentPlayer = 0

            'start new game
            Module1.WavePlayer.PlayWavFile_A("Gong")

            'start of hand
            TheTable.Info_txt.Clear()
            HandOverFlag = False

            TheTable.SICWOO_btn.Enabled = True
            TheTable.KONG_btn.Enabled = True

            ' Each pass begins with a discard on top of the pile from CurrentPlayer. That tile is
            ' offered to the other three seats, after which either a seat claims it or the next
            ' seat draws and discards. After each new discard, control returns to the top of this
            ' loop by Continue Do or by falling out of a Select.
            Do Until HandOverFlag = True

                'WaitForReplacements holds reply results in Reply
                If StartHandFlag = False Then
                    ' WaitForReplacements is consulted only while StartHandFlag is still False.
                    ' Its reply can report a dealt kong or a dealt winning hand, and either one
                    ' skips the discard offer.
                    Reply = WaitForReplacements()
                End If

                'if sort was off, turn OFF
                If UpDateSortCB = False Then
                    ' This is reapplied on every pass, so a user who had sorting off gets it
                    ' switched back off once the deal is over.
                    TheTable.Sort_ckbx.Checked = False
                End If

                NewDiscardFlag = False
                DiscardAllowedFlag = False
                TheTable.SICWOO_btn.Hide()
                TheTable.KONG_btn.Hide()

                ' A round abandoned while waiting for replacements ends the hand here, before any
                ' claim is offered.
                If RoundOverFlag = True Then
                    HandOverFlag = True
                    GoTo GoExitGameLoop
                End If

                'if player wins instantly starts round go right to scoring
                If Reply(0) = HandReply.DealtKong Or Reply(0) = HandReply.SW_DealtHand Then
                    ' A dealt kong or dealt win has no discard to offer, so its reply is handled
                    ' by the draw branch as if CurrentPlayer had just drawn.
                    GoTo HANDLEREPLY
                End If


                '----------------------
                'MAIN DISCARD ROUTINE 
                '----------------------
                Do


                    ' The claim routine repeats only when seat 0 makes an invalid meld choice, in
                    ' which case the same tile is offered again. Every other outcome leaves by
                    ' GoTo or Exit Do.
                    For X = 0 To 3
                        ' Cleared on every offer. The discarder's row is never filled, so it stays
                        ' at code 0 and cannot win the ranking.
                        ResultsArray(X, 0) = 0
                        ResultsArray(X, 1) = 0
                        ResultsArray(X, 2) = 0
                        ResultsArray(X, 3) = 0
                        ResultsArray(X, 4) = 0
                    Next

                    TheTable.Info_txt.AppendText(vbNewLine)

                    ' The offered tile is the top of the discard pile, the entry just below
                    ' NextDiscardTileIndex.
                    DiscardIndex = DiscardPile(NextDiscardTileIndex - 1)

                    'create tile list
                    ClaimingPlayer = CurrentPlayer
                    ' Asks the three other seats in turn order after the discarder; for example,
                    ' CurrentPlayer 2 asks seats 3, 0 and 1. Seat 0 answers through the listbox,
                    ' the others through CheckDiscard.
                    For X = 1 To 3
                        ClaimingPlayer = ClaimingPlayer + 1
                        If ClaimingPlayer > 3 Then ClaimingPlayer = 0

                        If ClaimingPlayer = 0 Then

                            TheTable.TakeOptions_Listbx.Show()
                            TheTable.TakeOptions_Listbx.Focus()
                            TheTable.TakeOptions_Listbx.Select()

                            TheTable.PASS_btn.Text = "PASS"
                            TheTable.PASS_btn.Show()
                            TheTable.PASS_btn.BackColor = Color.Green
                            TheTable.PASS_btn.Enabled = True

                            ' Defaults to entry 0, a pass. While waiting, the PASS button caption
                            ' mirrors whichever entry is selected, so pressing it confirms that
                            ' choice.
                            TheTable.TakeOptions_Listbx.SetSelected(0, True)
                            TheTable.PASS_btn.Text = TheTable.TakeOptions_Listbx.SelectedItem

                            PassButtonFlag = False
                            PassBtn_timer.Enabled = True
                            PassBtn_timer.Start()

                            Do Until PassButtonFlag = True

                                Application.DoEvents()

                                TheTable.PASS_btn.Text = TheTable.TakeOptions_Listbx.SelectedItem
                                ResultsArray(0, 0) = TheTable.TakeOptions_Listbx.SelectedIndex

                                'do NOT allow pair option for players OWN discard,
                                'in addition the tile player discarded becomes "dead"
                                If ResultsArray(0, 0) = 1 And CurrentPlayer <> 3 Then
                                    ' Entry 1 is only kept when the discarder is seat 3, the seat
                                    ' just before seat 0. Otherwise the selection snaps back to
                                    ' entry 0 on every poll, so the choice cannot stick.
                                    TheTable.TakeOptions_Listbx.SetSelected(0, True)
                                    TheTable.PASS_btn.Text = TheTable.TakeOptions_Listbx.SelectedItem
                                    ResultsArray(0, 0) = 0
                                End If

                                If RoundOverFlag = True Then
                                    PassButtonFlag = True
                                End If

                            Loop

                            PassBtn_timer.Stop()
                            PassBtn_timer.Enabled = False


                            If RoundOverFlag = True Then
                                HandOverFlag = True
                                GoTo GoExitGameLoop
                            End If

                            ' Listbox positions are translated to reply codes on the computer
                            ' scale. Entries 0 to 2 stay as they are, 3 becomes kong code 4, and
                            ' 4, 5 and 6 become the winning codes 7, 9 and 11.
                            Select Case ResultsArray(0, 0)
                                Case 0, 1, 2
                                    'none, chow, pung
                                Case 3
                                    ResultsArray(0, 0) = 4
                                    TheTable.KONG_btn.Show()

                                Case 4
                                    ResultsArray(0, 0) = 7
                                    TheTable.SICWOO_btn.Show()

                                Case 5
                                    ResultsArray(0, 0) = 9
                                    TheTable.SICWOO_btn.Show()

                                Case 6
                                    ResultsArray(0, 0) = 11
                                    TheTable.SICWOO_btn.Show()

                            End Select

                            ' ReplyStrings is indexed by the translated code, so the log shows the
                            ' same wording for human and computer replies.
                            PlayerResponse = ReplyStrings(ResultsArray(0, 0))

                            TheTable.Info_txt.AppendText("Reply(0)=" & PlayerResponse & vbNewLine)
                            TheTable.TakeOptions_Listbx.Hide()
                            TheTable.PASS_btn.ForeColor = Color.Black
                            TheTable.PASS_btn.Hide()

                            PassButtonFlag = False


                        Else
                            'end of table PASS btn 
                            Reply = CheckDiscard(ClaimingPlayer, DiscardIndex, CurrentPlayer)

                            ' All five reply values are kept, because column 4 is later used as
                            ' the tile this seat discards after a chow or pung.
                            ResultsArray(ClaimingPlayer, 0) = Reply(0) 'reply (if any)
                            ResultsArray(ClaimingPlayer, 1) = Reply(1)
                            ResultsArray(ClaimingPlayer, 2) = Reply(2)
                            ResultsArray(ClaimingPlayer, 3) = Reply(3)
                            ResultsArray(ClaimingPlayer, 4) = Reply(4)

                            'show player count replies
                            PlayerResponse = ReplyStrings(ResultsArray(ClaimingPlayer, 0))
                            TheTable.Info_txt.AppendText("Reply(" & ClaimingPlayer & ")=" & PlayerResponse & vbNewLine)

                        End If
                    Next 'x

                    ' The KONG and SICWOO buttons shown as hints during the listbox choice are
                    ' hidden before the claims are ranked.
                    TheTable.KONG_btn.Hide()
                    TheTable.SICWOO_btn.Hide()


                    'find highest reply if there is one
                    '-----------------------------------
                    HighIndex = 0
                    ' HighIndex is the largest reply code, with any code of 7 or more capped at 7
                    ' so that all winning replies rank equal. For example, replies 0, 2, 9 and 7
                    ' for seats 0 to 3 give HighIndex 7.
                    For TempPlayer = 0 To 3
                        If ResultsArray(TempPlayer, 0) > 0 Then
                            If ResultsArray(TempPlayer, 0) > HighIndex Then
                                HighIndex = ResultsArray(TempPlayer, 0)
                            End If
                            If HighIndex >= 7 Then HighIndex = 7
                        End If
                    Next

                    'determine how many high reply (9, 4, 3, 2, 1)
                    'if MORE than 1 TAKE by order of players
                    'if SICWOO take regadless or order
                    '----------------------------------------------
                    HowMany = 0

                    ' Counts the seats whose code reaches HighIndex. With the example above, seats
                    ' 2 and 3 both count, giving HowMany 2.
                    For TempPlayer = 0 To 3
                        If ResultsArray(TempPlayer, 0) > 0 Then
                            If ResultsArray(TempPlayer, 0) >= HighIndex Then
                                HowMany = HowMany + 1
                            End If
                        End If
                    Next

                    '1 player with reply
                    If HowMany = 1 Then
                        ' With a single top reply, the seat holding it becomes ClaimingPlayer.
                        For TempPlayer = 0 To 3
                            If ResultsArray(TempPlayer, 0) >= HighIndex Then
                                ClaimingPlayer = TempPlayer
                            End If
                        Next
                    End If

                    'most common  2 players with reply
                    If HowMany = 2 Then
                        ' A tie goes to the seat nearest after the discarder in turn order. The
                        ' checks run from farthest to nearest and the last match wins; for
                        ' example, CurrentPlayer 1 with seats 3 and 2 tied gives ClaimingPlayer 2.
                        Select Case CurrentPlayer
                            Case 0
                                If ResultsArray(3, 0) >= HighIndex Then ClaimingPlayer = 3
                                If ResultsArray(2, 0) >= HighIndex Then ClaimingPlayer = 2
                                If ResultsArray(1, 0) >= HighIndex Then ClaimingPlayer = 1
                            Case 1
                                If ResultsArray(0, 0) >= HighIndex Then ClaimingPlayer = 0
                                If ResultsArray(3, 0) >= HighIndex Then ClaimingPlayer = 3
                                If ResultsArray(2, 0) >= HighIndex Then ClaimingPlayer = 2
                            Case 2
                                If ResultsArray(1, 0) >= HighIndex Then ClaimingPlayer = 1
                                If ResultsArray(0, 0) >= HighIndex Then ClaimingPlayer = 0
                                If ResultsArray(3, 0) >= HighIndex Then ClaimingPlayer = 3
                            Case 3
                                If ResultsArray(2, 0) >= HighIndex Then ClaimingPlayer = 2
                                If ResultsArray(1, 0) >= HighIndex Then ClaimingPlayer = 1
                                If ResultsArray(0, 0) >= HighIndex Then ClaimingPlayer = 0
                        End Select
                    End If

                    'most common 3 players with reply (SICWOO)
                    If HowMany = 3 And HighIndex >= 7 Then
                        ' Three winning claims on one discard make the hand dead. East is named
                        ' the winner, so the wind does not rotate at the end of the hand.
                        DeadHandFlag = True 'so hand won't count when totaling
                        HandOverFlag = True
                        HandWinner = EastWindPlayer
                        ShowHand(4)
                        TheTable.Info_txt.AppendText("Dead Hand-3 Wanted Tile!" & vbNewLine)
                        GoTo HandIsDead
                    End If

                    'on 3 SICWOO only 1 kong wins HU (no ROBIN THE DRAGON)
                    SicWooRobFlag = False
                    ' SicWooRobFlag records that some seat asked to kong the same discard on which
                    ' a winning claim was made.
                    For TempPlayer = 0 To 3
                        If ResultsArray(TempPlayer, 0) = 4 And HighIndex >= 7 Then
                            SicWooRobFlag = True
                        End If
                    Next

                    ' Logs the reply of the chosen seat before acting on it.
                    PlayerResponse = ReplyStrings(ResultsArray(ClaimingPlayer, 0))
                    TheTable.Info_txt.AppendText("Max Reply=" & PlayerResponse & vbNewLine)

                    'assumes choice has been made and that ranking HOLDS
                    'start taking by order of reply PASS, CHOW, PUNG, KONG

                    If HighIndex <= 0 Then 'no replies go to next player

                        ' No claim at all: the discard stays on the pile and play moves on to the
                        ' next seat's draw.
                        GoTo NEXTPLAYER

                    Else

                        '----- REPLIES ------
                        If ClaimingPlayer = 0 Then 'take discard and compare others

                            ' Seat 0 takes the tile through UseDiscard and becomes CurrentPlayer,
                            ' while the discarder is kept in TempPlayer in case the claim has to
                            ' be undone. A winning code goes straight to HUSelf without any meld
                            ' button.
                            TempPlayer = CurrentPlayer
                            'need to take a chow, pung, or kong if CHOSEN by button not reply
                            UseDiscard(ResultsArray(0, 0))

                            'Make player with DISCARD temp current so it can be
                            'used for replies and for Player that took 1st tile for rincheau
                            CurrentPlayer = 0

                            'if rincheau SICWOO always hits then wait for bonus tile draw
                            If ResultsArray(0, 0) >= 7 Then GoTo HUSelf

                            'show appropriate button for choice if CHOW, PUNG, or KONG choosen, 
                            If ResultsArray(0, 0) = 1 Then
                                ' Only the button for the chosen meld is shown. FlashBtnIndex
                                ' selects which one flashes: 1 for chow, 2 for pung, 0 for kong.
                                TheTable.CHOW_btn.Enabled = True
                                TheTable.CHOW_btn.Show()
                                FlashBtnIndex = 1
                            End If
                            If ResultsArray(0, 0) = 2 Then
                                TheTable.PUNG_btn.Enabled = True
                                TheTable.PUNG_btn.Show()
                                FlashBtnIndex = 2
                            End If
                            If ResultsArray(0, 0) = 4 Then
                                TheTable.KONG_btn.Enabled = True
                                TheTable.KONG_btn.Show()
                                FlashBtnIndex = 0
                            End If

                            CPKPButtonFlag = False
                            CPKPBtns_timer.Enabled = True
                            CPKPBtns_timer.Start()

                            ' Waits for the meld button; CPKPButtonFlag is cleared after the wait
                            ' so the next wait starts clean.
                            Do Until CPKPButtonFlag = True

                                Application.DoEvents()

                                If RoundOverFlag = True Then
                                    CPKPButtonFlag = True
                                End If

                            Loop

                            CPKPBtns_timer.Stop()
                            CPKPBtns_timer.Enabled = False
                            CPKPButtonFlag = False

                            If RoundOverFlag = True Then
                                HandOverFlag = True
                                GoTo GoExitGameLoop
                            End If

                            ' CPKPValidFlag decides the outcome. True leaves the claim routine so
                            ' seat 0 can discard; False undoes the claim and repeats the offer.
                            If CPKPValidFlag = True Then 'got good or PASS response p
                                Exit Do 'win or no pick

                            Else
                                ' if invalid choice, add tile back discard put on rack
                                Module1.WavePlayer.PlayWavFile_S("Ding1")
                                'take tile discard back, put back on the top  
                                DropDiscardInPile(0, DiscardIndex)
                                'remove from your rack
                                For X = 15 To 32
                                    ' The tile goes back to the pile, and every copy of its index
                                    ' in seat 0's slots 15 to 32 is blanked.
                                    If PlayersHand(0, X) = DiscardIndex Then PlayersHand(0, X) = 0
                                Next X
                                TheTable.ShowHand(0)
                                ' Restoring the discarder as CurrentPlayer makes the repeated
                                ' offer skip the same seat it skipped before.
                                CurrentPlayer = TempPlayer

                            End If

                            'hide buttons if chosen for correct tile but an incorrect button 
                            TheTable.CHOW_btn.Hide()
                            TheTable.PUNG_btn.Hide()
                            TheTable.PAIR_btn.Hide()
                            TheTable.KONG_btn.Hide()


                        Else 'if this players response is selected
                            '-----------------------------------

                            GoTo SOMEONEELSE

                        End If

                    End If

                Loop
                '-------------


                TheTable.PASS_btn.Hide()
                TheTable.CHOW_btn.Hide()
                TheTable.PUNG_btn.Hide()

                '-------------------
                '-- PICK UP TILE  --
                '-------------------

                TheTable.Discard_lbl.Enabled = True
                ' Seat 0 has claimed and now has to discard. The wait ends on a new discard, on a
                ' win declared through SicWooFlag, or on an abandoned round.
                DiscardAllowedFlag = True
                NewDiscardFlag = False
                PassButtonFlag = False

                Label_timer.Enabled = True
                Label_timer.Start()

                Do Until NewDiscardFlag = True Or SicWooFlag = True

                    Application.DoEvents()

                    If RoundOverFlag = True Then
                        NewDiscardFlag = True
                    End If

                Loop

                Label_timer.Stop()
                Label_timer.Enabled = False

                NewDiscardFlag = False
                DiscardAllowedFlag = False
                TheTable.KONG_btn.Hide()
                TheTable.SICWOO_btn.Hide()
                TheTable.Discard_lbl.ForeColor = TextColor

                If RoundOverFlag = True Then
                    HandOverFlag = True
                    GoTo GoExitGameLoop
                End If

                ' After a normal discard the hand loop restarts and offers seat 0's tile to the
                ' others. Only a declared win falls through to HUSelf.
                If SicWooFlag = False Then
                    Continue Do
                End If

' Reached either by the claim path's GoTo or by falling through on SicWooFlag. Seat 0 is the
' winner, and the SICWOO click is simulated only when the flag is not already set; Exit Do then
' leaves the hand loop for HandIsDead.
HUSelf:
                SicWooOnDiscard = True
                Label_timer.Stop()
                Label_timer.Enabled = False

                HandWinner = 0
                TheTable.SICWOO_btn.Enabled = True
                TheTable.SICWOO_btn.Show()
                If SicWooFlag = True Then
                    Exit Do
                Else
                    TheTable.SICWOO_btn.PerformClick()
                    Exit Do

                End If


' A computer seat won the claim and becomes CurrentPlayer. Its stored row is copied into Reply so
' that it can be passed to TakeDiscard and PlayKong.
SOMEONEELSE:    'somebody else took the discard

                'player taking tile is current player, if pass then next player
                CurrentPlayer = ClaimingPlayer

                'takes discard if not a pass reply
                'to simplify add tile to playersHand array, then resort and remove (or add) kong

                'GET BUTTON PRESSED 
                For X = 0 To 4
                    Reply(X) = ResultsArray(CurrentPlayer, X)
                Next 'x

                Select Case Reply(0)

                    ' Chow or pung: the seat takes the tile and discards Reply(4), then the hand
                    ' loop restarts to offer that new discard.
                    Case 1, 2
                        TakeDiscard(CurrentPlayer, Reply)
                        'show tile that is discarded by actual current player
                        DiscardIndex = Reply(4)
                        DiscardByHand(CurrentPlayer, DiscardIndex)
                        TheTable.ShowHand(CurrentPlayer)

                    ' Kong on a discard: the claiming seat keeps the turn and goes to NEXTDRAW for
                    ' its extra draw. This skips the turn advance and the reset of the kong flags.
                    Case 4
                        TheTable.KONG_btn.Show()
                        TakeDiscard(CurrentPlayer, Reply)
                        PlayKong(CurrentPlayer, Reply)
                        TheTable.ShowHand(CurrentPlayer)
                        TheTable.KONG_btn.Hide()
                        GoTo NEXTDRAW

                    ' Kong code 6 sets DealtKongFlag and is played without taking the discard,
                    ' then the same seat draws again.
                    Case 6 'kong from PEER re-roll 
                        DealtKongFlag = True
                        TheTable.KONG_btn.Show()
                        PlayKong(CurrentPlayer, Reply)
                        TheTable.ShowHand(CurrentPlayer)
                        TheTable.KONG_btn.Hide()
                        GoTo NEXTDRAW

                    ' Winning claim by a computer seat. The SICWOO click is simulated before the
                    ' tile is taken, and then the hand is scored for that seat.
                    Case 7, 9, 11, 13
                        Label_timer.Stop()
                        Label_timer.Enabled = False

                        HandWinner = CurrentPlayer
                        SicWooOnDiscard = True
                        TheTable.SICWOO_btn.Show()
                        ' SicWooEastDiscard is only set when NextDiscardTileIndex is 2 at the
                        ' moment of the win.
                        If NextDiscardTileIndex = 2 Then
                            SicWooEastDiscard = True
                        End If
                        TheTable.SICWOO_btn.Enabled = True
                        TheTable.SICWOO_btn.PerformClick()
                        TakeDiscard(CurrentPlayer, Reply)

                        TheTable.ShowHand(CurrentPlayer)
                        ScoreHand_Winner(CurrentPlayer)
                        TheTable.ShowHand(CurrentPlayer)
                        TheTable.SICWOO_btn.Hide()

                        GoTo HandIsDead

                    ' Codes that are not valid claim results are logged and end the hand through
                    ' HandIsDead.
                    Case 0, 3, 5, 8, 10, 12, 14, 15
                        TheTable.Info_txt.AppendText("Reply Error: " & Reply(0) & vbNewLine)
                        HandOverFlag = True
                        TheTable.ShowHand(4)
                        GoTo HandIsDead

                    Case Else
                        TheTable.Info_txt.AppendText("Reply Invalid: " & Reply(0) & vbNewLine)
                        HandOverFlag = True
                        TheTable.ShowHand(4)
                        GoTo HandIsDead


                End Select

                'continue ROUND
                Continue Do


' Reached only when nobody claimed the discard.
NEXTPLAYER: 'no replies, next player draws


                ' With no claim and the wall exhausted, the hand is dead and East is kept.
                If LastWallTileFlag = True Then
                    HandOverFlag = True
                    DeadHandFlag = True
                    TheTable.SICWOO_btn.Enabled = False
                    TheTable.Info_txt.AppendText("Dead Hand-Last Tile!" & vbNewLine)
                    ShowHand(4)
                    GoTo HandIsDead 'drop abort loop
                End If


                'next player
                CurrentPlayer = CurrentPlayer + 1
                ' The turn passes to the next seat modulo 4, so seat 3 is followed by seat 0. Kong
                ' flags are then cleared for all seats, so they survive only while a seat keeps
                ' the turn through NEXTDRAW after a kong.
                If CurrentPlayer > 3 Then CurrentPlayer = 0

                For TempPlayer = 0 To 3
                    Kong1Flag(TempPlayer) = False
                    Kong2Flag(TempPlayer) = False
                Next

' Draw point for the seat whose turn it is. It is also reached after any kong, so that the same
' seat draws again.
NEXTDRAW:

                TheTable.Discard_lbl.Enabled = False

                ' Seat 0 draws and discards through the labels, and the loop ends on a new
                ' discard. A declared win jumps out directly with Label_timer still running, which
                ' HandIsDead stops.
                If CurrentPlayer = 0 Then

                    TheTable.Info_txt.AppendText("Player's Turn to Draw" & vbNewLine)

                    TheTable.DRAW_lbl.Enabled = True
                    TheTable.KONG_btn.Enabled = True
                    NewDiscardFlag = False
                    DiscardAllowedFlag = True
                    Label_timer.Enabled = True
                    Label_timer.Start()

                    Do Until NewDiscardFlag = True

                        Application.DoEvents()

                        If SicWooFlag = True Then

                            HandWinner = 0
                            ' HandWinner is set to 0 first, so this reads seat 0's Kong2Flag to
                            ' decide SicWoo2ndKong.
                            If Kong2Flag(HandWinner) = True Then
                                SicWoo2ndKong = True
                            End If
                            GoTo HandIsDead

                        End If

                        ' While the DRAW or LOOSE label is still enabled, seat 0 has not drawn and
                        ' may not discard. Once both are off, the discard label opens and KONG and
                        ' SICWOO are offered.
                        If TheTable.DRAW_lbl.Enabled = True Or TheTable.LOOSE_lbl.Enabled = True Then
                            TheTable.Discard_lbl.Enabled = False
                        Else
                            TheTable.Discard_lbl.Enabled = True
                            TheTable.DRAW_lbl.Enabled = False
                            TheTable.LOOSE_lbl.Enabled = False
                            TheTable.KONG_btn.Show()
                            TheTable.SICWOO_btn.Show()

                        End If


                        If RoundOverFlag = True Then
                            NewDiscardFlag = True
                        End If

                    Loop

                    Label_timer.Stop()
                    Label_timer.Enabled = False

                    DiscardAllowedFlag = False
                    TheTable.KONG_btn.Hide()
                    TheTable.SICWOO_btn.Hide()

                    If RoundOverFlag = True Then
                        HandOverFlag = True
                        GoTo GoExitGameLoop
                    End If


                    TheTable.DRAW_lbl.ForeColor = TextColor
                    TheTable.LOOSE_lbl.ForeColor = TextColor
                    TheTable.Discard_lbl.ForeColor = TextColor
                    NewDiscardFlag = False
                    ' Discard_txt shows seat 0's wind name, then the hand loop restarts to offer
                    ' seat 0's discard.
                    TheTable.Discard_txt.Text = WindNames(PlayersWind(0))
                    Continue Do

                Else
                    'computer hand, get next discard
                    TheTable.Info_txt.AppendText("Hand " & CurrentPlayer & "'s Turn to Draw" & vbNewLine)
                    LooseForKongFlag = False

                    ' NewTileIndex is read from slot 0, and the drawn tile goes into the slot one
                    ' past it. For example, a value of 13 puts the tile in slot 14.
                    NewTileIndex = PlayersHand(CurrentPlayer, 0)

                    'check kong 1st draw bit
                    If Kong1Flag(CurrentPlayer) = True Then
                        ' After a kong (Kong1Flag), the draw comes from the loose tiles instead of
                        ' the wall.
                        PlayersHand(CurrentPlayer, NewTileIndex + 1) = GetNextLooseTileIndex()
                        LooseTileIndex = PlayersHand(CurrentPlayer, NewTileIndex + 1)
                        TheTable.Info_txt.AppendText("Hand(" & CurrentPlayer & "): Loose for Kong" & vbNewLine)
                        LooseForKongFlag = True
                    Else
                        PlayersHand(CurrentPlayer, NewTileIndex + 1) = GetNextDrawTile()
                        LooseTileIndex = PlayersHand(CurrentPlayer, NewTileIndex + 1)
                        LooseForKongFlag = False
                    End If

                    'check/play loose seasons/flowers until there is none
                    Do
                        ' Counts flower and season tiles in slots 1 to 14. The scan repeats until
                        ' none are left, because a replacement can itself be a flower or season.
                        FSTileCount = 0
                        For X = 1 To 14
                            If FSTileCheck(PlayersHand(CurrentPlayer, X)) = True Then FSTileCount = FSTileCount + 1
                        Next

                        If FSTileCount > 0 Then

                            PlayExit = False
                            For X = 1 To 14
                                FSTileNumber = PlayersHand(CurrentPlayer, X)

                                If FSTileCheck(FSTileNumber) = True Then
                                    ' Each one is moved to the slot FSTileIndex gives for that
                                    ' tile and replaced by a loose tile, so LooseTileIndex ends as
                                    ' the last tile drawn. CheckDraw below judges the hand using
                                    ' that tile.
                                    PlayersHand(CurrentPlayer, FSTileIndex(FSTileNumber)) = FSTileNumber
                                    PlayersHand(CurrentPlayer, X) = GetNextLooseTileIndex()
                                    LooseTileIndex = PlayersHand(CurrentPlayer, X)
                                    LooseForKongFlag = True

                                End If

                            Next X
                        Else
                            PlayExit = True
                        End If

                    Loop Until PlayExit = True


                    '-----------------------------------------
                    'compare tiles to be added, check if valid 
                    'check for cheating or actual mechanical miss
                    '-----------------------------------------
                    Reply = CheckDraw(CurrentPlayer, LooseTileIndex)

' Also entered from the top of the hand loop for dealt kongs and dealt wins, with Reply from
' WaitForReplacements. Draw replies use their own codes: 0 discard, 3 AddKong, 5 and 6 PlayKong,
' and 8, 10, 12, 14 and 15 wins.
HANDLEREPLY:
                    'take discard and add to players hand
                    Select Case Reply(0)
                        ' The seat discards Reply(4). Falling out of the Select returns to the
                        ' hand loop, which then offers that discard.
                        Case 0
                            DiscardIndex = Reply(4)
                            DiscardByHand(CurrentPlayer, DiscardIndex)
                            TheTable.ShowHand(CurrentPlayer)

                        ' Kong replies keep the turn and go back to NEXTDRAW for another draw,
                        ' without clearing the kong flags.
                        Case 3
                            TheTable.KONG_btn.Show()
                            AddKong(CurrentPlayer, Reply)
                            TheTable.ShowHand(CurrentPlayer)
                            TheTable.KONG_btn.Hide()
                            GoTo NEXTDRAW

                        Case 5
                            TheTable.KONG_btn.Show()
                            PlayKong(CurrentPlayer, Reply)
                            TheTable.ShowHand(CurrentPlayer)
                            TheTable.KONG_btn.Hide()
                            GoTo NEXTDRAW

                        ' Code 6 is a kong from a re-roll; it also sets DealtKongFlag before the
                        ' extra draw.
                        Case 6
                            DealtKongFlag = True
                            TheTable.KONG_btn.Show()
                            PlayKong(CurrentPlayer, Reply)
                            TheTable.ShowHand(CurrentPlayer)
                            TheTable.KONG_btn.Hide()
                            GoTo NEXTDRAW

                        ' Self-drawn win: SicWooOnDiscard is False and SicWoo2ndKong follows the
                        ' winner's Kong2Flag. The SICWOO click is simulated before scoring.
                        Case 8, 10, 12, 14

                            Label_timer.Stop()
                            Label_timer.Enabled = False

                            HandWinner = CurrentPlayer
                            SicWooOnDiscard = False
                            If Kong2Flag(HandWinner) = True Then
                                SicWoo2ndKong = True
                            End If
                            TheTable.SICWOO_btn.Enabled = True
                            TheTable.SICWOO_btn.Show()
                            TheTable.SICWOO_btn.PerformClick()
                            ScoreHand_Winner(CurrentPlayer)
                            TheTable.ShowHand(CurrentPlayer)
                            TheTable.SICWOO_btn.Hide()
                            GoTo HandIsDead

                        ' Same as the self-drawn win, but it also sets SicWooOnDeal and leaves
                        ' SicWoo2ndKong untouched.
                        Case 15 'SICWOO by draw from wall
                            Label_timer.Stop()
                            Label_timer.Enabled = False

                            HandWinner = CurrentPlayer
                            SicWooOnDiscard = False
                            SicWooOnDeal = True
                            TheTable.SICWOO_btn.Enabled = True
                            TheTable.SICWOO_btn.Show()
                            TheTable.SICWOO_btn.PerformClick()
                            ScoreHand_Winner(CurrentPlayer)
                            TheTable.ShowHand(CurrentPlayer)
                            TheTable.SICWOO_btn.Hide()

                            GoTo HandIsDead

                        ' Claim-only codes cannot come from a draw, so they are logged as errors
                        ' and end the hand.
                        Case 1, 2, 4, 7, 9, 11, 13 'errors 
                            TheTable.Info_txt.AppendText("Reply Error: " & Reply(0) & vbNewLine)
                            HandOverFlag = True
                            ShowHand(4)
                            GoTo HandIsDead

                        Case Else
                            TheTable.Info_txt.AppendText("Reply Invalid: " & Reply(0) & vbNewLine)
                            HandOverFlag = True
                            ShowHand(4)
                            GoTo HandIsDead


                    End Select

                End If

            Loop

' Common end of every hand, reached by GoTo or by Exit Do. Label_timer is stopped here because
' several of those jumps leave it running.
HandIsDead:

            HandOverFlag = True
            Label_timer.Stop()
            Label_timer.Enabled = False

            TheTable.SICWOO_btn.Hide()
            TheTable.KONG_btn.Hide()
            TheTable.PASS_btn.Hide()

            ' A dead hand names East as the winner, so the rotation check below keeps the same
            ' East.
            If DeadHandFlag = True Then HandWinner = EastWindPlayer


            'if player did not win run chow, pung, pair sequence 
            'player can take ANY tile immediately
            If HandWinner = 0 And DeadHandFlag = False Then

                ' Runs only when seat 0 won a live hand, and offers all three meld buttons at
                ' once.
                TheTable.CHOW_btn.Enabled = True
                TheTable.CHOW_btn.Show()
                TheTable.PUNG_btn.Enabled = True
                TheTable.PUNG_btn.Show()
                TheTable.PAIR_btn.Enabled = True
                TheTable.PAIR_btn.Show()

                FlashBtnIndex = 3

                'wait for player to take CHOW, PUNG, PAIR
                TheTable.Info_txt.AppendText("Waiting on Player..." & vbNewLine)
                CPKPButtonFlag = False
                CPKPBtns_timer.Enabled = True
                CPKPBtns_timer.Start()

                Do Until CPKPButtonFlag = True 'loop here until any button pressed or timer

                    Application.DoEvents()

                    ' CPKPButtonFlag is recomputed from the button states on every pass. The wait
                    ' therefore ends only when all three buttons are disabled or the round is
                    ' abandoned.
                    If CHOW_btn.Enabled = False And PUNG_btn.Enabled = False And PAIR_btn.Enabled = False Then
                        CPKPButtonFlag = True
                    Else
                        CPKPButtonFlag = False
                    End If

                    If RoundOverFlag = True Then
                        CPKPButtonFlag = True
                    End If

                Loop

                CPKPButtonFlag = False
                CPKPBtns_timer.Stop()
                CPKPBtns_timer.Enabled = False

                TheTable.CHOW_btn.Hide()
                TheTable.PUNG_btn.Hide()
                TheTable.PAIR_btn.Hide()

                If RoundOverFlag = True Then
                    GoTo GoExitGameLoop
                End If

            End If

            '-------------------
            '-- SCAN YOUR HAND
            '-------------------

            DumpWallToPile()

            ' NoMoreDragsFlag is set after the remaining wall has been dumped and before scoring
            ' is requested.
            NoMoreDragsFlag = True

            'Initiate Scoring
            'wait for scoreboard button
            TheTable.SCORE_btn.Enabled = True
            TheTable.SCORE_btn.Show()

            TheTable.Info_txt.AppendText("Waiting for SCORE" & vbNewLine)

            ScoreBtn_timer.Enabled = True
            ScoreBtn_timer.Start()

            ' Waits for the scoreboard button; the SCORE button is reset to yellow, disabled and
            ' hidden afterwards.
            DoneScoreFlag = False
            Do Until DoneScoreFlag = True
                Application.DoEvents()
                If RoundOverFlag = True Then
                    DoneScoreFlag = True
                End If
            Loop

            DoneScoreFlag = False
            ScoreBtn_timer.Stop()
            ScoreBtn_timer.Enabled = False
            TheTable.SCORE_btn.BackColor = Color.Yellow
            TheTable.SCORE_btn.Enabled = False
            TheTable.SCORE_btn.Hide()


            If RoundOverFlag = True Then
                GoTo GoExitGameLoop
            End If


            '----------------------
            '-- Wait for OK ack   -
            '----------------------
            TheTable.Info_txt.AppendText("Waiting for DONE" & vbNewLine)
            ' The PASS button is reused as the DONE acknowledgement, so PassButtonFlag and
            ' PassBtn_timer serve both purposes.
            TheTable.PASS_btn.Text = "DONE"
            TheTable.PASS_btn.BackColor = Color.Red
            TheTable.PASS_btn.Enabled = True
            TheTable.PASS_btn.Show()

            'use PASS button to indicate DONE
            PassButtonFlag = False
            PassBtn_timer.Enabled = True
            PassBtn_timer.Start()

            Do Until PassButtonFlag = True
                Application.DoEvents()

                If RoundOverFlag = True Then
                    PassButtonFlag = True
                End If

            Loop

            PassButtonFlag = False
            PassBtn_timer.Stop()
            PassBtn_timer.Enabled = False
            TheTable.PASS_btn.ForeColor = Color.Black
            TheTable.PASS_btn.Hide()

            If RoundOverFlag = True Then
                GoTo GoExitGameLoop
            End If

            'update EAST'S wind if not the same person
            If EastWindPlayer <> HandWinner Then
                ' East only rotates when someone other than East won. For example, East 3 with
                ' winner 1 makes East 0, while an East win or a dead hand keeps East where it is.
                EastWindPlayer = EastWindPlayer + 1
                If EastWindPlayer > 3 Then EastWindPlayer = 0
            End If

' Both labels mark the shared round cleanup: abandoned stages jump here, and completed rounds fall
' through.
GoExitGameLoop:

ExitGameLoop:

            TheTable.Dice_pnl.Hide()
            TheTable.Panel3.Show()
            TheTable.Score_txt.Hide()
            TheTable.Score_txt.SendToBack()

            HandOverFlag = True
            ' The wall, hands, scoreboard panel controls and discard image are cleared, so the
            ' next round starts empty.
            ClearWall()
            ClearHands()
            TheTable.Panel3.Controls.Clear()
            TheTable.Discard_lbl.Image = Nothing

            'turn off possible listbox
            TheTable.TakeOptions_Listbx.Hide()
            TheTable.PASS_btn.Hide()

            ' Only completed rounds count: RoundOverFlag is still False only if the round ran
            ' through the DONE acknowledgement.
            If RoundOverFlag = False Then
                GameCounter = GameCounter + 1
            End If

            ' The demo ends once GameCounter passes 3, and the full game once it passes 16.
            If DEMOVERSION = True Then
                If GameCounter > 3 Then
                    GameOverFlag = True
                End If
            Else
                If GameCounter > 16 Then
                    GameOverFlag = True

                End If
            End If

            ' Applies the 16-round limit regardless of DEMOVERSION.
            If GameCounter > 16 Then
                GameOverFlag = True
            End If
            'start new game loop

            'exit game entirely, start over at begining
            If GameOverFlag = True Then
                Exit Do
            End If

        Loop

        ' After the last round all three flags are left True and GameCounter returns to 1, and the
        ' table is cleared for the welcome mode.
        TheTable.QuitGame_btn.Text = "Quit Program"
        GameOverFlag = True
        RoundOverFlag = True
        HandOverFlag = True
        GameCounter = 1

        'setup screen for new welcome mode
        TheTable.Score_txt.Hide()
        TheTable.Score_txt.SendToBack()
        ClearWall()
        ClearHands()
        TheTable.Panel3.Controls.Clear()
        TheTable.Discard_lbl.Image = Nothing

    End Sub


#End Region '=============

End Class
