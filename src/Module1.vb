' Holds the shared state and most of the game logic for a four-rack Mah Jong table. The wall, the
' discard pile, each rack's tile slots, the group tags and the scores all live in module-level
' arrays and flags, which the table form and these routines read and write directly. Main loads
' the configuration, images and help text, then pumps window messages until AppExitFlag is set. A
' hand runs through ShuffleReset, DealTiles and WaitForReplacements; after that, tiles come from
' GetNextDrawTile or GetNextLooseTileIndex and discards go through DropDiscardInPile. CheckHand
' sorts a rack plus one tile into groups and returns a five-element reply, which TakeDiscard,
' UseDiscard, AddKong and PlayKong act on. The waits inside a hand spin on Application.DoEvents
' until a flag changes, and they also stop when RoundOverFlag is set.
Imports System.Timers
Imports System.Windows.Forms
Imports System.IO

Module Module1
    ''' <summary>
    ''' Rack numbers index the first dimension of PlayersHand and pick one of the four rack group
    ''' boxes. They share the values 0-3 with Wind, and the code uses the two enums interchangeably
    ''' as array indexes.
    ''' </summary>
    Public Enum Rack
        East
        South
        West
        North
    End Enum
    ''' <summary>
    ''' A seat wind or the prevailing wind. PlayersWind(rack) holds one of these values, and
    ''' HonorsTypeCode compares it with the wind that a tile's image shows.
    ''' </summary>
    Public Enum Wind
        East
        South
        West
        North
    End Enum
    ''' <summary>
    ''' These are the codes CheckHand puts in element 0 of its reply. TakeDiscard, UseDiscard and
    ''' PlayKong branch on the raw numbers, so renumbering breaks them. Values 1-6 claim a discard
    ''' or declare a kong. Values 7-15 are given only when every tile fits a group, and they differ
    ''' by which kind of group the deciding tile finished.
    ''' </summary>
    Public Enum HandReply
        None = 0
        ExpChow = 1
        ExpPung = 2
        AddKong = 3
        ExpKong = 4
        ConKong = 5
        DealtKong = 6
        SW_ExpChow = 7
        SW_ConChow = 8
        SW_ExpPung = 9
        SW_ConPung = 10
        SW_ExpPair = 11
        SW_ConPair = 12
        SW_ExpOnlyPair = 13
        SW_ConOnlyPair = 14
        SW_DealtHand = 15
    End Enum
    Public MySecurityAction As New System.Security.Permissions.PermissionSetAttribute(Security.Permissions.SecurityAction.RequestMinimum)
    ''' <summary>
    ''' Main's message loop keeps running until this becomes true.
    ''' </summary>
    Public AppExitFlag As Boolean = False
    Public WavePlayer As New PlayWavClass
    'Board
    Public MemoryImage As Bitmap
    'Tile Arrays
    Public TheWall(144) As Integer
    Public SaveWall(144) As Integer
    ''' <summary>
    ''' Discarded tiles in the order thrown, starting at index 1. DropDiscardInPile stops adding
    ''' once the next index passes 91, and DragDiscardFromPile can only take back the newest one.
    ''' </summary>
    Public DiscardPile(92) As Integer
    'Images and Names Array
    Public TileImages As New ImageList
    Public DiceImages As New ImageList
    ''' <summary>
    ''' One name per loaded tile image, filled by LoadTileImages in the same sorted order. Its 43
    ''' entries cover every index 0-42 that GetTileImageIndex can return, so
    ''' TileNames(GetTileImageIndex(t)) names tile t in the log lines.
    ''' </summary>
    Public TileNames As System.Array = System.Array.CreateInstance(GetType(String), 43)
    'Board Counters
    Public GameCounter As Integer
    Public CurrentPlayer As Integer
    ''' <summary>
    ''' Rack number 0-3 of the rack holding the East seat this hand. DealTiles gives that rack the
    ''' fourteenth tile, and NewHandReset derives every rack's seat wind from it.
    ''' </summary>
    Public EastWindPlayer As Integer
    ''' <summary>
    ''' Wind value that NewHandReset sets from GameCounter; HonorsTypeCode marks tiles of this wind
    ''' -PRV.
    ''' </summary>
    Public PrevailingWind As Integer
    Public HandWinner As Integer
    Public GameWinner As Integer
    Public DragLabelIndex As Integer
    Public DropLabelIndex As Integer
    Public DragTileIndex, DropTileIndex As Integer
    ''' <summary>
    ''' Next wall position to draw from. ShuffleReset starts it at 54, just past the 53 tiles
    ''' DealTiles uses, and GetNextDrawTile returns 0 once it passes NextLooseTileIndex.
    ''' </summary>
    Public NextDrawTileIndex As Integer
    ''' <summary>
    ''' Next loose-tile position, which walks down from the far end of the wall starting at 144.
    ''' </summary>
    Public NextLooseTileIndex As Integer
    ''' <summary>
    ''' Next free element of DiscardPile, so the newest discard always sits at this value minus 1.
    ''' </summary>
    Public NextDiscardTileIndex As Integer
    ''' <summary>
    ''' Set by DropDiscardInPile and cleared by DragDiscardFromPile; the last wait in
    ''' WaitForReplacements loops until it is set.
    ''' </summary>
    Public NewDiscardFlag As Boolean
    Public DiscardUsedFlag As Boolean
    Public DiscardAllowedFlag As Boolean
    Public LastDrawTileFlag As Boolean
    Public LastLooseTileFlag As Boolean
    ''' <summary>
    ''' Tiles still available from the wall. 144 minus the 53 dealt gives 91, and each draw or loose
    ''' tile removes one. At 14 the last-tile flags are raised, and GetNextLooseTileIndex stops
    ''' handing out tiles.
    ''' </summary>
    Public WallTilesCount As Integer
    Public LastDiscardTileFlag As Boolean
    Public LastWallTileFlag As Boolean
    'Final Toss Used to simulate Discard after the last draw
    Public FinalToss As Integer
    ''' <summary>
    ''' Guards FinalToss, so that DropDiscardInPile records a pile index only the first time a
    ''' discard happens while SicWooFlag is set.
    ''' </summary>
    Public FinalTossFlag As Boolean
    'Sic Woo Counters
    Public SicWooTile As Integer
    ''' <summary>
    ''' While this is set, the other racks' concealed tiles are drawn face up, draws make no sound
    ''' and log nothing, and GetNextDrawTile leaves the discard label disabled.
    ''' </summary>
    Public SicWooFlag As Boolean
    Public SicWooTileType As Integer
    Public SicWooTileCode As String
    Public SicWooRobFlag As Boolean
    Public SicWooOnDiscard As Boolean
    Public SicWooOnDeal As Boolean
    Public SicWooTileLabel As Label
    Public SicWooEastDiscard As Boolean
    Public SicWoo2ndKong As Boolean
    'Last Draw Tile Counters
    Public LastTileIndex As Integer
    ''' <summary>
    ''' 0 after a discard is placed or taken back, 1 after a wall draw and 2 after a loose tile;
    ''' LastTileIndex holds that tile's number.
    ''' </summary>
    Public LastTileType As Integer
    'Dealt Kong Flag
    Friend DealtKongFlag As Boolean
    'Dice Counters
    Public WallBuiltFlag As Boolean
    Public WallRollFlag As Boolean
    Public RollDoneFlag As Boolean
    Public RollTotal1 As Integer
    Public RollTotal2 As Integer
    Public WallBreakTileLabel As Label
    Public GameOverFlag As Boolean
    'Player Controled Flags
    Public HandOverFlag As Boolean
    ''' <summary>
    ''' Set by WaitForReplacements. Once it is true, the rack redraws colour empty slots as free
    ''' only up to the concealed count plus one, instead of always 1-14.
    ''' </summary>
    Public StartHandFlag As Boolean
    Public DeadHandFlag As Boolean
    Public DoneScoreFlag As Boolean
    Public QuitHandFlag As Boolean
    Public QuitGameFlag As Boolean
    Public QuitRoundFlag As Boolean
    Public RoundOverFlag As Boolean
    'Button Flags
    Public PassButtonFlag As Boolean
    Public TakeButtonFlag As Boolean
    Public CPKPButtonFlag As Boolean
    Public CPKPValidFlag As Boolean
    'Track Wall Locations
    Public Wall_DrawEndLoc As Integer
    Public Wall_LooseEndLoc As Integer
    'Blink Times for Buttons and Labels
    Public BlinkTime As System.Timers.Timer
    Public FlashBtnIndex As Integer
    ''' <summary>
    ''' Index 0-7 of the F &amp; S label to blink, which ReplacementTileCheck sets as FSTileIndex
    ''' minus 33.
    ''' </summary>
    Public FlashLblIndex As Integer
    Public NoMoreDragsFlag As Boolean
    ''' <summary>
    ''' ReplacementTileCheck waits for this to become true before it asks for the loose tile.
    ''' </summary>
    Public FSTilePlacedFlag As Boolean
    'Configuration File Flags
    Public CFGfilename As String
    Public CFGfileflag As Boolean
    'Help Screen
    Friend HelpTry As Help
    Friend SavedGameFlag As Boolean
    Friend TestingFlag As Boolean
    'Players Hand Array
    Public PlayersHand(3, 40) As Integer
    Public PlayersScores(3, 16) As Integer
    'Players Groups
    Public PlayersName(3) As String
    ''' <summary>
    ''' Group tags per rack in slots 1-7, such as PUNG-CON-MID or PAIR-WND-OWN. SetPungs, SetChows
    ''' and SetPairs each fill the first empty slot. AddKongCheck reads slots 1-4 and expects that
    ''' group's tiles at PlayersHand slot 15 + (group-1)*4.
    ''' </summary>
    Public PlayersGroups(3, 7) As String
    ''' <summary>
    ''' Parallel to PlayersGroups: the suit code (1-3, or 0 for non-suit tiles) of each group's
    ''' first tile.
    ''' </summary>
    Public PlayersGroupsSuits(3, 7) As Integer
    ''' <summary>
    ''' Parallel to PlayersGroups: true when the group's first tile has one of the images
    ''' GetTileGreenCode lists.
    ''' </summary>
    Public PlayersGroupsGreen(3, 7) As Boolean
    ''' <summary>
    ''' Element (rack, 0) holds each rack's starting points after NewGameReset.
    ''' </summary>
    Public PlayersPoints(3, 16) As Integer
    'Game Scores and Limits
    Public StartingPoints As Integer = 4000
    ''' <summary>
    ''' Like StartingPoints above, this is replaced from the configuration file by ReadCFGfile and
    ''' written back by WriteCFGfile.
    ''' </summary>
    Public LimitHandPoints As Integer = 4000
    'Winds Array
    Public PlayersWind(3) As Integer
    ''' <summary>
    ''' Display names indexed by Wind value, used in the rack captions, the round label and
    ''' Discard_txt.
    ''' </summary>
    Public WindNames(3) As String
    'Special Hands Flags
    Public Kong1Flag(3) As Boolean
    Public Kong2Flag(3) As Boolean
    ''' <summary>
    ''' CheckOnlyPlace sets OnlyPlace and CheckFishedEye sets FishedEye for the winning rack. Both
    ''' routines return at once when their flag is already true, so each is logged only once.
    ''' </summary>
    Public OnlyPlace(3) As Boolean
    Public FishedEye(3) As Boolean
    'Player Hand Reply String Array
    Public ReplyStrings(15) As String


    'Shared Values
    Friend HelpMenuPages(10) As String
    'Tabletop info
    Friend TheTable As New TableTop_form
    'Groupboxes of player's hand
    Friend EastRack As GroupBox = TheTable.PlayersHand_grpbx
    ''' <summary>
    ''' These rack fields, like EastRack above, are taken from TheTable when the module initialises.
    ''' Module fields initialise in declaration order, so TheTable must stay declared above them,
    ''' and the colour fields below read the racks' designer colours.
    ''' </summary>
    Friend SouthRack As GroupBox = TheTable.SouthHand_grpbx
    Friend NorthRack As GroupBox = TheTable.NorthHand_grpbx
    Friend WestRack As GroupBox = TheTable.WestHand_grpbx

    'Help Table
    Friend HelpForm As New HelpInfo_form
    'Tile Wall Tester Screen
    Friend TestForm As New TestWall_form

    'Color Selection Values
    Public TableTopColor As Color = TheTable.BackColor
    ''' <summary>
    ''' Color1 of each rack starts as the group box's designer colour; ReadCFGfile replaces it, and
    ''' it fills empty slots outside the concealed area. Color2 fills the empty concealed slots
    ''' where a tile may go.
    ''' </summary>
    Public RackEColor1 As Color = EastRack.BackColor
    Public RackEColor2 As Color = Color.Silver
    Public RackSColor1 As Color = SouthRack.BackColor
    Public RackSColor2 As Color = Color.Silver
    Public RackWColor1 As Color = WestRack.BackColor
    Public RackWColor2 As Color = Color.Silver
    Public RackNColor1 As Color = NorthRack.BackColor
    Public RackNColor2 As Color = Color.Silver
    ''' <summary>
    ''' Back colour of face-down tiles: hidden concealed tiles and the two outer tiles of a
    ''' concealed kong. ReadCFGfile rebuilds Norm and Lite from it at alpha 175 and 100.
    ''' </summary>
    Public TileColorDark As Color = Color.Firebrick
    Public TileColorNorm As Color = Color.FromArgb(175, Color.Firebrick)
    Public TileColorLite As Color = Color.FromArgb(100, Color.Firebrick)
    Public TextColor As Color = Color.Black
    'Tooltips
    Friend TableTopTips As ToolTip = TheTable.ToolTip1
    'Demo
    Friend DEMOVERSION As Boolean = True

    ''' <summary>
    ''' CheckForCFGfile must run before ReadCFGfile, because it sets CFGfilename and writes a
    ''' default file when none exists. The colour updates come next so the table shows the loaded
    ''' values, and the images and help pages are loaded before the table is shown.
    ''' </summary>
    <STAThread()> Public Sub Main()
        CheckForCFGfile()
        ReadCFGfile()
        TheTable.UpdateTableColor()
        TheTable.UpdateTextColor()
        TheTable.UpdateRackColors()
        TheTable.WallColor_lbl.ForeColor = TileColorDark
        EastRack.Text = TheTable.PlayersName_txtbx.Text
        LoadTileImages()
        LoadDiceImages()
        LoadHelpTextPages()
        TheTable.Show()
        WavePlayer.PlayWavFile_A("Gong")
        TheTable.NewGame_btn.Enabled = True
        TheTable.NewGame_btn.Show()
        TheTable.NewBtn_timer.Enabled = True
        TheTable.NewBtn_timer.Start()
        ' Window messages, and with them every button and timer event, are processed from this
        ' loop until AppExitFlag is set. Application.Run is not used.
        While Not AppExitFlag
            Application.DoEvents()
        End While
        ' After the loop ends, the blinking timer is stopped before the table, the rack group
        ' boxes and the other forms are closed and disposed.
        TheTable.NewBtn_timer.Stop()
        TheTable.NewBtn_timer.Enabled = False
        TheTable.Close()
        EastRack.Dispose()
        SouthRack.Dispose()
        NorthRack.Dispose()
        WestRack.Dispose()
        TheTable.Dispose()
        HelpForm.Dispose()
        TestForm.Dispose()
        Application.Exit()
    End Sub
    ''' <summary>
    ''' Finds every embedded resource whose extension part is jpg, sorts the middle name parts
    ''' alphabetically, and adds the images to TileImages in that order, recording each name in
    ''' TileNames at the same index. GetTileImageIndex returns positions in this list, so the
    ''' tile-to-image mapping depends entirely on the resource names sorting into the intended
    ''' order.
    ''' </summary>
    Public Sub LoadTileImages()
        Dim Tilenumber As String = ""
        Dim TilePict As Bitmap
        Dim imageSize As Size
        Dim strRootKey As String
        Dim strFilename As String
        Dim strKey As String
        Dim strMe() As String
        Dim myStrm As Stream
        Dim manifest() As String
        Dim myAssembly As System.Reflection.Assembly
        Dim i As Integer
        Dim s As String
        Dim File_Eliments As String = ""
        Dim Arr_List(60) As String
        s = ""
        File_Eliments = ""
        ' Each tile image is stored at 72 x 114; the rack and discard routines create scaled
        ' bitmaps from it.
        imageSize.Width = 72
        imageSize.Height = 114
        myAssembly = System.Reflection.Assembly.GetExecutingAssembly()
        manifest = myAssembly.GetManifestResourceNames
        i = -1
        ' Each resource name is split on dots and its third part taken as the extension. Every
        ' name must therefore have at least three parts or strMe(2) throws, and a name with more
        ' dots is judged by its third part only.
        For Each File_Eliments In manifest
            s &= File_Eliments & vbNewLine
            strMe = File_Eliments.Split(CChar("."))
            ' strRootKey keeps the root of the last resource listed, so every image is assumed to
            ' share that root.
            strRootKey = strMe(0)
            strFilename = strMe(1)
            strFilename = strMe(2)
            If strFilename = "jpg" Then
                ' i counts the matches; Arr_List has room for 61 names.
                i = i + 1
                Arr_List(i) = strMe(1)
            End If
        Next
        ' Unused elements stay Nothing and sort to the front. The loop below skips them, so the
        ' first real name still lands at image index 0.
        System.Array.Sort(Arr_List)
        s = ""
        i = 0
        For Each Tilenumber In Arr_List
            If Tilenumber Is Nothing = False Then
                s &= Tilenumber & vbNewLine
                ' The resource key is rebuilt from the root, the sorted name and the extension.
                strKey = strRootKey & "." & Tilenumber & ".jpg"
                myStrm = myAssembly.GetManifestResourceStream(strKey)
                TilePict = New Bitmap(myStrm)
                TileImages.ImageSize = imageSize
                TileImages.Images.Add(TilePict)
                ' TileNames and TileImages share the index i.
                TileNames.SetValue(Tilenumber, i)
                i = i + 1
            End If
        Next
    End Sub
    ''' <summary>
    ''' Follows the same pattern as LoadTileImages for the bmp resources. Images are stored at 50 x
    ''' 50 with white used as the transparent colour, and arr_List holds up to seven names.
    ''' </summary>
    Public Sub LoadDiceImages()
        Dim Dicenumber As String = ""
        Dim manifest() As String
        Dim DicePict As Bitmap
        Dim imageSize As Size
        Dim strRootKey As String
        Dim strFilename As String
        Dim strKey As String
        Dim strMe() As String
        Dim myStrm As Stream
        Dim myAssembly As System.Reflection.Assembly
        Dim i As Integer
        Dim s As String = ""
        Dim File_Eliments As String = ""
        Dim arr_List(6) As String
        imageSize.Width = 50
        imageSize.Height = 50
        DiceImages.ImageSize = imageSize
        myAssembly = System.Reflection.Assembly.GetExecutingAssembly()
        manifest = myAssembly.GetManifestResourceNames
        i = -1
        For Each File_Eliments In manifest
            s &= File_Eliments & vbNewLine
            strMe = File_Eliments.Split(CChar("."))
            strRootKey = strMe(0)
            strFilename = strMe(1)
            strFilename = strMe(2)
            If strFilename = "bmp" Then
                i = i + 1
                arr_List(i) = strMe(1)
            End If
        Next
        Array.Sort(arr_List)
        s = ""
        For Each Dicenumber In arr_List
            If Dicenumber Is Nothing = False Then
                s &= Dicenumber & vbNewLine
                strKey = strRootKey & "." & Dicenumber & ".bmp"
                myStrm = myAssembly.GetManifestResourceStream(strKey)
                DicePict = New Bitmap(myStrm)
                DiceImages.ImageSize = imageSize
                DiceImages.Images.Add(DicePict, Color.White)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Reads every embedded txt resource, in sorted name order, into HelpMenuPages starting at
    ''' index 1, leaving index 0 empty. HelpMenuPages holds indexes 0-10, so at most ten pages fit.
    ''' </summary>
    Public Sub LoadHelpTextPages()
        Dim Pagenumber As String
        Dim TPa As String
        Dim strRootKey As String
        Dim strFilename As String
        Dim myStrm As IO.Stream
        Dim myAssembly As System.Reflection.Assembly
        Dim i As Integer
        Dim manifest() As String
        Dim textln() As String
        Dim arr_List(12) As String
        Dim s As String = ""
        Dim File_Eliments As String
        s = ""
        myAssembly = System.Reflection.Assembly.GetExecutingAssembly()
        manifest = myAssembly.GetManifestResourceNames
        i = -1
        For Each File_Eliments In manifest
            s &= File_Eliments & vbNewLine
            textln = File_Eliments.Split(CChar("."))
            strRootKey = textln(0)
            strFilename = textln(1)
            TPa = textln(2)
            If TPa = "txt" Then
                i = i + 1
                arr_List(i) = strFilename
            End If
        Next
        Array.Sort(arr_List)
        i = 0
        s = ""
        For Each Pagenumber In arr_List
            If Pagenumber Is Nothing = False Then
                s &= Pagenumber & vbNewLine
                strFilename = strRootKey & "." & Pagenumber & ".txt"
                myStrm = myAssembly.GetManifestResourceStream(strFilename)
                Dim MyReader As New IO.StreamReader(myStrm)
                Dim Pagetext As String
                Pagetext = MyReader.ReadToEnd
                MyReader.Close()
                ' i is incremented before the page is stored, which is why page numbering starts
                ' at 1.
                i = i + 1
                HelpMenuPages(i) = Pagetext
            End If
        Next
    End Sub
    ''' <summary>
    ''' Redraws the 40 slots of rack 0 from PlayersHand; label p-1 shows slot p. The concealed
    ''' tiles are first packed from slot 1, whichever empty slot a tile was let go on.
    ''' </summary>
    Friend Sub UpdatePlayersRack()
        Dim p, N As Integer
        Dim P1Tile As Image
        Dim myTile As Image
        Dim eGroup As String
        Dim AName As Label
        ' Walking from slot 13 down to 1 and closing each empty slot through ShiftTilesLeft
        ' removes every gap, even when several slots are empty.
        For p = 13 To 1 Step -1
            If PlayersHand(Rack.East, p) = 0 Then ShiftTilesLeft(Rack.East, p)
        Next
        ' Sorting runs only when the Sort box is ticked, and only after packing. SortHand sorts up
        ' to the last occupied slot, so any blank left inside that range would move to the front.
        If TheTable.Sort_ckbx.Checked = True Then SortHand(0)
        For p = 1 To 40
            N = PlayersHand(Rack.East, p)
            ' This relies on the group box's control collection keeping its labels in slot order.
            AName = EastRack.Controls.Item(p - 1)
            AName.ImageAlign = ContentAlignment.MiddleCenter
            eGroup = AName.Tag
            ' Tags longer than eight characters are cut to eight, so KONG-CON-MID, KONG-CON-END
            ' and the other concealed kong tags all compare as KONG-CON.
            If eGroup Is Nothing = False Then
                If eGroup.Length > 7 Then eGroup = eGroup.Substring(0, 8)
            End If
            If N > 0 Then
                P1Tile = TileImages.Images(GetTileImageIndex(N))
                myTile = New Bitmap(P1Tile, New Size(28, 46))
                ' Slots 1-14 are drawn at 34 x 55; the exposed area 15-32 and the F & S slots
                ' 33-40 are drawn at 28 x 46.
                If p < 33 Then
                    If p >= 15 And p <= 32 Then
                        ' Slots 15, 18, 19, 22, 23, 26, 27 and 30 are the first and fourth
                        ' positions of the four-slot blocks starting at 15, 19, 23 and 27. In a
                        ' concealed kong these outer two are painted as tile backs.
                        Select Case p
                            Case 15, 18, 19, 22, 23, 26, 27, 30
                                If eGroup = "KONG-CON" Then
                                    AName.Image = Nothing
                                    AName.BackColor = TileColorDark
                                Else
                                    AName.Image = myTile
                                End If

                            Case Else
                                AName.Image = myTile
                        End Select
                    Else
                        myTile = New Bitmap(P1Tile, New Size(34, 55))
                        AName.Image = myTile
                    End If
                Else
                    AName.Image = myTile
                End If
            Else
                ' Before the hand starts, every empty concealed slot 1-14 is coloured as
                ' available. Afterwards only slots up to the concealed count plus one are: a count
                ' of 10 colours slots 1-11.
                If StartHandFlag = False Then
                    If p <= 14 Then
                        AName.Image = Nothing
                        AName.BackColor = RackEColor2
                    Else
                        AName.Image = Nothing
                        AName.BackColor = RackEColor1
                    End If
                Else
                    If p <= PlayersHand(Rack.East, 0) + 1 Then
                        AName.Image = Nothing
                        AName.BackColor = RackEColor2
                    Else
                        AName.Image = Nothing
                        AName.BackColor = RackEColor1
                    End If
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Uses the same slot layout as UpdatePlayersRack, for rack 1. The image is turned 270 degrees,
    ''' gaps are not packed and nothing is sorted. Concealed tiles are shown only while
    ''' ShowHands_ckbx is ticked or SicWooFlag is set.
    ''' </summary>
    Friend Sub UpdateSouthRack()
        Dim p, N As Integer
        Dim P1Tile As Image
        Dim myTile As Image
        Dim eGroup As String
        Dim AName As Label
        For p = 1 To 40
            N = PlayersHand(Rack.South, p)
            AName = SouthRack.Controls.Item(p - 1)
            AName.ImageAlign = ContentAlignment.MiddleCenter
            eGroup = AName.Tag
            If eGroup Is Nothing = False Then
                If eGroup.Length > 7 Then eGroup = eGroup.Substring(0, 8)
            End If
            If N > 0 Then
                P1Tile = TileImages.Images(GetTileImageIndex(N))
                P1Tile.RotateFlip(RotateFlipType.Rotate270FlipNone)
                ' Concealed and F & S tiles are 37 x 23 because the turned image lies sideways;
                ' slots 15-32 use the larger 46 x 28.
                myTile = New Bitmap(P1Tile, New Size(37, 23))
                If p < 33 Then
                    If p >= 15 And p <= 32 Then
                        myTile = New Bitmap(P1Tile, New Size(46, 28))
                        Select Case p
                            Case 15, 18, 19, 22, 23, 26, 27, 30
                                If eGroup = "KONG-CON" Then
                                    AName.Image = Nothing
                                    AName.BackColor = TileColorDark
                                Else
                                    AName.Image = myTile
                                End If

                            Case Else
                                AName.Image = myTile
                        End Select
                    Else
                        ' Otherwise the slot is painted as a tile back in TileColorDark, so the
                        ' tile's face stays hidden.
                        If TheTable.ShowHands_ckbx.Checked = True Or SicWooFlag Then
                            AName.Image = myTile
                        Else
                            AName.Image = Nothing
                            AName.BackColor = TileColorDark
                        End If
                    End If
                Else
                    AName.Image = myTile
                End If
            Else
                If StartHandFlag = False Then
                    If p <= 14 Then
                        AName.Image = Nothing
                        AName.BackColor = RackSColor2
                    Else
                        AName.Image = Nothing
                        AName.BackColor = RackSColor1
                    End If
                Else
                    If p <= PlayersHand(Rack.South, 0) + 1 Then
                        AName.Image = Nothing
                        AName.BackColor = RackSColor2
                    Else
                        AName.Image = Nothing
                        AName.BackColor = RackSColor1
                    End If
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' West's copy of the rack redraw. Images stay upright at 23 x 37 (28 x 46 in slots 15-32), and
    ''' hidden concealed tiles follow the same ShowHands and SicWooFlag rule as South.
    ''' </summary>
    Friend Sub UpdateWestRack()
        Dim p, N As Integer
        Dim P1Tile As Image
        Dim myTile As Image
        Dim eGroup As String
        Dim AName As Label
        For p = 1 To 40
            N = PlayersHand(Rack.West, p)
            AName = WestRack.Controls.Item(p - 1)
            AName.ImageAlign = ContentAlignment.MiddleCenter
            eGroup = AName.Tag
            If eGroup Is Nothing = False Then
                If eGroup.Length > 7 Then eGroup = eGroup.Substring(0, 8)
            End If
            If N > 0 Then
                P1Tile = TileImages.Images(GetTileImageIndex(N))
                myTile = New Bitmap(P1Tile, New Size(23, 37))
                If p < 33 Then
                    If p >= 15 And p <= 32 Then
                        myTile = New Bitmap(P1Tile, New Size(28, 46))
                        Select Case p
                            Case 15, 18, 19, 22, 23, 26, 27, 30
                                If eGroup = "KONG-CON" Then
                                    AName.Image = Nothing
                                    AName.BackColor = TileColorDark
                                Else
                                    AName.Image = myTile
                                End If

                            Case Else
                                AName.Image = myTile
                        End Select
                    Else
                        If TheTable.ShowHands_ckbx.Checked = True Or SicWooFlag Then
                            AName.Image = myTile
                        Else
                            AName.Image = Nothing
                            AName.BackColor = TileColorDark
                        End If
                    End If
                Else
                    AName.Image = myTile
                End If
            Else
                If StartHandFlag = False Then
                    If p <= 14 Then
                        AName.Image = Nothing
                        AName.BackColor = RackWColor2
                    Else
                        AName.Image = Nothing
                        AName.BackColor = RackWColor1
                    End If
                Else
                    If p <= PlayersHand(Rack.West, 0) + 1 Then
                        AName.Image = Nothing
                        AName.BackColor = RackWColor2
                    Else
                        AName.Image = Nothing
                        AName.BackColor = RackWColor1
                    End If
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' North's copy of the rack redraw. The image is turned 90 degrees, the opposite way to South,
    ''' and uses South's sizes.
    ''' </summary>
    Friend Sub UpdateNorthRack()
        Dim p, N As Integer
        Dim P1Tile As Image
        Dim myTile As Image
        Dim eGroup As String
        Dim AName As Label
        For p = 1 To 40
            N = PlayersHand(Rack.North, p)
            AName = NorthRack.Controls.Item(p - 1)
            AName.ImageAlign = ContentAlignment.MiddleCenter
            eGroup = AName.Tag
            eGroup = AName.Tag
            If eGroup Is Nothing = False Then
                If eGroup.Length > 7 Then eGroup = eGroup.Substring(0, 8)
            End If
            If N > 0 Then
                P1Tile = TileImages.Images(GetTileImageIndex(N))
                P1Tile.RotateFlip(RotateFlipType.Rotate90FlipNone)
                myTile = New Bitmap(P1Tile, New Size(37, 23))
                If p < 33 Then
                    If p >= 15 And p <= 32 Then
                        myTile = New Bitmap(P1Tile, New Size(46, 28))
                        Select Case p
                            Case 15, 18, 19, 22, 23, 26, 27, 30
                                If eGroup = "KONG-CON" Then
                                    AName.Image = Nothing
                                    AName.BackColor = TileColorDark
                                Else
                                    AName.Image = myTile
                                End If

                            Case Else
                                AName.Image = myTile
                        End Select
                    Else
                        If TheTable.ShowHands_ckbx.Checked = True Or SicWooFlag Then
                            AName.Image = myTile
                        Else
                            AName.Image = Nothing
                            AName.BackColor = TileColorDark
                        End If
                    End If
                Else
                    AName.Image = myTile
                End If
            Else
                If StartHandFlag = False Then
                    If p <= 14 Then
                        AName.Image = Nothing
                        AName.BackColor = RackNColor2
                    Else
                        AName.Image = Nothing
                        AName.BackColor = RackNColor1
                    End If
                Else
                    If p <= PlayersHand(Rack.North, 0) + 1 Then
                        AName.Image = Nothing
                        AName.BackColor = RackNColor2
                    Else
                        AName.Image = Nothing
                        AName.BackColor = RackNColor1
                    End If
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Closes the gap at PosIndex in the concealed slots by moving each later tile one place left
    ''' and clearing the last slot in range. The range ends at 14 when slot 14 holds a tile and at
    ''' 13 otherwise. For example, with 1-14 full and slot 5 emptied, slots 6-14 move to 5-13 and
    ''' slot 14 becomes 0.
    ''' </summary>
    Friend Sub ShiftTilesLeft(ByVal ThisHand As Integer, ByVal PosIndex As Integer)
        Dim PosTile As Integer
        Dim Maxp As Integer = 13
        Dim p As Integer
        If PlayersHand(ThisHand, 14) > 0 Then Maxp = 14
        ' A gap at 14, or at 13 when 14 is empty, is already at the end, so nothing needs to move.
        If PosIndex <> 14 Then
            If Not (PosIndex = 13 And Maxp = 13) Then
                For p = PosIndex To Maxp - 1
                    PosTile = PlayersHand(ThisHand, p + 1)
                    PlayersHand(ThisHand, p) = PosTile
                Next
                PlayersHand(ThisHand, Maxp) = 0
            End If
        End If
    End Sub
    ''' <summary>
    ''' Moves the tile at DragIndex to DropIndex, sliding the tiles in between one place toward the
    ''' slot it left. Dragging from 8 to 3 moves slots 3-7 up to 4-8 and puts the dragged tile in 3;
    ''' dragging from 3 to 8 moves slots 4-8 down to 3-7. Equal indexes leave the hand unchanged.
    ''' </summary>
    Friend Sub ShiftTiles(ByVal ThisHand As Integer, ByVal DropIndex As Integer, ByVal DragIndex As Integer)
        Dim DTile, PosTile As Integer
        Dim s As Integer
        If DragIndex <> DropIndex Then
            If DragIndex > DropIndex Then
                DTile = PlayersHand(ThisHand, DragIndex)
                PlayersHand(ThisHand, DragIndex) = 0
                For s = DragIndex To DropIndex + 1 Step -1
                    PosTile = PlayersHand(ThisHand, s - 1)
                    PlayersHand(ThisHand, s) = PosTile
                Next
                PlayersHand(ThisHand, DropIndex) = DTile
            Else
                DTile = PlayersHand(ThisHand, DragIndex)
                PlayersHand(ThisHand, DragIndex) = 0
                For s = DragIndex To DropIndex - 1
                    PosTile = PlayersHand(ThisHand, s + 1)
                    PlayersHand(ThisHand, s) = PosTile
                Next
                PlayersHand(ThisHand, DropIndex) = DTile
            End If
        End If

    End Sub
    ''' <summary>
    ''' Sorts slots 1 up to the last occupied slot among 1-14 into ascending tile number. Tiles
    ''' sharing a face have consecutive numbers (1-4, 5-8 and so on), so identical faces end up side
    ''' by side, which the adjacent-tile scans in CheckHand and the Find routines depend on. Empty
    ''' slots inside the range sort to the front, so gaps must be closed first.
    ''' </summary>
    Friend Sub SortHand(ByVal TP As Integer)
        Dim Slot As Integer
        Dim DiceIndex As Integer
        Dim SortArr() As Integer
        Dim PH As Integer
        Dim DTile As Integer
        ' DiceIndex ends as the highest occupied slot, for example 14 right after the dealer's
        ' deal. With no tiles it stays 0 and nothing is sorted.
        For Slot = 1 To 14
            DTile = PlayersHand(TP, Slot)
            If DTile > 0 Then DiceIndex = Slot
        Next
        ReDim SortArr(DiceIndex - 1)
        For Slot = 1 To DiceIndex
            DTile = PlayersHand(TP, Slot)
            SortArr(Slot - 1) = DTile
        Next
        Array.Sort(SortArr)
        For Slot = 1 To DiceIndex
            PH = SortArr(Slot - 1)
            PlayersHand(TP, Slot) = PH
        Next
    End Sub
    ''' <summary>
    ''' Sorts elements 1 to Max+1 of ThisHand in place and returns the same array, leaving element 0
    ''' alone. CheckHand passes the concealed count as Max, so the extra tile at position count+1 is
    ''' included.
    ''' </summary>
    Friend Function TmpEvalHandSort(ByVal ThisHand() As Integer, ByVal Max As Integer) As Integer()
        Dim ThisRack(Max) As Integer
        Dim PH, h As Integer
        For h = 0 To Max
            ThisRack(h) = ThisHand(h + 1)
        Next
        Array.Sort(ThisRack)
        For h = 0 To Max
            PH = ThisRack(h)
            ThisHand(h + 1) = PH
        Next
        TmpEvalHandSort = ThisHand
    End Function
    ''' <summary>
    ''' Maps tile numbers 1-144 to positions in TileImages. Tiles 1-120 come four per face and give
    ''' images 1-30; tiles 121-136 are also four per face and give images 39-42; tiles 137-144 have
    ''' one image each, 31-38. Tile 7 gives Int(6/4)+1 = 2, tile 130 gives Int(129/4)+9 = 41 and
    ''' tile 140 gives 139-105 = 34. Any other number, including 0 for an empty slot, returns 0.
    ''' </summary>
    Function GetTileImageIndex(ByVal ThisTile As Integer) As Integer
        ThisTile = ThisTile - 1
        Select Case ThisTile
            Case 0 To 119
                GetTileImageIndex = Int(ThisTile / 4) + 1
            Case 120 To 135
                GetTileImageIndex = Int(ThisTile / 4) + 9
            Case 136 To 143
                GetTileImageIndex = ThisTile - 105
        End Select
    End Function
    ''' <summary>
    ''' Builds the suffix used in group tags. Winds give -WND, plus -OWN when the wind shown is the
    ''' rack's seat wind and -PRV when it is the prevailing wind. Images 28-30 give -DRG, the first
    ''' and last image of each suit give -END, and everything else, F &amp; S images 31-38 included,
    ''' gives -MID. A wind tile of image 39 for a rack sitting East while East prevails yields
    ''' -WND-OWN-PRV.
    ''' </summary>
    Function HonorsTypeCode(ByVal ThisTile As Integer, ByVal Player As Integer) As String
        Dim Tname As Integer
        Dim TCode As String
        Tname = GetTileImageIndex(ThisTile)
        TCode = "-WND"
        Select Case Tname
            Case 39
                If PlayersWind(Player) = Wind.East Then TCode &= "-OWN"
                If PrevailingWind = Wind.East Then TCode &= "-PRV"
            Case 40
                If PlayersWind(Player) = Wind.North Then TCode &= "-OWN"
                If PrevailingWind = Wind.North Then TCode &= "-PRV"
            Case 41
                If PlayersWind(Player) = Wind.South Then TCode &= "-OWN"
                If PrevailingWind = Wind.South Then TCode &= "-PRV"
            Case 42
                If PlayersWind(Player) = Wind.West Then TCode &= "-OWN"
                If PrevailingWind = Wind.West Then TCode &= "-PRV"
            Case 28, 29, 30                                                'Dragons
                TCode = "-DRG"
            Case 1, 9, 10, 18, 19, 27                                      'Ends
                TCode = "-END"
            Case Else
                TCode = "-MID"                                              'Suit
        End Select
        HonorsTypeCode = TCode
    End Function
    ''' <summary>
    ''' True for the suit end images, the winds and the dragons, which are the same sets
    ''' HonorsTypeCode marks -END, -WND and -DRG.
    ''' </summary>
    Function HonorsTileCheck(ByVal ThisTile As Integer) As Boolean
        Dim Tname As Integer
        Tname = GetTileImageIndex(ThisTile)
        Select Case Tname
            Case 1, 9, 10, 18, 19, 27                               'Honors
                HonorsTileCheck = True
            Case 39, 40, 41, 42                                     'Wind
                HonorsTileCheck = True
            Case 28, 29, 30                                         'Dragons
                HonorsTileCheck = True
            Case Else
                HonorsTileCheck = False
        End Select
    End Function
    ''' <summary>
    ''' True only for tiles 137-144, the eight single-copy images 31-38.
    ''' </summary>
    Function FSTileCheck(ByVal ThisTile As Integer) As Boolean
        Dim TIndex As Integer
        TIndex = GetTileImageIndex(ThisTile)
        Select Case TIndex
            Case 31 To 38
                FSTileCheck = True
            Case Else
                FSTileCheck = False
        End Select

    End Function
    ''' <summary>
    ''' Gives the rack slot an F &amp; S tile belongs in: its image plus 2, so slots 33-40 with one
    ''' fixed slot per tile. Tile 140, image 34, goes to slot 36. Other tiles give 0.
    ''' </summary>
    Function FSTileIndex(ByVal ThisTile As Integer) As Integer
        Dim Tname As Integer
        Tname = GetTileImageIndex(ThisTile)
        Select Case Tname
            Case 31 To 38
                FSTileIndex = Tname + 2
            Case Else
                FSTileIndex = 0
        End Select
    End Function
    ''' <summary>
    ''' Works on tile numbers, not images: 1-36 (images 1-9) are suit 1, 37-72 (images 10-18) suit
    ''' 2, 73-108 (images 19-27) suit 3, and everything else is 0. Chow tests need this because
    ''' images 9 and 10 are consecutive numbers but belong to different suits.
    ''' </summary>
    Function GetTileSuitCode(ByVal ThisTile As Integer) As Integer
        Select Case ThisTile
            Case 1 To 36
                GetTileSuitCode = 1
            Case 37 To 72
                GetTileSuitCode = 2
            Case 73 To 108
                GetTileSuitCode = 3
            Case Else
                GetTileSuitCode = 0
        End Select
    End Function
    ''' <summary>
    ''' True for tiles whose image index is 4, 6, 8, 22 or 29; SetPairs and SetPungs store the
    ''' result for each group.
    ''' </summary>
    Function GetTileGreenCode(ByVal eTile As Integer) As Boolean
        Dim Timage As Integer
        Timage = GetTileImageIndex(eTile)
        Select Case Timage
            Case 4, 6, 8, 22, 29
                GetTileGreenCode = True
            Case Else
                GetTileGreenCode = False
        End Select
    End Function
    ''' <summary>
    ''' Shuffles the faces 1-6 with a Fisher-Yates pass and returns the first one, so the result is
    ''' a value from 1 to 6. Randomize reseeds the generator from the system timer on every pass.
    ''' </summary>
    Function RollaDie() As Integer
        Dim RandVal As Integer
        Dim p, CN, Temp As Integer
        Dim DieArr(6) As Integer
        For p = 1 To 6
            DieArr(p) = p
        Next
        For CN = 6 To 2 Step -1
            Randomize()
            ' Rnd lies in [0, 1), so Rnd*CN - 0.5 lies in [-0.5, CN-0.5) and CInt rounds it to
            ' 0..CN-1; adding 1 gives 1..CN. With CN = 6 and Rnd = 0.95 this is CInt(5.2)+1 = 6.
            RandVal = CInt((Rnd() * CN) - 0.5) + 1
            Temp = DieArr(CN)
            DieArr(CN) = DieArr(RandVal)
            DieArr(RandVal) = Temp
        Next
        RollaDie = DieArr(1)
    End Function
    ''' <summary>
    ''' Builds a random ordering of tile numbers 1-144 in elements 1-144, using the same swap pass
    ''' as RollaDie. Element 0 stays 0, matching the unused element 0 of the wall.
    ''' </summary>
    Function Shuffle() As Integer()
        Dim RandVal As Integer
        Dim DeckCount, Temp As Integer
        Dim p As Integer
        Dim WordArr(144) As Integer
        For p = 1 To 144
            WordArr(p) = p
        Next
        For DeckCount = 144 To 2 Step -1
            Randomize()
            RandVal = CInt((Rnd() * DeckCount) - 0.5) + 1
            Temp = WordArr(DeckCount)
            WordArr(DeckCount) = WordArr(RandVal)
            WordArr(RandVal) = Temp
        Next
        Return WordArr
    End Function
    ''' <summary>
    ''' Clears all four racks and the shared hand state for a new hand. Every label loses its image
    ''' and tag (the East rack's labels also lose their text) and takes its rack's Color1. Groups,
    ''' hand slots and the discard pile are zeroed, and the wall pointers are set for a fresh deal.
    ''' Captions are rebuilt from the names and whatever PlayersWind and PrevailingWind hold at that
    ''' moment.
    ''' </summary>
    Public Sub ShuffleReset()
        Dim i As Integer
        Dim l, p As Integer
        Dim CtrlsColl As Windows.Forms.Control.ControlCollection
        Dim eTile As Label
        CtrlsColl = EastRack.Controls
        For p = 1 To 40
            eTile = CtrlsColl(p - 1)
            eTile.Image = Nothing
            eTile.Tag = ""
            eTile.Text = ""
            eTile.Enabled = True
            eTile.Visible = True
            eTile.BackColor = RackEColor1
            ' The exposed-area labels of the East rack are moved back to a Top of 35.
            If p >= 15 And p <= 32 Then eTile.Top = 35
        Next
        For p = 1 To 40
            eTile = SouthRack.Controls.Item(p - 1)
            eTile.Image = Nothing
            eTile.Tag = ""
            eTile.Enabled = True
            eTile.Visible = True
            eTile.BackColor = RackSColor1
        Next
        For p = 1 To 40
            eTile = WestRack.Controls.Item(p - 1)
            eTile.Image = Nothing
            eTile.Tag = ""
            eTile.Enabled = True
            eTile.Visible = True
            eTile.BackColor = RackWColor1
        Next
        For p = 1 To 40
            eTile = NorthRack.Controls.Item(p - 1)
            eTile.Image = Nothing
            eTile.Tag = ""
            eTile.Enabled = True
            eTile.Visible = True
            eTile.BackColor = RackNColor1
        Next
        For l = 0 To 3
            For p = 0 To 7
                PlayersGroups(l, p) = ""
                PlayersGroupsSuits(l, p) = 0
                PlayersGroupsGreen(l, p) = False
            Next
            For p = 0 To 40
                PlayersHand(l, p) = 0
            Next
        Next
        For i = 0 To 92
            DiscardPile(i) = 0
        Next
        ' 53 tiles are dealt, so drawing starts at wall position 54 and loose tiles at 144,
        ' leaving 144 - 53 = 91 in play.
        NextDrawTileIndex = 54
        NextLooseTileIndex = 144
        WallTilesCount = 91
        NextDiscardTileIndex = 1
        SicWooFlag = False
        SicWooTile = 0
        SicWooTileType = 0
        LastWallTileFlag = False
        LastDrawTileFlag = False
        LastLooseTileFlag = False
        SicWooOnDeal = False
        SicWooOnDiscard = False
        SicWooEastDiscard = False
        SicWooRobFlag = False
        DeadHandFlag = False
        SicWoo2ndKong = False
        NoMoreDragsFlag = False
        TheTable.GameRound_lbl.Text = CStr(GameCounter) & " - " & WindNames(PrevailingWind)
        SouthRack.Text = PlayersName(Rack.South) & " - " & WindNames(PlayersWind(Rack.South))
        WestRack.Text = PlayersName(Rack.West) & " - " & WindNames(PlayersWind(Rack.West))
        NorthRack.Text = PlayersName(Rack.North) & " - " & WindNames(PlayersWind(Rack.North))
        EastRack.Text = PlayersName(Rack.East) & " - " & WindNames(PlayersWind(Rack.East))
        TheTable.Discard_txt.Text = "East"
        TheTable.UpdateWallInfo()
        TheTable.ShowHand(4)
    End Sub
    ''' <summary>
    ''' Deals from the wall starting with the East-seat rack. Each rack takes four tiles in turn for
    ''' three rounds (positions 1-16, 17-32, 33-48), then one each from 49-52, and the East-seat
    ''' rack also takes 53 into slot 14. Element 0 of each rack records 13 concealed tiles, even for
    ''' the dealer, whose fourteenth sits in the extra slot.
    ''' </summary>
    Public Sub DealTiles()
        Dim p As Integer
        Select Case EastWindPlayer
            ' After the East seat, the order follows rack number upward and wraps from North back
            ' to East.
            Case Rack.East                                      'EastWindPlayer=0          Next is South
                PlayersHand(Rack.East, 1) = TheWall(1)
                PlayersHand(Rack.East, 2) = TheWall(2)
                PlayersHand(Rack.East, 3) = TheWall(3)
                PlayersHand(Rack.East, 4) = TheWall(4)
                PlayersHand(Rack.East, 5) = TheWall(17)
                PlayersHand(Rack.East, 6) = TheWall(18)
                PlayersHand(Rack.East, 7) = TheWall(19)
                PlayersHand(Rack.East, 8) = TheWall(20)
                PlayersHand(Rack.East, 9) = TheWall(33)
                PlayersHand(Rack.East, 10) = TheWall(34)
                PlayersHand(Rack.East, 11) = TheWall(35)
                PlayersHand(Rack.East, 12) = TheWall(36)
                PlayersHand(Rack.East, 13) = TheWall(49)
                ' Position 53 is the East seat's fourteenth tile; the count below stays at 13
                ' regardless.
                PlayersHand(Rack.East, 14) = TheWall(53)
                PlayersHand(Rack.East, 0) = 13
                'South
                PlayersHand(Rack.South, 1) = TheWall(5)
                PlayersHand(Rack.South, 2) = TheWall(6)
                PlayersHand(Rack.South, 3) = TheWall(7)
                PlayersHand(Rack.South, 4) = TheWall(8)
                PlayersHand(Rack.South, 5) = TheWall(21)
                PlayersHand(Rack.South, 6) = TheWall(22)
                PlayersHand(Rack.South, 7) = TheWall(23)
                PlayersHand(Rack.South, 8) = TheWall(24)
                PlayersHand(Rack.South, 9) = TheWall(37)
                PlayersHand(Rack.South, 10) = TheWall(38)
                PlayersHand(Rack.South, 11) = TheWall(39)
                PlayersHand(Rack.South, 12) = TheWall(40)
                PlayersHand(Rack.South, 13) = TheWall(50)
                PlayersHand(Rack.South, 0) = 13
                'West
                PlayersHand(Rack.West, 1) = TheWall(9)
                PlayersHand(Rack.West, 2) = TheWall(10)
                PlayersHand(Rack.West, 3) = TheWall(11)
                PlayersHand(Rack.West, 4) = TheWall(12)
                PlayersHand(Rack.West, 5) = TheWall(25)
                PlayersHand(Rack.West, 6) = TheWall(26)
                PlayersHand(Rack.West, 7) = TheWall(27)
                PlayersHand(Rack.West, 8) = TheWall(28)
                PlayersHand(Rack.West, 9) = TheWall(41)
                PlayersHand(Rack.West, 10) = TheWall(42)
                PlayersHand(Rack.West, 11) = TheWall(43)
                PlayersHand(Rack.West, 12) = TheWall(44)
                PlayersHand(Rack.West, 13) = TheWall(51)
                PlayersHand(Rack.West, 0) = 13
                'North
                PlayersHand(Rack.North, 1) = TheWall(13)
                PlayersHand(Rack.North, 2) = TheWall(14)
                PlayersHand(Rack.North, 3) = TheWall(15)
                PlayersHand(Rack.North, 4) = TheWall(16)
                PlayersHand(Rack.North, 5) = TheWall(29)
                PlayersHand(Rack.North, 6) = TheWall(30)
                PlayersHand(Rack.North, 7) = TheWall(31)
                PlayersHand(Rack.North, 8) = TheWall(32)
                PlayersHand(Rack.North, 9) = TheWall(45)
                PlayersHand(Rack.North, 10) = TheWall(46)
                PlayersHand(Rack.North, 11) = TheWall(47)
                PlayersHand(Rack.North, 12) = TheWall(48)
                PlayersHand(Rack.North, 13) = TheWall(52)
                PlayersHand(Rack.North, 0) = 13

            Case Rack.South                                           'EastWindPlayer=1 Next is West
                PlayersHand(Rack.South, 1) = TheWall(1)
                PlayersHand(Rack.South, 2) = TheWall(2)
                PlayersHand(Rack.South, 3) = TheWall(3)
                PlayersHand(Rack.South, 4) = TheWall(4)
                PlayersHand(Rack.South, 5) = TheWall(17)
                PlayersHand(Rack.South, 6) = TheWall(18)
                PlayersHand(Rack.South, 7) = TheWall(19)
                PlayersHand(Rack.South, 8) = TheWall(20)
                PlayersHand(Rack.South, 9) = TheWall(33)
                PlayersHand(Rack.South, 10) = TheWall(34)
                PlayersHand(Rack.South, 11) = TheWall(35)
                PlayersHand(Rack.South, 12) = TheWall(36)
                PlayersHand(Rack.South, 13) = TheWall(49)
                PlayersHand(Rack.South, 14) = TheWall(53)
                PlayersHand(Rack.South, 0) = 13
                'West
                PlayersHand(Rack.West, 1) = TheWall(5)
                PlayersHand(Rack.West, 2) = TheWall(6)
                PlayersHand(Rack.West, 3) = TheWall(7)
                PlayersHand(Rack.West, 4) = TheWall(8)
                PlayersHand(Rack.West, 5) = TheWall(21)
                PlayersHand(Rack.West, 6) = TheWall(22)
                PlayersHand(Rack.West, 7) = TheWall(23)
                PlayersHand(Rack.West, 8) = TheWall(24)
                PlayersHand(Rack.West, 9) = TheWall(37)
                PlayersHand(Rack.West, 10) = TheWall(38)
                PlayersHand(Rack.West, 11) = TheWall(39)
                PlayersHand(Rack.West, 12) = TheWall(40)
                PlayersHand(Rack.West, 13) = TheWall(50)
                PlayersHand(Rack.West, 0) = 13
                'North
                PlayersHand(Rack.North, 1) = TheWall(9)
                PlayersHand(Rack.North, 2) = TheWall(10)
                PlayersHand(Rack.North, 3) = TheWall(11)
                PlayersHand(Rack.North, 4) = TheWall(12)
                PlayersHand(Rack.North, 5) = TheWall(25)
                PlayersHand(Rack.North, 6) = TheWall(26)
                PlayersHand(Rack.North, 7) = TheWall(27)
                PlayersHand(Rack.North, 8) = TheWall(28)
                PlayersHand(Rack.North, 9) = TheWall(41)
                PlayersHand(Rack.North, 10) = TheWall(42)
                PlayersHand(Rack.North, 11) = TheWall(43)
                PlayersHand(Rack.North, 12) = TheWall(44)
                PlayersHand(Rack.North, 13) = TheWall(51)
                PlayersHand(Rack.North, 0) = 13
                'East
                PlayersHand(Rack.East, 1) = TheWall(13)
                PlayersHand(Rack.East, 2) = TheWall(14)
                PlayersHand(Rack.East, 3) = TheWall(15)
                PlayersHand(Rack.East, 4) = TheWall(16)
                PlayersHand(Rack.East, 5) = TheWall(29)
                PlayersHand(Rack.East, 6) = TheWall(30)
                PlayersHand(Rack.East, 7) = TheWall(31)
                PlayersHand(Rack.East, 8) = TheWall(32)
                PlayersHand(Rack.East, 9) = TheWall(45)
                PlayersHand(Rack.East, 10) = TheWall(46)
                PlayersHand(Rack.East, 11) = TheWall(47)
                PlayersHand(Rack.East, 12) = TheWall(48)
                PlayersHand(Rack.East, 13) = TheWall(52)
                PlayersHand(Rack.East, 0) = 13

            Case Rack.West                                        ' EastWindPlayer=2  Next is North
                PlayersHand(Rack.West, 1) = TheWall(1)
                PlayersHand(Rack.West, 2) = TheWall(2)
                PlayersHand(Rack.West, 3) = TheWall(3)
                PlayersHand(Rack.West, 4) = TheWall(4)
                PlayersHand(Rack.West, 5) = TheWall(17)
                PlayersHand(Rack.West, 6) = TheWall(18)
                PlayersHand(Rack.West, 7) = TheWall(19)
                PlayersHand(Rack.West, 8) = TheWall(20)
                PlayersHand(Rack.West, 9) = TheWall(33)
                PlayersHand(Rack.West, 10) = TheWall(34)
                PlayersHand(Rack.West, 11) = TheWall(35)
                PlayersHand(Rack.West, 12) = TheWall(36)
                PlayersHand(Rack.West, 13) = TheWall(49)
                PlayersHand(Rack.West, 14) = TheWall(53)
                PlayersHand(Rack.West, 0) = 13
                'North
                PlayersHand(Rack.North, 1) = TheWall(5)
                PlayersHand(Rack.North, 2) = TheWall(6)
                PlayersHand(Rack.North, 3) = TheWall(7)
                PlayersHand(Rack.North, 4) = TheWall(8)
                PlayersHand(Rack.North, 5) = TheWall(21)
                PlayersHand(Rack.North, 6) = TheWall(22)
                PlayersHand(Rack.North, 7) = TheWall(23)
                PlayersHand(Rack.North, 8) = TheWall(24)
                PlayersHand(Rack.North, 9) = TheWall(37)
                PlayersHand(Rack.North, 10) = TheWall(38)
                PlayersHand(Rack.North, 11) = TheWall(39)
                PlayersHand(Rack.North, 12) = TheWall(40)
                PlayersHand(Rack.North, 13) = TheWall(50)
                PlayersHand(Rack.North, 0) = 13
                'East
                PlayersHand(Rack.East, 1) = TheWall(9)
                PlayersHand(Rack.East, 2) = TheWall(10)
                PlayersHand(Rack.East, 3) = TheWall(11)
                PlayersHand(Rack.East, 4) = TheWall(12)
                PlayersHand(Rack.East, 5) = TheWall(25)
                PlayersHand(Rack.East, 6) = TheWall(26)
                PlayersHand(Rack.East, 7) = TheWall(27)
                PlayersHand(Rack.East, 8) = TheWall(28)
                PlayersHand(Rack.East, 9) = TheWall(41)
                PlayersHand(Rack.East, 10) = TheWall(42)
                PlayersHand(Rack.East, 11) = TheWall(43)
                PlayersHand(Rack.East, 12) = TheWall(44)
                PlayersHand(Rack.East, 13) = TheWall(51)
                PlayersHand(Rack.East, 0) = 13
                'South
                PlayersHand(Rack.South, 1) = TheWall(13)
                PlayersHand(Rack.South, 2) = TheWall(14)
                PlayersHand(Rack.South, 3) = TheWall(15)
                PlayersHand(Rack.South, 4) = TheWall(16)
                PlayersHand(Rack.South, 5) = TheWall(29)
                PlayersHand(Rack.South, 6) = TheWall(30)
                PlayersHand(Rack.South, 7) = TheWall(31)
                PlayersHand(Rack.South, 8) = TheWall(32)
                PlayersHand(Rack.South, 9) = TheWall(45)
                PlayersHand(Rack.South, 10) = TheWall(46)
                PlayersHand(Rack.South, 11) = TheWall(47)
                PlayersHand(Rack.South, 12) = TheWall(48)
                PlayersHand(Rack.South, 13) = TheWall(52)
                PlayersHand(Rack.South, 0) = 13
            Case Rack.North                                       'EastWindPlayer=3  Next is east
                PlayersHand(Rack.North, 1) = TheWall(1)
                PlayersHand(Rack.North, 2) = TheWall(2)
                PlayersHand(Rack.North, 3) = TheWall(3)
                PlayersHand(Rack.North, 4) = TheWall(4)
                PlayersHand(Rack.North, 5) = TheWall(17)
                PlayersHand(Rack.North, 6) = TheWall(18)
                PlayersHand(Rack.North, 7) = TheWall(19)
                PlayersHand(Rack.North, 8) = TheWall(20)
                PlayersHand(Rack.North, 9) = TheWall(33)
                PlayersHand(Rack.North, 10) = TheWall(34)
                PlayersHand(Rack.North, 11) = TheWall(35)
                PlayersHand(Rack.North, 12) = TheWall(36)
                PlayersHand(Rack.North, 13) = TheWall(49)
                PlayersHand(Rack.North, 14) = TheWall(53)
                PlayersHand(Rack.North, 0) = 13
                'East
                PlayersHand(Rack.East, 1) = TheWall(5)
                PlayersHand(Rack.East, 2) = TheWall(6)
                PlayersHand(Rack.East, 3) = TheWall(7)
                PlayersHand(Rack.East, 4) = TheWall(8)
                PlayersHand(Rack.East, 5) = TheWall(21)
                PlayersHand(Rack.East, 6) = TheWall(22)
                PlayersHand(Rack.East, 7) = TheWall(23)
                PlayersHand(Rack.East, 8) = TheWall(24)
                PlayersHand(Rack.East, 9) = TheWall(37)
                PlayersHand(Rack.East, 10) = TheWall(38)
                PlayersHand(Rack.East, 11) = TheWall(39)
                PlayersHand(Rack.East, 12) = TheWall(40)
                PlayersHand(Rack.East, 13) = TheWall(50)
                PlayersHand(Rack.East, 0) = 13
                'West
                PlayersHand(Rack.West, 1) = TheWall(9)
                PlayersHand(Rack.West, 2) = TheWall(10)
                PlayersHand(Rack.West, 3) = TheWall(11)
                PlayersHand(Rack.West, 4) = TheWall(12)
                PlayersHand(Rack.West, 5) = TheWall(25)
                PlayersHand(Rack.West, 6) = TheWall(26)
                PlayersHand(Rack.West, 7) = TheWall(27)
                PlayersHand(Rack.West, 8) = TheWall(28)
                PlayersHand(Rack.West, 9) = TheWall(41)
                PlayersHand(Rack.West, 10) = TheWall(42)
                PlayersHand(Rack.West, 11) = TheWall(43)
                PlayersHand(Rack.West, 12) = TheWall(44)
                PlayersHand(Rack.West, 13) = TheWall(51)
                PlayersHand(Rack.West, 0) = 13
                'South
                PlayersHand(Rack.South, 1) = TheWall(13)
                PlayersHand(Rack.South, 2) = TheWall(14)
                PlayersHand(Rack.South, 3) = TheWall(15)
                PlayersHand(Rack.South, 4) = TheWall(16)
                PlayersHand(Rack.South, 5) = TheWall(29)
                PlayersHand(Rack.South, 6) = TheWall(30)
                PlayersHand(Rack.South, 7) = TheWall(31)
                PlayersHand(Rack.South, 8) = TheWall(32)
                PlayersHand(Rack.South, 9) = TheWall(45)
                PlayersHand(Rack.South, 10) = TheWall(46)
                PlayersHand(Rack.South, 11) = TheWall(47)
                PlayersHand(Rack.South, 12) = TheWall(48)
                PlayersHand(Rack.South, 13) = TheWall(52)
                PlayersHand(Rack.South, 0) = 13
        End Select
        ' The dealt positions are zeroed so that wall positions 1-53 read as taken; WallTilesCount
        ' is set to the same 91 as in ShuffleReset.
        For p = 1 To 53
            TheWall(p) = 0
        Next
        WallTilesCount = 91
    End Sub
    ''' <summary>
    ''' Starts a game with the East rack in the East seat, each rack's wind equal to its own number,
    ''' East prevailing and each rack's points at StartingPoints. The start and limit point lists
    ''' are locked for the rest of the game.
    ''' </summary>
    Friend Sub NewGameReset()
        EastWindPlayer = Wind.East
        PlayersWind(Wind.East) = Rack.East
        PlayersWind(Wind.South) = Rack.South
        PlayersWind(Wind.West) = Rack.West
        PlayersWind(Wind.North) = Rack.North
        PrevailingWind = Wind.East
        CurrentPlayer = Wind.East
        GameOverFlag = False
        PlayersPoints(0, 0) = StartingPoints
        PlayersPoints(1, 0) = StartingPoints
        PlayersPoints(2, 0) = StartingPoints
        PlayersPoints(3, 0) = StartingPoints
        TheTable.Score_txt.Clear()
        TheTable.StartPoints_lstbx.Enabled = False
        TheTable.LimitPoints_lstbx.Enabled = False
        TheTable.SCORE_btn.Hide()
        TheTable.SICWOO_btn.Hide()
        TheTable.KONG_btn.Hide()
    End Sub
    ''' <summary>
    ''' Rotates the seat winds from EastWindPlayer, chooses the prevailing wind from GameCounter,
    ''' then disables and hides the claim buttons and clears the discard label for a new hand.
    ''' </summary>
    Friend Sub NewHandReset()

        ' PlayersWind is indexed by rack even though Wind names appear on the left. With
        ' EastWindPlayer = South, the South rack becomes East, West becomes South, North becomes
        ' West and the East rack becomes North.
        Select Case EastWindPlayer
            Case Rack.East
                PlayersWind(Wind.East) = Rack.East
                PlayersWind(Wind.South) = Rack.South
                PlayersWind(Wind.West) = Rack.West
                PlayersWind(Wind.North) = Rack.North
            Case Rack.South
                PlayersWind(Wind.East) = Rack.North
                PlayersWind(Wind.South) = Rack.East
                PlayersWind(Wind.West) = Rack.South
                PlayersWind(Wind.North) = Rack.West
            Case Rack.West
                PlayersWind(Wind.East) = Rack.West
                PlayersWind(Wind.South) = Rack.North
                PlayersWind(Wind.West) = Rack.East
                PlayersWind(Wind.North) = Rack.South
            Case Rack.North
                PlayersWind(Wind.East) = Rack.South
                PlayersWind(Wind.South) = Rack.West
                PlayersWind(Wind.West) = Rack.North
                PlayersWind(Wind.North) = Rack.East
        End Select
        ' Games 1-4 have East prevailing, 5-8 South, 9-12 West, and 13 onward North.
        PrevailingWind = Wind.East
        If GameCounter > 4 Then PrevailingWind = Wind.South
        If GameCounter > 8 Then PrevailingWind = Wind.West
        If GameCounter > 12 Then PrevailingWind = Wind.North
        TheTable.DRAW_lbl.Enabled = False
        TheTable.LOOSE_lbl.Enabled = False
        If Not TheTable.Discard_lbl.Image Is Nothing Then
            TheTable.Discard_lbl.Image = Nothing
        End If
        TheTable.Discard_lbl.BackColor = TableTopColor
        TheTable.Discard_lbl.Visible = True
        TheTable.PASS_btn.Enabled = False
        TheTable.CHOW_btn.Enabled = False
        TheTable.PUNG_btn.Enabled = False
        TheTable.KONG_btn.Enabled = False
        TheTable.PAIR_btn.Enabled = False
        TheTable.SICWOO_btn.Enabled = False
        TheTable.SCORE_btn.Enabled = False
        TheTable.SCORE_btn.Hide()
        TheTable.TakeOptions_Listbx.Hide()
        TheTable.CHOW_btn.Hide()
        TheTable.PUNG_btn.Hide()
        TheTable.PAIR_btn.Hide()
        TheTable.KONG_btn.Hide()
        TheTable.Dice_pnl.Hide()
        TheTable.Panel3.Controls.Clear()
    End Sub
    ''' <summary>
    ''' Runs the F &amp; S replacement phase at the start of a hand and then waits for the first
    ''' discard. Racks are visited in seat order East, South, West, North. The East rack is handled
    ''' interactively and waits for GO; the others replace automatically. If a computer rack holds
    ''' the East seat, its dealt hand is checked, and a complete hand or a dealt kong returns at
    ''' once with that reply; otherwise it discards. Every other path returns all zeros.
    ''' </summary>
    Friend Function WaitForReplacements() As Integer()
        Dim DiscardTile As Integer
        Dim JTile(3) As Integer
        Dim TReply(4) As Integer
        Dim p As Integer
        TheTable.Info_txt.AppendText("Start Hand" & vbNewLine)
        StartHandFlag = True
        TheTable.Info_txt.AppendText("F & S Replacement Check" & vbNewLine)
        TReply(0) = 0
        TReply(1) = 0
        TReply(2) = 0
        TReply(3) = 0
        TReply(4) = 0
        For p = 0 To 3
            ' p is a seat wind, so this branch fires on the pass where the East rack's seat comes
            ' up.
            If PlayersWind(Rack.East) = p Then                                                'East Rack
                JTile(0) = ReplacementTileCheck(0)
                TheTable.Info_txt.AppendText("Player Done Replacing" & vbNewLine)
                TheTable.PASS_btn.Text = "GO"
                TheTable.PASS_btn.BackColor = Color.Green
                TheTable.PASS_btn.Enabled = True
                TheTable.PASS_btn.Show()
                PassButtonFlag = False
                TheTable.PassBtn_timer.Enabled = True
                TheTable.PassBtn_timer.Start()
                ' Blocks here, pumping messages, until PassButtonFlag becomes true or the round is
                ' abandoned.
                While Not PassButtonFlag
                    Application.DoEvents()
                    If RoundOverFlag Then PassButtonFlag = True
                End While
                TheTable.PassBtn_timer.Stop()
                TheTable.PassBtn_timer.Enabled = False
                PassButtonFlag = False
                TheTable.PASS_btn.Hide()
                If RoundOverFlag Then Return TReply
            End If

            ' The other racks replace automatically, and the number each replaced is logged.
            If PlayersWind(Rack.South) = p Then                                                'South Rack
                JTile(1) = ReplacementTileCheck(1)
                TheTable.Info_txt.AppendText("Hand(" & 1 & ") took " & JTile(1) & vbNewLine)
            End If
            If PlayersWind(Rack.West) = p Then                                                'West Rack
                JTile(2) = ReplacementTileCheck(2)
                TheTable.Info_txt.AppendText("Hand(" & 2 & ") took " & JTile(2) & vbNewLine)
            End If
            If PlayersWind(Rack.North) = p Then                                               'North Rack
                JTile(3) = ReplacementTileCheck(3)
                TheTable.Info_txt.AppendText("Hand(" & 3 & ") took " & JTile(3) & vbNewLine)
            End If
        Next
        ' When the East rack holds the East seat, that player makes the first move:
        ' DiscardAllowedFlag and the SICWOO and KONG buttons let them declare or discard.
        If PlayersWind(Rack.East) = Wind.East Then
            TheTable.Info_txt.AppendText("Player-Declare or Discard" & vbNewLine)
            DiscardAllowedFlag = True
            TheTable.SICWOO_btn.Show()
            TheTable.KONG_btn.Show()
        Else
            TheTable.Info_txt.AppendText("East-Declare or Discard" & vbNewLine)
            If PlayersWind(Rack.South) = Wind.East Then
                ' Passing -1 as the tile marks this as the dealt-hand check, which lets CheckHand
                ' report SW_DealtHand (15).
                TReply = CheckDraw(Rack.South, -1)
            ElseIf PlayersWind(Rack.West) = Wind.East Then
                TReply = CheckDraw(Rack.West, -1)
            ElseIf PlayersWind(Rack.North) = Wind.East Then
                TReply = CheckDraw(Rack.North, -1)
            End If
            ' A complete dealt hand ends the phase with the East seat as current player, and the
            ' caller receives the reply.
            If TReply(0) = HandReply.SW_DealtHand Then
                SicWooOnDeal = True
                CurrentPlayer = EastWindPlayer
                TheTable.Info_txt.AppendText("East SW on Deal!" & vbNewLine)
                StartHandFlag = True
                Return TReply
            End If
            ' A kong in the dealt hand likewise returns early, with DealtKongFlag set for the
            ' caller.
            If TReply(0) = HandReply.DealtKong Then
                DealtKongFlag = True
                CurrentPlayer = EastWindPlayer
                TheTable.Info_txt.AppendText("East Kong On Deal!" & vbNewLine)
                StartHandFlag = True
                Return TReply
            End If
            '---------Test Replacements F & S with own->---------------------
            TheTable.Discard_lbl.Enabled = True
            ' CheckDraw runs again here, and element 4 of its reply names the tile the computer
            ' East seat throws.
            If PlayersWind(Rack.South) = Wind.East Then
                TReply = CheckDraw(Rack.South, -1)
                DiscardTile = TReply(4)
                DiscardByHand(Rack.South, DiscardTile)
                TheTable.ShowHand(Rack.South)
            ElseIf PlayersWind(Rack.West) = Wind.East Then
                TReply = CheckDraw(Rack.West, -1)
                DiscardTile = TReply(4)
                DiscardByHand(Rack.West, DiscardTile)
                TheTable.ShowHand(Rack.West)
            ElseIf PlayersWind(Rack.North) = Wind.East Then
                TReply = CheckDraw(Rack.North, -1)
                DiscardTile = TReply(4)
                DiscardByHand(Rack.North, DiscardTile)
                TheTable.ShowHand(Rack.North)
            End If
        End If
        Application.DoEvents()
        TheTable.Label_timer.Enabled = True
        TheTable.Label_timer.Start()
        ' DropDiscardInPile sets NewDiscardFlag, so this wait ends on the first discard from any
        ' route, or when the round ends.
        While Not NewDiscardFlag
            TheTable.Discard_lbl.Enabled = True
            Application.DoEvents()
            If RoundOverFlag = True Then NewDiscardFlag = True
        End While
        TheTable.Label_timer.Stop()
        TheTable.Label_timer.Enabled = False
        TReply(0) = 0
        TReply(1) = 0
        TReply(2) = 0
        TReply(3) = 0
        TReply(4) = 0
        If RoundOverFlag Then Return TReply
        TheTable.Discard_lbl.ForeColor = TextColor
        ' Play continues from the East seat once the first discard is down.
        CurrentPlayer = EastWindPlayer
        TheTable.Info_txt.AppendText("F & S Tiles Replaced" & vbNewLine)
        DiscardAllowedFlag = False
        Return TReply
    End Function
    ''' <summary>
    ''' Replaces every F &amp; S tile in one rack's concealed slots and returns how many were
    ''' replaced, or 0 if the round ends during one of the East rack's waits. For the East rack the
    ''' player moves each tile and takes each loose tile by hand. For the other racks each such tile
    ''' goes straight to its fixed slot from FSTileIndex and is replaced from GetNextLooseTileIndex.
    ''' </summary>
    Function ReplacementTileCheck(ByVal ThisRack As Integer) As Integer
        Dim FHt, DTile As Integer
        Dim RCount As Integer
        Dim BTile, DtCnt As Integer
        Dim p As Integer
        Dim DoneListFlag As Boolean = False
        ReplacementTileCheck = 0
        RCount = 0
        DtCnt = 0
        TheTable.DRAW_lbl.Enabled = False
        TheTable.LOOSE_lbl.Enabled = False
        TheTable.Discard_lbl.Enabled = False
        Select Case ThisRack
            Case Rack.East
                DoneListFlag = False
                FHt = PlayersHand(ThisRack, 0)
                ' FHt is the slot the loose tile must fill: the concealed count plus one for the
                ' dealer (for example 14), and the count itself (for example 13) for everyone
                ' else.
                If EastWindPlayer = Rack.East Then FHt = FHt + 1
                Do
                    RCount = 0
                    SortHand(Rack.East)
                    ' After sorting, the F & S tiles, which have the highest numbers (137-144),
                    ' sit at the end, so scanning down from the top slot finds one first.
                    For p = PlayersHand(ThisRack, 0) + 1 To 1 Step -1
                        BTile = PlayersHand(ThisRack, p)
                        If FSTileCheck(BTile) = True Then
                            DTile = p
                            RCount = 1
                            ' Labels 0-7 correspond to slots 33-40, so tile 140 (slot 36) blinks
                            ' label 3.
                            FlashLblIndex = FSTileIndex(BTile) - 33
                            Exit For
                        End If
                    Next
                    DtCnt = DtCnt + RCount
                    If RCount > 0 Then
                        TheTable.FSLabels_timer.Enabled = True
                        TheTable.FSLabels_timer.Start()
                        FSTilePlacedFlag = False
                        ' Waits until FSTilePlacedFlag shows the flashing tile has been placed.
                        While Not FSTilePlacedFlag
                            Application.DoEvents()
                            If RoundOverFlag Then FSTilePlacedFlag = True
                        End While
                        TheTable.FSLabels_timer.Stop()
                        TheTable.FSLabels_timer.Enabled = False
                        FSTilePlacedFlag = False
                        If RoundOverFlag Then Return ReplacementTileCheck
                        TheTable.Label_timer.Enabled = True
                        TheTable.Label_timer.Start()
                        ' Waits until the player has taken the loose tile into slot FHt. LOOSE stays
                        ' lit until then, so each flower already placed gets its loose tile.
                        While PlayersHand(ThisRack, FHt) <= 0
                            TheTable.LOOSE_lbl.Enabled = True
                            Application.DoEvents()
                            If RoundOverFlag = True Then Exit While
                        End While
                        TheTable.Label_timer.Stop()
                        TheTable.Label_timer.Enabled = False
                        TheTable.LOOSE_lbl.ForeColor = TextColor
                        TheTable.LOOSE_lbl.Enabled = False
                        If RoundOverFlag Then Return ReplacementTileCheck
                    Else
                        DoneListFlag = True
                    End If
                    ' A loose tile that is itself an F & S tile keeps the loop going for another
                    ' replacement.
                    If PlayersHand(ThisRack, FHt) > 0 And FSTileCheck(PlayersHand(ThisRack, FHt)) Then
                        DoneListFlag = False
                    End If
                    Application.DoEvents()
                Loop Until DoneListFlag = True And PlayersHand(ThisRack, FHt) > 0
            Case Rack.South, Rack.West, Rack.North
                ' Loose tiles can be F & S tiles too, so the rack is rescanned until a pass finds
                ' none.
                Do
                    RCount = 0
                    ' Counting first decides whether a replacement pass is needed at all.
                    For p = 1 To PlayersHand(ThisRack, 0) + 1
                        If FSTileCheck(PlayersHand(ThisRack, p)) = True Then RCount = RCount + 1
                    Next
                    DtCnt = DtCnt + RCount
                    If RCount > 0 Then
                        DoneListFlag = False
                        For p = 1 To PlayersHand(ThisRack, 0) + 1
                            BTile = PlayersHand(ThisRack, p)
                            If FSTileCheck(BTile) = True Then
                                ' Each F & S tile moves to its own slot 33-40, and its concealed
                                ' slot is refilled from the loose end of the wall in the same
                                ' step.
                                PlayersHand(ThisRack, FSTileIndex(BTile)) = BTile
                                PlayersHand(ThisRack, p) = GetNextLooseTileIndex()
                            End If
                        Next
                    Else
                        DoneListFlag = True
                    End If
                Loop While DoneListFlag = False
        End Select
        ' Sorting afterwards brings the new loose tiles into order before the rack is redrawn.
        SortHand(ThisRack)
        TheTable.ShowHand(ThisRack)

        Return DtCnt
    End Function
    ''' <summary>
    ''' Clears the first slot, among concealed slots 1 to count+1, that holds TTile, closes the gap,
    ''' puts the tile on the discard pile and shows the discarder's seat wind.
    ''' </summary>
    Sub DiscardByHand(ByVal TPlayer As Integer, ByVal TTile As Integer)
        Dim p As Integer
        Dim DTile, DLoc As Integer
        DLoc = 1                                            'Default Dummy Location
        For p = 1 To PlayersHand(TPlayer, 0) + 1            'Locate Discard
            DTile = PlayersHand(TPlayer, p)                 'Get Discard Location
            If TTile = DTile Then
                PlayersHand(TPlayer, p) = 0                     'Delete Discard from Hand
                DLoc = p                                        'Save Discard Location for Pile
                Exit For
            End If
        Next
        ShiftTilesLeft(TPlayer, DLoc)
        DropDiscardInPile(TPlayer, TTile)
        TheTable.Discard_txt.Text = WindNames(PlayersWind(TPlayer))
    End Sub
    ''' <summary>
    ''' Evaluates TPlayer's rack with another rack's discard TTile; FPlayer decides whether a chow
    ''' is allowed.
    ''' </summary>
    Function CheckDiscard(ByVal TPlayer As Integer, ByVal TTile As Integer, ByVal FPlayer As Integer) As Integer()
        Dim HandReply(4) As Integer                             'TP Reply Array
        HandReply = CheckHand(TPlayer, TTile, FPlayer)
        Return HandReply
    End Function
    ''' <summary>
    ''' Evaluates TPlayer's rack after a draw. Passing the same rack as both ends is what CheckHand
    ''' reads as a draw, and a tile of -1 asks for the dealt-hand check.
    ''' </summary>
    Function CheckDraw(ByVal TPlayer As Integer, ByVal DrwTile As Integer) As Integer()
        Dim HandReply(4) As Integer                             'TP Reply Array
        HandReply = CheckHand(TPlayer, DrwTile, TPlayer)
        Return HandReply
    End Function
    ''' <summary>
    ''' Splits the rack's concealed tiles plus one tile into groups and returns a reply. Element 0
    ''' is a HandReply code, elements 1-3 are the hand tiles that go with the tile, and element 4 is
    ''' a tile to discard or the tile that completes a kong. A copy of the hand is sorted and
    ''' scanned in a fixed order for kongs, pungs, pairs, chows and two-tile sequences, and each
    ''' position gets a tag in LocHand; untagged tiles become singles. With no singles and one pair
    ''' covering count+1 tiles, the reply becomes a winning code; otherwise MakeDiscardList picks a
    ''' discard.
    ''' </summary>
    Function CheckHand(ByVal ToPlayer As Integer, ByVal DTile As Integer, ByVal FromPlayer As Integer) As Integer()
        Dim DrwLtr, DrwDTile, MovDTile As Integer           'Draw/Move Letters/Tiles
        Dim DrwFlag, MovFlag As Boolean                  'Draw/Move Letters/Tiles
        Dim PGType As Integer
        Dim Pair_Cnt As Integer
        Dim Kong_Cnt As Integer
        Dim Pung_Cnt As Integer
        Dim Chow_Cnt As Integer
        Dim ChowFlag As Boolean
        Dim GrpCnt As Integer
        Dim MMin As Integer
        Dim MatchCnt As Integer
        Dim RWeight As Integer
        Dim [ME] As Integer
        Dim TpkChLoc, PtnNum As Integer
        Dim SuitCode, SuitCodeNext, SuitCodeNext2 As Integer
        Dim TpkLoc As Integer
        Dim Miscnt As Integer
        Dim SeqCnt As Integer
        Dim tc As String
        Dim p As Integer
        Dim ThisHand(4) As Integer
        Dim LocHand() As String
        Dim TmpHand() As Integer
        Dim DisTile As Integer
        Dim KongPtnNum As Integer
        Dim SicWooOnCheck As Integer
        Dim HandReply(4) As Integer                             'TP Reply Array
        DrwFlag = False
        ChowFlag = False
        HandReply(0) = 0
        HandReply(1) = 0
        HandReply(2) = 0
        HandReply(3) = 0
        HandReply(4) = 0
        Miscnt = 0
        SicWooOnCheck = 0
        RWeight = 0
        PGType = 0
        [ME] = 0                                                'Loc Pair Var
        Chow_Cnt = 0
        Kong_Cnt = 0
        TpkChLoc = 0
        KongPtnNum = 0
        MMin = 0
        DisTile = 0
        SeqCnt = 0
        SuitCodeNext = 0
        ' A negative tile marks the start-of-hand check. It matters further down, where DTile < 0
        ' turns a complete hand into SW_DealtHand.
        If DTile < 1 Then                                       'At Start Deal
            DrwFlag = False
            DrwDTile = 0
            MovDTile = 0
        End If
        ' On a draw the tile is taken to be already in the rack's last slot, so DrwDTile only
        ' identifies it. On a discard the tile becomes MovDTile and is written into the copy
        ' below.
        If ToPlayer = FromPlayer Then                           'Evaluate Draw
            DrwFlag = True
            DrwDTile = DTile
            ChowFlag = True
        Else                                                    'Evaluate Move
            DrwFlag = False
            MovDTile = DTile
            ' A chow from a discard is allowed only from the rack numbered one below, for example
            ' South (1) claiming from East (0).
            If ToPlayer - 1 = FromPlayer Then ChowFlag = True
        End If
        SortHand(ToPlayer)                                      'Sort Hand
        Kong_Cnt = 0                                            'Reset Kong Counter
        Pair_Cnt = 0
        Pung_Cnt = 0
        MatchCnt = 0
        If DrwFlag = True Then                                  'Check Add to Kong
            ' A drawn tile matching an exposed pung is returned straight away as AddKong (3), with
            ' the group number in element 1.
            DrwLtr = AddKongCheck(ToPlayer, DrwDTile)
            If DrwLtr > 0 Then
                TheTable.Info_txt.AppendText(ToPlayer & ":Kong" & vbNewLine)
                HandReply(0) = 3
                HandReply(1) = DrwLtr
                HandReply(2) = 0
                HandReply(3) = 0
                HandReply(4) = DrwDTile
                Return HandReply
            End If
        End If
        ' LocHand and TmpHand have one element per position 0 to count+1; position 0 is unused.
        ReDim LocHand(PlayersHand(ToPlayer, 0) + 1)
        ReDim TmpHand(PlayersHand(ToPlayer, 0) + 1)             'Get Hand
        For p = 1 To PlayersHand(ToPlayer, 0) + 1
            TmpHand(p) = PlayersHand(ToPlayer, p)
        Next
        ' For a discard, the candidate tile replaces whatever is in slot count+1 of the copy.
        If DrwFlag = False Then TmpHand(PlayersHand(ToPlayer, 0) + 1) = MovDTile
        TmpHand = TmpEvalHandSort(TmpHand, PlayersHand(ToPlayer, 0))
        ' With one concealed tile left, the hand plus the tile can only be a pair: 14 on a draw,
        ' 13 on a discard.
        If PlayersHand(ToPlayer, 0) = 1 Then                    'First Hand Test
            ThisHand(0) = GetTileImageIndex(TmpHand(1))
            ThisHand(1) = GetTileImageIndex(TmpHand(2))
            If ThisHand(0) = ThisHand(1) Then
                Pair_Cnt = Pair_Cnt + 1
                If DrwFlag = True Then
                    HandReply(0) = 14
                Else
                    HandReply(0) = 13
                End If
                LocHand(1) = "PAIR" & HonorsTypeCode(TmpHand(1), ToPlayer)
                LocHand(2) = "PAIR" & HonorsTypeCode(TmpHand(2), ToPlayer)
                If MovDTile = TmpHand(1) Or DrwDTile = TmpHand(1) Then
                    HandReply(1) = TmpHand(2)
                    HandReply(2) = 0
                    HandReply(3) = 0
                    HandReply(4) = 0
                End If
                If MovDTile = TmpHand(2) Or DrwDTile = TmpHand(2) Then
                    HandReply(1) = TmpHand(1)
                    HandReply(2) = 0
                    HandReply(3) = 0
                    HandReply(4) = 0
                End If
                Return HandReply
            End If
        End If
        If PlayersHand(ToPlayer, 0) >= 4 Then
            ' Four equal images in a row form a kong. If the tile being judged is one of them, the
            ' reply is ConKong (5) on a draw or ExpKong (4) on a discard. If the kong does not
            ' contain the tile's face, it is reported as DealtKong (6) with all four tiles.
            For p = 1 To PlayersHand(ToPlayer, 0) - 2            'Search by First tile
                ThisHand(0) = GetTileImageIndex(TmpHand(p))
                ThisHand(1) = GetTileImageIndex(TmpHand(p + 1))
                ThisHand(2) = GetTileImageIndex(TmpHand(p + 2))
                ThisHand(3) = GetTileImageIndex(TmpHand(p + 3))
                If ThisHand(0) = ThisHand(1) And ThisHand(0) = ThisHand(2) And ThisHand(0) = ThisHand(3) Then
                    Kong_Cnt = Kong_Cnt + 1
                    If DrwFlag = True Then
                        HandReply(0) = 5
                    Else
                        HandReply(0) = 4
                    End If
                    LocHand(p) = "KONG" & HonorsTypeCode(TmpHand(p), ToPlayer)
                    LocHand(p + 1) = "KONG" & HonorsTypeCode(TmpHand(p + 1), ToPlayer)
                    LocHand(p + 2) = "KONG" & HonorsTypeCode(TmpHand(p + 2), ToPlayer)
                    LocHand(p + 3) = "KONG" & HonorsTypeCode(TmpHand(p + 3), ToPlayer)
                    If MovDTile = TmpHand(p) Or DrwDTile = TmpHand(p) Then
                        HandReply(1) = TmpHand(p + 1)
                        HandReply(2) = TmpHand(p + 2)
                        HandReply(3) = TmpHand(p + 3)
                        HandReply(4) = TmpHand(p)
                    End If
                    If MovDTile = TmpHand(p + 1) Or DrwDTile = TmpHand(p + 1) Then
                        HandReply(1) = TmpHand(p)
                        HandReply(2) = TmpHand(p + 2)
                        HandReply(3) = TmpHand(p + 3)
                        HandReply(4) = TmpHand(p + 1)
                    End If
                    If MovDTile = TmpHand(p + 2) Or DrwDTile = TmpHand(p + 2) Then
                        HandReply(1) = TmpHand(p)
                        HandReply(2) = TmpHand(p + 1)
                        HandReply(3) = TmpHand(p + 3)
                        HandReply(4) = TmpHand(p + 2)
                    End If
                    If MovDTile = TmpHand(p + 3) Or DrwDTile = TmpHand(p + 3) Then
                        HandReply(1) = TmpHand(p)
                        HandReply(2) = TmpHand(p + 1)
                        HandReply(3) = TmpHand(p + 2)
                        HandReply(4) = TmpHand(p + 3)
                    End If
                    MovFlag = False
                    ' The comparison is by face, so any copy of the tile's face counts as part of
                    ' the kong.
                    If GetTileImageIndex(DTile) = ThisHand(0) Then
                        Exit For
                    Else
                        MovFlag = True
                        HandReply(0) = 6
                        HandReply(1) = TmpHand(p)
                        HandReply(2) = TmpHand(p + 1)
                        HandReply(3) = TmpHand(p + 2)
                        HandReply(4) = TmpHand(p + 3)
                        Exit For
                    End If
                End If
            Next
            If HandReply(0) > 0 Then
                TheTable.Info_txt.AppendText(ToPlayer & ":Kong" & vbNewLine)
                ' A kong containing the tile is returned, and so is any kong found on a draw or
                ' when DTile is 0. A kong found while judging another rack's discard is dropped,
                ' and the scan continues.
                If HandReply(0) < 6 Then Return HandReply
                If DrwFlag = True Then Return HandReply
                If DTile = 0 Then Return HandReply
                HandReply(0) = 0
                HandReply(1) = 0
                HandReply(2) = 0
                HandReply(3) = 0
                HandReply(4) = 0
            End If
            ThisHand(0) = GetTileImageIndex(TmpHand(1))   'T1
            ThisHand(1) = GetTileImageIndex(TmpHand(2))   'T2
            ThisHand(2) = GetTileImageIndex(TmpHand(3))  'T3
            ThisHand(3) = GetTileImageIndex(TmpHand(4))  'T4
            ' Pungs are looked for in three places: the first three tiles, any three in the middle
            ' with a different face on each side, and the last three. A run of four equal faces is
            ' not counted as a pung here, because both neighbour tests fail.
            If ThisHand(0) = ThisHand(1) And ThisHand(1) = ThisHand(2) And ThisHand(2) <> ThisHand(3) Then           'Pung 1-2-3
                Pung_Cnt = Pung_Cnt + 1
                If LocHand(1) = "" Then LocHand(1) = "PUNG" & HonorsTypeCode(TmpHand(1), ToPlayer)
                If LocHand(2) = "" Then LocHand(2) = "PUNG" & HonorsTypeCode(TmpHand(2), ToPlayer)
                If LocHand(3) = "" Then LocHand(3) = "PUNG" & HonorsTypeCode(TmpHand(3), ToPlayer)
                ' SicWooOnCheck remembers which kind of group the drawn tile completed (1 chow, 2
                ' pung, 3 pair), and the winning code chosen later depends on it.
                If DrwDTile = TmpHand(1) Or DrwDTile = TmpHand(2) Or DrwDTile = TmpHand(3) Then SicWooOnCheck = 2
                ' Only the first matching group claims the discard; an ExpPung (2) reply lists the
                ' two hand tiles that go with it.
                If HandReply(0) = 0 Then
                    If MovDTile = TmpHand(1) Then
                        HandReply(1) = TmpHand(2)
                        HandReply(2) = TmpHand(3)
                        HandReply(0) = 2
                    End If
                    If MovDTile = TmpHand(2) Then
                        HandReply(1) = TmpHand(1)
                        HandReply(2) = TmpHand(3)
                        HandReply(0) = 2
                    End If
                    If MovDTile = TmpHand(3) Then
                        HandReply(1) = TmpHand(1)
                        HandReply(2) = TmpHand(2)
                        HandReply(0) = 2
                    End If
                End If
            End If
            ' p runs only to count-3, so the right-hand neighbour at p+4 stays within position
            ' count+1.
            For p = 1 To PlayersHand(ToPlayer, 0) - 3            'Search by Second tile
                ThisHand(0) = GetTileImageIndex(TmpHand(p))   'T1
                ThisHand(1) = GetTileImageIndex(TmpHand(p + 1))  'T2
                ThisHand(2) = GetTileImageIndex(TmpHand(p + 2))  'T3
                ThisHand(3) = GetTileImageIndex(TmpHand(p + 3))  'T4
                ThisHand(4) = GetTileImageIndex(TmpHand(p + 4))  'T5
                If ThisHand(0) <> ThisHand(1) And ThisHand(1) = ThisHand(2) And ThisHand(2) = ThisHand(3) And ThisHand(3) <> ThisHand(4) Then           'Pung 2-3-4
                    Pung_Cnt = Pung_Cnt + 1
                    If LocHand(p + 1) = "" Then LocHand(p + 1) = "PUNG" & HonorsTypeCode(TmpHand(p + 1), ToPlayer)
                    If LocHand(p + 2) = "" Then LocHand(p + 2) = "PUNG" & HonorsTypeCode(TmpHand(p + 2), ToPlayer)
                    If LocHand(p + 3) = "" Then LocHand(p + 3) = "PUNG" & HonorsTypeCode(TmpHand(p + 3), ToPlayer)
                    If DrwDTile = TmpHand(p + 1) Or DrwDTile = TmpHand(p + 2) Or DrwDTile = TmpHand(p + 3) Then SicWooOnCheck = 2
                    If HandReply(0) = 0 Then
                        If MovDTile = TmpHand(p + 1) Then
                            HandReply(1) = TmpHand(p + 2)
                            HandReply(2) = TmpHand(p + 3)
                            HandReply(0) = 2
                        End If
                        If MovDTile = TmpHand(p + 2) Then
                            HandReply(1) = TmpHand(p + 1)
                            HandReply(2) = TmpHand(p + 3)
                            HandReply(0) = 2
                        End If
                        If MovDTile = TmpHand(p + 3) Then
                            HandReply(1) = TmpHand(p + 1)
                            HandReply(2) = TmpHand(p + 2)
                            HandReply(0) = 2
                        End If
                    End If
                End If
            Next
            ' The last three are positions count-1 to count+1, checked against position count-2;
            ' for a count of 13 that means 12-14 against 11.
            ThisHand(0) = GetTileImageIndex(TmpHand(PlayersHand(ToPlayer, 0) - 2)) 'T(N-2)
            ThisHand(1) = GetTileImageIndex(TmpHand(PlayersHand(ToPlayer, 0) - 1)) 'T(N-1)
            ThisHand(2) = GetTileImageIndex(TmpHand(PlayersHand(ToPlayer, 0))) 'T(N)
            ThisHand(3) = GetTileImageIndex(TmpHand(PlayersHand(ToPlayer, 0) + 1)) 'T(N+1)
            If ThisHand(0) <> ThisHand(1) And ThisHand(1) = ThisHand(2) And ThisHand(2) = ThisHand(3) Then          'Pung Last 3 Tiles
                Pung_Cnt = Pung_Cnt + 1
                If LocHand(PlayersHand(ToPlayer, 0) - 1) = "" Then LocHand(PlayersHand(ToPlayer, 0) - 1) = "PUNG" & HonorsTypeCode(TmpHand(PlayersHand(ToPlayer, 0) - 1), ToPlayer)
                If LocHand(PlayersHand(ToPlayer, 0)) = "" Then LocHand(PlayersHand(ToPlayer, 0)) = "PUNG" & HonorsTypeCode(TmpHand(PlayersHand(ToPlayer, 0)), ToPlayer)
                If LocHand(PlayersHand(ToPlayer, 0) + 1) = "" Then LocHand(PlayersHand(ToPlayer, 0) + 1) = "PUNG" & HonorsTypeCode(TmpHand(PlayersHand(ToPlayer, 0) + 1), ToPlayer)
                If DrwDTile = TmpHand(PlayersHand(ToPlayer, 0) - 1) Or DrwDTile = TmpHand(PlayersHand(ToPlayer, 0)) Or DrwDTile = TmpHand(PlayersHand(ToPlayer, 0) + 1) Then SicWooOnCheck = 2
                If HandReply(0) = 0 Then
                    If MovDTile = TmpHand(PlayersHand(ToPlayer, 0) - 1) Then
                        HandReply(1) = TmpHand(PlayersHand(ToPlayer, 0))
                        HandReply(2) = TmpHand(PlayersHand(ToPlayer, 0) + 1)
                        HandReply(0) = 2
                    End If
                    If MovDTile = TmpHand(PlayersHand(ToPlayer, 0)) Then
                        HandReply(1) = TmpHand(PlayersHand(ToPlayer, 0) - 1)
                        HandReply(2) = TmpHand(PlayersHand(ToPlayer, 0) + 1)
                        HandReply(0) = 2
                    End If
                    If MovDTile = TmpHand(PlayersHand(ToPlayer, 0) + 1) Then
                        HandReply(1) = TmpHand(PlayersHand(ToPlayer, 0) - 1)
                        HandReply(2) = TmpHand(PlayersHand(ToPlayer, 0))
                        HandReply(0) = 2
                    End If
                End If
            End If
            ThisHand(0) = GetTileImageIndex(TmpHand(1))
            ThisHand(1) = GetTileImageIndex(TmpHand(2))
            ThisHand(2) = GetTileImageIndex(TmpHand(3))
            ' Pairs use the same three-place scan, with a different face required on both sides,
            ' so two tiles of a pung or kong are not also counted as a pair. PtnNum keeps the
            ' start of the last pair found.
            If ThisHand(0) = ThisHand(1) And ThisHand(1) <> ThisHand(2) Then             'Pair S1-S2
                Pair_Cnt = Pair_Cnt + 1
                PtnNum = 1
                If LocHand(1) = "" Then LocHand(1) = "PAIR" & HonorsTypeCode(TmpHand(1), ToPlayer)
                If LocHand(2) = "" Then LocHand(2) = "PAIR" & HonorsTypeCode(TmpHand(2), ToPlayer)
                If DrwDTile = TmpHand(1) Or DrwDTile = TmpHand(2) Then SicWooOnCheck = 3
            End If
            For p = 1 To PlayersHand(ToPlayer, 0) - 2            'Pair S2-S4
                ThisHand(0) = GetTileImageIndex(TmpHand(p))
                ThisHand(1) = GetTileImageIndex(TmpHand(p + 1))
                ThisHand(2) = GetTileImageIndex(TmpHand(p + 2))
                ThisHand(3) = GetTileImageIndex(TmpHand(p + 3))
                If ThisHand(0) <> ThisHand(1) And ThisHand(1) = ThisHand(2) And ThisHand(2) <> ThisHand(3) Then
                    Pair_Cnt = Pair_Cnt + 1
                    PtnNum = p + 1
                    If LocHand(p + 1) = "" Then LocHand(p + 1) = "PAIR" & HonorsTypeCode(TmpHand(p + 1), ToPlayer)
                    If LocHand(p + 2) = "" Then LocHand(p + 2) = "PAIR" & HonorsTypeCode(TmpHand(p + 2), ToPlayer)
                    If DrwDTile = TmpHand(p + 1) Or DrwDTile = TmpHand(p + 2) Then SicWooOnCheck = 3
                End If
            Next
            ThisHand(0) = GetTileImageIndex(TmpHand(PlayersHand(ToPlayer, 0) - 1)) 'Last Pair S(N-1)-S(N)
            ThisHand(1) = GetTileImageIndex(TmpHand(PlayersHand(ToPlayer, 0)))          'S(N)-S(N+1)
            ThisHand(2) = GetTileImageIndex(TmpHand(PlayersHand(ToPlayer, 0) + 1)) 'S(N)-S(N+1)
            If ThisHand(0) <> ThisHand(1) And ThisHand(1) = ThisHand(2) Then             'Last Pair
                Pair_Cnt = Pair_Cnt + 1
                PtnNum = PlayersHand(ToPlayer, 0)
                If LocHand(PlayersHand(ToPlayer, 0)) = "" Then LocHand(PlayersHand(ToPlayer, 0)) = "PAIR" & HonorsTypeCode(TmpHand(PlayersHand(ToPlayer, 0)), ToPlayer)
                If LocHand(PlayersHand(ToPlayer, 0) + 1) = "" Then LocHand(PlayersHand(ToPlayer, 0) + 1) = "PAIR" & HonorsTypeCode(TmpHand(PlayersHand(ToPlayer, 0) + 1), ToPlayer)
                If DrwDTile = TmpHand(PlayersHand(ToPlayer, 0)) Or DrwDTile = TmpHand(PlayersHand(ToPlayer, 0) + 1) Then SicWooOnCheck = 3
            End If
            ' A chow is three consecutive images of one suit whose positions are still untagged,
            ' so tiles already used by a kong, pung or pair are not reused. Its tag is CHOW plus a
            ' running count, with -D and the position added when the discard is one of the three,
            ' for example CHOW2-D7. p then skips past the chow.
            For p = 1 To PlayersHand(ToPlayer, 0) - 1           'Chow
                ThisHand(0) = GetTileImageIndex(TmpHand(p))
                SuitCode = GetTileSuitCode(TmpHand(p))
                ThisHand(1) = GetTileImageIndex(TmpHand(p + 1))
                SuitCodeNext = GetTileSuitCode(TmpHand(p + 1))
                ThisHand(2) = GetTileImageIndex(TmpHand(p + 2))
                SuitCodeNext2 = GetTileSuitCode(TmpHand(p + 2))
                If SuitCode > 0 And SuitCode = SuitCodeNext And SuitCodeNext = SuitCodeNext2 Then
                    If ThisHand(1) = ThisHand(0) + 1 And ThisHand(2) = ThisHand(1) + 1 Then
                        If LocHand(p) = "" And LocHand(p + 1) = "" And LocHand(p + 2) = "" Then 'Check to See if used as Pung
                            Chow_Cnt = Chow_Cnt + 1                 'Yes Add Chow to Count
                            tc = "CHOW" & Chow_Cnt
                            If MovDTile = TmpHand(p) Then tc = tc & "-D" & p
                            If MovDTile = TmpHand(p + 1) Then tc = tc & "-D" & p + 1
                            If MovDTile = TmpHand(p + 2) Then tc = tc & "-D" & p + 2
                            LocHand(p) = tc
                            LocHand(p + 1) = tc
                            LocHand(p + 2) = tc
                            If DrwDTile = TmpHand(p) Or DrwDTile = TmpHand(p + 1) Or DrwDTile = TmpHand(p + 2) Then SicWooOnCheck = 1
                            If HandReply(0) = 0 Then
                                If MovDTile = TmpHand(p) Then
                                    HandReply(1) = TmpHand(p + 1)
                                    HandReply(2) = TmpHand(p + 2)
                                    HandReply(0) = 1
                                End If
                                If MovDTile = TmpHand(p + 1) Then
                                    HandReply(1) = TmpHand(p)
                                    HandReply(2) = TmpHand(p + 2)
                                    HandReply(0) = 1
                                End If
                                If MovDTile = TmpHand(p + 2) Then
                                    HandReply(1) = TmpHand(p)
                                    HandReply(2) = TmpHand(p + 1)
                                    HandReply(0) = 1
                                End If
                            End If
                            p = p + 2
                        End If
                    End If
                End If
            Next
        End If
        ' Adjacent untagged tiles one face apart in the same suit are tagged SEQ-p as partial
        ' chows, so MakeDiscardList keeps them longer than plain singles.
        For p = 1 To PlayersHand(ToPlayer, 0)          'Search for Sequences
            ThisHand(0) = GetTileImageIndex(TmpHand(p))
            SuitCode = GetTileSuitCode(TmpHand(p))
            ThisHand(1) = GetTileImageIndex(TmpHand(p + 1))
            SuitCodeNext = GetTileSuitCode(TmpHand(p + 1))
            If SuitCode > 0 And SuitCode = SuitCodeNext Then
                If ThisHand(1) = ThisHand(0) + 1 Then
                    SeqCnt = SeqCnt + 1
                    If LocHand(p) = "" Then LocHand(p) = "SEQ-" & p
                    If LocHand(p + 1) = "" Then LocHand(p + 1) = "SEQ-" & p
                End If
            End If
        Next
        ' Whatever is still untagged is a single, tagged S plus its honour code, for example
        ' S-MID; Miscnt counts these.
        For p = 1 To PlayersHand(ToPlayer, 0) + 1 'Uncovent Rest
            If LocHand(p) = "" Then
                Miscnt = Miscnt + 1
                LocHand(p) = "S" & HonorsTypeCode(TmpHand(p), ToPlayer)
            End If
        Next
        ' With no singles left, the hand may be complete: exactly one pair plus the pungs and
        ' chows must cover count+1 tiles. For a count of 13, four groups and a pair give 4*3 + 2 =
        ' 14.
        If Miscnt = 0 Then                   'All Tiles in Combo
            PGType = 0
            GrpCnt = GrpCnt + Pung_Cnt
            GrpCnt = GrpCnt + Chow_Cnt
            If Pair_Cnt = 1 And Chow_Cnt < 5 And GrpCnt < 5 Then
                PGType = Pung_Cnt * 3 + Chow_Cnt * 3 + Pair_Cnt * 2
            End If
            If PGType = PlayersHand(ToPlayer, 0) + 1 Then
                ' A claimed chow or pung that completes the hand becomes SW_ExpChow (7) or
                ' SW_ExpPung (9).
                If HandReply(0) = 1 Then HandReply(0) = 7
                If HandReply(0) = 2 Then HandReply(0) = 9
                If HandReply(0) = 0 And DTile < 0 Then HandReply(0) = 15
                If HandReply(0) = 0 Then
                    Select Case SicWooOnCheck
                        Case 0
                            HandReply(0) = 11
                        Case 1
                            HandReply(0) = 8
                        Case 2
                            HandReply(0) = 10
                        Case 3
                            HandReply(0) = 12
                    End Select
                    ' For a win finished by the pair, element 1 gets the other tile of the pair
                    ' that starts at PtnNum.
                    If MovDTile = TmpHand(PtnNum) Or DrwDTile = TmpHand(PtnNum) Then
                        HandReply(1) = TmpHand(PtnNum + 1)
                        HandReply(2) = 0
                        HandReply(3) = 0
                    End If
                    If MovDTile = TmpHand(PtnNum + 1) Or DrwDTile = TmpHand(PtnNum + 1) Then
                        HandReply(1) = TmpHand(PtnNum)
                        HandReply(2) = 0
                        HandReply(3) = 0
                    End If
                End If
            End If
        End If
        ' Replies that do not win get a discard choice in element 4. On a plain draw, any tile may
        ' be chosen, and the fallback is the last slot. For a claimed chow or pung, the claimed
        ' tile is excluded and the fallback is slot count. A chow offered to a rack that may not
        ' chow is reset to 0.
        Select Case HandReply(0)
            Case 0
                If DrwFlag = True Then
                    TpkLoc = MakeDiscardList(ToPlayer, LocHand, TmpHand, 0, ChowFlag)
                    If TpkLoc = 0 Then TpkLoc = PlayersHand(ToPlayer, PlayersHand(ToPlayer, 0) + 1)
                    HandReply(4) = TpkLoc
                Else
                    HandReply(4) = 0
                End If
            Case 1
                If ChowFlag = False Then
                    HandReply(0) = 0
                Else
                    TpkLoc = MakeDiscardList(ToPlayer, LocHand, TmpHand, MovDTile, ChowFlag)
                    If TpkLoc = 0 Then TpkLoc = PlayersHand(ToPlayer, PlayersHand(ToPlayer, 0))
                    HandReply(4) = TpkLoc
                End If
            Case 2
                TpkLoc = MakeDiscardList(ToPlayer, LocHand, TmpHand, MovDTile, ChowFlag)
                If TpkLoc = 0 Then TpkLoc = PlayersHand(ToPlayer, PlayersHand(ToPlayer, 0))
                HandReply(4) = TpkLoc
            Case 3, 4, 5, 6
            Case 7
                HandReply(4) = 0
            Case 8
                HandReply(4) = 0
            Case 9
                HandReply(4) = 0
            Case 10
                HandReply(4) = 0
            Case 11
                HandReply(4) = 0
            Case 12
                HandReply(4) = 0
            Case 13, 14
            Case 15
                HandReply(4) = 0
        End Select
        Return HandReply
    End Function
    ''' <summary>
    ''' Carries out a computer rack's claim of the newest discard. For a chow or pung (codes 1, 2,
    ''' 7, 9), the discard goes into the first empty block start among 15, 19, 23 and 27, and the
    ''' hand tiles from Reply(1) and Reply(2) follow it. For a pair (11, 13), the tiles go into
    ''' slots 31 and 32. Every other code returns before the sort and redraw.
    ''' </summary>
    Sub TakeDiscard(ByVal TPlayer As Integer, ByVal Reply() As Integer)
        Dim DTile, DefTile, DiscardLoc, TPKTile As Integer
        Dim AName As Label
        Dim p, HRetAll As Integer
        ' DefTile is the concealed count before the take, and the searches run over slots 1 to
        ' DefTile+1.
        DefTile = PlayersHand(TPlayer, 0)               'Default Tile Selection
        HRetAll = Reply(0)                              'Hand Choice Make
        ' The newest discard sits at NextDiscardTileIndex - 1; DragDiscardFromPile then removes it
        ' from the pile.
        DTile = DiscardPile(NextDiscardTileIndex - 1)  'Get Tile for Pile
        DragDiscardFromPile(TPlayer, DTile)             'Take Tile into Hand

        Select Case HRetAll                             'Place Dummies in Hand
            Case 1, 2, 7, 9                             'EXPCHOW,EXPPUNG,CCCHOW,SCPUNG
                For p = 15 To 27 Step 4
                    TPKTile = PlayersHand(TPlayer, p)   'Use 1st Blank Tile Location
                    If TPKTile = 0 Then
                        Select Case TPlayer
                            Case 1
                                AName = SouthRack.Controls.Item(p - 1)
                            Case 2
                                AName = WestRack.Controls.Item(p - 1)
                            Case 3
                                AName = NorthRack.Controls.Item(p - 1)
                        End Select
                        PlayersHand(TPlayer, p) = DTile
                        DiscardLoc = p
                        Exit For
                    End If
                Next
                ' Each hand tile is removed and its gap closed immediately, so the second search
                ' runs over the already shifted hand.
                For p = 1 To DefTile + 1 'Check to see if tiles exist in hand
                    TPKTile = PlayersHand(TPlayer, p)
                    If Reply(1) = TPKTile Then
                        PlayersHand(TPlayer, DiscardLoc + 1) = TPKTile
                        PlayersHand(TPlayer, p) = 0
                        ShiftTilesLeft(TPlayer, p)
                        Exit For
                    End If
                Next
                For p = 1 To DefTile + 1 'Check to see if tiles exist in hand
                    TPKTile = PlayersHand(TPlayer, p)
                    If Reply(2) = TPKTile Then
                        PlayersHand(TPlayer, DiscardLoc + 2) = TPKTile
                        PlayersHand(TPlayer, p) = 0
                        ShiftTilesLeft(TPlayer, p)
                        Exit For
                    End If
                Next
                ' PerformClick runs the button's Click handler as if it had been pressed. The
                ' button is enabled and shown first, because PerformClick does nothing on a button
                ' that cannot be selected.
                If HRetAll = 1 Or HRetAll = 7 Then      'EXPCHOW,CCCHOW
                    TheTable.CHOW_btn.Enabled = True
                    TheTable.CHOW_btn.Show()
                    TheTable.CHOW_btn.PerformClick()
                    TheTable.CHOW_btn.Hide()
                    TheTable.CHOW_btn.Enabled = False
                Else
                    TheTable.PUNG_btn.Enabled = True
                    TheTable.PUNG_btn.Show()
                    TheTable.PUNG_btn.PerformClick()
                    TheTable.PUNG_btn.Hide()
                    TheTable.PUNG_btn.Enabled = False
                End If
            Case 11, 13                                 'EXPPAIR,CONPAIR
                PlayersHand(TPlayer, 31) = DTile
                For p = 1 To DefTile + 1 'Check to see if tiles exist in hand
                    TPKTile = PlayersHand(TPlayer, p)
                    If Reply(1) = TPKTile Then
                        PlayersHand(TPlayer, 32) = TPKTile
                        PlayersHand(TPlayer, p) = 0
                        ShiftTilesLeft(TPlayer, p)
                        Exit For
                    End If
                Next
                TheTable.PAIR_btn.Enabled = True
                TheTable.PAIR_btn.Show()
                TheTable.PAIR_btn.PerformClick()
                TheTable.PAIR_btn.Hide()
                TheTable.PAIR_btn.Enabled = False
            Case 3, 4, 5, 6, 8, 10, 12                  'SW Ended
                Exit Sub
            Case Else
                Exit Sub
        End Select
        SortHand(TPlayer)
        TheTable.ShowHand(TPlayer)
    End Sub
    ''' <summary>
    ''' Chooses a discard from the tags CheckHand built, trying tiers in order until one has a
    ''' candidate. The order is middle-suit singles, end singles, plain wind singles, dragon
    ''' singles, own or prevailing wind singles, own-and-prevailing wind singles, partial sequences,
    ''' chows holding the claimed tile (only when chowing is not allowed), any chow, then pairs from
    ''' middle up to own-and-prevailing wind. Most tiers skip tiles equal to Dtile. The lowest
    ''' position in the first non-empty tier is returned; 0 means no tier had a candidate.
    ''' </summary>
    Function MakeDiscardList(ByVal TPlayer As Integer, ByVal eHand() As String, ByVal tHand() As Integer, ByVal Dtile As Integer, ByVal ChowFlag As Boolean) As Integer
        Dim dList() As Integer
        Dim ListCnt As Integer
        ReDim dList(PlayersHand(TPlayer, 0) + 1)
        Dim p As Integer
        ListCnt = 0
        For p = 1 To PlayersHand(TPlayer, 0) + 1
            ' If the only singles are tagged S-END and S-WND, for example, the first S-END tile is
            ' returned before any wind is considered.
            If eHand(p) = "S-MID" And tHand(p) <> Dtile Then
                ListCnt = ListCnt + 1
                dList(p) = tHand(p)
            End If
        Next
        If ListCnt = 0 Then
            For p = 1 To PlayersHand(TPlayer, 0) + 1
                If eHand(p) = "S-END" And tHand(p) <> Dtile Then
                    ListCnt = ListCnt + 1
                    dList(p) = tHand(p)
                End If
            Next
        End If
        If ListCnt = 0 Then
            For p = 1 To PlayersHand(TPlayer, 0) + 1
                If eHand(p) = "S-WND" And tHand(p) <> Dtile Then
                    ListCnt = ListCnt + 1
                    dList(p) = tHand(p)
                End If
            Next
        End If
        If ListCnt = 0 Then
            For p = 1 To PlayersHand(TPlayer, 0) + 1
                If eHand(p) = "S-DRG" And tHand(p) <> Dtile Then
                    ListCnt = ListCnt + 1
                    dList(p) = tHand(p)
                End If
            Next
        End If
        If ListCnt = 0 Then
            For p = 1 To PlayersHand(TPlayer, 0) + 1
                If eHand(p) = "S-WND-OWN" Or eHand(p) = "S-WND-PRV" And tHand(p) <> Dtile Then
                    ListCnt = ListCnt + 1
                    dList(p) = tHand(p)
                End If
            Next
        End If
        If ListCnt = 0 Then
            For p = 1 To PlayersHand(TPlayer, 0) + 1
                If eHand(p) = "S-WND-OWN-PRV" And tHand(p) <> Dtile Then
                    ListCnt = ListCnt + 1
                    dList(p) = tHand(p)
                End If
            Next
        End If

        If ListCnt = 0 Then                                             'Seq Hold
            For p = 1 To PlayersHand(TPlayer, 0) + 1
                ' The empty check comes first because Substring would throw on a tag shorter than
                ' three characters.
                If eHand(p) <> "" Then                                  'Test for Empty (SeqHold)
                    If eHand(p).Substring(0, 3) = "SEQ" And tHand(p) <> Dtile Then
                        ListCnt = ListCnt + 1
                        dList(p) = tHand(p)
                    End If
                End If
            Next
        End If
        If ListCnt = 0 And ChowFlag = False Then
            For p = 1 To PlayersHand(TPlayer, 0) + 1
                If eHand(p) <> "" And eHand(p).Length > 5 Then
                    ' Like matches tags such as CHOW1-D5, meaning chows that contain the claimed
                    ' discard.
                    If eHand(p) Like "CHOW*-D*" And tHand(p) <> Dtile Then
                        ListCnt = ListCnt + 1
                        dList(p) = tHand(p)
                    End If
                End If
            Next
        End If
        If ListCnt = 0 Then                                             'Discard Partials Chows
            For p = 1 To PlayersHand(TPlayer, 0) + 1
                If eHand(p) <> "" And eHand(p).Length > 3 Then
                    If eHand(p).Substring(0, 4) = "CHOW" And tHand(p) <> Dtile Then
                        ListCnt = ListCnt + 1
                        dList(p) = tHand(p)
                    End If
                End If
            Next
        End If
        If ListCnt = 0 Then                                             'Discard Pair-Mid
            For p = 1 To PlayersHand(TPlayer, 0) + 1
                If eHand(p) = "PAIR-MID" And tHand(p) <> Dtile Then
                    ListCnt = ListCnt + 1
                    dList(p) = tHand(p)
                End If
            Next
        End If
        If ListCnt = 0 Then                                             'Discard Pair-End
            For p = 1 To PlayersHand(TPlayer, 0) + 1
                If eHand(p) = "PAIR-END" And tHand(p) <> Dtile Then
                    ListCnt = ListCnt + 1
                    dList(p) = tHand(p)
                End If
            Next
        End If
        If ListCnt = 0 Then                                             'Discard Pair-Wind
            For p = 1 To PlayersHand(TPlayer, 0) + 1
                If eHand(p) = "PAIR-WND" And tHand(p) <> Dtile Then
                    ListCnt = ListCnt + 1
                    dList(p) = tHand(p)
                End If
            Next
        End If
        If ListCnt = 0 Then                                             'Discard Pair-Dragon
            For p = 1 To PlayersHand(TPlayer, 0) + 1
                If eHand(p) = "PAIR-DRG" And tHand(p) <> Dtile Then
                    ListCnt = ListCnt + 1
                    dList(p) = tHand(p)
                End If
            Next
        End If
        If ListCnt = 0 Then                                             'Discard Pair-Wind-Prevailing
            For p = 1 To PlayersHand(TPlayer, 0) + 1
                If eHand(p) = "PAIR-WND-PRV" And tHand(p) <> Dtile Then
                    ListCnt = ListCnt + 1
                    dList(p) = tHand(p)
                End If
            Next
        End If
        If ListCnt = 0 Then                                             'Discard Pair-Wind-Own
            For p = 1 To PlayersHand(TPlayer, 0) + 1
                If eHand(p) = "PAIR-WND-OWN" And tHand(p) <> Dtile Then
                    ListCnt = ListCnt + 1
                    dList(p) = tHand(p)
                End If
            Next
        End If
        If ListCnt = 0 Then                                             'Discard Pair-Wind-Own-Prevailing
            For p = 1 To PlayersHand(TPlayer, 0) + 1
                If eHand(p) = "PAIR-WND-OWN-PRV" And tHand(p) <> Dtile Then
                    ListCnt = ListCnt + 1
                    dList(p) = tHand(p)
                End If
            Next
        End If
        ' dList is filled only at the positions of the chosen tier, so the first non-zero entry is
        ' the lowest such position.
        If ListCnt > 0 Then
            For p = 1 To PlayersHand(TPlayer, 0) + 1
                If dList(p) <> 0 Then Return dList(p)
            Next
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Takes the newest discard into the East rack for a claim. The tile leaves the pile before the
    ''' code is examined. For codes 1, 2, 4, 7 and 9 it goes into the first empty block start among
    ''' 15, 19, 23 and 27; for pairs (11, 13) it goes into slot 31. Unlike TakeDiscard, no hand
    ''' tiles are moved here, and other codes return before the sort and redraw.
    ''' </summary>
    Sub UseDiscard(ByVal Reply As Integer)
        Dim DTile, TpkTile As Integer
        Dim p As Integer
        DTile = DiscardPile(NextDiscardTileIndex - 1)    'Get Tile for Pile
        DragDiscardFromPile(0, DTile)               'Take Tile into Hand
        Select Case Reply                           'Place Dummies in Hand
            Case 1, 2, 4, 7, 9                      'CHOW,PUNG,EXPKONG,CCCHOW,SCPUNG
                For p = 15 To 27 Step 4
                    TpkTile = PlayersHand(0, p)         'Use 1st Blank Tile Location
                    If TpkTile = 0 Then
                        PlayersHand(0, p) = DTile
                        Exit For
                    End If
                Next
            Case 11, 13                             'EXPPAIR,CONPAIR
                PlayersHand(0, 31) = DTile
            Case 3, 5, 6, 8, 10, 12                     'SW Ended
                Exit Sub
            Case Else
                Exit Sub
        End Select
        SortHand(0)
        TheTable.ShowHand(0)
    End Sub
    ''' <summary>
    ''' Looks through group slots 1-4 for a PUNG tag whose first tile, at slot 15 + (group-1)*4, has
    ''' DTile's face, and returns that group number or 0. Group 2's first tile, for example, is at
    ''' slot 19.
    ''' </summary>
    Function AddKongCheck(ByVal TPlayer As Integer, ByVal DTile As Integer) As Integer
        Dim p, KP As Integer
        Dim DsTile As Integer
        Dim [ME] As Integer
        Dim AnyKongPungFlag As Integer
        Dim DFirst As String
        AnyKongPungFlag = 0
        For p = 1 To 4
            DFirst = PlayersGroups(TPlayer, p)
            ' Tags shorter than four characters are compared whole, so they can never equal PUNG.
            If DFirst.Length > 3 Then DFirst = PlayersGroups(TPlayer, p).Substring(0, 4)
            If DFirst = "PUNG" Then
                KP = 15 + (p - 1) * 4
                DsTile = GetTileImageIndex(PlayersHand(TPlayer, KP))
                [ME] = GetTileImageIndex(DTile)
                If DsTile = [ME] Then
                    AnyKongPungFlag = p
                    AddKongCheck = AnyKongPungFlag
                    Exit For
                End If
            End If
        Next
        Return AnyKongPungFlag
    End Function
    ''' <summary>
    ''' Turns an exposed pung into a kong. The tile from Reply(4) goes into the fourth slot of group
    ''' Reply(1), and the first copy of it among concealed slots 1 to count+1 is cleared and the gap
    ''' closed. KONG_btn is then clicked in code.
    ''' </summary>
    Sub AddKong(ByVal TPlayer As Integer, ByVal Reply() As Integer)
        Dim p, HRetAll As Integer
        Dim HandTile As Integer
        Dim TPKLoc As Integer
        Dim DTile As Integer
        Dim DefTile As Integer
        DefTile = PlayersHand(TPlayer, 0)
        HRetAll = Reply(1)
        DTile = Reply(4)
        ' The fourth slot of group g is 18 + (g-1)*4; group 2 gives slot 22.
        TPKLoc = 18 + (HRetAll - 1) * 4
        PlayersHand(TPlayer, TPKLoc) = DTile
        For p = 1 To DefTile + 1 'Check to see if tiles exist in hand
            HandTile = PlayersHand(TPlayer, p)
            If DTile = HandTile Then
                PlayersHand(TPlayer, p) = 0
                ShiftTilesLeft(TPlayer, p)
                Exit For
            End If
        Next
        SortHand(TPlayer)
        TheTable.ShowHand(TPlayer)
        TheTable.KONG_btn.PerformClick()
    End Sub
    ''' <summary>
    ''' Lays down a kong in the first empty block among 15, 19, 23 and 27. Reply(4) goes into the
    ''' block's first slot, and Reply(1) to Reply(3) are taken from the concealed slots into the
    ''' next three, each gap closed as it goes. KONG_btn is then clicked in code.
    ''' </summary>
    Sub PlayKong(ByVal TPlayer As Integer, ByVal Reply() As Integer)
        Dim p, HT, HB, HRetAll As Integer
        Dim HandTile As Integer
        Dim KongLoc As Integer, DTile As Integer
        Dim DefTile As Integer
        DefTile = PlayersHand(TPlayer, 0)
        HRetAll = Reply(0)
        For HB = 15 To 27 Step 4                                'Use 1st Blank Tile Location
            HT = PlayersHand(TPlayer, HB)
            If HT = 0 Then
                KongLoc = HB
                Exit For
            End If
        Next
        '       ADD TILE
        If HRetAll = 5 Or HRetAll = 6 Then
            ' Codes 5 and 6 mean all four tiles are in the concealed slots, so this tile is found
            ' and removed there as well.
            DTile = Reply(4)
            PlayersHand(TPlayer, KongLoc) = DTile
            For p = 1 To DefTile + 1 'Check to see if tiles exist in hand
                HandTile = PlayersHand(TPlayer, p)
                If DTile = HandTile Then
                    PlayersHand(TPlayer, p) = 0
                    ShiftTilesLeft(TPlayer, p)
                    Exit For
                End If
            Next
        Else
            ' Any other code, such as ExpKong (4), writes Reply(4) directly without searching the
            ' hand.
            DTile = Reply(4)
            PlayersHand(TPlayer, KongLoc) = DTile
        End If

        DTile = Reply(1)
        For p = 1 To DefTile + 1 'Check to see if tiles exist in hand
            HandTile = PlayersHand(TPlayer, p)
            If DTile = HandTile Then
                PlayersHand(TPlayer, KongLoc + 1) = HandTile
                PlayersHand(TPlayer, p) = 0
                ShiftTilesLeft(TPlayer, p)
                Exit For
            End If
        Next
        DTile = Reply(2)
        For p = 1 To DefTile + 1 'Check to see if tiles exist in hand
            HandTile = PlayersHand(TPlayer, p)
            If DTile = HandTile Then
                PlayersHand(TPlayer, KongLoc + 2) = HandTile
                PlayersHand(TPlayer, p) = 0
                ShiftTilesLeft(TPlayer, p)
                Exit For
            End If
        Next
        DTile = Reply(3)
        For p = 1 To DefTile + 1 'Check to see if tiles exist in hand
            HandTile = PlayersHand(TPlayer, p)
            If DTile = HandTile Then
                PlayersHand(TPlayer, KongLoc + 3) = HandTile
                PlayersHand(TPlayer, p) = 0
                ShiftTilesLeft(TPlayer, p)
                Exit For
            End If
        Next
        SortHand(TPlayer)
        TheTable.ShowHand(TPlayer)
        TheTable.KONG_btn.PerformClick()
    End Sub
    ''' <summary>
    ''' Tags the winning rack's groups in the order pungs, chows, pairs, so pungs take the lowest
    ''' group slots. It then returns when no pair or seven pairs were found.
    ''' </summary>
    Sub ScoreHand_Winner(ByVal TPlayer As Integer)
        Dim pcnt As Integer
        Dim ccnt As Integer
        Dim kcnt As Integer
        pcnt = SetPungs(TPlayer)
        ccnt = SetChows(TPlayer)
        kcnt = SetPairs(TPlayer)
        Select Case kcnt                            'Number of Pairs eval
            Case Is < 1                             'No Pair-Not enough tiles
                Exit Sub
            Case 7                                  '7 Pairs-Two 3 tiles eyes
                Exit Sub
        End Select

    End Sub
    ''' <summary>
    ''' Tags a losing rack's pungs and pairs, then disables every concealed label 1-14 whose tag is
    ''' still empty, which greys out the tiles that belong to no group.
    ''' </summary>
    Sub ScoreHand_Looser(ByVal TPlayer As Integer)
        Dim p As Integer
        Dim ParTile As Label                            'Point to players grid
        Dim Pdcntrl As String
        Dim pcnt As Integer
        Dim kcnt As Integer
        pcnt = SetPungs(TPlayer)
        kcnt = SetPairs(TPlayer)
        For p = 1 To 14
            Select Case TPlayer
                Case 0
                    ParTile = EastRack.Controls.Item(p - 1)
                Case 1
                    ParTile = SouthRack.Controls.Item(p - 1)
                Case 2
                    ParTile = WestRack.Controls.Item(p - 1)
                Case 3
                    ParTile = NorthRack.Controls.Item(p - 1)
            End Select
            Pdcntrl = ParTile.Tag
            If Pdcntrl = "" Then
                ParTile.Enabled = False
                ParTile.Update()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns, in elements 1-7, the starting positions of the pairs in the rack's sorted concealed
    ''' tiles, with 0 where unused. A pair is two equal faces with a different face on each side, so
    ''' pung and kong tiles are not counted. The winning rack's extra tile in slot count+1 is
    ''' included. A lone tile gives no pair, and two matching tiles give position 1.
    ''' </summary>
    Function FindPairs(ByVal Hand As Integer) As Integer()
        Dim TLoop, CardsInHand, fcnt As Integer
        Dim Pairs As Integer
        Dim TileHand(14), TileArray() As Integer
        Dim T1, T2, T3, T4 As Integer
        ReDim TileArray(7)
        Pairs = 0
        CardsInHand = PlayersHand(Hand, 0)              'Setup Tile Hand
        TileArray(1) = 0                                'Assum No Pair
        If HandWinner = Hand Then CardsInHand += 1      'Add one for dummy
        If CardsInHand = 1 Then Return TileArray
        For fcnt = 1 To CardsInHand                     'Setup for Binary Pull
            TileHand(fcnt) = PlayersHand(Hand, fcnt)
        Next
        If CardsInHand = 2 Then                           'Special OnlyPair Score
            T1 = GetTileImageIndex(TileHand(1))
            T2 = GetTileImageIndex(TileHand(2))
            If T1 = T2 Then                             'Pair
                TileArray(1) = 1
                Return TileArray
            End If
        End If
        ' With sorted faces 3, 3, 5, 7, 7, 8, the first test records position 1 and the loop
        ' records position 4.
        If CardsInHand >= 4 Then                        'Pair Search
            T1 = GetTileImageIndex(TileHand(1))     'T1
            T2 = GetTileImageIndex(TileHand(2))     'T2
            T3 = GetTileImageIndex(TileHand(3))     'T3
            If T1 = T2 And T2 <> T3 Then
                Pairs = Pairs + 1
                TileArray(Pairs) = 1
            End If
            For TLoop = 1 To CardsInHand - 3   'Found Pair by Combinations
                T1 = GetTileImageIndex(TileHand(TLoop))     'T1
                T2 = GetTileImageIndex(TileHand(TLoop + 1))  'T2         Test all 3 matches (1,2,3),(2,3,4),Last
                T3 = GetTileImageIndex(TileHand(TLoop + 2))   'T3
                T4 = GetTileImageIndex(TileHand(TLoop + 3))  'T4
                If T1 <> T2 And T2 = T3 And T2 <> T4 Then              'Betwen
                    Pairs += 1
                    TileArray(Pairs) = TLoop + 1
                    ' Moving ahead by one keeps the pair's second tile from being tested as the
                    ' start of a new pair.
                    TLoop = TLoop + 1                  'Skip to Pairs
                End If
            Next
            T2 = GetTileImageIndex(TileHand(CardsInHand - 2)) 'Last 3 Tiles
            T3 = GetTileImageIndex(TileHand(CardsInHand - 1)) 'Last 3 Tiles
            T4 = GetTileImageIndex(TileHand(CardsInHand)) 'last 3 tiles
            If T2 <> T3 And T3 = T4 Then
                Pairs += 1
                TileArray(Pairs) = CardsInHand - 1
            End If
        End If
        Return TileArray
    End Function
    ''' <summary>
    ''' For each pair FindPairs reports, writes a PAIR tag with its honour code into the first empty
    ''' group slot 1-7 and stores its suit and green flag. The tag is copied onto the pair's two
    ''' rack labels, and on the winning rack CheckFishedEye runs for the pair. Returns the number of
    ''' pairs tagged.
    ''' </summary>
    Function SetPairs(ByVal Hand As Integer) As Integer
        Dim fcnt As Integer
        Dim ParTile2, ParTile1 As Label                            'Point to players grid
        Dim TXlocp As String
        Dim KRPtnum, cnt, Pairs As Integer
        Dim ThisArray(7) As Integer
        Pairs = 0
        ThisArray = FindPairs(Hand)
        For cnt = 1 To 7                'Loop=0
            KRPtnum = ThisArray(cnt)          'Get Tiles in slots 1+2
            If KRPtnum > 0 Then
                For fcnt = 1 To 7               'Loop=0
                    TXlocp = PlayersGroups(Hand, fcnt)
                    If TXlocp = "" Then         'Did Evaluation Use Pair
                        Dim NbTile, NeTile As Integer
                        NbTile = PlayersHand(Hand, KRPtnum)
                        NeTile = PlayersHand(Hand, KRPtnum + 1)
                        TXlocp = "PAIR" & HonorsTypeCode(NbTile, Hand)
                        PlayersGroups(Hand, fcnt) = TXlocp
                        PlayersGroupsSuits(Hand, fcnt) = GetTileSuitCode(NbTile)
                        PlayersGroupsGreen(Hand, fcnt) = GetTileGreenCode(NbTile)
                        Pairs += 1
                        Select Case Hand
                            Case 0
                                ParTile1 = EastRack.Controls.Item(KRPtnum - 1)
                                ParTile2 = EastRack.Controls.Item(KRPtnum)
                            Case 1
                                ParTile1 = SouthRack.Controls.Item(KRPtnum - 1)
                                ParTile2 = SouthRack.Controls.Item(KRPtnum)
                            Case 2
                                ParTile1 = WestRack.Controls.Item(KRPtnum - 1)
                                ParTile2 = WestRack.Controls.Item(KRPtnum)
                            Case 3

                                ParTile1 = NorthRack.Controls.Item(KRPtnum - 1)
                                ParTile2 = NorthRack.Controls.Item(KRPtnum)
                        End Select
                        Dim tags As String = ParTile1.Tag
                        tags = TXlocp
                        ParTile1.Tag = tags
                        Dim tags2 As String = ParTile2.Tag
                        tags2 = TXlocp
                        ParTile2.Tag = tags2
                        If HandWinner = Hand Then CheckFishedEye(NbTile, NeTile, Hand)
                        Exit For
                    End If
                Next                    'Next N
            End If                      'n>0
        Next                    'Next c
        Return Pairs
    End Function
    ''' <summary>
    ''' Returns up to four starting positions of chows, meaning three consecutive faces of one suit
    ''' in sorted order; tiles 1, 5 and 9 (faces 1, 2 and 3 of suit 1) are one example. After a hit
    ''' the scan jumps past the chow. The extra slot is included only for the winning rack.
    ''' </summary>
    Function FindChows(ByVal Hand As Integer) As Integer()
        Dim cn, CardsInHand As Integer
        Dim Chows As Integer
        Dim T1S, T2S, T3S As Integer
        Dim T1I, T2I, T3I As Integer
        Dim TileHand(14), TileArray() As Integer
        ReDim TileArray(4)
        Chows = 0
        CardsInHand = PlayersHand(Hand, 0)                      'Setup Tile Hand
        TileArray(1) = 0
        If HandWinner = Hand Then CardsInHand += 1              'Add one for dummy
        For cn = 1 To CardsInHand                               'Setup for Binary Pull
            TileHand(cn) = PlayersHand(Hand, cn)
        Next
        For cn = 1 To CardsInHand - 2                           'Found Chows by Combinations
            T1I = GetTileImageIndex(TileHand(cn))           'T1
            T1S = GetTileSuitCode(TileHand(cn))           'T1
            T2I = GetTileImageIndex(TileHand(cn + 1))        'T2
            T2S = GetTileSuitCode(TileHand(cn + 1))        'T2
            T3I = GetTileImageIndex(TileHand(cn + 2))        'T3
            T3S = GetTileSuitCode(TileHand(cn + 2))        'T3
            If T1S > 0 And T1S = T2S And T2S = T3S Then
                If T2I = T1I + 1 And T3I = T2I + 1 Then
                    Chows = Chows + 1
                    TileArray(Chows) = cn
                    cn = cn + 2
                End If
            End If
        Next
        Return TileArray
    End Function
    ''' <summary>
    ''' Tags each chow found as CHOW-CON in the first empty group slot 1-4 and records its suit. The
    ''' tag is copied onto the chow's three labels, and for the winning rack CheckOnlyPlace tests
    ''' whether the winning tile fitted the chow only one way.
    ''' </summary>
    Function SetChows(ByVal Hand As Integer) As Integer
        Dim fcnt, cn, HT As Integer
        Dim ParTile1, ParTile2, ParTile3 As Label
        Dim TXlocp As String
        Dim T1, T2, T3 As Integer
        Dim Chows As Integer
        Dim TileArray(4) As Integer
        Chows = 0
        TileArray = FindChows(Hand)
        For cn = 1 To 4          'Loop c
            HT = TileArray(cn)
            If HT <> 0 Then                                      'Chow
                For fcnt = 1 To 4           'Loop 7 or 8
                    TXlocp = PlayersGroups(Hand, fcnt)
                    If TXlocp = "" Then                          'Is Hand_Center Empty
                        Dim N As Integer
                        N = PlayersHand(Hand, HT)
                        TXlocp = "CHOW-CON"
                        PlayersGroups(Hand, fcnt) = TXlocp
                        PlayersGroupsSuits(Hand, fcnt) = GetTileSuitCode(N)
                        Chows = Chows + 1
                        Select Case Hand
                            Case 0
                                ParTile1 = EastRack.Controls.Item(HT - 1)
                                ParTile2 = EastRack.Controls.Item(HT)
                                ParTile3 = EastRack.Controls.Item(HT + 1)
                            Case 1
                                ParTile1 = SouthRack.Controls.Item(HT - 1)
                                ParTile2 = SouthRack.Controls.Item(HT)
                                ParTile3 = SouthRack.Controls.Item(HT + 1)
                            Case 2
                                ParTile1 = WestRack.Controls.Item(HT - 1)
                                ParTile2 = WestRack.Controls.Item(HT)
                                ParTile3 = WestRack.Controls.Item(HT + 1)
                            Case 3

                                ParTile1 = NorthRack.Controls.Item(HT - 1)
                                ParTile2 = NorthRack.Controls.Item(HT)
                                ParTile3 = NorthRack.Controls.Item(HT + 1)
                        End Select
                        Dim tags As String = ParTile1.Tag
                        tags = TXlocp
                        ParTile1.Tag = tags
                        Dim tags2 As String = ParTile2.Tag
                        tags2 = TXlocp
                        ParTile2.Tag = tags2
                        Dim tags3 As String = ParTile3.Tag
                        tags3 = TXlocp
                        ParTile3.Tag = tags3
                        T1 = PlayersHand(Hand, HT)
                        T2 = PlayersHand(Hand, HT + 1)
                        T3 = PlayersHand(Hand, HT + 2)
                        If HandWinner = Hand Then CheckOnlyPlace(T1, T2, T3, Hand)
                        Exit For
                    End If                  'Is Hand_Center Empty
                Next                 'Loop F
            End If                  'c>0
        Next                 'Loop c
        Return Chows
    End Function
    ''' <summary>
    ''' Returns up to four starting positions of three equal faces in slots 1 to count+1; unlike
    ''' FindPairs and FindChows, the extra slot is always included. A run of four equal faces counts
    ''' once, from its first tile.
    ''' </summary>
    Function FindPungs(ByVal Hand As Integer) As Integer()
        Dim cn, CardsInHand, Pungs As Integer
        Dim T1, T2, T3 As Integer
        Dim TileHand(14), TileArray() As Integer
        ReDim TileArray(4)
        Pungs = 0
        CardsInHand = PlayersHand(Hand, 0) + 1
        For cn = 1 To CardsInHand                               'Setup for Binary Pull
            TileHand(cn) = PlayersHand(Hand, cn)
        Next
        For cn = 1 To CardsInHand - 2                           'Found Pung by Combinations
            T1 = GetTileImageIndex(TileHand(cn))                'T1
            T2 = GetTileImageIndex(TileHand(cn + 1))            'T2
            T3 = GetTileImageIndex(TileHand(cn + 2))            'T3
            If T1 = T2 And T2 = T3 Then
                Pungs = Pungs + 1
                TileArray(Pungs) = cn
                cn = cn + 2
            End If
        Next
        Return TileArray
    End Function
    ''' <summary>
    ''' Tags each pung found as PUNG-CON plus its honour code in the first empty group slot 1-4,
    ''' records its suit and green flag, and tags its three labels. Returns the number tagged.
    ''' </summary>
    Function SetPungs(ByVal Hand As Integer) As Integer
        Dim HT As Integer
        Dim cn As Integer
        Dim ParTile1, ParTile2, ParTile3 As Label
        Dim TXlocp As String
        Dim fcnt, Pungs As Integer
        Dim ThisArray(4) As Integer
        Pungs = 0
        ThisArray = FindPungs(Hand)
        For cn = 1 To 4                     'Loop=0
            Dim HD As Integer = ThisArray(cn)    'H(0)-->T(N)=T(n+2)           'Hd: HandDex
            If HD <> 0 Then
                For fcnt = 1 To 4       'Loop=0
                    TXlocp = PlayersGroups(Hand, fcnt)
                    If TXlocp = "" Then        'Does Slot have a group
                        HT = PlayersHand(Hand, HD)                   'TT:TileType  H(0)-->TileType from HandDex Code
                        TXlocp = "PUNG-CON" & HonorsTypeCode(HT, Hand)
                        PlayersGroups(Hand, fcnt) = TXlocp
                        PlayersGroupsSuits(Hand, fcnt) = GetTileSuitCode(HT)
                        PlayersGroupsGreen(Hand, fcnt) = GetTileGreenCode(HT)
                        Pungs = Pungs + 1                            'Pung Count +1
                        Select Case Hand
                            Case 0
                                ParTile1 = EastRack.Controls.Item(HD - 1)
                                ParTile2 = EastRack.Controls.Item(HD)
                                ParTile3 = EastRack.Controls.Item(HD + 1)
                            Case 1
                                ParTile1 = SouthRack.Controls.Item(HD - 1)
                                ParTile2 = SouthRack.Controls.Item(HD)
                                ParTile3 = SouthRack.Controls.Item(HD + 1)
                            Case 2
                                ParTile1 = WestRack.Controls.Item(HD - 1)
                                ParTile2 = WestRack.Controls.Item(HD)
                                ParTile3 = WestRack.Controls.Item(HD + 1)
                            Case 3

                                ParTile1 = NorthRack.Controls.Item(HD - 1)
                                ParTile2 = NorthRack.Controls.Item(HD)
                                ParTile3 = NorthRack.Controls.Item(HD + 1)
                        End Select
                        Dim tags As String = ParTile1.Tag
                        tags = TXlocp
                        ParTile1.Tag = tags
                        Dim tags2 As String = ParTile2.Tag
                        tags2 = TXlocp
                        ParTile2.Tag = tags2
                        Dim tags3 As String = ParTile3.Tag
                        tags3 = TXlocp
                        ParTile3.Tag = tags3
                        Exit For
                    End If                  'Does Slot H(0) have a group
                Next                 'Loop F
            End If                  'c>0
        Next                 'Loop c
        Return Pungs
    End Function

    ''' <summary>
    ''' Sets OnlyPlace for the rack when the winning tile, SicWooTile, could complete the chow
    ''' L1-L2-L3 in only one way. That is the case when it is the middle tile, the third tile of a
    ''' chow starting at a suit's first face, or the first tile of a chow ending at a suit's ninth
    ''' face.
    ''' </summary>
    Sub CheckOnlyPlace(ByVal L1 As Integer, ByVal L2 As Integer, ByVal L3 As Integer, ByVal eHand As Integer)
        If OnlyPlace(eHand) = True Then Exit Sub
        '1. Only One Way to Complete a Hand
        If SicWooTile < 109 Then                                                         'Suit
            ' Suited tiles are numbers below 109, and any suited winning tile that sits in the
            ' middle of the chow counts.
            If SicWooTile = L2 Then
                OnlyPlace(eHand) = True
            End If
        End If
        ' Tiles 9-12, 45-48 and 81-84 show the third face of suits 1, 2 and 3; tile 10, for
        ' example, gives Int(9/4)+1 = 3.
        If SicWooTile >= 9 And SicWooTile <= 12 Then                                     'Character
            If SicWooTile = L3 Then OnlyPlace(eHand) = True
        ElseIf SicWooTile >= 45 And SicWooTile <= 48 Then                                'Dot
            If SicWooTile = L3 Then OnlyPlace(eHand) = True
        ElseIf SicWooTile >= 81 And SicWooTile <= 84 Then                                'Bamboo
            If SicWooTile = L3 Then OnlyPlace(eHand) = True
        End If
        ' Tiles 25-28, 61-64 and 97-100 show the seventh face of each suit. Tile 62, for example,
        ' gives Int(61/4)+1 = 16, the seventh image of 10-18.
        If SicWooTile >= 25 And SicWooTile <= 28 Then                                    'Character
            If SicWooTile = L1 Then OnlyPlace(eHand) = True
        ElseIf SicWooTile >= 61 And SicWooTile <= 64 Then                                'Dot
            If SicWooTile = L1 Then OnlyPlace(eHand) = True
        ElseIf SicWooTile >= 97 And SicWooTile <= 100 Then                               'Bamboo
            If SicWooTile = L1 Then OnlyPlace(eHand) = True
        End If
        If OnlyPlace(eHand) = True Then
            TheTable.Info_txt.AppendText("Only Place Tile-" & eHand & vbNewLine)
        End If
    End Sub
    ''' <summary>
    ''' Marks FishedEye for the rack when the winning tile is one of the pair's two tiles, logging
    ''' it once.
    ''' </summary>
    Sub CheckFishedEye(ByVal L1 As Integer, ByVal L2 As Integer, ByVal eHand As Integer)
        If FishedEye(eHand) = True Then Exit Sub
        '3. Pair(PN)=Won TileCode(Fished Pair)
        If SicWooTile = L1 Or SicWooTile = L2 Then
            FishedEye(eHand) = True
            TheTable.Info_txt.AppendText("Fished Eye Tile-" & eHand & vbNewLine)
        End If
    End Sub
    ''' <summary>
    ''' Puts TTile on the discard pile and shows it on Discard_lbl. A tile still shown there is
    ''' first passed to TossLastDiscard with its pile index, and the first discard made while
    ''' SicWooFlag is set records a FinalToss index. A TTile of 0 performs only that step, and
    ''' nothing is added once the pile index passes 91.
    ''' </summary>
    Sub DropDiscardInPile(ByVal TPlayer As Integer, ByVal TTile As Integer)
        LastTileType = 0
        LastTileIndex = TTile
        If Not TheTable.Discard_lbl.Image Is Nothing Then
            ' When a tile is on show, the previous discard sits at NextDiscardTileIndex - 1, so
            ' that index is recorded; with an empty label, the next free index is recorded
            ' instead.
            TheTable.TossLastDiscard(NextDiscardTileIndex - 1)
            If SicWooFlag = True And FinalTossFlag = False Then
                FinalToss = NextDiscardTileIndex - 1
                FinalTossFlag = True
            End If
        ElseIf SicWooFlag = True And FinalTossFlag = False Then
            FinalToss = NextDiscardTileIndex
            FinalTossFlag = True
        End If
        If TTile = 0 Then Exit Sub                                         'Exit on hand Eval
        If NextDiscardTileIndex > 91 Then Exit Sub
        If SicWooFlag = False Then WavePlayer.PlayWavFile_A("Swoosh_Down")
        DiscardPile(NextDiscardTileIndex) = TTile
        NextDiscardTileIndex += 1
        ' Setting NewDiscardFlag releases the final wait in WaitForReplacements.
        NewDiscardFlag = True
        Dim P1Tile As Image = TileImages.Images(GetTileImageIndex(TTile))
        TheTable.Discard_lbl.ImageAlign = ContentAlignment.BottomCenter
        Dim myTile As New Bitmap(P1Tile, New Size(36, 57))
        TheTable.Discard_lbl.Image = myTile
        Dim TDPile As String = "Toss(" & TPlayer & "),#" & NextDiscardTileIndex - 1 & "=" & TileNames.GetValue(GetTileImageIndex(TTile))
        ' Only non-negative rack numbers are logged, so a negative TPlayer adds a tile to the pile
        ' without a log line.
        If TPlayer >= 0 Then TheTable.Info_txt.AppendText(TDPile & vbNewLine)
        TheTable.UpdateWallInfo()
    End Sub
    ''' <summary>
    ''' Takes back the newest discard: moves NextDiscardTileIndex down by one, clears that element,
    ''' resets NewDiscardFlag and blanks Discard_lbl. TTile is used only for the log line; the pile
    ''' element cleared is the newest one whatever TTile is.
    ''' </summary>
    Sub DragDiscardFromPile(ByVal TPlayer As Integer, ByVal TTile As Integer)
        Dim TDPile As String
        LastTileType = 0
        LastTileIndex = TTile
        NextDiscardTileIndex -= 1                           'Decrement Index
        DiscardPile(NextDiscardTileIndex) = 0         'Clear Pile Location
        NewDiscardFlag = False                              'Reset New Flag
        WavePlayer.PlayWavFile_A("Swoosh_Up")
        TheTable.Discard_lbl.Image = Nothing                'Reset paint color+erase tile
        TheTable.Discard_lbl.BackColor = TheTable.Panel1.BackColor
        TDPile = "Take(" & TPlayer & "),#" & NextDiscardTileIndex & "=" & TileNames.GetValue(GetTileImageIndex(TTile))
        TheTable.Info_txt.AppendText(TDPile & vbNewLine)
        TheTable.UpdateWallInfo()
    End Sub
    ''' <summary>
    ''' Takes the tile at NextDrawTileIndex from the front of the wall, zeroes that position and
    ''' moves the index up; it returns 0 once the index has passed NextLooseTileIndex. When
    ''' WallTilesCount falls to 14, for example after 77 of the 91 post-deal tiles are taken, the
    ''' last-draw flags are raised. While SicWooFlag or DeadHandFlag is set, the sound, the draw log
    ''' line and the discard label are suppressed.
    ''' </summary>
    Function GetNextDrawTile() As Integer
        Dim TileTgt As Integer
        Dim TDPile As String
        If NextDrawTileIndex > NextLooseTileIndex Then
            Return 0
        End If
        TileTgt = TheWall(NextDrawTileIndex)
        If SicWooFlag = False And DeadHandFlag = False Then WavePlayer.PlayWavFile_A("Swoosh_Down")
        TheWall(NextDrawTileIndex) = 0
        NextDrawTileIndex += 1
        WallTilesCount -= 1
        LastTileType = 1
        LastTileIndex = TileTgt
        TDPile = CStr(NextDrawTileIndex - 1)
        If TheTable.ShowHands_ckbx.Checked = True Then
            TDPile = TDPile & "=" & TileNames.GetValue(GetTileImageIndex(TileTgt))
        End If
        If WallTilesCount = 14 And SicWooFlag = False And DeadHandFlag = False Then
            LastWallTileFlag = True
            LastDrawTileFlag = True
            TheTable.Info_txt.AppendText("Last Draw,#" & TDPile & vbNewLine)
        End If
        TheTable.DRAW_lbl.Enabled = False
        TheTable.Discard_lbl.Enabled = True
        TheTable.LOOSE_lbl.Enabled = False
        If SicWooFlag = True Or DeadHandFlag = True Then TheTable.Discard_lbl.Enabled = False
        If LastDrawTileFlag = False And SicWooFlag = False And DeadHandFlag = False Then
            TheTable.Info_txt.AppendText("Draw,#" & TDPile & vbNewLine)

            TheTable.UpdateWallInfo()
        End If
        TheTable.UpdateWallInfo()
        TheTable.UpdateWallDisplay(0)
        If FSTileCheck(TileTgt) = True And SicWooFlag = False And DeadHandFlag = False Then WavePlayer.PlayWavFile_S("Ding2")
        Return TileTgt
    End Function
    ''' <summary>
    ''' Returns the tile number itself, not a position, from the far end of the wall, and moves
    ''' NextLooseTileIndex down. When WallTilesCount is already 14, it returns 0 without touching
    ''' the wall, so the replacement loops see a non-F &amp; S value and stop.
    ''' </summary>
    Public Function GetNextLooseTileIndex() As Integer
        Dim TileTgt As Integer
        Dim TDPile As String
        ' Exit Function leaves the default of 0 as the result.
        If WallTilesCount = 14 Then Exit Function
        TileTgt = TheWall(NextLooseTileIndex)
        WavePlayer.PlayWavFile_A("Swoosh_Down")
        TheWall(NextLooseTileIndex) = 0
        NextLooseTileIndex -= 1
        WallTilesCount -= 1
        LastTileType = 2
        LastTileIndex = TileTgt
        TDPile = CStr(NextLooseTileIndex + 1)
        If TheTable.ShowHands_ckbx.Checked = True Then
            TDPile = TDPile & "=" & TileNames.GetValue(GetTileImageIndex(TileTgt))
        End If
        If WallTilesCount = 14 Then
            LastWallTileFlag = True
            LastLooseTileFlag = True
            TheTable.Info_txt.AppendText("Last Loose,#" & TDPile & vbNewLine)
        End If
        TheTable.DRAW_lbl.Enabled = False
        TheTable.Discard_lbl.Enabled = True
        TheTable.LOOSE_lbl.Enabled = False
        If LastLooseTileFlag = False Then
            TheTable.Info_txt.AppendText("Loose,#" & TDPile & vbNewLine)
        End If
        TheTable.UpdateWallInfo()
        TheTable.UpdateWallDisplay(1)
        If FSTileCheck(TileTgt) = True Then WavePlayer.PlayWavFile_S("Ding2")
        Return TileTgt
    End Function

    'CFG Informtion
    Friend Sub CheckForCFGfile()
        ' Uses the first cfg file the startup folder listing returns. When there is none, a file
        ' holding the current defaults is written under a fixed name, so ReadCFGfile always has a
        ' file to open.
        Dim rs As String
        Dim di As New System.IO.DirectoryInfo(Application.StartupPath)
        Dim fiArr As System.IO.FileInfo()
        rs = Application.StartupPath
        fiArr = di.GetFiles("*.cfg")
        If fiArr.Length > 0 Then
            CFGfilename = fiArr(0).Name
            CFGfilename = rs & "\" & CFGfilename
        Else
            CFGfilename = rs & "\1924MMJ.cfg"
            WriteCFGfile()
        End If
    End Sub
    ''' <summary>
    ''' Writes the settings file that ReadCFGfile reads back by line position. It holds two header
    ''' lines and a blank line, then the start points, limit points, the table, tile and text
    ''' colours, the four rack colours, Show Hands and the player's name, each as a label, a colon
    ''' and the value. The line order here and in ReadCFGfile must match.
    ''' </summary>
    Friend Sub WriteCFGfile()
        Dim CFGinfo As String
        Dim SW As New System.IO.StreamWriter(CFGfilename)
        SW.WriteLine("Zenrodor's 1924 Mandarin Mah Jong Configuration File")
        SW.WriteLine("File Date :" & Now.ToString())
        SW.WriteLine()
        CFGinfo = "Start Points :" & StartingPoints.ToString()
        SW.WriteLine(CFGinfo)
        CFGinfo = "Limit Hand Points :" & LimitHandPoints.ToString()
        SW.WriteLine(CFGinfo)
        Dim cvalue As System.Drawing.KnownColor
        ' Colours are saved as KnownColor numbers. ToKnownColor gives 0 for a colour built from
        ' ARGB values, so a fixed default colour is written in that case.
        cvalue = TableTopColor.ToKnownColor()
        If cvalue = 0 Then cvalue = KnownColor.White
        CFGinfo = "Table Color :" & CInt(cvalue)
        SW.WriteLine(CFGinfo)
        cvalue = TileColorDark.ToKnownColor()
        If cvalue = 0 Then cvalue = KnownColor.Red
        CFGinfo = "Tile Color :" & CInt(cvalue)
        SW.WriteLine(CFGinfo)
        cvalue = TextColor.ToKnownColor()
        If cvalue = 0 Then cvalue = KnownColor.Black
        CFGinfo = "Text Color :" & CInt(cvalue)
        SW.WriteLine(CFGinfo)
        cvalue = RackEColor1.ToKnownColor()
        If cvalue = 0 Then cvalue = KnownColor.Blue
        CFGinfo = "East Color :" & CInt(cvalue)
        SW.WriteLine(CFGinfo)
        cvalue = RackSColor1.ToKnownColor()
        If cvalue = 0 Then cvalue = KnownColor.Green
        CFGinfo = "South Color :" & CInt(cvalue)
        SW.WriteLine(CFGinfo)
        cvalue = RackWColor1.ToKnownColor()
        If cvalue = 0 Then cvalue = KnownColor.Orange
        CFGinfo = "West Color:" & CInt(cvalue)
        SW.WriteLine(CFGinfo)
        cvalue = RackNColor1.ToKnownColor()
        If cvalue = 0 Then cvalue = KnownColor.Yellow
        CFGinfo = "North Color :" & CInt(cvalue)
        SW.WriteLine(CFGinfo)
        CFGinfo = "Show Hands :" & TheTable.ShowHands_ckbx.Checked.ToString()
        SW.WriteLine(CFGinfo)
        CFGinfo = "Players Name :" & TheTable.PlayersName_txtbx.Text.ToString()
        SW.WriteLine(CFGinfo)
        SW.Close()
        SW = Nothing
    End Sub
    Friend Sub ReadCFGfile()
        'Spin through and get data from CFG file.
        Dim SR As New System.IO.StreamReader(CFGfilename)
        ' Reads the settings back strictly by line position, in the order WriteCFGfile writes
        ' them, and applies them to the point values, colours, the Show Hands box and the player
        ' name. Main calls it right after CheckForCFGfile, which makes sure CFGfilename is set.
        Dim Cfgtrash, cvaluestr As String
        Dim knownClr As System.Drawing.KnownColor
        Dim convClr As System.Drawing.Color
        Dim comArrs() As String
        Dim bval As Boolean
        Dim TmpStr As String
        'Points
        Cfgtrash = SR.ReadLine
        ' Together with the read above, these skip the two header lines and the blank line; the
        ' fourth read holds the start points.
        Cfgtrash = SR.ReadLine
        Cfgtrash = SR.ReadLine
        Cfgtrash = SR.ReadLine
        ' Each value is the text between the first and second colon. CInt throws on a value that
        ' is not a number, and a missing line leaves Cfgtrash as Nothing, so Split throws.
        comArrs = Cfgtrash.Split(":")
        StartingPoints = CInt(comArrs(1))
        Cfgtrash = SR.ReadLine
        comArrs = Cfgtrash.Split(":")
        LimitHandPoints = CInt(comArrs(1))

        'Color
        Cfgtrash = SR.ReadLine
        comArrs = Cfgtrash.Split(":")
        cvaluestr = comArrs(1)
        ' The saved KnownColor number is converted back into a Color.
        knownClr = CType(CType(cvaluestr, Integer), System.Drawing.KnownColor)
        convClr = Color.FromKnownColor(knownClr)
        TableTopColor = convClr
        Cfgtrash = SR.ReadLine
        comArrs = Cfgtrash.Split(":")
        cvaluestr = comArrs(1)
        knownClr = CType(CType(cvaluestr, Integer), System.Drawing.KnownColor)
        convClr = Color.FromKnownColor(knownClr)
        TileColorDark = convClr
        ' Norm and Lite are rebuilt from the loaded tile colour at alpha 175 and 100.
        TileColorNorm = Color.FromArgb(175, TileColorDark)
        TileColorLite = Color.FromArgb(100, TileColorDark)
        Cfgtrash = SR.ReadLine
        comArrs = Cfgtrash.Split(":")
        cvaluestr = comArrs(1)
        knownClr = CType(CType(cvaluestr, Integer), System.Drawing.KnownColor)
        convClr = Color.FromKnownColor(knownClr)
        TextColor = convClr
        Cfgtrash = SR.ReadLine
        comArrs = Cfgtrash.Split(":")
        cvaluestr = comArrs(1)
        knownClr = CType(CType(cvaluestr, Integer), System.Drawing.KnownColor)
        convClr = Color.FromKnownColor(knownClr)
        RackEColor1 = convClr
        Cfgtrash = SR.ReadLine
        comArrs = Cfgtrash.Split(":")
        cvaluestr = comArrs(1)
        knownClr = CType(CType(cvaluestr, Integer), System.Drawing.KnownColor)
        convClr = Color.FromKnownColor(knownClr)
        RackSColor1 = convClr
        Cfgtrash = SR.ReadLine
        comArrs = Cfgtrash.Split(":")
        cvaluestr = comArrs(1)
        knownClr = CType(CType(cvaluestr, Integer), System.Drawing.KnownColor)
        convClr = Color.FromKnownColor(knownClr)
        RackWColor1 = convClr
        Cfgtrash = SR.ReadLine
        comArrs = Cfgtrash.Split(":")
        cvaluestr = comArrs(1)
        knownClr = CType(CType(cvaluestr, Integer), System.Drawing.KnownColor)
        convClr = Color.FromKnownColor(knownClr)
        RackNColor1 = convClr

        Cfgtrash = SR.ReadLine
        comArrs = Cfgtrash.Split(":")
        TmpStr = comArrs(1)
        ' Only the exact text True ticks Show Hands.
        If TmpStr = "True" Then bval = True Else bval = False
        TheTable.ShowHands_ckbx.Checked = bval
        Cfgtrash = SR.ReadLine
        comArrs = Cfgtrash.Split(":")
        TmpStr = comArrs(1)
        ' One particular name value turns DEMOVERSION off. An empty name becomes Demo, and the
        ' result goes into both the name box and PlayersName(0).
        If TmpStr = "Evlaro" Then DEMOVERSION = False
        If TmpStr = "" Then TmpStr = "Demo"
        TheTable.PlayersName_txtbx.Enabled = True
        TheTable.PlayersName_txtbx.Text = TmpStr
        PlayersName(0) = TmpStr
        SR.Close()
        SR = Nothing
    End Sub
End Module
