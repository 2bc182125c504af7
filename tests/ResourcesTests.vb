Imports System.Drawing
Imports System.Globalization
Imports Xunit

Public Class ResourcesTests

    <Fact>
    Public Sub AllEighteenImagesLoad()
        Dim images As Bitmap() = {
            Global.My.Resources.background, Global.My.Resources.button, Global.My.Resources.button_1_,
            Global.My.Resources.cancel_active, Global.My.Resources.cancel_hover, Global.My.Resources.cancel_normal,
            Global.My.Resources.install_active, Global.My.Resources.install_hover, Global.My.Resources.install_normal,
            Global.My.Resources.play_active, Global.My.Resources.play_hover, Global.My.Resources.play_normal,
            Global.My.Resources.register_active, Global.My.Resources.register_hover, Global.My.Resources.register_normal,
            Global.My.Resources.start_active, Global.My.Resources.start_hover, Global.My.Resources.start_normal}
        ' Each image must be non-null and have a positive width and height, so a missing or empty
        ' resource entry fails the test.
        For Each image As Bitmap In images
            Assert.NotNull(image)
            Assert.True(image.Width > 0 AndAlso image.Height > 0)
        Next
    End Sub

    <Fact>
    Public Sub CultureWithoutLocalizedImagesFallsBackToNeutral()
        ' The neutral image is read before the culture changes, so it serves as the baseline.
        Dim neutral As Bitmap = Global.My.Resources.play_hover
        ' With no French images, the lookup falls back to the neutral resources, so the sizes must
        ' match.
        Global.My.Resources.Culture = New CultureInfo("fr-FR")
        Try
            Dim localized As Bitmap = Global.My.Resources.play_hover
            Assert.NotNull(localized)
            Assert.Equal(neutral.Size, localized.Size)
        Finally
            ' The culture is shared state, so it is reset in Finally, even when an assertion
            ' fails, to keep it from leaking into other tests.
            Global.My.Resources.Culture = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub ResourceManagerIsSharedAndAnswersNothingForUnknownName()
        Dim manager = Global.My.Resources.ResourceManager
        ' Repeated reads must return the same cached manager instance.
        Assert.Same(manager, Global.My.Resources.ResourceManager)
        ' An unknown name yields Nothing rather than an exception.
        Assert.Null(manager.GetObject("no_such_image"))
    End Sub
End Class
