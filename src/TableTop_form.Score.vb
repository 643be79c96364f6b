' Scores a finished hand when the score button is pressed, writing each player's result into
' PlayersScores for the current GameCounter and then calling PayPoints. A dead hand ends with
' every player's score set to zero, whether it was flagged before this handler ran or found while
' scoring the winner. Otherwise players are visited in seat order starting at HandWinner. Each
' player gets points from its seven group codes; when AllowFreakHand ends up True it also gets the
' 20-point Sic Woo base, tile bonuses, doubles and limit checks, and every player gets flower and
' season points. The raw score is doubled once per double and then clamped against
' LimitHandPoints, with a running breakdown appended to TheTable.Info_txt along the way.
Partial Public Class TableTop_form
    Inherits System.Windows.Forms.Form

    Private Sub SCORE_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SCORE_btn.Click
        WavePlayer.PlayWavFile_A("Click1")
        SCORE_btn.BackColor = Color.Gold
        ' The claim and draw controls on TheTable are disabled and the three claim buttons are
        ' hidden before any scoring starts; nothing in this handler turns them back on.
        TheTable.SICWOO_btn.Enabled = False
        TheTable.DRAW_lbl.Enabled = False
        TheTable.LOOSE_lbl.Enabled = False
        TheTable.PAIR_btn.Enabled = False
        TheTable.PAIR_btn.Hide()
        TheTable.CHOW_btn.Enabled = False
        TheTable.CHOW_btn.Hide()
        TheTable.PUNG_btn.Enabled = False
        TheTable.PUNG_btn.Hide()

        Dim I, J, PlayerScore, SicWooScore As Integer
        Dim PlayerCount, SuitCheck, GroupIndex, FlowerIndex As Integer
        Dim GroupString, TextString As String
        Dim GroupScore, GroupDoubles, CollectedDoubles, WindScore, SeasonScore As Integer
        Dim CheckWinSuit, AllowFreakHand As Boolean
        Dim FourWind, PungsHidden, BiggerTriplets As Integer
        Dim MinorWinds, MinorDragons, WorldsEnd As Integer
        ' One counter per tile image index that the thirteen-odds test looks for; like every local
        ' here they start at zero, and they are only incremented inside the winner's block.
        Dim OddTile1, OddTile9, OddTile10, OddTile18, OddTile19, OddTile27, OddTile28, OddTile29, OddTile30, OddTile39, OddTile40, OddTile41, OddTile42 As Integer
        Dim PairDragon, PairWindPrivate As Integer

        Dim PairCount, GetSuit, GroupCount As Integer
        Dim GreenSuitCount As Integer
        Dim ExceedPointsFlag, DoublesFlag, ClearedHandFlag As Boolean
        Dim HonorsCount As Integer
        ' Per-slot copies of the current player's group suits and green flags, refilled for every
        ' player in the group loop and read back over slots 1 to 5 by the suit and all-green
        ' checks.
        Dim GroupSuit(7) As Integer
        Dim GroupCounted(7) As Boolean
        Dim SicWooSuitBoost As Boolean
        Dim InfoRichTextBox As TextBox
        Dim SuitCountBonus, TotalSuitBonus As Integer

        ' Every line of the scoring breakdown goes to TheTable.Info_txt through this reference.
        InfoRichTextBox = TheTable.Info_txt
        AllowFreakHand = True

        Dim PlayerCounted(7) As Boolean

        ' A hand already flagged dead skips all scoring and falls into the zeroing block below.
        ' The same block is reached again by GoTo after the player loop if the winner's hand fails
        ' to qualify.
        If DeadHandFlag = False Then GoTo ScoreHands

        ' Dead Hand, 0 points for Everyone
FinalZeroScore:
        ' Every player's entry for this game is zeroed, the score box is brought forward and
        ' PayPoints runs on those zeros; Exit Sub keeps control from falling into ScoreHands.
        SicWooFlag = False
        For I = 0 To 3
            PlayersScores(I, GameCounter) = 0
        Next
        TheTable.Score_txt.Visible = True
        TheTable.Score_txt.Show()
        TheTable.Score_txt.BringToFront()
        PayPoints()
        DoneScoreFlag = True
        Exit Sub

