Public Class AscendedArmorTrackerTests

    Private Shared ReadOnly Folder As String = Path.Combine(Application.StartupPath, "data", "ascended", "armor")

    Private Shared Function OpenTracker() As GW2Calc.AscendedArmorTracker
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        Forms.MainFRM.Show()
        Forms.MainFRM.TabControl1.SelectedTab = Forms.MainFRM.TabPage3
        Forms.MainFRM.GoAscendedArmorTracker.PerformClick()
        Return Forms.AscendedArmorTracker
    End Function

    <Fact>
    Public Sub ProfileIsCreatedLoadedSavedRenamedAndDeleted()
        Ui.Run(
            Sub()
                Dim tracker = OpenTracker()
                tracker.ArmorClass.Text = "Heavy"
                tracker.ArmorStat.Text = "Wei Qi's (Sentinel's)"
                tracker.NewName.Text = "Logan"
                tracker.CreateButton.PerformClick()
                Assert.Equal({"Heavy", "Wei Qi's (Sentinel's)"}, File.ReadAllLines(Path.Combine(Folder, "Logan.txt")))

                tracker.ArmorStat.Text = "Zojja's (Berserker's)"
                tracker.LoadList.SelectedItem = "Logan.txt"
                tracker.LoadButton.PerformClick()
                Assert.Equal("Wei Qi's (Sentinel's)", tracker.ArmorStat.Text)
                Assert.Equal({"Vitality", "Power", "Toughness"}, {tracker.Majorstat.Text, tracker.Minorstat1.Text, tracker.Minorstat2.Text})

                tracker.ArmorClass.Text = "Light"
                Assert.Equal({"Logan.txt was saved!"}, Ui.Click(tracker.SaveButton))
                Assert.Equal("Light", File.ReadAllLines(Path.Combine(Folder, "Logan.txt"))(0))

                tracker.LoadList.SelectedItem = "Logan.txt"
                tracker.NewName.Text = "Rytlock"
                Ui.Click(tracker.RenameButton)
                Assert.Equal({"Rytlock.txt"}, tracker.LoadList.Items.Cast(Of String)())

                tracker.LoadList.SelectedItem = "Rytlock.txt"
                Ui.Click(tracker.DeleteButton, DialogResult.Yes)
                Assert.Empty(Directory.GetFiles(Folder))
            End Sub)
    End Sub

    <Fact>
    Public Sub BlankNameIsRefused()
        Ui.Run(
            Sub()
                Dim tracker = OpenTracker()
                Assert.Equal({"Character name cannot be blank"}, Ui.Click(tracker.CreateButton))
                Assert.Empty(Directory.GetFiles(Folder))
            End Sub)
    End Sub

End Class
