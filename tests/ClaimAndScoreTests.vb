Public Class ClaimAndScoreTests
    ' A chow, three pungs and a pair, with the winning tile in slot 14.
    Private Shared ReadOnly WonHand() As Integer = {Tile(1), Tile(2), Tile(3), Tile(14, 1), Tile(14, 2), Tile(14, 3), Tile(25, 1), Tile(25, 2), Tile(25, 3), Tile(28, 1), Tile(28, 2), Tile(28, 3), Tile(30, 1), Tile(30, 2)}

    ''' <summary>
    ''' A new hand in which East holds WonHand as the winner and its groups are set.
    ''' </summary>
    Private Shared Sub EastWinsWithWonHand()
        NewHand()
        HandWinner = 0
        SetHand(0, 13, WonHand)
        ScoreHand_Winner(0)
    End Sub

    Private Shared Function Tag(ByVal Rack As Integer, ByVal Group As Integer) As String
        Return PlayersGroups(Rack, Group).Substring(0, 4)
    End Function

    ''' <summary>
    ''' A claimed pung, a kong added to it, and a kong drawn concealed are laid out in the exposed
    ''' group slots with their tags.
    ''' </summary>
    <Fact>
    Public Sub ClaimsAndKongsAreLaidOutWithTheirTags()
        Table.Run(Sub()
                      NewHand()
                      CurrentPlayer = 1
                      SetHand(1, 13, Tile(14, 1), Tile(14, 2), Tile(25, 1), Tile(25, 2), Tile(25, 3), Tile(1), Tile(9), Tile(10), Tile(18), Tile(19), Tile(28), 121, 125)
                      DropDiscardInPile(3, Tile(14, 3))
                      TakeDiscard(1, CheckDiscard(1, Tile(14, 3), 3))
                      Assert.Equal({Tile(14, 3), Tile(14, 1), Tile(14, 2)}, {PlayersHand(1, 15), PlayersHand(1, 16), PlayersHand(1, 17)})
                      Assert.Equal("PUNG", Tag(1, 1))
                      Assert.Equal(1, NextDiscardTileIndex)

                      TheWall(NextDrawTileIndex) = Tile(14, 4)
                      PlayersHand(1, PlayersHand(1, 0) + 1) = GetNextDrawTile()
                      Dim Reply() As Integer = CheckDraw(1, Tile(14, 4))
                      Assert.Equal(HandReply.AddKong, CType(Reply(0), HandReply))
                      ' As the game loop has it during a hand.
                      TheTable.KONG_btn.Enabled = True
                      TheTable.KONG_btn.Show()
                      AddKong(1, Reply)
                      Assert.Equal(Tile(14, 4), PlayersHand(1, 18))
                      Assert.Equal("KONG", Tag(1, 1))

                      TheWall(NextDrawTileIndex) = Tile(25, 4)
                      PlayersHand(1, PlayersHand(1, 0) + 1) = GetNextDrawTile()
                      Reply = CheckDraw(1, Tile(25, 4))
                      Assert.Equal(HandReply.ConKong, CType(Reply(0), HandReply))
                      PlayKong(1, Reply)
                      Dim Kong As New List(Of Integer)
                      For p As Integer = 19 To 22
                          Kong.Add(GetTileImageIndex(PlayersHand(1, p)))
                      Next
                      Assert.Equal({25, 25, 25, 25}, Kong.ToArray())
                      Assert.Equal("KONG", Tag(1, 2))
                  End Sub)
    End Sub

    ''' <summary>
    ''' The winner's groups are set and scored, and each of the four totals changes by what
    ''' PayPoints' case for East winning as East computes from all four scores, the losers' groups
    ''' counted; the score box shows the round.
    ''' </summary>
    <Fact>
    Public Sub WonHandIsSetScoredAndPaid()
        Table.Run(Sub()
                      EastWinsWithWonHand()
                      SetHand(1, 13, Tile(29, 1), Tile(29, 2), Tile(29, 3), Tile(5, 1), Tile(5, 2), Tile(5, 3))
                      SetHand(2, 13, Tile(6, 1), Tile(6, 2), Tile(6, 3))
                      Dim Tags As New List(Of String)
                      For g As Integer = 1 To 5
                          Tags.Add(Tag(0, g))
                      Next
                      Assert.Equal(3, Tags.Where(Function(t) t = "PUNG").Count())
                      Assert.Contains("CHOW", Tags)
                      Assert.Contains("PAIR", Tags)
                      Handler("SCORE_btn_Click", TheTable.SCORE_btn, EventArgs.Empty)
                      Assert.False(DeadHandFlag)
                      Dim E As Integer = PlayersScores(0, 1) \ 2
                      Dim S As Integer = PlayersScores(1, 1), W As Integer = PlayersScores(2, 1), N As Integer = PlayersScores(3, 1)
                      Assert.True(E > 0)
                      Assert.True(S > W And W > N)
                      Assert.Equal(StartingPoints + 6 * E, PlayersPoints(0, 1))
                      Assert.Equal(StartingPoints - 2 * E + (S - W) + (S - N), PlayersPoints(1, 1))
                      Assert.Equal(StartingPoints - 2 * E - (S - W) + (W - N), PlayersPoints(2, 1))
                      Assert.Equal(StartingPoints - 2 * E - (S - N) - (W - N), PlayersPoints(3, 1))
                      Assert.Contains("Round = 1", TheTable.Score_txt.Text)
                      Assert.Contains("East Won!", TheTable.Score_txt.Text)
                  End Sub)
    End Sub

    ''' <summary>
    ''' A winning hand of chows and a middle pair scores only its 20 and gets the scoreless double.
    ''' </summary>
    <Fact>
    Public Sub ScorelessWinningHandGetsADouble()
        Table.Run(Sub()
                      NewHand()
                      HandWinner = 0
                      SetHand(0, 13, Tile(2), Tile(3), Tile(4), Tile(5), Tile(6), Tile(7), Tile(11), Tile(12), Tile(13), Tile(20), Tile(21), Tile(22), Tile(15, 1), Tile(15, 2))
                      ScoreHand_Winner(0)
                      TheTable.Info_txt.Clear()
                      Handler("SCORE_btn_Click", TheTable.SCORE_btn, EventArgs.Empty)
                      Dim Winner As String = TheTable.Info_txt.Text.Split({"Player(1)"}, StringSplitOptions.None)(0)
                      Assert.Contains("Sic Woo Pts=20", Winner)
                      Assert.Contains("Scoreless, +1 Double", Winner)
                  End Sub)
    End Sub

    ''' <summary>
    ''' A dead hand scores nothing, even with a winning hand on the table.
    ''' </summary>
    <Fact>
    Public Sub DeadHandScoresNothing()
        Table.Run(Sub()
                      EastWinsWithWonHand()
                      DeadHandFlag = True
                      Handler("SCORE_btn_Click", TheTable.SCORE_btn, EventArgs.Empty)
                      For Rack As Integer = 0 To 3
                          Assert.Equal(0, PlayersScores(Rack, 1))
                          Assert.Equal(StartingPoints, PlayersPoints(Rack, 1))
                      Next
                      Assert.Contains("Dead Hand!", TheTable.Score_txt.Text)
                  End Sub)
    End Sub
End Class
