''' <summary>
''' Plays the sounds embedded as MJ_TileTest.Name.wav through System.Media's SoundPlayer.
''' </summary>
Public Class PlayWavClass
    Private Function WavPlayer(ByVal WavName As String) As System.Media.SoundPlayer
        Dim myAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Return New System.Media.SoundPlayer(myAssembly.GetManifestResourceStream("MJ_TileTest." & WavName & ".wav"))
    End Function
    ''' <summary>
    ''' Starts the sound and returns at once.
    ''' </summary>
    Public Sub PlayWavFile_A(ByVal WavName As String)
        WavPlayer(WavName).Play()
    End Sub
    ''' <summary>
    ''' Returns when the sound has played.
    ''' </summary>
    Public Sub PlayWavFile_S(ByVal WavName As String)
        WavPlayer(WavName).PlaySync()
    End Sub
End Class
