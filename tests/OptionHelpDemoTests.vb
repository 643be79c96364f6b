''' <summary>
''' Checks the option row, the setup tab and its settings file, the help window, and the demo's
''' blocking of save, load, test wall and print. Press calls a named handler directly, with no
''' sender and empty event args. Table.Run does work on the form's thread and returns when it is
''' done. Table.Post returns a wait handle instead, so the test thread can keep going while a
''' handler such as the help window's is still running. The first test rewrites the settings file,
''' so it ends by saving the settings the later tests expect.
''' </summary>
Public Class OptionHelpDemoTests
    ''' <summary>
    ''' Only handlers that don't use their sender can be driven this way.
    ''' </summary>
    Private Shared Sub Press(ByVal Name As String)
        Handler(Name, Nothing, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' The option row shows and hides; closing the setup tab writes the settings, which read back
    ''' the same; the points and show-hands take effect.
    ''' </summary>
    <Fact>
    Public Sub SetupSettingsAreSavedReadBackAndTakeEffect()
        Table.Run(Sub()
                      ' Options_btn_Click toggles the option row: this press shows SetUp_btn and
                      ' the press at 366 hides it again.
                      Press("Options_btn_Click")
                      Assert.True(TheTable.SetUp_btn.Visible)
                      Press("SetUp_btn_Click")
                      Assert.True(TheTable.TabControl1.Visible)
                      TheTable.StartPoints_lstbx.SetSelected(TheTable.StartPoints_lstbx.FindString("8000"), True)
                      TheTable.LimitPoints_lstbx.SetSelected(TheTable.LimitPoints_lstbx.FindString("2000"), True)
                      TheTable.ShowHands_ckbx.Checked = True
                      TheTable.PlayersName_txtbx.Text = "Tester"
                      TableTopColor = Color.DarkGreen
                      TileColorDark = Color.Navy
                      TextColor = Color.Maroon
                      RackEColor1 = Color.Teal
                      RackSColor1 = Color.Plum
                      RackWColor1 = Color.Tan
                      RackNColor1 = Color.Khaki
                      ' A second SetUp press closes the tab, and closing it is what writes the
                      ' settings file.
                      Press("SetUp_btn_Click")
                      Assert.False(TheTable.TabControl1.Visible)
                      Assert.Equal("Tester", PlayersName(0))
                      Press("Options_btn_Click")
                      Assert.False(TheTable.SetUp_btn.Visible)

                      ' Each value is cleared or set to Color.Empty, which differs from every
                      ' colour set above, so the asserts below pass only if ReadCFGfile restores
                      ' them from the file.
                      StartingPoints = 0
                      LimitHandPoints = 0
                      TheTable.ShowHands_ckbx.Checked = False
                      TheTable.PlayersName_txtbx.Text = ""
                      TableTopColor = Color.Empty
                      TileColorDark = Color.Empty
                      TextColor = Color.Empty
                      RackEColor1 = Color.Empty
                      RackSColor1 = Color.Empty
                      RackWColor1 = Color.Empty
                      RackNColor1 = Color.Empty
                      ReadCFGfile()
                      Assert.Equal({8000, 2000}, {StartingPoints, LimitHandPoints})
                      Assert.Equal({Color.DarkGreen, Color.Navy, Color.Maroon, Color.Teal, Color.Plum, Color.Tan, Color.Khaki},
                                   {TableTopColor, TileColorDark, TextColor, RackEColor1, RackSColor1, RackWColor1, RackNColor1})
                      Assert.True(TheTable.ShowHands_ckbx.Checked)
                      Assert.Equal("Tester", TheTable.PlayersName_txtbx.Text)

                      ' NewHand copies StartingPoints into column 0 of every player's points, so
                      ' rack 2 shows the 8000 that was read back.
                      NewHand()
                      Assert.Equal(8000, PlayersPoints(2, 0))
                      ' The draw appears in Info_txt here because show-hands is checked.
                      GetNextDrawTile()
                      Assert.Contains("Draw,#54=", TheTable.Info_txt.Text)

                      ' Back to the first start's settings for the tests that follow.
                      TheTable.StartPoints_lstbx.SetSelected(TheTable.StartPoints_lstbx.FindString("4000"), True)
                      ' WriteCFGfile then ReadCFGfile makes the file and the values in memory
                      ' agree before the next test runs.
                      TheTable.LimitPoints_lstbx.SetSelected(TheTable.LimitPoints_lstbx.FindString("4000"), True)
                      TheTable.ShowHands_ckbx.Checked = False
                      TheTable.PlayersName_txtbx.Text = "Demo"
                      WriteCFGfile()
                      ReadCFGfile()
                  End Sub)
    End Sub

    ''' <summary>
    ''' Each help page shows its own text in the help window.
    ''' </summary>
    <Fact>
    Public Sub HelpPagesShowTheirOwnText()
        ' The help handler is posted, not run. The wait at 417 only ends once the form closed at
        ' 415 lets it finish.
        Dim Help As Threading.WaitHandle = Table.Post(Sub() Press("Help_btn_Click"))
        WaitFor(Function() HelpForm.Visible)
        Table.Run(Sub()
                      ' Menu items are numbered from 0 but HelpMenuPages from 1, so page 9 is item
                      ' 8.
                      For Page As Integer = 1 To 9
                          HelpForm.MainMenu1.MenuItems(Page - 1).PerformClick()
                          Assert.Equal(HelpMenuPages(Page), HelpForm.Help_txtbx.Text)
                      Next
                      ' After the loop the last page, page 9, is still showing.
                      Assert.Contains("ORDERING", HelpForm.Help_txtbx.Text)
                      HelpForm.Close()
                  End Sub)
        Assert.True(Help.WaitOne(10000))
    End Sub

    ''' <summary>
    ''' In the demo, Save, Load, Test wall and Print stop at the demo check: no dialog, no form,
    ''' no file.
    ''' </summary>
    <Fact>
    Public Sub DemoStopsSaveLoadTestWallAndPrint()
        ' The file count in the start folder is taken before and after, showing that nothing was
        ' written.
        Dim Folder As String = Application.StartupPath
        Dim Before As Integer = IO.Directory.GetFiles(Folder).Length
        Dim Tried As Threading.WaitHandle = Table.Post(Sub()
                                                   ' Save is tried during a game, between hands. The
                                                   ' load, test wall and print attempts that follow run
                                                   ' with the game over.
                                                   GameOverFlag = False
                                                   HandOverFlag = True
                                                   Press("SaveGame_btn_Click")
                                                   GameOverFlag = True
                                                   Press("LoadGame_btn_Click")
                                                   Press("TEST_btn_Click")
                                                   Press("Print_btn_Click")
                                               End Sub)
        ' All four presses run in one posted block, and this wait makes sure they have all
        ' returned before the checks.
        Assert.True(Tried.WaitOne(10000))
        Table.Run(Sub()
                      Assert.False(TestForm.Visible)
                      Assert.False(SavedGameFlag)
                  End Sub)
        Assert.Equal(Before, IO.Directory.GetFiles(Folder).Length)
    End Sub
End Class
