''' <summary>
''' Checks the typed resources module: the bitmap properties return Bitmap objects, logo returns an
''' Icon, a French culture setting still yields a Bitmap for playaudio, and ResourceManager is one
''' cached instance. Culture is shared module state, so the culture test must restore it.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryBitmapPropertyReturnsABitmap()
        Dim bitmaps As Bitmap() = {Global.My.Resources.ff, Global.My.Resources.fr, Global.My.Resources.gob, Global.My.Resources.gof,
            Global.My.Resources.mediacenterdefault, Global.My.Resources.mediaicon, Global.My.Resources.music, Global.My.Resources.WelmeZoDefualtImage,
            Global.My.Resources.pauseaudio, Global.My.Resources.picture, Global.My.Resources.playaudio, Global.My.Resources.setting,
            Global.My.Resources.stopaudio, Global.My.Resources.UltraMedia_1_0, Global.My.Resources.UltraMedia_1_1, Global.My.Resources.video}
        ' Assert.All checks every element and reports each one that fails, not just the first.
        Assert.All(bitmaps, Sub(image) Assert.IsType(Of Bitmap)(image))
    End Sub

    <Fact>
    Public Sub LogoReturnsAnIcon()
        Assert.IsType(Of Icon)(Global.My.Resources.logo)
    End Sub

    <Fact>
    Public Sub CultureWithoutItsOwnResourcesFallsBackToTheNeutralImage()
        Dim french As New Globalization.CultureInfo("fr-FR")
        Try
            Global.My.Resources.Culture = french
            Assert.Same(french, Global.My.Resources.Culture)
            Assert.IsType(Of Bitmap)(Global.My.Resources.playaudio)
        Finally
            ' Resetting in Finally means a failed assert cannot leave the French culture set for
            ' other tests.
            Global.My.Resources.Culture = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub ResourceManagerIsCachedAndAnswersNothingForAnUnknownName()
        Assert.Same(Global.My.Resources.ResourceManager, Global.My.Resources.ResourceManager)
        ' GetObject returns Nothing for a missing name rather than throwing.
        Assert.Null(Global.My.Resources.ResourceManager.GetObject("no such resource"))
    End Sub

End Class
