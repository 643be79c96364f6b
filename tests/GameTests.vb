Public Class GameTests
    Private Shared Sub Click(ByVal Button As Button)
        Table.Run(Sub() Button.PerformClick())
    End Sub

    ''' <summary>
    ''' Starts the game loop with New Game and clicks Build Wall; the handle is set when the loop
    ''' ends.
    ''' </summary>
    Private Shared Function NewGameBuildWall() As Threading.WaitHandle
        Dim Game As Threading.WaitHandle = Table.Post(Sub() Handler("NewGame_btn_Click", TheTable.NewGame_btn, EventArgs.Empty))
        WaitFor(Function() TheTable.BuildWall_btn.Visible)
        Click(TheTable.BuildWall_btn)
        Return Game
    End Function

    ''' <summary>
    ''' New Game runs the game loop; Build Wall, ROLL and OK deal the hand.
    ''' </summary>
    <Fact>
    Public Sub NewGameBuildsRollsAndDeals()
        Dim Game As Threading.WaitHandle = NewGameBuildWall()
        WaitFor(Function() TheTable.WallRoll_btn.Enabled AndAlso WallBuiltFlag)
        Click(TheTable.WallRoll_btn)
        Table.Run(Sub()
                      Dim Total As Integer = RollTotal1 + RollTotal2
                      Assert.InRange(Total, 4, 24)
                      Assert.Equal(CStr(Total), TheTable.WallRoll_btn.Text)
                      Assert.InRange(TheTable.Panel1.Controls.IndexOf(WallBreakTileLabel) + 1, 1, 72)
                  End Sub)
        WaitFor(Function() TheTable.RollDone_btn.Enabled)
        Click(TheTable.RollDone_btn)
        WaitFor(Function() TheTable.Info_txt.Text.Contains("F & S Replacement Check"))
        Table.Run(Sub()
                      For Rack As Integer = 0 To 3
                          Dim Held As Integer = 0
                          For p As Integer = 1 To 14
                              If PlayersHand(Rack, p) > 0 Then Held += 1
                          Next
                          Assert.Equal(If(Rack = EastWindPlayer, 14, 13), Held)
                      Next
                      Assert.NotNull(TheTable.PH01_lbl.Image)
                  End Sub)
        Click(TheTable.QuitGame_btn)
        WaitFor(Function() TheTable.BuildWall_btn.Visible)
        Click(TheTable.QuitGame_btn)
        Assert.True(Game.WaitOne(20000))
    End Sub

    ''' <summary>
    ''' Quit Round, Quit Game and Quit Program, one click each; after the game the points lists
    ''' can be changed again.
    ''' </summary>
    <Fact>
    Public Sub QuitEndsRoundThenGameThenProgram()
        Dim Game As Threading.WaitHandle = NewGameBuildWall()
        WaitFor(Function() TheTable.WallRoll_btn.Enabled AndAlso TheTable.QuitGame_btn.Text = "Quit Round")
        Click(TheTable.QuitGame_btn)
        WaitFor(Function() TheTable.BuildWall_btn.Visible)
        Table.Run(Sub()
                      Assert.Equal(1, GameCounter)
                      Assert.Equal("Quit Game", TheTable.QuitGame_btn.Text)
                      Assert.False(TheTable.StartPoints_lstbx.Enabled)
                  End Sub)
        Click(TheTable.QuitGame_btn)
        Assert.True(Game.WaitOne(20000))
        Table.Run(Sub()
                      Assert.True(TheTable.Info_txt.Text.Contains("Game Over!"))
                      Assert.Equal("Quit Program", TheTable.QuitGame_btn.Text)
                      Assert.True(TheTable.NewGame_btn.Visible)
                      Assert.True(TheTable.StartPoints_lstbx.Enabled)
                      Assert.True(TheTable.LimitPoints_lstbx.Enabled)
                      Assert.False(AppExitFlag)
                      TheTable.QuitGame_btn.PerformClick()
                      Assert.True(AppExitFlag)
                      ' The program goes on for the tests that follow.
                      AppExitFlag = False
                      TheTable.Opacity = 1
                  End Sub)
    End Sub
End Class
