''' <summary>
''' Loads five images from the generated resources and checks that each is present with a positive
''' width and height, so a missing or unreadable image fails here.
''' </summary>
Public Class ResourceTests

    <Fact>
    Public Sub EachResourceImageLoadsAsABitmap()
        Dim images As Bitmap() = {
            Global.GaltaVio.My.Resources.apple_icon, Global.GaltaVio.My.Resources.Checkmark,
            Global.GaltaVio.My.Resources.Crossmark, Global.GaltaVio.My.Resources.installs,
            Global.GaltaVio.My.Resources.maintainance}
        For Each image In images
            Assert.NotNull(image)
            Assert.True(image.Width > 0 AndAlso image.Height > 0)
        Next
    End Sub

End Class
