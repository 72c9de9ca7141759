''' <summary>
''' Drives the ascended armor tracker through its buttons and checks both the profile files it
''' writes and the message boxes it shows. OpenTracker clears the profile folder and reaches the
''' tracker from the main window the way a user would, so each test starts with no profiles. A
''' profile file holds the armor class on its first line and the stat set on its second.
''' </summary>
Public Class AscendedArmorTrackerTests

    Private Shared ReadOnly Folder As String = Path.Combine(Application.StartupPath, "data", "ascended", "armor")

    Private Shared Function OpenTracker() As GW2Calc.AscendedArmorTracker
        ' Removing the folder first means a test never sees profiles left by an earlier one; the
        ' main window creates the folder again when shown, as StartTests checks.
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        Forms.MainFRM.Show()
        ' The tracker's button sits on this tab page, which is selected so the button is on screen
        ' when it is clicked.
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
                ' Loading replaces the stat typed just before, so the stat set saved in the file
                ' must come back.
                tracker.LoadButton.PerformClick()
                Assert.Equal("Wei Qi's (Sentinel's)", tracker.ArmorStat.Text)
                ' The three stat labels follow from the loaded stat set: Vitality as the major
                ' stat, Power and Toughness as the minors.
                Assert.Equal({"Vitality", "Power", "Toughness"}, {tracker.Majorstat.Text, tracker.Minorstat1.Text, tracker.Minorstat2.Text})

                tracker.ArmorClass.Text = "Light"
                Assert.Equal({"Logan.txt was saved!"}, Ui.Click(tracker.SaveButton))
                Assert.Equal("Light", File.ReadAllLines(Path.Combine(Folder, "Logan.txt"))(0))

                tracker.ArmorClass.Text = "Medium"
                tracker.NewName.Text = "Logan"
                ' Answering No to the overwrite prompt must leave the saved first line at Light.
                Assert.Equal({"Logan.txt already exists. Are you sure you want to overwrite it?"}, Ui.Click(tracker.CreateButton, DialogResult.No))
                Assert.Equal("Light", File.ReadAllLines(Path.Combine(Folder, "Logan.txt"))(0))

                tracker.LoadList.SelectedItem = Nothing
                tracker.NewName.Text = "Rytlock"
                ' With nothing selected in the list there is no file to rename, and the handler
                ' reports this instead of throwing.
                Assert.StartsWith("Could not rename", Ui.Click(tracker.RenameButton).Single())
                tracker.LoadList.SelectedItem = "Logan.txt"
                Ui.Click(tracker.RenameButton)
                Assert.Equal({"Rytlock.txt"}, tracker.LoadList.Items.Cast(Of String)())

                tracker.LoadList.SelectedItem = "Rytlock.txt"
                Ui.Click(tracker.DeleteButton, DialogResult.Yes)
                Assert.Empty(Directory.GetFiles(Folder))
            End Sub)
    End Sub

    <Fact>
    Public Sub PickerDeletesAPartFetchedPictureInsteadOfFailing()
        Ui.Run(
            Sub()
                Dim pictures = Path.Combine(Application.StartupPath, "data", "AscendedTracker")
                Directory.CreateDirectory(pictures)
                For Each name In {"LightArmor.jpg", "MediumArmor.jpg", "HeavyArmor.jpg"}
                    ' Each of the three armor pictures gets only four bytes, which the picker
                    ' cannot show as a picture.
                    File.WriteAllBytes(Path.Combine(pictures, name), {&HFF, &HD8, &HFF, &HE0})
                Next
                ' The picker is shown through an Action because there is no button to click; its
                ' single message must report the failure.
                Assert.StartsWith("Could not show the armor pictures", Ui.Click(New Action(Sub() Forms.AscendedArmorTrackerPicker.Show())).Single())
                ' Besides reporting the failure, the picker removes all three picture files.
                Assert.Empty(Directory.GetFiles(pictures))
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
