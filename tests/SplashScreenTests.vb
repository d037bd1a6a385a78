''' <summary>
''' Shows a SplashScreen, checks that its back color serves as the transparency key, and compares
''' its background image's top-left pixel with the embedded Splash_Screen resource.
''' </summary>
Public Class SplashScreenTests
    <Fact>
    Public Sub ShownSplashScreenKeysOutItsBackdropAroundTheSplashImage()
        Using form As New SplashScreen()
            form.Show()
            Assert.Equal(form.BackColor, form.TransparencyKey)
            Dim image As New Bitmap(GetType(SplashScreen).Assembly.GetManifestResourceStream("Splash_Screen"))
            Assert.Equal(image.GetPixel(0, 0), CType(form.BackgroundImage, Bitmap).GetPixel(0, 0))
        End Using
    End Sub
End Class
