''' <summary>
''' Checks the settings dialog's round trip: what it shows on opening, what Save persists, and that
''' Cancel persists nothing. The constructor writes every property's default back and saves, so each
''' test starts from defaults whatever an earlier test saved. Dialog opens the form through the
''' launcher's settings button with ClickWhileOpen, runs the given action while the dialog is up,
''' and returns that instance after it closes so its controls can still be read. Change and
''' AssertChanged form a pair: one sets a checkbox, the resolution dropdown and a text box, and the
''' other checks those same three values.
''' </summary>
Public Class SettingsFormTests
    Implements IDisposable

    Private ReadOnly Launcher As New My_Game_Launcher.MainForm()
    Private ReadOnly Settings As My_Game_Launcher.My.MySettings = My_Game_Launcher.My.MySettings.Default

    Public Sub New()
        ' Every setting back to its default, saved: Mono's Reset() leaves the saved values in place.
        For Each setting As Configuration.SettingsProperty In Settings.Properties
            ' Each default is converted to the property's own type before being assigned. For
            ' example, a default held as the text "True" becomes a Boolean.
            Settings(setting.Name) = Convert.ChangeType(setting.DefaultValue, setting.PropertyType)
        Next
        Settings.Save()
        Launcher.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Launcher.Dispose()
    End Sub

    ''' <summary>Opens the dialog from the launcher's settings button and does this in it.</summary>
    Private Function Dialog(ByVal inside As Action(Of My_Game_Launcher.SettingsForm)) As My_Game_Launcher.SettingsForm
        Dim shown As My_Game_Launcher.SettingsForm = Nothing
        ClickWhileOpen(Launcher.SettingsBtn, Sub(open)
                                                 shown = CType(open, My_Game_Launcher.SettingsForm)
                                                 inside(shown)
                                             End Sub)
        Return shown
    End Function

    Private Shared Sub Change(ByVal dialog As My_Game_Launcher.SettingsForm)
        dialog.EnableLevelParticles.Checked = True
        dialog.ResolutionSelector.Text = "1920x1080"
        dialog.ShadowFadeDistanceBox.Text = "75"
    End Sub

    Private Shared Sub AssertChanged(ByVal dialog As My_Game_Launcher.SettingsForm)
        Assert.True(dialog.EnableLevelParticles.Checked)
        Assert.Equal("1920x1080", dialog.ResolutionSelector.Text)
        Assert.Equal("75", dialog.ShadowFadeDistanceBox.Text)
    End Sub

    <Fact>
    Public Sub OpeningShowsTheSavedValuesElseTheFormsDefaults()
        Dim shown = Dialog(Sub(open) Return)
        Assert.True(shown.EnableStaticDecals.Checked)
        Assert.False(shown.EnableLevelParticles.Checked)
        Assert.Equal("32 (Default)", shown.UnknownSelector.Text)
        Assert.Equal("", shown.ShadowFadeDistanceBox.Text)

        ' These values are saved between two openings, so the second dialog shows them only if
        ' SettingsForm_Load reads My.Settings afresh.
        Settings.LevelParticleSettings = True
        Settings.ResolutionSetting = "1920x1080"
        Settings.ShadowFadeDistanceSetting = "75"
        Settings.Save()
        AssertChanged(Dialog(Sub(open) Return))
    End Sub

    <Fact>
    Public Sub SaveKeepsTheChangedValues()
        Dialog(Sub(open)
                   Change(open)
                   open.SaveBtn.PerformClick()
               End Sub)
        ' Reload drops the in-memory values and rereads the stored ones. The asserts therefore
        ' check what Save persisted, not merely what the form assigned.
        Settings.Reload()
        Assert.True(Settings.LevelParticleSettings)
        Assert.Equal("1920x1080", Settings.ResolutionSetting)
        Assert.Equal("75", Settings.ShadowFadeDistanceSetting)
        AssertChanged(Dialog(Sub(open) Return))
    End Sub

    <Fact>
    Public Sub CancelKeepsTheSavedValues()
        Settings.ResolutionSetting = "1280x720"
        Settings.ShadowFadeDistanceSetting = "40"
        Settings.Save()
        Dialog(Sub(open)
                   Change(open)
                   open.CancelBtn.PerformClick()
               End Sub)
        Settings.Reload()
        ' This stays False even though Change checked the box, because Cancel wrote nothing.
        Assert.False(Settings.LevelParticleSettings)
        Assert.Equal("1280x720", Settings.ResolutionSetting)
        Assert.Equal("40", Settings.ShadowFadeDistanceSetting)
        Dim shown = Dialog(Sub(open) Return)
        Assert.False(shown.EnableLevelParticles.Checked)
        Assert.Equal("1280x720", shown.ResolutionSelector.Text)
        Assert.Equal("40", shown.ShadowFadeDistanceBox.Text)
    End Sub

    <Fact>
    Public Sub CancelDropsAResolutionPickedWhenNoneIsSaved()
        Dialog(Sub(open)
                   Change(open)
                   open.CancelBtn.PerformClick()
               End Sub)
        ' With no resolution saved, the "1920x1080" picked in the cancelled visit must not
        ' reappear. Load clears the selection before applying the saved text.
        Assert.Equal("", Dialog(Sub(open) Return).ResolutionSelector.Text)
    End Sub
End Class
