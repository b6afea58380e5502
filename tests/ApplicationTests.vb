''' <summary>
''' Runs the real application once per test, closing the form as soon as it is shown so Run returns,
''' then asserts on flags set by handlers added beforehand.
''' </summary>
Public Class ApplicationTests
    Private Shared Sub RunUntilMainFormCloses()
        AddHandler My.Forms.Form1.Shown, Sub(sender, e) My.Forms.Form1.Close()
        My.Application.Run(New String() {})
    End Sub

    <Fact>
    Public Sub StartShowsTheSetupWindowWithItsArtAndEndsWhenItCloses()
        Dim shown As Boolean
        AddHandler My.Forms.Form1.Shown, Sub(sender, e) shown = My.Forms.Form1.Visible AndAlso My.Forms.Form1.Text = "SETUP" AndAlso My.Forms.Form1.BackgroundImage IsNot Nothing
        ' Added first, the check handler runs before the close handler on Shown.
        RunUntilMainFormCloses()
        Assert.True(shown)
    End Sub

    <Fact>
    Public Sub SettingsAreSavedWhenTheApplicationShutsDown()
        Dim saved As Boolean
        AddHandler My.Settings.SettingsSaving, Sub(sender, e) saved = True
        RunUntilMainFormCloses()
        Assert.True(saved)
    End Sub
End Class
