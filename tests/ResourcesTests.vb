Imports System.Drawing
Imports System.Globalization
Imports Xunit

Public Class ResourcesTests
    <Fact>
    Public Sub EachImagePropertyReturnsItsEmbeddedBitmap()
        ' Each image property is read in turn, and the loop fails on the first one that yields
        ' Nothing or a bitmap with zero width or height.
        For Each image In {Global.My.Resources._1308838429_BeOS_Help_book, Global.My.Resources.bg_ASTOF_BETA,
                           Global.My.Resources.btn_donateCC_LG, Global.My.Resources.red, Global.My.Resources.yellow_button}
            Assert.NotNull(image)
            Assert.True(image.Width > 0 AndAlso image.Height > 0)
        Next
    End Sub

    <Fact>
    Public Sub ResourceManagerIsCachedAndFindsImagesByResourceName()
        Assert.Same(Global.My.Resources.ResourceManager, Global.My.Resources.ResourceManager)
        ' The lookup uses the hyphenated resource name "yellow-button", not the property name
        ' yellow_button, and expects a Bitmap back.
        Assert.IsType(Of Bitmap)(Global.My.Resources.ResourceManager.GetObject("yellow-button"))
    End Sub

    <Fact>
    Public Sub CultureIsReadBackAndFallsBackToNeutralImages()
        Dim french = New CultureInfo("fr-FR")
        Global.My.Resources.Culture = french
        ' Culture is shared state, so Finally puts it back to Nothing even when an assertion
        ' fails.
        Try
            Assert.Same(french, Global.My.Resources.Culture)
            ' With fr-FR set, red must still resolve to an image.
            Assert.NotNull(Global.My.Resources.red)
        Finally
            Global.My.Resources.Culture = Nothing
        End Try
        Assert.Null(Global.My.Resources.Culture)
    End Sub
End Class
