Partial Public Class TableTop_form
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

  Private Sub PayPoints()
    'Assume everyone bets double the points when you lose to someone
    Dim EastPays, SouthPays, WestPays, EastGets, SouthGets, WestGets As Integer
    'Reference to the score display text box
    Dim ScoreBox As TextBox
    ScoreBox = TheTable.Score_txt
    Dim Player(3) As Integer, E, S, W, N, WA, WB As Integer
    WA = EastWindPlayer 'Who's turn it is determines their points
    WB = HandWinner


    ' Index 0..15 is winner seat times 4 plus the East-wind seat, e.g. winner 2 with East at seat
    ' 1 gives case 9. The cases where winner and East are the same seat (0, 5, 10, 15) also double
    ' the winner's stored score. An index outside 0..15 matches no case, so every transfer stays 0
    ' and nobody's points change.
    Select Case (WB * 4) + WA
      Case 0  'EAST SELF DRAWS - Get points from everyone else
        E = PlayersScores(0, GameCounter)   'Original Winning score
        S = PlayersScores(1, GameCounter) 'from S,W,N to E
        W = PlayersScores(2, GameCounter)
        N = PlayersScores(3, GameCounter)
        EastPays = 2 * E
        SouthPays = 2 * E
        WestPays = 2 * E
        EastGets = S - W   'get 2*1 from these payers
        SouthGets = S - N    'get 2*1 from these payers
        WestGets = W - N    'get 2*1 from these payers
        ' The doubled score is written back only after the transfers above have read the undoubled
        ' E. The doubled value is therefore only displayed and does not feed into this round's
        ' payments.
        PlayersScores(0, GameCounter) = E * 2   'Increase winning score by 2
        ' we will add/subtract these values at the end

      Case 1  'SOUTH SELF DRAWS - EAST PAYS DOUBLE
        E = PlayersScores(0, GameCounter) 'East - player pays double
        S = PlayersScores(1, GameCounter) 'from E to S 
        W = PlayersScores(2, GameCounter)
        N = PlayersScores(3, GameCounter)
        EastPays = 2 * E
        SouthPays = E
        WestPays = E
        EastGets = 2 * (S - W) 'get double from these payers
        SouthGets = 2 * (S - N) 'get 2*1 from these payers
        WestGets = W - N
      Case 2  'WEST SELF DRAWS - EAST PAYS DOUBLE
        E = PlayersScores(0, GameCounter) 'East - player pays double
        S = PlayersScores(1, GameCounter) 'from E to W
        W = PlayersScores(2, GameCounter)
        N = PlayersScores(3, GameCounter)
        EastPays = E
        SouthPays = 2 * E
        WestPays = E
        EastGets = 2 * (S - W) 'get double from these payers
        SouthGets = S - N
        WestGets = 2 * (W - N)
      Case 3 'NORTH SELF DRAWS - EAST PAYS DOUBLE
        E = PlayersScores(0, GameCounter) 'East - player pays double
        S = PlayersScores(1, GameCounter) 'from E to N
        W = PlayersScores(2, GameCounter)
        N = PlayersScores(3, GameCounter)
        EastPays = E
        SouthPays = E
        WestPays = 2 * E
        EastGets = S - W
        SouthGets = 2 * (S - N) 'get 2*1 from these payers
        WestGets = 2 * (W - N)

      Case 4  'EAST DISCARD
        S = PlayersScores(1, GameCounter)  'South won
        E = PlayersScores(0, GameCounter) 'from S to E
        W = PlayersScores(2, GameCounter)
        N = PlayersScores(3, GameCounter)
        EastPays = -2 * S
        SouthPays = 2 * (E - W)
        WestPays = 2 * (E - N)
        EastGets = S 'gets all from E
        SouthGets = S 'gets all from E
        WestGets = W - N
      Case 5  'SOUTH DISCARD - East pays DOUBLE
        S = PlayersScores(1, GameCounter) 'from S to E
        E = PlayersScores(0, GameCounter)
        W = PlayersScores(2, GameCounter)
        N = PlayersScores(3, GameCounter)
        EastPays = -2 * S 'Pays to SOUTH double
        SouthPays = E - W
        WestPays = E - N
        EastGets = 2 * S
        SouthGets = 2 * S
        WestGets = W - N
        ' Same as case 0: the transfers use S before it is doubled here.
        PlayersScores(1, GameCounter) = S * 2
      Case 6 ' West DISCARD - EAST PAYS DOUBLE
        S = PlayersScores(1, GameCounter)
        E = PlayersScores(0, GameCounter)
        W = PlayersScores(2, GameCounter)
        N = PlayersScores(3, GameCounter)
        EastPays = -S
        SouthPays = 2 * (E - W)
        WestPays = E - N
        EastGets = 2 * S
        SouthGets = S
        WestGets = 2 * (W - N)
      Case 7 ' North DISCARD - EAST PAYS DOUBLE
        S = PlayersScores(1, GameCounter)
        E = PlayersScores(0, GameCounter)
        W = PlayersScores(2, GameCounter)
        N = PlayersScores(3, GameCounter)
        EastPays = -S
        SouthPays = E - W
        WestPays = 2 * (E - N)
        EastGets = S
        SouthGets = 2 * S
        WestGets = 2 * (W - N)

      Case 8 'WEST DISCARD - South pays Double to WEST
        W = PlayersScores(2, GameCounter)
        E = PlayersScores(0, GameCounter)
        S = PlayersScores(1, GameCounter)
        N = PlayersScores(3, GameCounter)
        EastPays = 2 * (E - S)
        SouthPays = -2 * W
        WestPays = 2 * (E - N)
        EastGets = -W
        SouthGets = S - N
        WestGets = W
      Case 9 'EAST DISCARD - WEST PAYS DOUBLE
        W = PlayersScores(2, GameCounter)
        E = PlayersScores(0, GameCounter)
        S = PlayersScores(1, GameCounter)
        N = PlayersScores(3, GameCounter)
        EastPays = 2 * (E - S)
        SouthPays = -W
        WestPays = E - N
        EastGets = -2 * W
        SouthGets = 2 * (S - N)
        WestGets = W
      Case 10 'SOUTH DISCARD - WEST pays DOUBLE
        W = PlayersScores(2, GameCounter)
        E = PlayersScores(0, GameCounter)
        S = PlayersScores(1, GameCounter)
        N = PlayersScores(3, GameCounter)
        EastPays = E - S
        SouthPays = -2 * W
        WestPays = E - N
        EastGets = -2 * W
        SouthGets = S - N
        WestGets = 2 * W
        ' The transfers are computed from W before it is doubled here.
        PlayersScores(2, GameCounter) = W * 2
      Case 11 'NORTH DISCARD - WEST PAYS DOUBLE
        W = PlayersScores(2, GameCounter)
        E = PlayersScores(0, GameCounter)
        S = PlayersScores(1, GameCounter)
        N = PlayersScores(3, GameCounter)
        EastPays = E - S
        SouthPays = -W
        WestPays = 2 * (E - N)
        EastGets = -W
        SouthGets = 2 * (S - N)
        WestGets = 2 * W

      Case 12 'NORTH DISCARD - East PAYSDOUBLE
        N = PlayersScores(3, GameCounter)
        E = PlayersScores(0, GameCounter)
        S = PlayersScores(1, GameCounter)
        W = PlayersScores(2, GameCounter)
        EastPays = 2 * (E - S)
        SouthPays = 2 * (E - W)
        WestPays = -2 * N
        EastGets = S - W
        SouthGets = -N
        WestGets = -N
      Case 13 'NORTH DISCARD -  EAST PAYS DOUBLE
        N = PlayersScores(3, GameCounter)
        E = PlayersScores(0, GameCounter)
        S = PlayersScores(1, GameCounter)
        W = PlayersScores(2, GameCounter)
        EastPays = 2 * (E - S)
        SouthPays = E - W
        WestPays = -N
        EastGets = 2 * (S - W)
        SouthGets = -2 * N
        WestGets = -N
      Case 14 'NORTH DISCARD -  EAST PAYS DOUBLE
        N = PlayersScores(3, GameCounter)
        E = PlayersScores(0, GameCounter)
        S = PlayersScores(1, GameCounter)
        W = PlayersScores(2, GameCounter)
        EastPays = E - S
        SouthPays = 2 * (E - W)
        WestPays = -N
        EastGets = 2 * (S - W)
        SouthGets = -N
        WestGets = -2 * N
      Case 15 'NORTH SELF DRAWS - EAST PAYS DOUBLE
        N = PlayersScores(3, GameCounter)
        E = PlayersScores(0, GameCounter)
        S = PlayersScores(1, GameCounter)
        W = PlayersScores(2, GameCounter)
        EastPays = E - S
        SouthPays = E - W
        WestPays = -2 * N
        EastGets = S - W
        SouthGets = -2 * N
        WestGets = -2 * N
        ' The transfers are computed from N before it is doubled here.
        PlayersScores(3, GameCounter) = N * 2
    End Select
    ' Each of the six values is a transfer between one pair of seats, whatever its name says.
    ' EastPays goes 1 to 0, SouthPays 2 to 0, WestPays 3 to 0, EastGets 2 to 1, SouthGets 3 to 1
    ' and WestGets 3 to 2. Each one is added to one seat and subtracted from the other, so the
    ' four results always sum to zero. Example, case 0 with E=10, S=4, W=6, N=2: the results are
    ' 60, -20, -14 and -26.
    Player(0) = EastPays + SouthPays + WestPays
    Player(1) = -EastPays + EastGets + SouthGets
    Player(2) = -SouthPays - EastGets + WestGets
    Player(3) = -WestPays - SouthGets - WestGets

    'Initialize points to last game's points + ante
    PlayersPoints(0, GameCounter) = PlayersPoints(0, GameCounter - 1)
    ' Reads the GameCounter - 1 column, so GameCounter must be at least 1 here.
    PlayersPoints(0, GameCounter) += Player(0)
    PlayersPoints(1, GameCounter) = PlayersPoints(1, GameCounter - 1)
    PlayersPoints(1, GameCounter) += Player(1)
    PlayersPoints(2, GameCounter) = PlayersPoints(2, GameCounter - 1)
    PlayersPoints(2, GameCounter) += Player(2)
    PlayersPoints(3, GameCounter) = PlayersPoints(3, GameCounter - 1)
    PlayersPoints(3, GameCounter) += Player(3)

    'and the rest sort themselves out...
    'Re-Calc each player's points
    ScoreBox.AppendText("Round = " & GameCounter & vbCrLf)
    ScoreBox.AppendText("User - " & _
      WindNames(PlayersWind(0)).PadRight(6) & ": Score= " & _
      PlayersScores(0, GameCounter).ToString.PadLeft(5) & _
      ", Points= " & PlayersPoints(0, GameCounter).ToString.PadLeft(6) & vbCrLf)
    ScoreBox.AppendText("Sara - " & _
      WindNames(PlayersWind(1)).PadRight(6) & ": Score= " & _
      PlayersScores(1, GameCounter).ToString.PadLeft(5) & ", Points= " & _
      PlayersPoints(1, GameCounter).ToString.PadLeft(6) & vbCrLf)
    ScoreBox.AppendText("Walt - " & _
      WindNames(PlayersWind(2)).PadRight(6) & ": Score= " & _
      PlayersScores(2, GameCounter).ToString.PadLeft(5) & ", Points= " & _
      PlayersPoints(2, GameCounter).ToString.PadLeft(6) & vbCrLf)
    ScoreBox.AppendText("Nora - " & _
      WindNames(PlayersWind(3)).PadRight(6) & ": Score= " & _
      PlayersScores(3, GameCounter).ToString.PadLeft(5) & ", Points= " & _
      PlayersPoints(3, GameCounter).ToString.PadLeft(6) & vbCrLf)

    If DeadHandFlag Then
      ScoreBox.AppendText("Dead Hand!" & vbCrLf)
    Else
      ' HandWinner indexes PlayersWind, so the line shows the winner's wind name, not the player's
      ' name.
      ScoreBox.AppendText(WindNames(PlayersWind(HandWinner)) & " Won!" & vbCrLf)
    End If
    ScoreBox.AppendText(vbCrLf)

    'Display Demo Message
    If DEMOVERSION Then
      ' From the third round on, the demo forces GameCounter to 16, which makes the last-round
      ' block below print straight away.
      Select Case GameCounter
        Case 1
          ScoreBox.AppendText("This is a DEMO Version ..." & vbCrLf)
          ScoreBox.AppendText("BUY the Full Version NOW!" & vbCrLf)
          ScoreBox.AppendText(vbCrLf)
        Case 2
          ScoreBox.AppendText("If You LIKE this DEMO ..." & vbCrLf)
          ScoreBox.AppendText("Just $10 gets you a Full Version!" & vbCrLf)
          ScoreBox.AppendText(vbCrLf)
        Case Else
          'GAME OVER.
          ScoreBox.AppendText("Play all 16 rounds..." & vbCrLf)
          ScoreBox.AppendText("BUY the Full Version Today!" & vbCrLf)
          ScoreBox.AppendText(vbCrLf)
          ' Setting 16 is what triggers the Game Over text below.
          GameCounter = 16
      End Select
    End If

    'After all that display the score totals if it was the last round
    If (GameCounter = 16) Then
      ScoreBox.AppendText(vbCrLf & "Last Round - Game Over" & vbCrLf)
      ScoreBox.AppendText("Thank You...Oliver" & vbCrLf)
    End If

  End Sub


  Private Sub Options_btn_Click(ByVal sender As Object, _
      ByVal e As System.EventArgs) Handles Options_btn.Click
    WavePlayer.PlayWavFile_A("Click1")
    ' Print_btn visibility stands for the whole button row, so this click toggles the row between
    ' shown and hidden.
    If TheTable.Print_btn.Visible Then
      'Hide most buttons when SetUp_txt is visible
      TheTable.Print_btn.Hide()
      TheTable.Help_btn.Hide()
      TheTable.SetUp_btn.Hide()
      TheTable.LoadGame_btn.Hide()
      TheTable.SaveGame_btn.Hide()
      TheTable.TEST_btn.Hide()
      'Close the option settings 
      If TabControl1.Visible Then
        TabControl1.Hide()
        TabControl1.Visible = False
        'Save the CFG file in case somethingchanged..
        WriteCFGfile()
        'Update stuff..
        PlayersName(0) = TheTable.PlayersName_txtbx.Text.ToString
        EastRack.Text = PlayersName(0) + " - " + WindNames(PlayersWind(0))
      End If

    Else
      TheTable.Print_btn.Show()
      TheTable.Help_btn.Show()
      TheTable.SetUp_btn.Show()
      TheTable.TEST_btn.Show()
      'ONCE A ROUND is OVER, you can save or load a game
      If RoundOverFlag Then TheTable.SaveGame_btn.Show()
      ' Loading needs both flags set, while saving needs only the round to be over.
      If RoundOverFlag And GameOverFlag Then TheTable.LoadGame_btn.Show()
    End If
  End Sub

  Private Sub SaveGame_btn_Click(ByVal sender As Object, _
      ByVal e As System.EventArgs) Handles SaveGame_btn.Click
    ' Save is refused in the demo, after the game is over, and while a hand is still in play.
    Dim myStream As System.IO.StreamWriter
    Dim strPath As String

    'Play the sound
    WavePlayer.PlayWavFile_A("Click1")

    'NO SAVING GAMES IN THE DEMO VERSION...
    If DEMOVERSION Then Exit Sub
    'No saving when the GAME is OVER
    If GameOverFlag Then Exit Sub
    'No save if not round is over
    If Not HandOverFlag Then Exit Sub

    strPath = Application.StartupPath
    SaveFileDialog1.DefaultExt = "sav"
    SaveFileDialog1.InitialDirectory = strPath
    SaveFileDialog1.Filter = _
      "saved files (*.sav)|*.sav|All files (*.*)|*.*"
    SaveFileDialog1.FilterIndex = 1
    SaveFileDialog1.RestoreDirectory = True
    If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
      Dim NameOfFile As String = SaveFileDialog1.FileName
      ' OK, so it has been approved. 
      myStream = New System.IO.StreamWriter(NameOfFile)

      'Save values to SAV file:
      myStream.WriteLine("Saved Mah Jong Game " + NameOfFile)
      ' LoadGame skips the first three lines unread. Only those lines may hold extra colons, such
      ' as the ones in the path or the time.
      myStream.WriteLine("File Date: " & Now.ToString)
      myStream.WriteLine()
      ' Line order and the single colon per line must stay in step with LoadGame_btn_Click. It
      ' reads the lines in this order and takes the text after the first colon.
      myStream.WriteLine("Game Counter: " & GameCounter)
      myStream.WriteLine("East Wind : " & EastWindPlayer)
      myStream.WriteLine("East Rack: " & PlayersWind(0))
      myStream.WriteLine("South Rack: " & PlayersWind(1))
      myStream.WriteLine("West Rack: " & PlayersWind(2))
      myStream.WriteLine("North Rack: " & PlayersWind(3))
      ' Points are saved from the GameCounter - 1 column, the running totals before the current
      ' round. LoadGame restores them into that same column.
      myStream.WriteLine("East Points :" & PlayersPoints(0, GameCounter - 1))
      myStream.WriteLine("South Points :" & PlayersPoints(1, GameCounter - 1))
      myStream.WriteLine("West Points :" & PlayersPoints(2, GameCounter - 1))
      myStream.WriteLine("North Points :" & PlayersPoints(3, GameCounter - 1))
      myStream.Close()
    End If

  End Sub

  Private Sub LoadGame_btn_Click(ByVal sender As Object, _
      ByVal e As System.EventArgs) Handles LoadGame_btn.Click
    Dim myStream As System.IO.StreamReader
    Dim strPath As String, S, N() As String

    'Play the sound
    WavePlayer.PlayWavFile_A("Click1")

    'NO LOADING GAMES IN THE DEMO VERSION...
    If DEMOVERSION Then Exit Sub
    ' Loading is only allowed once the game is over, so a game in progress is not overwritten.
    If Not GameOverFlag Then Exit Sub
    SavedGameFlag = False
    strPath = Application.StartupPath
    OpenFileDialog1.DefaultExt = "sav"
    OpenFileDialog1.InitialDirectory = strPath
    OpenFileDialog1.Filter = _
      "saved files (*.sav)|*.sav|All files (*.*)|*.*"
    OpenFileDialog1.FilterIndex = 1
    OpenFileDialog1.RestoreDirectory = True
    If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
      ' The flag is set as soon as a file is picked, before any line is parsed.
      SavedGameFlag = True
      Dim NameOfFile As String = OpenFileDialog1.FileName
      'Load values from SAV file:
      myStream = New System.IO.StreamReader(NameOfFile)
      Try
        S = myStream.ReadLine() 'Saved Game Name
        S = myStream.ReadLine() 'File Date
        S = myStream.ReadLine() 'Blank Line
        ' Each value line is split on ':' and the part after the first colon is read with CInt. A
        ' missing colon or a non-number fails here.
        S = myStream.ReadLine() 'GameCounter:1
        N = S.Split(New Char() {":"c})
        GameCounter = CInt(N(1))
        S = myStream.ReadLine() 'East Wind:1
        N = S.Split(New Char() {":"c})
        EastWindPlayer = CInt(N(1))
        S = myStream.ReadLine() 'East Rack:0
        N = S.Split(New Char() {":"c})
        PlayersWind(0) = CInt(N(1))
        S = myStream.ReadLine() 'South Rack:1
        N = S.Split(New Char() {":"c})
        PlayersWind(1) = CInt(N(1))
        S = myStream.ReadLine() 'West Rack:2
        N = S.Split(New Char() {":"c})
        PlayersWind(2) = CInt(N(1))
        S = myStream.ReadLine() 'North Rack:3
        N = S.Split(New Char() {":"c})
        PlayersWind(3) = CInt(N(1))
        S = myStream.ReadLine() 'East Points:7
        N = S.Split(New Char() {":"c})
        ' GameCounter has to be read before these lines, because it picks the column.
        PlayersPoints(0, GameCounter - 1) = CInt(N(1))
        S = myStream.ReadLine() 'South Points:4
        N = S.Split(New Char() {":"c})
        PlayersPoints(1, GameCounter - 1) = CInt(N(1))
        S = myStream.ReadLine() 'West Points:-7
        N = S.Split(New Char() {":"c})
        PlayersPoints(2, GameCounter - 1) = CInt(N(1))
        S = myStream.ReadLine() 'North Points:-4
        N = S.Split(New Char() {":"c})
        PlayersPoints(3, GameCounter - 1) = CInt(N(1))
      Catch
        ' Not a saved game: the New Game that follows starts afresh.
        SavedGameFlag = False
        TheTable.Info_txt.Text = "Saved Game Not Loaded"
        Exit Sub
      Finally
        myStream.Close()
      End Try

      'Inform player a game has been loaded
      TheTable.NewGame_btn.Text = "Start Game"
      TheTable.Info_txt.Text = "Saved Game Loaded"

      ' The button row is showing at this point, so the simulated click hides it again.
      Options_btn.PerformClick()
    End If

  End Sub

  Private Sub Help_btn_Click(ByVal sender As Object, _
      ByVal e As System.EventArgs) Handles Help_btn.Click
    WavePlayer.PlayWavFile_A("Click1")
    ' The racks are hidden for as long as the modal help dialog is open. ShowDialog blocks until
    ' it closes, and then they come back.
    EastRack.Hide()
    WestRack.Hide()
    NorthRack.Hide()
    SouthRack.Hide()
    HelpForm.ShowDialog(TheTable)
    EastRack.Show()
    WestRack.Show()
    NorthRack.Show()
    SouthRack.Show()
    TheTable.Update()
  End Sub

  Private Sub TEST_btn_Click(ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles TEST_btn.Click
    WavePlayer.PlayWavFile_A("Click1")
    'NO TESTING IN THE DEMO VERSION...
    If DEMOVERSION Then Exit Sub

    EastRack.Hide()
    WestRack.Hide()
    NorthRack.Hide()
    SouthRack.Hide()
    TestForm.ShowDialog(TheTable)
    EastRack.Show()
    WestRack.Show()
    NorthRack.Show()
    SouthRack.Show()

  End Sub

  Private Sub Print_btn_Click(ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles Print_btn.Click
    WavePlayer.PlayWavFile_A("Click1")
    'NO PRINTING IN THE DEMO VERSION...
    If DEMOVERSION Then Exit Sub

    PrintDocument1.DefaultPageSettings.Landscape = True
    PrintDocument1.OriginAtMargins = False
    ' Capture has to come before Print, because PrintPage draws MemoryImage and does not take its
    ' own snapshot.
    CaptureScreen()
    PrintDocument1.Print()
  End Sub

  Private Sub CaptureScreen()
    Dim myGraphics As Graphics = Me.CreateGraphics()
    Dim s As Size = Me.ClientSize()
    ' The bitmap matches the form's client area, and the same size is used when it is drawn on the
    ' page.
    If MemoryImage IsNot Nothing Then MemoryImage.Dispose()
    MemoryImage = New Bitmap(s.Width, s.Height, myGraphics)
    Dim memoryGraphics As Graphics = Graphics.FromImage(MemoryImage)
    Dim bb As New BitBlaster
    Dim dc1 As IntPtr = myGraphics.GetHdc
    Dim dc2 As IntPtr = memoryGraphics.GetHdc
    bb.BitBangBitMap(dc2, s.Width, s.Height, dc1)
    ' Both device contexts are released after the copy, and then both Graphics objects.
    myGraphics.ReleaseHdc(dc1)
    memoryGraphics.ReleaseHdc(dc2)
    myGraphics.Dispose()
    memoryGraphics.Dispose()
  End Sub

  Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, _
    ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
    Handles PrintDocument1.PrintPage
    Dim s As Size = Me.ClientSize()
    e.PageSettings.Landscape = True
    e.PageSettings.Margins.Top = 5
    e.PageSettings.Margins.Left = 5
    ' The image is drawn at pixel size from the page origin, not scaled to fit the paper.
    e.Graphics.DrawImage(MemoryImage, 0, 0, s.Width, s.Height)

    ' The whole table fits on a single page.
    e.HasMorePages = False
    ' Each print also writes the bitmap to the startup folder, overwriting the previous file.
    MemoryImage.Save(Application.StartupPath + "\MMJScreenDump.bmp", System.Drawing.Imaging.ImageFormat.Bmp)

  End Sub

  Private Sub SetUp_btn_Click(ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles SetUp_btn.Click
    WavePlayer.PlayWavFile_A("Click1")
    ' Closing the settings tab saves the config and copies the typed name to the first seat's rack
    ' label.
    If TabControl1.Visible = True Then
      TabControl1.Hide()
      TabControl1.Visible = False
      'Save the CFG file in case somethingchanged..
      WriteCFGfile()
      PlayersName(0) = TheTable.PlayersName_txtbx.Text.ToString
      EastRack.Text = PlayersName(0) + " - " + WindNames(PlayersWind(0))
    Else
      TabControl1.Show()
      TabControl1.Visible = True
      TabControl1.BringToFront()
      ' FindString matches the start of an item's text and returns -1 when nothing matches.
      ' StartingPoints and LimitHandPoints must each match a list entry, or SetSelected gets an
      ' invalid index.
      Me.StartPoints_lstbx.SetSelected(StartPoints_lstbx.FindString(StartingPoints.ToString), True)
      Me.LimitPoints_lstbx.SetSelected(LimitPoints_lstbx.FindString(LimitHandPoints.ToString), True)
    End If
  End Sub

  Private Sub ShowHands_ckbx_Click(ByVal sender As System.Object, _
  ByVal e As System.EventArgs) Handles ShowHands_ckbx.Click
    ShowHand(4)
  End Sub

  Private Sub EastColor_lbl_Click(ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles EastColor_lbl.Click
    ' East starts from RackEColor1, while the other seats start from their rack's current
    ' BackColor. The full custom-colour panel is disabled in all four dialogs.
    Dim MyColorDialog As New ColorDialog
    MyColorDialog.Color = RackEColor1
    MyColorDialog.AllowFullOpen = False
    MyColorDialog.AnyColor = True
    MyColorDialog.SolidColorOnly = True
    If MyColorDialog.ShowDialog = DialogResult.OK Then
      RackEColor1 = MyColorDialog.Color
      ' The rack colours are refreshed before the hand is redrawn, so the new colour shows on the
      ' tiles.
      Call UpdateRackColors()
      Call ShowHand(0)
    End If
  End Sub
  Private Sub SouthColor_lbl_Click(ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles SouthColor_lbl.Click
    Dim MyColorDialog As New ColorDialog
    MyColorDialog.Color = SouthRack.BackColor
    MyColorDialog.AllowFullOpen = False
    MyColorDialog.AnyColor = True
    MyColorDialog.SolidColorOnly = True
    If MyColorDialog.ShowDialog = DialogResult.OK Then
      RackSColor1 = MyColorDialog.Color
      Call UpdateRackColors()
      Call ShowHand(1)
    End If
  End Sub
  Private Sub WestColor_lbl_Click(ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles WestColor_lbl.Click
    Dim MyColorDialog As New ColorDialog
    MyColorDialog.Color = WestRack.BackColor
    MyColorDialog.AllowFullOpen = False
    MyColorDialog.AnyColor = True
    MyColorDialog.SolidColorOnly = True
    If MyColorDialog.ShowDialog = DialogResult.OK Then
      RackWColor1 = MyColorDialog.Color
      Call UpdateRackColors()
      Call ShowHand(2)
    End If
  End Sub
  Private Sub NorthColor_lbl_Click(ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles NorthColor_lbl.Click
    Dim MyColorDialog As New ColorDialog
    MyColorDialog.Color = NorthRack.BackColor
    MyColorDialog.AllowFullOpen = False
    MyColorDialog.AnyColor = True
    MyColorDialog.SolidColorOnly = True
    If MyColorDialog.ShowDialog = DialogResult.OK Then
      RackNColor1 = MyColorDialog.Color
      Call UpdateRackColors()
      Call ShowHand(3)
    End If
  End Sub

End Class
