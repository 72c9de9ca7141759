''' <summary>
''' Saves settings through the settings window and checks the settings file, the settings' effect on
''' other forms, and that a fresh settings window reads them back.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub SavedSettingsReachTheFormsAndAreReadAgain()
        Ui.Run(
            Sub()
                Dim settingsFile As String = Path.Combine(Application.StartupPath, "data", "MainSettings.txt")
                File.Delete(settingsFile)
                Forms.MainFRM.Show()
                Forms.MainFRM.SettingsToolStripMenuItem.PerformClick()
                Dim settings = Forms.MainSettingsFrm
                settings.HidemainCheck.Checked = False
                settings.AlwaysOnTopCheck.Checked = True
                settings.TransparencyTracker.Value = 80
                ' A user drags the trackbar, which raises Scroll; setting Value alone does not.
                settings.TransparencyTracker.GetType().GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(settings.TransparencyTracker, {EventArgs.Empty})
                settings.SaveSettingsBtn.PerformClick()
                ' The file holds hide-main, always-on-top and opacity, one per line; the
                ' trackbar's 80 is saved as 0.8.
                Assert.Equal({"False", "True", "0.8"}, File.ReadAllLines(settingsFile))
                ' Opacity and TopMost reach the tool windows too, not only the main window.
                Assert.Equal(0.8, Forms.Globcraft.Opacity, 2)
                Assert.True(Forms.DungeonTracker.TopMost)

                ' Setting a My.Forms default instance to Nothing disposes it, so the next access
                ' builds a new window, which must load its values from the file.
                Forms.MainSettingsFrm = Nothing
                Forms.MainSettingsFrm.Show()
                Assert.False(Forms.MainSettingsFrm.HidemainCheck.Checked)
                Assert.True(Forms.MainSettingsFrm.AlwaysOnTopCheck.Checked)
                Assert.Equal(80, Forms.MainSettingsFrm.TransparencyTracker.Value)
                File.Delete(settingsFile)
            End Sub)
    End Sub

End Class
