Public Class ResourceTests

    <Fact>
    Public Sub EachResourceImageLoadsAsABitmap()
        Dim images As Bitmap() = {
            Global.GaltaVio.My.Resources.StatusGreenIcon, Global.GaltaVio.My.Resources.StatusRedIcon,
            Global.GaltaVio.My.Resources.StatusAmberIcon, Global.GaltaVio.My.Resources.LogoImage,
            Global.GaltaVio.My.Resources.SplashImage}
        For Each image In images
            Assert.NotNull(image)
            Assert.True(image.Width > 0 AndAlso image.Height > 0)
        Next
    End Sub

End Class
