Partial Public Class TableTop_form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts a drag of a rack tile. The move is applied only after DoDragDrop returns, using the
    ''' slot that DragEnter recorded.
    ''' </summary>
    Private Sub PH15_lbl_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles _
        PH32_lbl.MouseDown,
        PH31_lbl.MouseDown,
        PH30_lbl.MouseDown,
        PH29_lbl.MouseDown,
        PH28_lbl.MouseDown,
        PH27_lbl.MouseDown,
        PH26_lbl.MouseDown,
        PH25_lbl.MouseDown,
        PH24_lbl.MouseDown,
        PH23_lbl.MouseDown,
        PH22_lbl.MouseDown,
        PH21_lbl.MouseDown,
        PH20_lbl.MouseDown,
        PH19_lbl.MouseDown,
        PH18_lbl.MouseDown,
        PH17_lbl.MouseDown,
        PH16_lbl.MouseDown,
        PH15_lbl.MouseDown
        'Player begins to drag tile

        If NoMoreDragsFlag Then Exit Sub

        Dim DragLabel As Label
        DragLabel = sender

        ' Rack labels must have a TabIndex equal to their PlayersHand slot minus one. Changing the
        ' tab order moves tiles to the wrong slots.
        DragLabelIndex = DragLabel.TabIndex + 1 ' 1-14
        Dim DragTile As Integer
        DragTile = PlayersHand(0, DragLabelIndex) ' 1-36
        ' Kept at form level because DragEnter receives only the label name and needs the tile to
        ' classify it.
        DragTileIndex = DragTile ' 1-136

        Dim LabelTag As String
        LabelTag = DragLabel.Tag
        ' Tiles already in a declared group carry a tag and stay in place.
        If LabelTag <> "" Then Exit Sub ' only allow the non-tagged tiles to be dragged
        If DragTile < 1 Then Exit Sub  ' make sure there is something to drag

        ' Type 0 marks a tile taken from a discard, so the tile just claimed from a discard cannot
        ' be dragged.
        If LastTileType = 0 _
            And LastTileIndex = DragTile Then
            ' same tile can't be played twice if just drawn
            Exit Sub
        End If

        Dim DragResult As DragDropEffects
        ' DoDragDrop blocks until the drag ends. While it runs, the DragEnter handlers of the
        ' target labels set DropLabelIndex and the effect, so the result is Copy only when a
        ' target accepted the tile.
        DragResult = DragLabel.DoDragDrop(DragLabel.Name, DragDropEffects.Copy)


        If DragResult = DragDropEffects.Copy Then

            'DropLabelIndex = value determined during DragEnter processing
            Select Case DropLabelIndex
                Case Is < 1
                    Exit Select ' no change
                ' Flower platform slots report 33 to 40, so a flower drop never changes the rack
                ' here.
                Case Is > 14
                    Exit Select ' is dropped outside the rack limits
                Case Else
                    ' The rack DragEnter refuses occupied slots, so writing the target before
                    ' clearing the source never overwrites a tile.
                    PlayersHand(0, DropLabelIndex) = DragTile
                    PlayersHand(0, DragLabelIndex) = 0
                    WavePlayer.PlayWavFile_A("Swoosh_Up")
                    TheTable.ShowHand(0)
            End Select

        End If
    End Sub

    ''' <summary>
    ''' Accepts a non-flower tile over an empty rack slot and records that slot for the drag source.
    ''' </summary>
    Private Sub PH15_lbl_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles _
        PH32_lbl.DragEnter,
        PH31_lbl.DragEnter,
        PH30_lbl.DragEnter,
        PH29_lbl.DragEnter,
        PH28_lbl.DragEnter,
        PH27_lbl.DragEnter,
        PH26_lbl.DragEnter,
        PH25_lbl.DragEnter,
        PH24_lbl.DragEnter,
        PH23_lbl.DragEnter,
        PH22_lbl.DragEnter,
        PH21_lbl.DragEnter,
        PH20_lbl.DragEnter,
        PH19_lbl.DragEnter,
        PH18_lbl.DragEnter,
        PH17_lbl.DragEnter,
        PH16_lbl.DragEnter,
        PH15_lbl.DragEnter

        Dim TileImage As Integer
        TileImage = GetTileImageIndex(DragTileIndex)

        Dim DropLabel As Label
        DropLabel = sender

        'find the match array index into PlayersHand
        DropLabelIndex = DropLabel.TabIndex + 1

        e.Effect = DragDropEffects.None

        ' Flowers may not be dropped back onto the rack, and an occupied slot is refused so a move
        ' cannot overwrite a tile.
        If TileImage >= 31 And TileImage <= 38 Then Exit Sub 'dont allow flowers to be dragged
        If PlayersHand(0, DropLabelIndex) > 0 Then Exit Sub ' dont allow a tile to be placed on top of another

        e.Effect = DragDropEffects.Copy
        Return

    End Sub
    Private Sub PH15_lbl_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles _
        PH32_lbl.DragEnter,
        PH31_lbl.DragEnter,
        PH30_lbl.DragEnter,
        PH29_lbl.DragEnter,
        PH28_lbl.DragEnter,
        PH27_lbl.DragEnter,
        PH26_lbl.DragEnter,
        PH25_lbl.DragEnter,
        PH24_lbl.DragEnter,
        PH23_lbl.DragEnter,
        PH22_lbl.DragEnter,
        PH21_lbl.DragEnter,
        PH20_lbl.DragEnter,
        PH19_lbl.DragEnter,
        PH18_lbl.DragEnter,
        PH17_lbl.DragEnter,
        PH16_lbl.DragEnter,
        PH15_lbl.DragEnter
        ' set new position for Dragged tile
        Dim DropLabel As Label
        DropLabel = sender

        'find the match index into PlayersHand
        DropLabelIndex = DropLabel.TabIndex + 1
    End Sub

    ''' <summary>
    ''' Accepts only a flower over an empty platform slot and records that slot for the drag source.
    ''' </summary>
    Private Sub PH33_lbl_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles _
        PH36_lbl.DragEnter,
        PH35_lbl.DragEnter,
        PH34_lbl.DragEnter,
        PH33_lbl.DragEnter,
        PH40_lbl.DragEnter,
        PH39_lbl.DragEnter,
        PH38_lbl.DragEnter,
        PH37_lbl.DragEnter

        Dim TileImage As Integer
        TileImage = GetTileImageIndex(DragTileIndex)

        Dim DropLabel As Label
        DropLabel = sender

        'find the match index into PlayersHand
        DropLabelIndex = Val(Mid(DropLabel.Name, 3, 2))

        e.Effect = DragDropEffects.None
        ' Only image indexes 31 to 38, the flowers, are accepted here. The rack handler refuses
        ' exactly this range.
        If TileImage <= 30 Then Exit Sub
        If TileImage >= 39 Then Exit Sub
        If PlayersHand(0, DropLabelIndex) > 0 Then Exit Sub ' dont allow swap with pre-set task tiles

        e.Effect = DragDropEffects.Copy
        'Allow flower to be dropped on the players discard platform
        FSTilePlacedFlag = True
        Return
    End Sub

    Private Sub PH33_lbl_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles _
        PH36_lbl.DragDrop,
        PH35_lbl.DragDrop,
        PH34_lbl.DragDrop,
        PH33_lbl.DragDrop,
        PH40_lbl.DragDrop,
        PH39_lbl.DragDrop,
        PH38_lbl.DragDrop,
        PH37_lbl.DragDrop
        ' set new position for Dragged tile
        Dim DropLabel As Label
        DropLabel = sender

        'find the match index into PlayersHand
        DropLabelIndex = Val(Mid(DropLabel.Name, 3, 2))

    End Sub

    ''' <summary>
    ''' Claims every chow found among the four group units of CurrentPlayer, tags their labels and
    ''' records the groups.
    ''' </summary>
    Friend Sub CHOW_btn_Click(sender As System.Object, e As System.EventArgs) Handles CHOW_btn.Click
        Dim PH_lbl As Label
        Dim LabelTag As String
        Dim UnitCount, X, TileSubIndex, ExposedTileCount, I As Integer
        Dim Newhand As Integer
        Dim RackGroupBox As GroupBox = Nothing
        Dim TestHand(2) As Integer
        Dim TestHandIndex(2) As Integer
        '
        CPKPValidFlag = False
        CHOW_btn.BackColor = Color.Gold
        Select Case CurrentPlayer
            Case 0 ' Theplayer
                RackGroupBox = EastRack
                WavePlayer.PlayWavFile_S("Click1")
            Case 1 ' Computer 1
                RackGroupBox = SouthRack
            Case 2 ' Computer 2
                RackGroupBox = WestRack
            Case 3 ' Computer 3
                RackGroupBox = NorthRack
        End Select

        ' The group units start at slots 15, 19, 23 and 27. Each holds three tiles plus a spare
        ' fourth slot for a kong, hence the stride of 4.
        For UnitCount = 15 To 27 Step 4
            TestHand(0) = PlayersHand(CurrentPlayer, UnitCount)
            ' Rack controls must be in slot order, with control index equal to slot minus one.
            PH_lbl = RackGroupBox.Controls(UnitCount - 1)
            LabelTag = PH_lbl.Tag
            'PlayerGroups start at index 0 to 4
            If LabelTag = "" Then ' redundant? this check was done before calling this procedure
                ' Only tile numbers 1 to 108 are tested for a chow, while pungs and kongs accept
                ' numbers up to 136.
                If TestHand(0) > 0 And TestHand(0) < 109 Then
                    ' check avaliable green top tiles for chow potential
                    '
                    'copy out the next 3 tiles using the PH indexes
                    For I = 0 To 2
                        TestHand(I) = PlayersHand(CurrentPlayer, UnitCount + I)
                    Next
                    'sort out and pick up any CHOWS
                    Array.Sort(TestHand)
                    'check for runs
                    ' if a run then put them back in the existing hand
                    ' and create set tag from honors type and suit
                    'then set bool to stop further toping up
                    'otherwise (no chow possible due to sort returns
                    'take the existing 3 new tiles that have been sorted
                    'and put them back into players hand.  this is needed
                    'as we want to check if any taken up by chow can be represented
                    'so dont want the computer to discard then then un-discard or suppress the discard.
                    '
                    For X = 0 To 2
                        PlayersHand(CurrentPlayer, UnitCount + X) = TestHand(X)
                        TestHandIndex(X) = GetTileImageIndex(TestHand(X))
                    Next
                    ' P, S and T keep the sorted tiles for the only-place check and the suit code.
                    Dim P, S, T As Integer
                    P = TestHand(0)
                    S = TestHand(1)
                    T = TestHand(2)
                    ' check if the tiles removed are incremental in one suit type only
                    If TestHandIndex(1) - TestHandIndex(0) = 1 _
                        And TestHandIndex(2) - TestHandIndex(1) = 1 Then
                        'PUll them into thier new slots
                        WavePlayer.PlayWavFile_S("Taps")
                        If SicWooFlag Then
                            LabelTag = "CHOW-CON"
                        Else
                            LabelTag = "CHOW-EXP"
                        End If
                        ' Code the tile hand index values into the doubles messages
                        For X = 0 To 2
                            TestHand(X) = PlayersHand(CurrentPlayer, UnitCount + X)
                        Next
                        If HandWinner = CurrentPlayer Then
                            'sic woo player sorted out so we can play before we process Tenpai situation
                            CheckOnlyPlace(P, S, T, CurrentPlayer)
                        End If
                        ' Under a Sic Woo claimed from a discard, the chow is concealed unless it
                        ' contains the claimed tile. Other tile sources keep the code chosen
                        ' above.
                        If SicWooFlag Then
                            'Check if its a concealed Sic Woo
                            '
                            ' Does it apply? - To CP only
                            If SicWooTileType = 0 Then
                                'Sic Woo from last players discard
                                If TestHand(0) = SicWooTile _
                                  Or TestHand(1) = SicWooTile _
                                  Or TestHand(2) = SicWooTile Then
                                    'now this condition can apply to a concealed Sic Woo
                                    'but do not mark it yet as this gives the side effect
                                    'of a tile restriction being applied by the test routine.
                                    LabelTag = "CHOW-EXP" ' Still exposed.
                                Else
                                    LabelTag = "CHOW-CON"
                                End If
                            End If
                            ' in all other circumstance the type code will remain
                        End If
                        ' All four labels of the unit take the tag, so the spare fourth slot
                        ' cannot be used. For the player that slot is also hidden.
                        For X = 0 To 3
                            PH_lbl = RackGroupBox.Controls(UnitCount - 1 + X)
                            If CurrentPlayer = 0 Then
                                PH_lbl.Top = 25
                            End If
                            PH_lbl.Visible = True 'Handles the pop-up display labels
                            If CurrentPlayer = 0 And X = 3 Then
                                PH_lbl.Visible = False
                            End If
                            PH_lbl.Tag = LabelTag
                        Next
                        ' reduce the number of tile in that players hand by 3
                        ExposedTileCount = PlayersHand(CurrentPlayer, 0)
                        ExposedTileCount = ExposedTileCount - 3
                        PlayersHand(CurrentPlayer, 0) = ExposedTileCount
                        'if this a player hand then then disable the extra labels to stop users contraining them
                        If CurrentPlayer = 0 And ExposedTileCount > 0 Then
                            ' Example: a count falling from 13 to 10 disables controls 11 to 13,
                            ' so the player cannot place tiles beyond the shrunken hand.
                            For Newhand = ExposedTileCount + 1 To 13
                                RackGroupBox.Controls(Newhand).Enabled = False
                            Next
                        End If
                        ' Maps units 15, 19, 23 and 27 to groups 1, 2, 3 and 4. The division is
                        ' exact because the offset is always a multiple of 4.
                        TileSubIndex = ((UnitCount - 15) / 4) + 1
                        PlayersGroups(CurrentPlayer, TileSubIndex) = LabelTag
                        PlayersGroupsSuits(CurrentPlayer, TileSubIndex) = GetTileSuitCode(P)

                        '
                        'show tile labels in the info txt screen for trouble shooting
                        TheTable.Info_txt.AppendText("Hand(" & CurrentPlayer & ")=" & LabelTag & vbCrLf)

                        CPKPValidFlag = True
                    End If
                End If
            End If
        Next UnitCount
        ' The button is disabled after one press whether or not a chow formed, and CPKPValidFlag
        ' reports the outcome. The loop does not stop at the first match, so one press can record
        ' several chows.
        TheTable.CHOW_btn.Enabled = False
        SetSicWooTileLabel()
        TheTable.ShowHand(CurrentPlayer)
        If CurrentPlayer = 0 Then CPKPButtonFlag = True
    End Sub

    ''' <summary>
    ''' Claims every pung found among the four group units of CurrentPlayer and records each with
    ''' its suit and green codes.
    ''' </summary>
    Friend Sub PUNG_btn_Click(sender As System.Object, e As System.EventArgs) Handles PUNG_btn.Click
        Dim PH_lbl As Label
        Dim LabelTag, HonorsType As String
        Dim UnitCount, X, TileSubIndex, ExposedTileCount, I As Integer
        Dim Newhand As Integer
        Dim RackGroupBox As GroupBox = Nothing
        Dim TestHand(2) As Integer
        Dim TestHandIndex(2) As Integer
        '
        CPKPValidFlag = False
        ' check avaliable green top tiles for Pung hand potential
        PUNG_btn.BackColor = Color.Gold
        Select Case CurrentPlayer
            Case 0 ' Theplayer
                RackGroupBox = EastRack
                WavePlayer.PlayWavFile_S("Click1")
            Case 1 ' Computer 1
                RackGroupBox = SouthRack
            Case 2 ' Computer 2
                RackGroupBox = WestRack
            Case 3 ' Computer 3
                RackGroupBox = NorthRack
        End Select

        '
        For UnitCount = 15 To 27 Step 4
            TestHand(0) = PlayersHand(CurrentPlayer, UnitCount)
            PH_lbl = RackGroupBox.Controls(UnitCount - 1)
            LabelTag = PH_lbl.Tag
            'PlayerGroups start at index 0 to 4
            If LabelTag = "" Then
                ' Any tile number from 1 to 136 can start a pung.
                If TestHand(0) > 0 And TestHand(0) < 137 Then
                    If SicWooFlag Then
                        LabelTag = "PUNG-CON"
                    Else
                        LabelTag = "PUNG-EXP"
                    End If
                    HonorsType = HonorsTypeCode(TestHand(0), CurrentPlayer)

                    'copy out the next 3 tiles using the PH indexes
                    For I = 0 To 2
                        TestHand(I) = PlayersHand(CurrentPlayer, UnitCount + I)
                        TestHandIndex(I) = GetTileImageIndex(TestHand(I))
                    Next
                    If TestHandIndex(0) = TestHandIndex(1) _
                        And TestHandIndex(1) = TestHandIndex(2) Then
                        WavePlayer.PlayWavFile_S("Taps")
                        ' Under a Sic Woo a pung stays concealed unless it holds the tile claimed
                        ' from a discard.
                        If SicWooFlag Then
                            ' Does it apply? - To CP only
                            If SicWooTileType = 0 Then
                                'Sic Woo from last players discard
                                If TestHand(0) = SicWooTile _
                                    Or TestHand(1) = SicWooTile _
                                    Or TestHand(2) = SicWooTile Then
                                    LabelTag = "PUNG-EXP" ' Still remains exposed.
                                End If
                            End If
                        End If
                        ' The honors code must be appended after the exposed or concealed choice,
                        ' because that choice replaces the whole tag.
                        LabelTag = LabelTag & HonorsType ' add Honors type to group code
                        ' Only the three pung labels are tagged. The fourth slot stays free so the
                        ' KONG upgrade can test it.
                        For X = 0 To 2
                            PH_lbl = RackGroupBox.Controls(UnitCount - 1 + X)
                            If CurrentPlayer = 0 Then
                                PH_lbl.Top = 25
                            End If
                            PH_lbl.Tag = LabelTag
                        Next
                        ' reduce the number of tile in that players hand by 3
                        ExposedTileCount = PlayersHand(CurrentPlayer, 0)
                        ExposedTileCount = ExposedTileCount - 3
                        PlayersHand(CurrentPlayer, 0) = ExposedTileCount
                        'if this a player hand then then disable the extra labels to stop users contraining them
                        If CurrentPlayer = 0 And ExposedTileCount >= -1 Then
                            For Newhand = ExposedTileCount + 1 To 13
                                RackGroupBox.Controls(Newhand).Enabled = False
                            Next
                        End If
                        TileSubIndex = ((UnitCount - 15) / 4) + 1
                        PlayersGroups(CurrentPlayer, TileSubIndex) = LabelTag
                        PlayersGroupsSuits(CurrentPlayer, TileSubIndex) = GetTileSuitCode(TestHand(0))
                        PlayersGroupsGreen(CurrentPlayer, TileSubIndex) = GetTileGreenCode(TestHand(0))
                        '
                        'show tile labels in the info txt screen for trouble shooting
                        TheTable.Info_txt.AppendText("Hand(" & CurrentPlayer & ")=" & LabelTag & vbCrLf)

                        CPKPValidFlag = True
                    End If

                End If
            End If
        Next UnitCount

        TheTable.PUNG_btn.Enabled = False
        SetSicWooTileLabel()
        TheTable.ShowHand(CurrentPlayer)
        If CurrentPlayer = 0 Then CPKPButtonFlag = True
    End Sub

    ''' <summary>
    ''' Forms one kong per press, either from four matching untagged tiles or by upgrading an
    ''' existing pung with its fourth slot.
    ''' </summary>
    Friend Sub KONG_btn_Click(sender As System.Object, e As System.EventArgs) Handles KONG_btn.Click

        Dim PH_lbl As Label
        Dim LabelTag, HonorsType, NewTag As String
        Dim FirstTile, UnitCount, X As Integer
        Dim NextSubIndex As Integer
        Dim Newhand, ExposedTileCount As Integer
        Dim RackGroupBox As GroupBox = Nothing
        Dim TestHand(3) As Integer
        Dim TestHandIndex(3) As Integer
        '
        ' check for Kong-Exp hand or Kong-con hand (triple test)
        '
        CPKPValidFlag = False
        KONG_btn.BackColor = Color.DodgerBlue
        Select Case CurrentPlayer
            Case 0 ' Theplayer
                RackGroupBox = EastRack
                WavePlayer.PlayWavFile_S("Click1")
            Case 1 ' Computer 1
                RackGroupBox = SouthRack
            Case 2 ' Computer 2
                RackGroupBox = WestRack
            Case 3 ' Computer 3
                RackGroupBox = NorthRack
        End Select

        ' The first kong sets Kong1Flag and any later one sets Kong2Flag. Both are set before the
        ' search, even when no kong is found.
        If Kong1Flag(CurrentPlayer) Then
            'Safe to flag a 2nd Kong in a hand as one must have
            'come from a pung or a deal. Cant snap kong from the
            'last putative tile dealt to the next player.
            Kong2Flag(CurrentPlayer) = True
        Else
            Kong1Flag(CurrentPlayer) = True
        End If

        If Kong2Flag(CurrentPlayer) Then
            TheTable.Info_txt.AppendText("Hand(" & CurrentPlayer & ")-2nd Kong!" & vbCrLf)
        End If
        '
        ' TileSubIndex is which Group of 3 tiles in a hand can the Kong
        ' derive from? There can be only one as there is only one Pung.
        ' NextSubIndex is a linear record of Kong groups to be set as
        ' they may be formed from tiles taken from the players rack_lbls
        ' or as an upgrade from a pung.
        '
        For NextSubIndex = 1 To 4 ' Cycle though the 4 TileSubIndex groups of 3 tiles
            LabelTag = PlayersGroups(CurrentPlayer, NextSubIndex)
            ' Groups 1 to 4 give units 15, 19, 23 and 27.
            UnitCount = ((NextSubIndex - 1) * 4) + 15 ' UnitCount steps in Fours
            FirstTile = PlayersHand(CurrentPlayer, UnitCount)
            TestHand(0) = FirstTile
            TestHandIndex(0) = GetTileImageIndex(FirstTile)
            '
            ' Is this tile a Pung that we can upgrade to a Kong or a tile in
            ' the hand that is in a group of 3 (that has no Kong) and instead
            ' upgrade that to a Kong code? Which hand type is first?
            ' WOuld probbly be better if Pung-Exp type centered around the last dealt tile rather than
            ' having this bias in favour of Kong-Exp. Or my be that as
            ' the snap could come from the last player or any player, another house rule should be that only
            ' Pung-Exp or Kong-Exp tiles can be snapped to oneself.
            '
            If LabelTag = "" Then ' Its not already part of either a pung, kong, pair or chow.
                If FirstTile > 0 And FirstTile < 137 Then
                    For X = 1 To 3
                        ' Get tile type if exists at the available tiles to the neare the group of 3
                        TestHand(X) = PlayersHand(CurrentPlayer, UnitCount + X)
                        TestHandIndex(X) = GetTileImageIndex(TestHand(X))
                    Next
                    If TestHandIndex(0) = TestHandIndex(1) _
                        And TestHandIndex(1) = TestHandIndex(2) _
                        And TestHandIndex(2) = TestHandIndex(3) Then
                        'The first new tile that forms tile+pung is a kong
                        'PUll them into thier new slots
                        WavePlayer.PlayWavFile_S("Taps")
                        HonorsType = HonorsTypeCode(FirstTile, CurrentPlayer) 'get code for pung string
                        For X = 0 To 3
                            PH_lbl = RackGroupBox.Controls(UnitCount - 1 + X)
                            ' A tile from a draw or a loose tile, or a kong found at the deal,
                            ' gives a concealed kong. A discard gives an exposed one.
                            If LastTileType <> 0 Or DealtKongFlag Then
                                'player has asked for the Kong upgrade or an auto Kong from the deal
                                NewTag = "KONG-CON" & HonorsType 'build up string for concealed kong
                                PH_lbl.Tag = NewTag
                                If CurrentPlayer = 0 Then PH_lbl.Top = 25
                            Else
                                'Player has picked up a tile from a discaard thats actually forms a kong and not
                                'in response to the available upgrade forced on the previous player
                                NewTag = "KONG-EXP" & HonorsType 'build up string for exposed kong
                                PH_lbl.Tag = NewTag
                                If CurrentPlayer = 0 Then PH_lbl.Top = 25
                            End If
                        Next
                        ' reduce the number of tile in that players hand by 3
                        ExposedTileCount = PlayersHand(CurrentPlayer, 0)
                        ExposedTileCount = ExposedTileCount - 3
                        PlayersHand(CurrentPlayer, 0) = ExposedTileCount
                        'if this a player hand then then disable the extra labels to stop users contraining them
                        If CurrentPlayer = 0 And ExposedTileCount >= -1 Then
                            For Newhand = ExposedTileCount + 1 To 13
                                RackGroupBox.Controls(Newhand).Enabled = False
                            Next
                        End If
                        'NextSubIndex=sub Index started when actually dealing with existing 'KONGS'
                        PlayersGroups(CurrentPlayer, NextSubIndex) = NewTag
                        PlayersGroupsSuits(CurrentPlayer, NextSubIndex) = GetTileSuitCode(TestHand(0))
                        PlayersGroupsGreen(CurrentPlayer, NextSubIndex) = GetTileGreenCode(TestHand(0))
                        '
                        'show tile labels in the info txt screen for trouble shooting
                        TheTable.Info_txt.AppendText("Hand(" & CurrentPlayer & ")=" & NewTag & vbCrLf)

                        CPKPValidFlag = True
                        TheTable.DRAW_lbl.Enabled = False  ' Make sure player doesnt discard in this go.
                        TheTable.LOOSE_lbl.Enabled = True  ' Make sure player -can- discard in the next go.
                        ' Only one kong is recorded per press.
                        Exit For
                    End If
                End If
            ElseIf LastTileType <> 0 Then
                ' Substring(0, 4) needs a tag of at least four characters. Every tag this form
                ' writes has at least four.
                If LabelTag.Substring(0, 4) = "PUNG" Then
                    ' Get tile type if exists at the available tiles to the neare the group of 3

                    For X = 0 To 3
                        TestHand(X) = PlayersHand(CurrentPlayer, UnitCount + X)
                        TestHandIndex(X) = GetTileImageIndex(TestHand(X))
                    Next
                    If TestHandIndex(0) = TestHandIndex(1) _
                        And TestHandIndex(1) = TestHandIndex(2) _
                        And TestHandIndex(2) = TestHandIndex(3) Then
                        WavePlayer.PlayWavFile_S("Taps")
                        HonorsType = HonorsTypeCode(TestHand(0), CurrentPlayer) 'get code for pung string
                        For X = 0 To 3
                            PH_lbl = RackGroupBox.Controls(UnitCount - 1 + X)
                            NewTag = "KONG-EXP" & HonorsType 'build up string for exposed kong
                            PH_lbl.Tag = NewTag
                            If CurrentPlayer = 0 Then PH_lbl.Top = 25
                        Next
                        ' Dont change the number of tiles on hand ------------
                        ' Was counting backwards but should be same count.
                        PlayersGroups(CurrentPlayer, NextSubIndex) = NewTag
                        PlayersGroupsSuits(CurrentPlayer, NextSubIndex) = GetTileSuitCode(TestHand(0))
                        PlayersGroupsGreen(CurrentPlayer, NextSubIndex) = GetTileGreenCode(TestHand(0))
                        '
                        'show tile labels in the info txt screen for trouble shooting
                        TheTable.Info_txt.AppendText("Hand(" & CurrentPlayer & ")=" & NewTag & vbCrLf)

                        CPKPValidFlag = True
                        TheTable.DRAW_lbl.Enabled = False ' Make sure player doesnt discard in this go.
                        TheTable.LOOSE_lbl.Enabled = True ' Make sure player -can- discard in the next go.
                        Exit For
                    End If
                End If
            End If
        Next NextSubIndex
        ' Cleared after every press, whether or not a kong was found, so a dealt kong applies to
        ' one press only.
        DealtKongFlag = False
        TheTable.ShowHand(CurrentPlayer)
        If CurrentPlayer = 0 Then CPKPButtonFlag = True
    End Sub

    ''' <summary>
    ''' Declares the pair held in the fixed pair slots and records it as group 5.
    ''' </summary>
    Friend Sub PAIR_btn_Click(sender As System.Object, e As System.EventArgs) Handles PAIR_btn.Click

        Dim PH_lbl As Label
        Dim LabelTag, HonorsType As String
        Dim X, TileSubIndex As Integer
        Dim I, J As Integer
        Dim RackGroupBox As GroupBox = Nothing
        Dim TestHand(2) As Integer
        Dim TestHandIndex(2) As Integer
        Dim LastTile1, LastTile2 As Integer
        '
        CPKPValidFlag = False
        PAIR_btn.BackColor = Color.Gold
        ' The pair always sits in slots 31 and 32, which are controls 30 and 31.
        LastTile1 = PlayersHand(CurrentPlayer, 31)
        LastTile2 = PlayersHand(CurrentPlayer, 32)
        Select Case CurrentPlayer
            Case 0 ' Theplayer
                RackGroupBox = EastRack
                WavePlayer.PlayWavFile_S("Click1")
            Case 1 ' Computer 1
                RackGroupBox = SouthRack
            Case 2 ' Computer 2
                RackGroupBox = WestRack
            Case 3 ' Computer 3
                RackGroupBox = NorthRack
        End Select
        PH_lbl = RackGroupBox.Controls(30)
        LabelTag = PH_lbl.Tag
        ' Only the first tile's number is range-checked. The image comparison then decides whether
        ' it is a pair.
        If LastTile1 > 0 And LastTile1 < 137 Then
            ' Get tile type if exists at the available tiles to the near the group of 3
            TestHandIndex(0) = GetTileImageIndex(PlayersHand(CurrentPlayer, 31))
            TestHandIndex(1) = GetTileImageIndex(PlayersHand(CurrentPlayer, 32))
            If TestHandIndex(0) = TestHandIndex(1) Then
                WavePlayer.PlayWavFile_S("Taps")
                HonorsType = HonorsTypeCode(LastTile1, CurrentPlayer)
                If HandWinner = CurrentPlayer Then
                    'sic woo player sorted out so we can play before we process Tenpai situation
                    CheckFishedEye(LastTile1, LastTile2, CurrentPlayer)
                End If
                For X = 0 To 1
                    PH_lbl = RackGroupBox.Controls(30 + X)
                    'change label tag to pair type
                    LabelTag = "PAIR" & HonorsType
                    PH_lbl.Tag = LabelTag
                    If CurrentPlayer = 0 Then PH_lbl.Top = 25
                Next X
                ' reduce the number of tile in that players hand by 2 at start of hand
                PlayersHand(CurrentPlayer, 0) -= 2
                ' A count as low as -1 still disables labels, from control 0 up to 13.
                If CurrentPlayer = 0 And PlayersHand(CurrentPlayer, 0) >= -1 Then
                    For J = PlayersHand(CurrentPlayer, 0) + 1 To 13
                        RackGroupBox.Controls(J).Enabled = False
                    Next
                End If
                TileSubIndex = 5
                PlayersGroups(CurrentPlayer, TileSubIndex) = LabelTag
                PlayersGroupsSuits(CurrentPlayer, TileSubIndex) = GetTileSuitCode(LastTile1)
                PlayersGroupsGreen(CurrentPlayer, TileSubIndex) = GetTileGreenCode(LastTile1)

                'show tile labels in the info txt screen for trouble shooting
                TheTable.Info_txt.AppendText("Hand(" & CurrentPlayer & ")=" & LabelTag & vbCrLf)

                CPKPValidFlag = True
            End If
        End If
        I = SetPairs(CurrentPlayer)
        TheTable.PAIR_btn.Enabled = False
        ' Declaring the pair also closes the Sic Woo button.
        TheTable.SICWOO_btn.Enabled = False
        SetSicWooTileLabel()
        TheTable.ShowHand(CurrentPlayer)
        If CurrentPlayer = 0 Then CPKPButtonFlag = True
    End Sub

    Friend Sub SICWOO_btn_Click(sender As System.Object, e As System.EventArgs) Handles SICWOO_btn.Click
        '
        Dim PH_lbl As Label
        Dim UnitCount, X As Integer
        Dim Thand As Integer

        Label_timer.Stop()
        Label_timer.Enabled = False

        WavePlayer.PlayWavFile_A("Gong")
        SICWOO_btn.BackColor = Color.DodgerBlue
        TheTable.KONG_btn.Hide() ' Just in case it runs out and still visible
        ' HandWinner 0 is the player. Only then are the claim buttons shown again.
        If HandWinner = 0 Then ' Not a deal SICWOO
            TheTable.CHOW_btn.Enabled = True 'Can be used to cancel a Sic Woo
            TheTable.CHOW_btn.Show() 'Can be used to cancel a Sic Woo
            TheTable.PUNG_btn.Enabled = True 'Can be used to cancel a Sic Woo
            TheTable.PUNG_btn.Show() 'Can be used to cancel a Sic Woo
            TheTable.PAIR_btn.Enabled = True
            TheTable.PAIR_btn.Show()
            FlashBtnIndex = 3 'Sic woo sets this at a higher level over all the other buttons
        End If

        '-----------------------------------------------------
        'Remove all tiles for hand being removed
        For UnitCount = 18 To 30 Step 4
            Thand = PlayersHand(0, UnitCount)
            PH_lbl = EastRack.Controls(UnitCount - 1)
            If Thand < 1 Then PH_lbl.Hide()
        Next UnitCount

        TheTable.Info_txt.AppendText("Sic Woo(" & HandWinner & ")" & vbCrLf)
        'Set up Sic woo details from last tile taken
        If SicWooOnDeal Then
            'Cant be done on a deal as there is no tile to cotrol from either the
            'rack or the the table beforehand.
            TheTable.PASS_btn.Enabled = False
            HandOverFlag = True
        Else
            '
            SicWooFlag = True
            ' The claimed tile and its source are fixed here, and later CHOW and PUNG presses
            ' compare against them.
            SicWooTile = LastTileIndex '1-36
            SicWooTileType = LastTileType '0 Discard, 1 Draw/Kong, 2 Loose 3 Robbed
            Select Case SicWooTileType
                Case 0 ' Discard
                    SicWooTileCode = "DIS"
                Case 1 ' Draw
                    SicWooTileCode = "DRW"
                Case 2 ' Loose
                    SicWooTileCode = "LSE"
            End Select
            If HonorsTileCheck(SicWooTile) Then
                SicWooTileCode &= "-HON"
            Else
                SicWooTileCode &= "-MID"
            End If
            ' The code combines source, honor or middle, and the last wall tile, for example
            ' "DIS-MID-LST".
            If LastWallTileFlag Then SicWooTileCode &= "-LST"
            SetSicWooTileLabel()
            TheTable.Info_txt.AppendText("SW Tile=" & SicWooTileCode & vbCrLf)
            ' Resets the only-place and fished-eye marks for all four players before
            ' CheckOnlyPlace and CheckFishedEye can set them.
            For X = 0 To 3
                OnlyPlace(X) = False
                FishedEye(X) = False
            Next
            TheTable.PASS_btn.Enabled = False 'Stop the next player being able to skip this PlayersGroups
            HandOverFlag = True
        End If
    End Sub

    ''' <summary>
    ''' HandWinner must be 0 to 3, otherwise RackGroupBox stays Nothing. The first slot from 1 to 32
    ''' that holds SicWooTile is used, and if no slot holds it, SicWooTileLabel keeps its previous
    ''' value.
    ''' </summary>
    Friend Sub SetSicWooTileLabel()
        'Create a label handle to be used to stop a concealed sic woo tile
        Dim tTile, X As Integer
        Dim RackGroupBox As GroupBox = Nothing

        Select Case HandWinner
            Case 0 ' Theplayer
                RackGroupBox = EastRack
            Case 1 ' Computer 1
                RackGroupBox = SouthRack
            Case 2 ' Computer 2
                RackGroupBox = WestRack
            Case 3 ' Computer 3
                RackGroupBox = NorthRack
        End Select

        'Find tile
        For X = 1 To 32
            tTile = PlayersHand(HandWinner, X)
            If tTile = SicWooTile Then
                SicWooTileLabel = RackGroupBox.Controls(X - 1)
                Exit For
            End If
        Next

    End Sub

End Class
