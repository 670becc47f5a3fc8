''' <summary>
''' Checks that each of the six resource bitmaps loads at 32 by 32 pixels.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Public Sub EachImageLoadsAsPlaceholderBitmap()
        For Each image As Bitmap In {My.Resources.BW, My.Resources.COLOR, My.Resources.DDBW, My.Resources.DDCOLOR, My.Resources.DDSVG, My.Resources.SVG}
            Assert.Equal(New Size(32, 32), image.Size)
        Next
    End Sub
End Class
