''' <summary>
''' Copies a block of pixels from one device context to another with managed drawing calls.
''' </summary>
Public Class BitBlaster
    ''' <summary>
    ''' Copies Width x Height pixels from the table's client area, whose context is SourceDC, into
    ''' the image behind DestDC.
    ''' </summary>
    Public Sub BitBangBitMap(ByVal DestDC As IntPtr, ByVal Width As Integer, ByVal Height As Integer, ByVal SourceDC As IntPtr)
        Using Dest As Graphics = Graphics.FromHdc(DestDC)
            Dest.CopyFromScreen(TheTable.PointToScreen(Point.Empty), Point.Empty, New Size(Width, Height))
        End Using
    End Sub
End Class
