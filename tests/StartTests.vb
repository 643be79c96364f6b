''' <summary>
''' Checks that starting the program loaded its art and help and wrote a settings file that a later
''' start finds. It counts 43 tile faces and 6 die faces, checks the back and wind names, and checks
''' that help pages 1 to 9 hold text.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartLoadsArtHelpAndFindsItsSettings()
        Table.Run(Sub()
                      Assert.Equal(43, TileImages.Images.Count)
                      Assert.Contains("Back", TileNames.GetValue(0))
                      Assert.Contains("East", TileNames.GetValue(39))
                      Assert.Contains("North", TileNames.GetValue(40))
                      Assert.Contains("South", TileNames.GetValue(41))
                      Assert.Contains("West", TileNames.GetValue(42))
                      Assert.Equal(6, DiceImages.Images.Count)
                      For Page As Integer = 1 To 9
                          Assert.False(String.IsNullOrEmpty(HelpMenuPages(Page)))
                      Next
                      ' Slot 10 can be read but is empty, so the help pages end at 9.
                      Assert.Null(HelpMenuPages(10))
                      ' The start wrote the settings file; the next start finds and reads it.
                      Dim Written As String = CFGfilename
                      Assert.True(IO.File.Exists(Written))
                      ' The path found must match the one written at start, so CFGfilename is
                      ' unchanged.
                      CheckForCFGfile()
                      Assert.Equal(Written, CFGfilename)
                      ReadCFGfile()
                  End Sub)
    End Sub
End Class
