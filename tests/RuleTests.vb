''' <summary>
''' The rules that dealing, claims and scoring rest on: faces and suits, honours, green tiles,
''' shuffling, the die, the wall's last tiles, sorting and shifting.
''' </summary>
Public Class RuleTests
    ''' <summary>
    ''' The 144 tiles give faces 1..30 and 39..42 four times and faces 31..38 once; suits, honours,
    ''' green tiles and flower slots follow the face.
    ''' </summary>
    <Fact>
    Public Sub FacesSuitsAndKinds()
        Table.Run(Sub()
                      Dim Copies(42) As Integer
                      For t As Integer = 1 To 144
                          Copies(GetTileImageIndex(t)) += 1
                      Next
                      For Face As Integer = 1 To 42
                          Assert.Equal(If(Face >= 31 And Face <= 38, 1, 4), Copies(Face))
                      Next
                      Assert.Equal(0, Copies(0))
                      Assert.Equal({1, 1, 2, 2, 3, 3, 0, 0}, {36, 1, 37, 72, 73, 108, 109, 144}.Select(Function(t) GetTileSuitCode(t)).ToArray())
                      Dim Honours As New List(Of Integer)
                      Dim Green As New List(Of Integer)
                      For Face As Integer = 1 To 30
                          If HonorsTileCheck(Tile(Face)) Then Honours.Add(Face)
                          If GetTileGreenCode(Tile(Face)) Then Green.Add(Face)
                      Next
                      Assert.Equal({1, 9, 10, 18, 19, 27, 28, 29, 30}, Honours.ToArray())
                      Assert.Equal({4, 6, 8, 22, 29}, Green.ToArray())
                      Assert.True(HonorsTileCheck(121))
                      Assert.False(HonorsTileCheck(137))
                      Assert.Equal({33, 40, 0}, {FSTileIndex(137), FSTileIndex(144), FSTileIndex(Tile(1))})
                  End Sub)
    End Sub

    ''' <summary>
    ''' Group tags name ends, middles and dragons, and a wind as the seat's own and the prevailing.
    ''' </summary>
    <Fact>
    Public Sub HonoursTypeCodes()
        Table.Run(Sub()
                      NewHand()
                      PlayersWind(2) = Wind.South
                      PrevailingWind = Wind.East
                      Assert.Equal({"-END", "-MID", "-DRG", "-WND-PRV", "-WND-OWN", "-WND"},
                                   {Tile(19), Tile(20), Tile(29), 121, 129, 125}.Select(Function(t) HonorsTypeCode(t, 2)).ToArray())
                      PrevailingWind = Wind.South
                      Assert.Equal("-WND-OWN-PRV", HonorsTypeCode(129, 2))
                  End Sub)
    End Sub

    ''' <summary>
    ''' A shuffled wall holds each tile once, and the die gives only 1..6, each of them in time.
    ''' </summary>
    <Fact>
    Public Sub ShuffleAndDice()
        Table.Run(Sub()
                      Dim Wall() As Integer = Shuffle()
                      Assert.Equal(0, Wall(0))
                      Assert.Equal(Enumerable.Range(1, 144).ToArray(), Wall.Skip(1).OrderBy(Function(t) t).ToArray())
                      Dim Seen As New HashSet(Of Integer)
                      Dim Until As Date = Now.AddSeconds(10)
                      Do While Seen.Count < 6 And Now < Until
                          Dim Die As Integer = RollaDie()
                          Assert.InRange(Die, 1, 6)
                          Seen.Add(Die)
                      Loop
                      Assert.Equal(6, Seen.Count)
                  End Sub)
    End Sub

    ''' <summary>
    ''' The wall ends with 14 tiles standing: the draw that leaves 14 is the last draw, the loose
    ''' tile that leaves 14 is the last loose tile, and nothing more is given after it; the next
    ''' hand starts clear of those marks.
    ''' </summary>
    <Fact>
    Public Sub WallEndsWithFourteenTiles()
        Table.Run(Sub()
                      NewHand()
                      WallTilesCount = 15
                      Dim Loose As Integer = TheWall(NextLooseTileIndex)
                      Assert.Equal(Loose, GetNextLooseTileIndex())
                      Assert.Equal(14, WallTilesCount)
                      Assert.True(LastWallTileFlag And LastLooseTileFlag)
                      Dim Back As Integer = NextLooseTileIndex
                      Assert.Equal(0, GetNextLooseTileIndex())
                      Assert.Equal(Back, NextLooseTileIndex)
                      NewHand()
                      WallTilesCount = 15
                      Assert.NotEqual(0, GetNextDrawTile())
                      Assert.True(LastWallTileFlag And LastDrawTileFlag)
                      NextDrawTileIndex = NextLooseTileIndex + 1
                      Assert.Equal(0, GetNextDrawTile())
                      NewHand()
                      Assert.False(LastWallTileFlag Or LastDrawTileFlag Or LastLooseTileFlag)
                  End Sub)
    End Sub

    ''' <summary>
    ''' Sorting covers the filled slots, slot 14 included; shifting left closes a gap and clears
    ''' the last slot; a dragged tile moves either way and the tiles between slide toward the gap.
    ''' </summary>
    <Fact>
    Public Sub SortAndShiftTiles()
        Table.Run(Sub()
                      Dim Hand() As Integer = {50, 3, 120, 7, 90, 1, 64, 33, 101, 12, 8, 77, 40, 2}
                      SetHand(3, 14, Hand)
                      SortHand(3)
                      Assert.Equal(Hand.OrderBy(Function(t) t).ToArray(), Slots(3, 14))
                      SetHand(3, 14, Enumerable.Range(1, 14).ToArray())
                      ShiftTilesLeft(3, 5)
                      Assert.Equal({1, 2, 3, 4, 6, 7, 8, 9, 10, 11, 12, 13, 14, 0}, Slots(3, 14))
                      SetHand(3, 13, Enumerable.Range(1, 13).ToArray())
                      ShiftTilesLeft(3, 1)
                      Assert.Equal({2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 0}, Slots(3, 13))
                      SetHand(3, 13, Enumerable.Range(1, 13).ToArray())
                      ShiftTiles(3, 3, 9)
                      Assert.Equal({1, 2, 9, 3, 4, 5, 6, 7, 8, 10, 11, 12, 13}, Slots(3, 13))
                      ShiftTiles(3, 9, 3)
                      Assert.Equal(Enumerable.Range(1, 13).ToArray(), Slots(3, 13))
                  End Sub)
    End Sub

    Private Shared Function Slots(ByVal Rack As Integer, ByVal Count As Integer) As Integer()
        Return Enumerable.Range(1, Count).Select(Function(p) PlayersHand(Rack, p)).ToArray()
    End Function
End Class