ScoreHands:
        J = HandWinner

        For PlayerCount = 0 To 3 ' Cycle through 4 players
            ' The seat index wraps past 3; with HandWinner 2, for example, the order is 2, 3, 0,
            ' 1.
            I = J + PlayerCount
            If I > 3 Then I = I - 4
            ' CurrentPlayer is updated before any per-player helper below is called.
            CurrentPlayer = I
            ' All per-player tallies are reset here because the same locals are reused for each of
            ' the four seats. CheckWinSuit starts True, meaning the thirteen-odds hand is not met.
            PlayerScore = 0
            GroupScore = 0
            GroupDoubles = 0
            PungsHidden = 0
            GroupCount = 0
            PairCount = 0
            BiggerTriplets = 0
            FourWind = 0
            MinorWinds = 0
            MinorDragons = 0
            WorldsEnd = 0
            PairDragon = 0
            PairWindPrivate = 0
            AllowFreakHand = True
            ExceedPointsFlag = False
            DoublesFlag = False
            CheckWinSuit = True

            ' Each player's section in Info_txt starts with the seat index and the wind name
            ' looked up through PlayersWind.
            InfoRichTextBox.AppendText(vbCrLf & "Player(" & I & ")=" & WindNames(PlayersWind(I)) & vbCrLf)

            If I <> J Then
                ' Non-winners get their own handling from ScoreHand_Looser and then go through the
                ' same group scoring as the winner.
                ScoreHand_Looser(I)
            End If

            If J = I Then  ' Winner's Hand
                ' For the winner CheckWinSuit starts False and any failed condition sets it back
                ' to True, so it stays False only when the thirteen-odds hand is met.
                CheckWinSuit = False
                HonorsCount = 0
                ' Counts the tiles in hand slots 1 to 32 that HonorsTileCheck accepts; empty slots
                ' hold 0 and are skipped.
                For SuitCheck = 1 To 32
                    GetSuit = PlayersHand(I, SuitCheck)
                    If GetSuit > 0 Then
                        If HonorsTileCheck(GetSuit) Then
                            HonorsCount = HonorsCount + 1
                        End If
                    End If
                Next

                ' The thirteen-odds test needs all 14 tiles to pass HonorsTileCheck, and each of
                ' the 13 listed image indices must then appear once or twice. With 14 tiles spread
                ' over 13 indices, that means twelve singles and one pair, such as two of index 1
                ' and one each of the rest.
                If HonorsCount = 14 Then
                    For SuitCheck = 1 To 32
                        GetSuit = PlayersHand(I, SuitCheck)
                        If GetSuit > 0 Then
                            ' Tiles are tallied by image index, so tiles sharing an image count
                            ' together; indices outside the listed thirteen are not counted.
                            Select Case GetTileImageIndex(GetSuit)
                                Case 1
                                    OddTile1 += 1
                                Case 9
                                    OddTile9 += 1
                                Case 10
                                    OddTile10 += 1
                                Case 18
                                    OddTile18 += 1
                                Case 19
                                    OddTile19 += 1
                                Case 27
                                    OddTile27 += 1
                                Case 28
                                    OddTile28 += 1
                                Case 29
                                    OddTile29 += 1
                                Case 30
                                    OddTile30 += 1
                                Case 39
                                    OddTile39 += 1
                                Case 40
                                    OddTile40 += 1
                                Case 41
                                    OddTile41 += 1
                                Case 42
                                    OddTile42 += 1
                            End Select
                        End If
                    Next
                    ' Any index that is missing or held three or more times fails the test.
                    If OddTile1 < 1 Or OddTile1 > 2 Then CheckWinSuit = True
                    If OddTile9 < 1 Or OddTile9 > 2 Then CheckWinSuit = True
                    If OddTile10 < 1 Or OddTile10 > 2 Then CheckWinSuit = True
                    If OddTile18 < 1 Or OddTile18 > 2 Then CheckWinSuit = True
                    If OddTile19 < 1 Or OddTile19 > 2 Then CheckWinSuit = True
                    If OddTile27 < 1 Or OddTile27 > 2 Then CheckWinSuit = True
                    If OddTile28 < 1 Or OddTile28 > 2 Then CheckWinSuit = True
                    If OddTile29 < 1 Or OddTile29 > 2 Then CheckWinSuit = True
                    If OddTile30 < 1 Or OddTile30 > 2 Then CheckWinSuit = True
                    If OddTile39 < 1 Or OddTile39 > 2 Then CheckWinSuit = True
                    If OddTile40 < 1 Or OddTile40 > 2 Then CheckWinSuit = True
                    If OddTile41 < 1 Or OddTile41 > 2 Then CheckWinSuit = True
                    If OddTile42 < 1 Or OddTile42 > 2 Then CheckWinSuit = True
                Else
                    ' Holding fewer or more than 14 qualifying tiles fails the test at once.
                    CheckWinSuit = True
                End If
            End If

            ' Each of the seven group slots is scored from its code string. The Select sets
            ' GroupScore on every path, so no stale value carries over from the previous slot.
            For GroupIndex = 1 To 7 ' Go through 7 Groups
                ' PlayerCounted starts True and stays True only for pungs and kongs; chows, pairs
                ' and unrecognised codes reset it.
                PlayerCounted(GroupIndex) = True
                GroupCount += 1
                GroupString = PlayersGroups(I, GroupIndex)
                GroupSuit(GroupIndex) = PlayersGroupsSuits(I, GroupIndex)
                GroupCounted(GroupIndex) = PlayersGroupsGreen(I, GroupIndex)
                ' PungsHidden counts every pung and kong, FourWind every CON one, BiggerTriplets
                ' every kong, WorldsEnd END sets, MinorWinds WND sets and MinorDragons DRG sets.
                ' DRG and a single OWN or PRV flag add one double, and OWN-PRV adds two. Points
                ' double from EXP to CON and quadruple from pung to kong, so the MID codes give 2,
                ' 4, 8 and 16.
                Select Case GroupString
                    Case "PUNG-EXP-MID"
                        GroupScore = 2       ' 2 Points
                        PungsHidden += 1
                    Case "PUNG-CON-MID"
                        GroupScore = 4       ' 4 Points
                        PungsHidden += 1
                        FourWind += 1
                    Case "PUNG-EXP-END"
                        GroupScore = 4       ' 4 Points
                        PungsHidden += 1
                        WorldsEnd += 1
                    Case "PUNG-EXP-WND"
                        GroupScore = 4       ' 4 Points
                        PungsHidden += 1
                        MinorWinds += 1
                    Case "PUNG-EXP-DRG"
                        GroupScore = 4       ' 4 Points
                        PungsHidden += 1
                        GroupDoubles += 1
                        MinorDragons += 1
                    Case "PUNG-EXP-WND-OWN", "PUNG-EXP-WND-PRV"
                        GroupScore = 4       ' 4 Points
                        PungsHidden += 1
                        GroupDoubles += 1
                        MinorWinds += 1
                    Case "PUNG-EXP-WND-OWN-PRV"
                        GroupScore = 4       ' 4 Points
                        PungsHidden += 1
                        GroupDoubles += 2
                        MinorWinds += 1
                    Case "PUNG-CON-END"
                        GroupScore = 8       ' 8 Points
                        PungsHidden += 1
                        WorldsEnd += 1
                        FourWind += 1
                    Case "PUNG-CON-WND"
                        GroupScore = 8       ' 8 Points
                        PungsHidden += 1
                        FourWind += 1
                        MinorWinds += 1
                    Case "PUNG-CON-DRG"
                        GroupScore = 8       ' 8 Points
                        PungsHidden += 1
                        GroupDoubles += 1
                        MinorDragons += 1
                        FourWind += 1
                    Case "PUNG-CON-WND-OWN", "PUNG-CON-WND-PRV"
                        GroupScore = 8       ' 8 Points
                        PungsHidden += 1
                        GroupDoubles += 1
                        FourWind += 1
                        MinorWinds += 1
                    Case "KONG-EXP-MID"
                        GroupScore = 8       ' 8 Points
                        PungsHidden += 1
                        BiggerTriplets += 1
                    Case "PUNG-CON-WND-OWN-PRV"
                        GroupScore = 8       ' 8 Points
                        PungsHidden += 1
                        GroupDoubles += 2
                        MinorWinds += 1
                        FourWind += 1
                    Case "KONG-EXP-END"
                        GroupScore = 16      ' 16 Points
                        PungsHidden += 1
                        BiggerTriplets += 1
                        WorldsEnd += 1
                    Case "KONG-EXP-WND"
                        GroupScore = 16      ' 16 Points
                        PungsHidden += 1
                        BiggerTriplets += 1
                        MinorWinds += 1
                    Case "KONG-CON-MID"
                        GroupScore = 16      ' 16 Points
                        PungsHidden += 1
                        BiggerTriplets += 1
                        FourWind += 1
                    Case "KONG-EXP-DRG"
                        GroupScore = 16      ' 16 Points
                        PungsHidden += 1
                        GroupDoubles += 1
                        BiggerTriplets += 1
                        MinorDragons += 1
                    Case "KONG-EXP-WND-OWN", "KONG-EXP-WND-PRV"
                        GroupScore = 16      ' 16 Points
                        PungsHidden += 1
                        GroupDoubles += 1
                        BiggerTriplets += 1
                        MinorWinds += 1
                    Case "KONG-EXP-WND-OWN-PRV"
                        GroupScore = 16      ' 16 Points
                        PungsHidden += 1
                        GroupDoubles += 2
                        BiggerTriplets += 1
                        MinorWinds += 1
                    Case "KONG-CON-END"
                        GroupScore = 32      ' 32 Points
                        PungsHidden += 1
                        BiggerTriplets += 1
                        FourWind += 1
                        WorldsEnd += 1
                    Case "KONG-CON-WND"
                        GroupScore = 32      ' 32 Points
                        PungsHidden += 1
                        BiggerTriplets += 1
                        FourWind += 1
                        MinorWinds += 1
                    Case "KONG-CON-DRG"
                        GroupScore = 32      ' 32 Points
                        PungsHidden += 1
                        GroupDoubles += 1
                        BiggerTriplets += 1
                        FourWind += 1
                        MinorDragons += 1
                    Case "KONG-CON-WND-OWN", "KONG-CON-WND-PRV"
                        GroupScore = 32      ' 32 Points
                        PungsHidden += 1
                        GroupDoubles += 1
                        BiggerTriplets += 1
                        FourWind += 1
                        MinorWinds += 1
                    Case "KONG-CON-WND-OWN-PRV"
                        GroupScore = 32      ' 32 Points
                        PungsHidden += 1
                        GroupDoubles += 2
                        BiggerTriplets += 1
                        FourWind += 1
                        MinorWinds += 1
                    Case "CHOW-EXP", "CHOW-CON"
                        GroupScore = 0       ' Chows are worthless
                        PlayerCounted(GroupIndex) = False
                    ' Any pair outside slot 5 rules the hand out, so the standard shape keeps its
                    ' single pair in slot 5; the PairCount override after the loop can still
                    ' reverse this.
                    Case "PAIR-DRG"
                        GroupScore = 2       ' 2 Points
                        PlayerCounted(GroupIndex) = False
                        PairCount += 1
                        PairDragon += 1
                        If GroupIndex <> 5 Then AllowFreakHand = False
                    Case "PAIR-WND-OWN", "PAIR-WND-PRV" 'Pair of Winds, own or prevailing
                        GroupScore = 2       ' 2 Points
                        PlayerCounted(GroupIndex) = False
                        PairCount += 1
                        ' PairWindPrivate counts wind pairs of every kind, including the plain
                        ' PAIR-WND below, and feeds the minor-winds half-limit.
                        PairWindPrivate += 1
                        If GroupIndex <> 5 Then AllowFreakHand = False
                    Case "PAIR-WND-OWN-PRV" 'Pair of Winds, own & prevailing
                        GroupScore = 4       ' 4 Points
                        PlayerCounted(GroupIndex) = False
                        PairCount += 1
                        PairWindPrivate += 1
                        If GroupIndex <> 5 Then AllowFreakHand = False
                    Case "PAIR-MID"
                        GroupScore = 0       ' Center Pair is worthless
                        PlayerCounted(GroupIndex) = False
                        PairCount += 1
                        If GroupIndex <> 5 Then AllowFreakHand = False
                    Case "PAIR-END"
                        GroupScore = 0       ' End Pair is worthless
                        PlayerCounted(GroupIndex) = False
                        PairCount += 1
                        ' An end pair also adds to WorldsEnd, so the all-ends limit of 5 can be
                        ' four END sets plus this pair.
                        WorldsEnd += 1
                        If GroupIndex <> 5 Then AllowFreakHand = False
                    Case "PAIR-WND"
                        GroupScore = 0       ' Wind Pair is worthless
                        PlayerCounted(GroupIndex) = False
                        PairCount += 1
                        PairWindPrivate += 1
                        If GroupIndex <> 5 Then AllowFreakHand = False
                    Case Else
                        ' Unrecognised codes score nothing and are not counted as groups. One in
                        ' slots 1 to 5 rules the hand out, while slots 6 and 7 may hold them
                        ' without effect.
                        PlayerCounted(GroupIndex) = False
                        GroupScore = -1      ' Should not get to this!
                        GroupCount -= 1      ' Subtract invalid group
                        If GroupIndex <= 5 Then AllowFreakHand = False ' NOT AN EMPTY!!
                End Select

                ' The -1 marker keeps unrecognised slots out of both the breakdown and the total.
                If GroupScore <> -1 Then
                    TextString = " " & CStr(GroupIndex) & ":Pts=" & CStr(GroupScore) & "," & GroupString & vbCrLf
                    InfoRichTextBox.AppendText(TextString)
                    PlayerScore += GroupScore
                End If

            Next

            ' Order matters here. The first two tests can rule the hand out, and the last two
            ' override them, so seven pairs or a met thirteen-odds hand qualifies regardless of
            ' group count. For non-winners CheckWinSuit is still True, so only the group shape
            ' decides.
            If GroupCount < 4 Then AllowFreakHand = False
            If PairCount > 1 Then AllowFreakHand = False
            If PairCount = 7 Then AllowFreakHand = True
            If CheckWinSuit = False Then AllowFreakHand = True

            ' At this point the score is the sum of the group points only, before any Sic Woo,
            ' flower or doubling.
            InfoRichTextBox.AppendText(" Group Doubles=" & CStr(GroupDoubles) & vbCrLf)
            InfoRichTextBox.AppendText(" Group Score=" & CStr(PlayerScore) & vbCrLf)


            If AllowFreakHand = False Then ' No SicWoo

                InfoRichTextBox.AppendText(" No Sic Woo" & vbCrLf)

                ' A winner whose hand does not qualify makes the whole deal dead. The loop still
                ' scores the other players, but the GoTo after the loop zeroes everyone.
                If J = I Then DeadHandFlag = True

            End If

            ' ===================================================================
            ' SicWoo Scoring
            If AllowFreakHand = True Then
                ' GroupScore is reused as the Sic Woo subtotal: 20 for going out plus SicWooScore,
                ' added to the group points below.
                GroupScore = 20
                InfoRichTextBox.AppendText(" Sic Woo Pts=20" & vbCrLf)

                ' SicWooTileType picks the bonus table for the winning tile. Type 0 starts at 0
                ' and types 1 and 2 start at 2; each then adds 2 for an honor tile, 2 for
                ' OnlyPlace and 2 for FishedEye. For example, type 1 with an honor tile and
                ' OnlyPlace gives 2+2+2=6, so GroupScore becomes 26.
                If SicWooOnDeal = False Then ' Normal SicWoos on Discard
                    Select Case SicWooTileType
                        Case 0
                            SicWooScore = 0
                            If HonorsTileCheck(SicWooTile) Then ' Honor Check
                                SicWooScore += 2
                            End If
                            If OnlyPlace(I) = True Then
                                SicWooScore += 2
                            End If
                            If FishedEye(I) = True Then
                                SicWooScore += 2
                            End If

                        Case 1
                            SicWooScore = 2
                            If HonorsTileCheck(SicWooTile) Then ' Honor Check
                                SicWooScore += 2
                            End If
                            If OnlyPlace(I) = True Then
                                SicWooScore += 2
                            End If

                            If FishedEye(I) = True Then
                                SicWooScore += 2
                            End If

                            ' The last wall tile adds a double only for types 1 and 2.
                            If LastWallTileFlag = True Then
                                GroupDoubles += 1
                                InfoRichTextBox.AppendText(" Last Tile Double!" & vbCrLf)
                            End If

                        Case 2
                            SicWooScore = 2
                            ' Type 2 always carries one extra double, and only this type can reach
                            ' the Moon on Roof, Plum Blossom and 4 upon 4 limits.
                            GroupDoubles += 1
                            InfoRichTextBox.AppendText(" Loose Tile Double!" & vbCrLf)

                            If LastWallTileFlag = True Then
                                GroupDoubles += 1
                                InfoRichTextBox.AppendText(" Last Tile Double!" & vbCrLf)
                            End If

                            If HonorsTileCheck(SicWooTile) Then ' Honor Check
                                SicWooScore += 2
                            End If
                            If OnlyPlace(I) = True Then
                                SicWooScore += 2
                            End If
                            If FishedEye(I) = True Then
                                SicWooScore += 2
                            End If

                            ' These limits depend on the winning tile's image index and on the
                            ' kong flags, not on the hand's points.
                            If GetTileImageIndex(SicWooTile) = 19 Then
                                ExceedPointsFlag = True
                                InfoRichTextBox.AppendText(" Limit Hand-Moon on Roof" & vbCrLf)
                            End If

                            If GetTileImageIndex(SicWooTile) = 23 Then
                                ExceedPointsFlag = True
                                InfoRichTextBox.AppendText(" Limit Hand-Plum Blossom" & vbCrLf)
                            End If

                            If Kong2Flag(I) Or SicWoo2ndKong Then
                                ExceedPointsFlag = True
                                InfoRichTextBox.AppendText(" Limit-4 upon 4" & vbCrLf)
                            End If
                    End Select

                    InfoRichTextBox.AppendText(" SW Tile Pts=" & CStr(SicWooScore) & vbCrLf)

                Else ' Sic Woo on Deal

                    ' Going out on the deal skips the tile bonus table and sets the limit flag
                    ' directly, which later overrides every point and double computed here.
                    ExceedPointsFlag = True
                    InfoRichTextBox.AppendText(" Limit-Hand From Heaven" & vbCrLf)

                End If

                GroupScore += SicWooScore
                ' PlayerScore already holds the group points, so after this line it is group
                ' points plus 20 plus the tile bonus.
                PlayerScore += GroupScore

                ' Only the 20 for the hand itself and no tile bonus: the groups scored nothing.
                If PlayerScore = 20 And SicWooScore = 0 Then
                    GroupDoubles += 1
                    InfoRichTextBox.AppendText(" Scoreless, +1 Double" & vbCrLf)
                End If
                ' Special Doubles - Robbing the kong
                If SicWooRobFlag = True Then
                    GroupDoubles += 1
                    InfoRichTextBox.AppendText(" Robbed Kong, +1 Double" & vbCrLf)
                    ' A robbed kong on image index 2 is a limit hand on top of the double.
                    If GetTileImageIndex(SicWooTile) = 2 Then
                        ExceedPointsFlag = True
                        InfoRichTextBox.AppendText(" Limit-Scratched the Pole" & vbCrLf)
                    End If
                End If

                ' ===================================================================
                If PungsHidden = 4 Then
                    ' Exactly four pungs or kongs of any exposure, as counted by PungsHidden, earn
                    ' one double.
                    GroupDoubles += 1
                    InfoRichTextBox.AppendText(" 4 Pungs, +1 Double" & vbCrLf)
                End If

                SuitCountBonus = 0
                ClearedHandFlag = False
                SicWooSuitBoost = False
                TotalSuitBonus = 0
                ' Suit checks look only at slots 1 to 5, the slots the Sic Woo shape requires to
                ' be filled. Suit code 0 is the one counted here, so five slots of it make a limit
                ' hand.
                For GroupIndex = 1 To 5
                    If GroupSuit(GroupIndex) = 0 Then
                        TotalSuitBonus += 1
                    End If
                Next

                If TotalSuitBonus = 5 Then
                    ExceedPointsFlag = True
                    InfoRichTextBox.AppendText(" Limit! - ALL Wind/Dragon" & vbCrLf)
                End If

                ' =====================================================================================
                SuitCountBonus = 0
                ' For each of suits 1, 2 and 3, a hand whose five slots mix only that suit with
                ' suit 0 is cleared, and one made entirely of that suit is pure. For example,
                ' suits 1,1,0,1,1 give a cleared hand and one double, while 1,1,1,1,1 give a pure
                ' hand and three doubles, never both. Five slots of suit 0 pass every cleared test
                ' too.
                For GroupIndex = 1 To 5  ' Check Players Suits, only word for Pure or Clear Hands
                    If GroupSuit(GroupIndex) = 0 Or GroupSuit(GroupIndex) = 1 Then
                        SuitCountBonus += 1
                    End If
                Next
                If SuitCountBonus = 5 Then
                    ClearedHandFlag = True
                End If

                TotalSuitBonus = 0
                For GroupIndex = 1 To 5
                    If GroupSuit(GroupIndex) = 1 Then
                        TotalSuitBonus += 1
                    End If
                Next
                ' Pure Hand?
                If TotalSuitBonus = 5 Then
                    ' A pure result resets ClearedHandFlag set by the check just above, so a pure
                    ' hand does not also earn the cleared double.
                    SicWooSuitBoost = True
                    ClearedHandFlag = False
                End If
                '=============================================================================
                SuitCountBonus = 0
                For GroupIndex = 1 To 5  ' Check Players Suits, only word for Pure or Clear Hands
                    If GroupSuit(GroupIndex) = 0 Or GroupSuit(GroupIndex) = 2 Then
                        SuitCountBonus += 1
                    End If
                Next
                ' A cleared flag set for an earlier suit is not reset by a later suit's cleared
                ' test, only by a pure result.
                If SuitCountBonus = 5 Then
                    ClearedHandFlag = True
                End If

                TotalSuitBonus = 0
                For GroupIndex = 1 To 5
                    If GroupSuit(GroupIndex) = 2 Then
                        TotalSuitBonus += 1
                    End If
                Next
                ' Pure Hand?
                If TotalSuitBonus = 5 Then
                    SicWooSuitBoost = True
                    ClearedHandFlag = False
                End If
                '=============================================================================
                SuitCountBonus = 0
                For GroupIndex = 1 To 5  ' Check Players Suits, only word for Pure or Clear Hands
                    If GroupSuit(GroupIndex) = 0 Or GroupSuit(GroupIndex) = 3 Then
                        SuitCountBonus += 1
                    End If
                Next
                If SuitCountBonus = 5 Then
                    ClearedHandFlag = True
                End If

                TotalSuitBonus = 0
                For GroupIndex = 1 To 5
                    If GroupSuit(GroupIndex) = 3 Then
                        TotalSuitBonus += 1
                    End If
                Next
                ' Pure Hand?
                If TotalSuitBonus = 5 Then
                    SicWooSuitBoost = True
                    ClearedHandFlag = False
                End If


                '=============================================================================
                If SicWooSuitBoost = True Then
                    GroupDoubles += 3
                    InfoRichTextBox.AppendText(" Pure Hand, +3 Doubles" & vbCrLf)
                End If
                If ClearedHandFlag = True Then
                    GroupDoubles += 1
                    InfoRichTextBox.AppendText(" Cleared Hand, +1 Double" & vbCrLf)
                End If

                ' Half-limit results only set DoublesFlag. That flag later raises the final score
                ' to at least half of LimitHandPoints rather than adding points.
                If SicWooEastDiscard = True Then
                    DoublesFlag = True
                    InfoRichTextBox.AppendText(" HalfLimit-Hand From Earth" & vbCrLf)
                End If

                ' Bigger Triplet/Doubles
                If MinorDragons = 3 Then
                    ' Each limit below only sets ExceedPointsFlag. Several can hold at once
                    ' without changing the result, since the final score is then exactly
                    ' LimitHandPoints.
                    ExceedPointsFlag = True
                    InfoRichTextBox.AppendText(" Limit-Major Dragon" & vbCrLf)
                End If
                If MinorWinds = 4 Then
                    ExceedPointsFlag = True
                    InfoRichTextBox.AppendText(" Limit-Major Wind" & vbCrLf)
                End If
                If WorldsEnd = 5 Then
                    ExceedPointsFlag = True
                    InfoRichTextBox.AppendText(" Limit-All Ends" & vbCrLf)
                End If
                If BiggerTriplets = 4 Then
                    ExceedPointsFlag = True
                    InfoRichTextBox.AppendText(" Limit-4 Kongs" & vbCrLf)
                End If
                ' FourWind counts CON pungs and kongs, so this limit needs four of them.
                If FourWind = 4 Then
                    ExceedPointsFlag = True
                    InfoRichTextBox.AppendText(" Limit-4 Hidden Pungs" & vbCrLf)
                End If

                ' Counts the slots among 1 to 5 whose PlayersGroupsGreen flag was copied as True
                ' in the group loop.
                GreenSuitCount = 0
                For GroupIndex = 1 To 5
                    If GroupCounted(GroupIndex) = True Then
                        GreenSuitCount += 1
                    End If
                Next


                If GreenSuitCount = 5 Then
                    ExceedPointsFlag = True
                    InfoRichTextBox.AppendText(" Limit-ALL Green" & vbCrLf)
                End If

                ' 9 Gates is recognised from the counters alone: a pure hand with exactly two END
                ' entries, two pungs or kongs in all and one pair.
                If SicWooSuitBoost = True And WorldsEnd = 2 And PungsHidden = 2 And PairCount = 1 Then
                    ExceedPointsFlag = True
                    InfoRichTextBox.AppendText(" Limit-9 Gates" & vbCrLf)
                End If

                ' CheckWinSuit is False only for a winner who met the thirteen-odds test above.
                If CheckWinSuit = False Then
                    ExceedPointsFlag = True
                    InfoRichTextBox.AppendText(" Limit-13 Odds" & vbCrLf)
                End If

                ' Two dragon sets with exactly one dragon pair, or three wind sets with exactly
                ' one wind pair, give a half-limit.
                If MinorDragons = 2 And PairDragon = 1 Then
                    DoublesFlag = True
                    InfoRichTextBox.AppendText(" HalfLimit-Minor Dragons" & vbCrLf)
                End If
                If MinorWinds = 3 And PairWindPrivate = 1 Then
                    DoublesFlag = True
                    InfoRichTextBox.AppendText(" HalfLimit-Minor Winds" & vbCrLf)
                End If

                ' Seven pairs means every slot held a pair code; this is the case the PairCount
                ' override after the group loop lets through.
                If PairCount = 7 Then
                    DoublesFlag = True
                    InfoRichTextBox.AppendText(" HalfLimit-Seven Twins" & vbCrLf)
                End If

            End If

            ' ====================================================================================
            InfoRichTextBox.AppendText(" Hand Doubles=" & CStr(GroupDoubles) & vbCrLf)
            ' For a hand that did not qualify, the Hand Score is still just the group points, and
            ' the doubles count only those from the group codes.
            InfoRichTextBox.AppendText(" Hand Score=" & CStr(PlayerScore) & vbCrLf)

            ' Flower and season tiles are read from hand slots 33 to 40 and scored for every
            ' player, whether or not the Sic Woo block ran. Codes 137 to 140 and 141 to 144 each
            ' map to winds 0 to 3 in order. Each tile is worth 4 points, plus one double if its
            ' wind is prevailing and another if it is the player's own. For example, a seat-2
            ' player with prevailing wind 0 holding 139 and 141 gets 8 points and 2 doubles.
            WindScore = 0
            SeasonScore = 0
            GroupScore = 0
            For FlowerIndex = 1 To 8   ' Check Players Flower and Seasons
                GetSuit = PlayersHand(I, FlowerIndex + 32)
                If GetSuit > 0 Then
                    Select Case GetSuit
                        Case 137
                            GroupScore += 4 ' F & S Plants
                            WindScore += 1
                            If PrevailingWind = 0 Then GroupDoubles += 1
                            If PlayersWind(I) = 0 Then GroupDoubles += 1
                        Case 138
                            GroupScore += 4 ' F & S Plants
                            WindScore += 1
                            If PrevailingWind = 1 Then GroupDoubles += 1
                            If PlayersWind(I) = 1 Then GroupDoubles += 1
                        Case 139
                            GroupScore += 4 ' F & S Plants
                            WindScore += 1
                            If PrevailingWind = 2 Then GroupDoubles += 1
                            If PlayersWind(I) = 2 Then GroupDoubles += 1
                        Case 140
                            GroupScore += 4 ' F & S Plants
                            WindScore += 1
                            If PrevailingWind = 3 Then GroupDoubles += 1
                            If PlayersWind(I) = 3 Then GroupDoubles += 1
                        Case 141
                            GroupScore += 4 ' F & S Plants
                            SeasonScore += 1
                            If PrevailingWind = 0 Then GroupDoubles += 1
                            If PlayersWind(I) = 0 Then GroupDoubles += 1
                        Case 142
                            GroupScore += 4 ' F & S Plants
                            SeasonScore += 1
                            If PrevailingWind = 1 Then GroupDoubles += 1
                            If PlayersWind(I) = 1 Then GroupDoubles += 1
                        Case 143
                            GroupScore += 4 ' F & S Plants
                            SeasonScore += 1
                            If PrevailingWind = 2 Then GroupDoubles += 1
                            If PlayersWind(I) = 2 Then GroupDoubles += 1
                        Case 144
                            GroupScore += 4 ' F & S Plants
                            SeasonScore += 1
                            If PrevailingWind = 3 Then GroupDoubles += 1
                            If PlayersWind(I) = 3 Then GroupDoubles += 1
                    End Select
                End If
            Next

            ' Holding all four tiles of one set, 137 to 140 or 141 to 144, earns one further
            ' double for that set.
            If WindScore = 4 Then GroupDoubles += 1 ' 4 Winds
            If SeasonScore = 4 Then GroupDoubles += 1 ' 4 Winds

            TextString = " F & S Score=" & CStr(GroupScore) & vbCrLf
            InfoRichTextBox.AppendText(TextString) ' Flower/Season Score
            ' GroupScore here is the flower and season subtotal, reusing the variable once more.
            PlayerScore += GroupScore

            InfoRichTextBox.AppendText(" Raw Score=" & CStr(PlayerScore) & vbCrLf)
            InfoRichTextBox.AppendText(" Total Doubles=" & CStr(GroupDoubles) & vbCrLf)

            ' ============================================================

            For CollectedDoubles = 0 To GroupDoubles - 1
                ' Doubling applies to the full raw score including flowers, multiplying it by 2
                ' once per double. For example, a raw score of 36 with 3 doubles gives 288, and
                ' with 0 doubles the loop does not run. The clamps below act only after this step,
                ' so the doubled value must still fit in an Integer.
                PlayerScore *= 2
            Next

            InfoRichTextBox.AppendText(" Total Score=" & CStr(PlayerScore) & vbCrLf)

            ' The half-limit floor comes first, then the cap, then a limit hand is set to exactly
            ' LimitHandPoints. The / operator is floating division and CInt rounds halves to even;
            ' a limit of 1000, for example, gives a floor of 500.
            If DoublesFlag = True And PlayerScore < CInt(LimitHandPoints / 2) Then PlayerScore = CInt(LimitHandPoints / 2)

            If PlayerScore > (LimitHandPoints) Then PlayerScore = LimitHandPoints

            If ExceedPointsFlag = True Then PlayerScore = LimitHandPoints

            InfoRichTextBox.AppendText(" Final Score=" & CStr(PlayerScore) & vbCrLf)

            ' Only the final clamped value is stored; the breakdown above shows the intermediate
            ' totals.
            PlayersScores(I, GameCounter) = PlayerScore
            TheTable.ShowHand(I)

        Next

        ' A dead hand found while scoring the winner discards all four computed scores by jumping
        ' back to the zeroing block, which also ends the handler.
        If DeadHandFlag = True Then GoTo FinalZeroScore

        ' The normal ending mirrors the dead-hand path: it shows the score box, calls PayPoints on
        ' the stored scores and sets DoneScoreFlag.
        TheTable.Score_txt.Visible = True
        TheTable.Score_txt.Show()
        TheTable.Score_txt.BringToFront()
        PayPoints()
        DoneScoreFlag = True
    End Sub

End Class
