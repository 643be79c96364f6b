Public Class DragAndReplacementTests
    ''' <summary>
    ''' The effect a target's DragEnter offers to a drag that allows Copy, the effect that every
    ''' rack, DRAW and LOOSE drag passes to DoDragDrop and acts on.
    ''' </summary>
    Private Shared Function Offered(ByVal DragEnter As String, ByVal Target As Label) As DragDropEffects
        Dim e As New DragEventArgs(New DataObject(Target.Name), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
        Table.Handler(DragEnter, Target, e)
        Return e.Effect And e.AllowedEffect
    End Function

    <Fact>
    Public Sub DropTargetsOfferTheEffectTheirSourcesAllow()
        Table.Run(Sub()
                      NewHand()
                      SetHand(0, 13, Tile(5), 137)
                      ' Concealed tile onto an empty exposed group slot, and not onto a full one.
                      DragLabelIndex = 1
                      DragTileIndex = Tile(5)
                      Assert.Equal(DragDropEffects.Copy, Offered("PH15_lbl_DragEnter", TheTable.PH15_lbl))
                      Assert.Equal(15, DropLabelIndex)
                      PlayersHand(0, 15) = Tile(6)
                      Assert.Equal(DragDropEffects.None, Offered("PH15_lbl_DragEnter", TheTable.PH15_lbl))
                      ' A flower onto its slot, and only a flower.
                      DragLabelIndex = 2
                      DragTileIndex = 137
                      FSTilePlacedFlag = False
                      Assert.Equal(DragDropEffects.None, Offered("PH15_lbl_DragEnter", TheTable.PH16_lbl))
                      Assert.Equal(DragDropEffects.Copy, Offered("PH33_lbl_DragEnter", TheTable.PH33_lbl))
                      Assert.Equal(33, DropLabelIndex)
                      Assert.True(FSTilePlacedFlag)
                      DragTileIndex = Tile(5)
                      Assert.Equal(DragDropEffects.None, Offered("PH33_lbl_DragEnter", TheTable.PH34_lbl))
                      ' An exposed tile back into an empty concealed slot.
                      DragLabelIndex = 15
                      DragTileIndex = Tile(6)
                      Assert.Equal(DragDropEffects.Copy, Offered("PH01_lbl_DragEnter", TheTable.PH14_lbl))
                      Assert.Equal(14, DropLabelIndex)
                  End Sub)
    End Sub

    ''' <summary>
    ''' The loose tile dragged with the mouse stays on the wall when let go on a slot in use, after a
    ''' rack drag, or on the discard area, and goes into an empty slot. Let go on a later empty slot,
    ''' with the sort box off, it still joins the concealed tiles packed from slot 1.
    ''' </summary>
    <Fact>
    Public Sub LooseTileGoesOnlyIntoAnEmptySlot()
        Dim Loose As Integer
        Table.Run(Sub()
                      NewHand()
                      SetHand(0, 13, Enumerable.Range(1, 12).Select(Function(Face) Tile(Face)).ToArray())
                      Loose = Tile(20)
                      TheWall(NextLooseTileIndex) = Loose
                      DragLabelIndex = 1
                      TheTable.Sort_ckbx.Checked = False
                      TheTable.LOOSE_lbl.Enabled = True
                  End Sub)
        MouseDrag(TheTable.LOOSE_lbl, TheTable.PH01_lbl)
        MouseDrag(TheTable.LOOSE_lbl, TheTable.Discard_lbl)
        MouseDrag(TheTable.LOOSE_lbl, TheTable.PH14_lbl)
        Table.Run(Sub()
                      TheTable.Sort_ckbx.Checked = True
                      Dim Held As Integer() = Enumerable.Range(1, 14).Select(Function(Slot) PlayersHand(0, Slot)).ToArray()
                      Assert.Equal(13, PlayersHand(0, 0))
                      Assert.Equal(Tile(1), Held(0))
                      Assert.Equal(Loose, Held(12))
                      Assert.Equal(0, Held(13))
                      Assert.Equal(143, NextLooseTileIndex)
                  End Sub)
    End Sub

    ''' <summary>
    ''' At the deal the player puts both flowers on the platform before taking any loose tile; the
    ''' replacement then offers one loose tile for each and ends with the full hand.
    ''' </summary>
    <Fact>
    Public Sub PlayersFlowersPlacedTogetherAreEachReplaced()
        Dim Held As Integer
        Table.Run(Sub()
                      NewHand()
                      Held = If(EastWindPlayer = 0, 14, 13)
                      SetHand(0, 13, Enumerable.Range(1, Held - 2).Select(Function(Face) Tile(Face)).Concat({137, 141}).ToArray())
                      TheWall(NextLooseTileIndex) = Tile(20)
                      TheWall(NextLooseTileIndex - 1) = Tile(21)
                      RoundOverFlag = False
                  End Sub)
        Dim Done As Threading.WaitHandle = Table.Post(Sub() ReplacementTileCheck(0))
        MouseDrag(EastRack.Controls.Item(Held - 1), TheTable.PH33_lbl)
        MouseDrag(EastRack.Controls.Item(Held - 2), TheTable.PH34_lbl)
        MouseDrag(TheTable.LOOSE_lbl, EastRack.Controls.Item(Held - 2))
        MouseDrag(TheTable.LOOSE_lbl, EastRack.Controls.Item(Held - 1))
        Assert.True(Done.WaitOne(20000))
        Table.Run(Sub()
                      RoundOverFlag = True
                      Assert.Equal(142, NextLooseTileIndex)
                      Assert.Equal({141, 137}, {PlayersHand(0, 33), PlayersHand(0, 34)})
                      Assert.Equal(Held, Enumerable.Range(1, 14).Count(Function(Slot) PlayersHand(0, Slot) > 0 And PlayersHand(0, Slot) < 137))
                  End Sub)
    End Sub

    <Fact>
    Public Sub ComputerFlowersAndSeasonsGoToTheirSlotsAndAreReplacedFromTheLooseEnd()
        Table.Run(Sub()
                      NewHand()
                      SetHand(1, 13, Tile(1), Tile(4), Tile(7), 137, Tile(10), Tile(13), 141, Tile(16), Tile(19), Tile(22), Tile(25), Tile(28), Tile(30))
                      TheWall(144) = Tile(2)
                      TheWall(143) = Tile(3)
                      Assert.Equal(2, ReplacementTileCheck(1))
                      Assert.Equal(137, PlayersHand(1, 33))
                      Assert.Equal(141, PlayersHand(1, 37))
                      Dim Concealed As New List(Of Integer)
                      For p As Integer = 1 To 13
                          Concealed.Add(PlayersHand(1, p))
                      Next
                      Assert.Contains(Tile(2), Concealed)
                      Assert.Contains(Tile(3), Concealed)
                      Assert.DoesNotContain(137, Concealed)
                      Assert.DoesNotContain(141, Concealed)
                      Assert.Equal(142, NextLooseTileIndex)
                  End Sub)
    End Sub
End Class
