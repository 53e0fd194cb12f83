Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit
Imports Images = My.Resources.Resources

Public Class AppTests
    <Fact>
    Public Sub AllSevenImagesLoadFromTheEmbeddedResources()
        ' Reading each resource property loads the embedded bitmap; NotNull fails if any of the
        ' seven comes back as Nothing.
        For Each image As Bitmap In {Images.Jalvedex_Brake_Poster_2017, Images.Jalvedex_logo_smally1, Images.Jalvedex_logo1,
                Images.Jalvedex_long_copy, Images.Jalvedex_Vac_Poster_2017, Images.RFS_Catalog_cover, Images.usb_background_copy}
            Assert.NotNull(image)
        Next
    End Sub

    <Fact>
    Public Sub StartShowsTheMainWindowAndClosingItSavesTheSettings()
        Dim saved = False, background As Image = Nothing
        ' Set when the settings are saved during shutdown, and checked by the last assertion.
        AddHandler Global.My.Settings.SettingsSaving, Sub() saved = True
        AddHandler Application.Idle,
            Sub()
                ' Idle can fire before any form is open; once one is, its background image is
                ' captured and the form is closed so Run can return.
                If Global.My.Application.OpenForms.Count = 0 Then Return
                background = Global.My.Application.OpenForms(0).BackgroundImage
                Global.My.Application.OpenForms(0).Close()
            End Sub
        ' Blocks until the application shuts down; the empty array passes no command-line
        ' arguments.
        Global.My.Application.Run(New String() {})
        Assert.NotNull(background)
        Assert.True(saved)
    End Sub
End Class
