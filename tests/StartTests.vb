''' <summary>
''' Checks what the main window does as it starts and how it opens the other windows. On start it
''' creates the data folders and puts its name and version in its title. It opens each tool or help
''' window from its button, and it hides while a tool window is open and shows again when that
''' window closes.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowCreatesTheDataFolders()
        Ui.Run(
            Sub()
                Dim data As String = Path.Combine(Application.StartupPath, "data")
                ' The whole data folder is removed, so the folders checked below can only come
                ' from showing the main window.
                If Directory.Exists(data) Then Directory.Delete(data, True)
                Forms.MainFRM.Show()
                Assert.Equal("GW2Calc v1.0.0", Forms.MainFRM.Text)
                Assert.True(Directory.Exists(Path.Combine(data, "dungeontracker")))
                Assert.True(Directory.Exists(Path.Combine(data, "ascended", "armor")))
                Assert.True(Directory.Exists(Path.Combine(data, "legendarytracker", "legendarylists")))
            End Sub)
    End Sub

    <Fact>
    Public Sub EveryMainButtonOpensItsWindow()
        Ui.Run(
            Sub()
                Dim main As GW2Calc.MainFRM = Forms.MainFRM
                main.Show()
                Dim opens As New Dictionary(Of Button, Form) From {
                    {main.GoFineMatPromotion, Forms.FineMatPromoFRM}, {main.FineMatProQ, Forms.HowToFineMatPromo},
                    {main.GoCommonMatPromotion, Forms.CommonMatPromo}, {main.CommonMatProQ, Forms.HowToCommonMatPromo},
                    {main.GoCorePromotion, Forms.CorePromo}, {main.CoreProQ, Forms.HowToCorePromo},
                    {main.GoGlobcraft, Forms.Globcraft}, {main.GoTrinketCrafting, Forms.Trinketcraft},
                    {main.GoAscendedArmorTracker, Forms.AscendedArmorTracker}, {main.GoDungeonTracker, Forms.DungeonTracker},
                    {main.GoLegendaryTracker, Forms.LegendaryTracker}}
                For Each pair In opens
                    ' Opening a tool window hides the main window, as the last test checks, so it
                    ' is shown again before each button.
                    main.Show()
                    ' Each button's parent is its tab page, which is selected so the button is on
                    ' screen when it is clicked.
                    main.TabControl1.SelectedTab = CType(pair.Key.Parent, TabPage)
                    pair.Key.PerformClick()
                    Assert.True(pair.Value.Visible, pair.Key.Name)
                Next
                ' The karma setup is reached from the legendary tracker opened in the loop, not
                ' from the main window.
                Forms.LegendaryTracker.KarmaSetup.PerformClick()
                Assert.True(Forms.LegendaryTrackerKarmaSetup.Visible)
                For Each item As ToolStripMenuItem In {main.AboutToolStripMenuItem, main.SettingsToolStripMenuItem, main.ReportABugToolStripMenuItem}
                    item.PerformClick()
                Next
                ' The About, settings and bug report windows must all be open at once.
                Assert.True(Forms.AboutBox1.Visible AndAlso Forms.MainSettingsFrm.Visible AndAlso Forms.BugMailForm.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClosingAToolWindowShowsTheHiddenMainWindow()
        Ui.Run(
            Sub()
                Forms.MainFRM.Show()
                Forms.MainFRM.GoCorePromotion.PerformClick()
                Assert.False(Forms.MainFRM.Visible)
                Forms.CorePromo.Close()
                Assert.True(Forms.MainFRM.Visible)
            End Sub)
    End Sub

End Class
