''' <summary>
''' Tests computer turns: the draw, check and discard cycle, and the replies to another seat's
''' discard. Each test deals a fresh hand and then plants the tiles it needs with SetHand. Singles
''' pads the planted tiles, so only the planted tiles can form a group.
''' </summary>
Public Class TurnTests
    ' Eleven faces that make no group with each other: ends, dragons and two winds.
    Private Shared ReadOnly Singles() As Integer = {Tile(1), Tile(9), Tile(10), Tile(18), Tile(19), Tile(27), Tile(28), Tile(29), Tile(30), 121, 125}

    ''' <summary>
    ''' Fills the hand up to 13 with the first Singles, so two planted tiles take all eleven.
    ''' </summary>
    Private Shared Function With11(ByVal ParamArray Tiles() As Integer) As Integer()
        Dim Hand As New List(Of Integer)(Tiles)
        Hand.AddRange(Singles.Take(13 - Tiles.Length))
        Return Hand.ToArray()
    End Function

    ''' <summary>
    ''' A computer turn: draw, check, discard. The pile grows by one and the hand keeps 13 tiles.
    ''' </summary>
    <Fact>
    Public Sub ComputerDrawsChecksAndDiscards()
        Table.Run(Sub()
                      NewHand()
                      SetHand(2, 13, With11(Tile(4), Tile(13)))
                      ' Fixes the drawn tile. Faces 4, 13 and 22 lie in three different suits, so
                      ' the draw makes no group.
                      TheWall(NextDrawTileIndex) = Tile(22)
                      PlayersHand(2, 14) = GetNextDrawTile()
                      Dim Reply() As Integer = CheckDraw(2, PlayersHand(2, 14))
                      ' Element 4 of the reply is passed as the discard, and the pile shows that
                      ' same tile next.
                      DiscardByHand(2, Reply(4))
                      ' After a fresh hand, the first discard fills pile slot 1, which moves the
                      ' next free index to 2.
                      Assert.Equal(2, NextDiscardTileIndex)
                      Assert.Equal(Reply(4), DiscardPile(1))
                      Dim Held As Integer = 0
                      ' Slot 14 held the draw. Any one slot may have been emptied, so the test
                      ' counts filled slots instead of reading them in place.
                      For p As Integer = 1 To 14
                          If PlayersHand(2, p) > 0 Then Held += 1
                      Next
                      Assert.Equal(13, Held)
                  End Sub)
    End Sub

    ''' <summary>
    ''' The replies to a discard: chow (from the left seat only), pung, kong, the winning pair,
    ''' and pass.
    ''' </summary>
    <Fact>
    Public Sub ComputerRepliesToADiscard()
        Table.Run(Sub()
                      NewHand()
                      SetHand(1, 13, With11(Tile(21), Tile(22)))
                      ' The same run is offered from seat 0 and from seat 2. Only seat 0 gets
                      ' ExpChow.
                      Assert.Equal(HandReply.ExpChow, CType(CheckDiscard(1, Tile(23), 0)(0), HandReply))
                      Assert.Equal(HandReply.None, CType(CheckDiscard(1, Tile(23), 2)(0), HandReply))
                      SetHand(1, 13, With11(Tile(14, 1), Tile(14, 2)))
                      ' Elements 1 and 2 name the two held copies that join the discard.
                      Dim Reply() As Integer = CheckDiscard(1, Tile(14, 3), 3)
                      Assert.Equal(HandReply.ExpPung, CType(Reply(0), HandReply))
                      Assert.Equal({Tile(14, 1), Tile(14, 2)}, {Reply(1), Reply(2)})
                      SetHand(1, 13, With11(Tile(14, 1), Tile(14, 2), Tile(14, 3)))
                      Assert.Equal(HandReply.ExpKong, CType(CheckDiscard(1, Tile(14, 4), 3)(0), HandReply))
                      SetHand(1, 1, Tile(30, 1))
                      Assert.Equal(HandReply.SW_ExpOnlyPair, CType(CheckDiscard(1, Tile(30, 2), 3)(0), HandReply))
                      ' A run, three pungs and a lone face 30 make SW_ExpPair, while the one-tile
                      ' hand above makes SW_ExpOnlyPair.
                      SetHand(1, 13, Tile(1), Tile(2), Tile(3), Tile(14, 1), Tile(14, 2), Tile(14, 3), Tile(25, 1), Tile(25, 2), Tile(25, 3), Tile(28, 1), Tile(28, 2), Tile(28, 3), Tile(30, 1))
                      Assert.Equal(HandReply.SW_ExpPair, CType(CheckDiscard(1, Tile(30, 2), 3)(0), HandReply))
                      ' Faces 4 and 13 are in other suits than face 23, and faces 19 and 27 are
                      ' too far away, so even seat 0 gets None.
                      SetHand(1, 13, Singles.Concat({Tile(4), Tile(13)}).ToArray())
                      Assert.Equal(HandReply.None, CType(CheckDiscard(1, Tile(23), 0)(0), HandReply))
                  End Sub)
    End Sub
End Class
