''' <summary>
''' Checks the dungeon tracker's record files and buttons. A record is a text file of 34 lines: 33
''' True/False lines for the boxes, then the fractal level. Account.txt is written when the tracker
''' opens. Loading it, unlike loading a new character, enables the explorable and fractal controls,
''' and it cannot be renamed or deleted. OpenTracker clears the folder so each test starts from a
''' fresh Account.txt, Create types a name and presses create, and PressCtrl sends a Ctrl shortcut
''' to the form.
''' </summary>
Public Class DungeonTrackerTests

    Private Shared ReadOnly Folder As String = Path.Combine(Application.StartupPath, "data", "dungeontracker")

    Private Shared Function OpenTracker() As GW2Calc.DungeonTracker
        ' Deleting the folder leaves only the Account.txt that opening the tracker writes afresh,
        ' as the first test checks.
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        Forms.MainFRM.Show()
        Forms.DungeonTracker.Show()
        Return Forms.DungeonTracker
    End Function

    Private Shared Sub Create(ByVal tracker As GW2Calc.DungeonTracker, ByVal name As String)
        tracker.NewCharaName.Text = name
        tracker.NewCharaCreate.PerformClick()
    End Sub

    ''' <summary>Ctrl shortcuts reach the form's KeyDown first, as KeyPreview makes them.</summary>
    Private Shared Sub PressCtrl(ByVal tracker As GW2Calc.DungeonTracker, ByVal key As Keys)
        ' OnKeyDown is protected, so it is reached by reflection; Keys.Control Or key builds the
        ' same KeyData that a Ctrl press would.
        tracker.GetType().GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tracker, {New KeyEventArgs(Keys.Control Or key)})
    End Sub

    <Fact>
    Public Sub NewCharacterStartsBlankAndOnlyAccountUnlocksExplorables()
        Ui.Run(
            Sub()
                Dim tracker = OpenTracker()
                ' A fresh account is 33 False lines and a fractal level of 0.
                Assert.Equal(Enumerable.Repeat("False", 33).Concat({"0"}), File.ReadAllLines(Path.Combine(Folder, "Account.txt")))
                Create(tracker, "Rytlock")
                ' A new character starts as a line-for-line copy of the still blank account.
                Assert.Equal(File.ReadAllLines(Path.Combine(Folder, "Account.txt")), File.ReadAllLines(Path.Combine(Folder, "Rytlock.txt")))
                Assert.Equal({"Account.txt", "Rytlock.txt"}, tracker.LoadList.Items.Cast(Of String)().OrderBy(Function(n) n))

                tracker.LoadList.SelectedItem = "Rytlock.txt"
                tracker.LoadButton.PerformClick()
                Assert.True(tracker.AC1.Enabled)
                ' Loading a character record leaves AC2, RC5 and the fractal controls disabled,
                ' while AC1 stays usable.
                Assert.False(tracker.AC2.Enabled OrElse tracker.RC5.Enabled OrElse tracker.FotMLvl.Enabled OrElse tracker.FractalPlus.Enabled)

                tracker.LoadList.SelectedItem = "Account.txt"
                ' Ctrl+L loads the selected item as the Load button does.
                PressCtrl(tracker, Keys.L)
                Assert.Equal("Account.txt", tracker.CurrentChara.Text)
                Assert.True(tracker.AC2.Enabled AndAlso tracker.RC5.Enabled AndAlso tracker.FotMLvl.Enabled AndAlso tracker.FractalPlus.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTheBoxesAndLoadRestoresThem()
        Ui.Run(
            Sub()
                Dim tracker = OpenTracker()
                tracker.LoadList.SelectedItem = "Account.txt"
                tracker.LoadButton.PerformClick()
                tracker.AC2.Checked = True
                tracker.RC5.Checked = True
                ' Two presses raise the level from 0 to 2.
                tracker.FractalPlus.PerformClick()
                tracker.FractalPlus.PerformClick()
                Assert.Equal({"Account.txt was saved!"}, Ui.Click(tracker.SaveButton))
                Dim lines = File.ReadAllLines(Path.Combine(Folder, "Account.txt"))
                ' Only AC2 and RC5 were ticked, so the second line is True while the first stays
                ' False, and the file ends with the 33rd line True and level 2.
                Assert.Equal({"False", "True"}, lines.Take(2))
                Assert.Equal({"True", "2"}, lines.Skip(32))

                tracker.AC2.Checked = False
                tracker.FotMLvl.Text = "7"
                ' Loading again, with Account.txt still selected, discards the unsaved changes and
                ' restores the saved values.
                tracker.LoadButton.PerformClick()
                Assert.True(tracker.AC2.Checked)
                Assert.Equal("2", tracker.FotMLvl.Text)

                ' Creating a record that exists resets it only when the user agrees.
                tracker.NewCharaName.Text = "Account"
                Assert.Equal({"Account.txt already exists. Are you sure you want to reset it?"}, Ui.Click(tracker.NewCharaCreate, DialogResult.No))
                ' Answering No keeps the file exactly as saved.
                Assert.Equal(lines, File.ReadAllLines(Path.Combine(Folder, "Account.txt")))
                Ui.Click(tracker.NewCharaCreate, DialogResult.Yes)
                Assert.Equal(Enumerable.Repeat("False", 33).Concat({"0"}), File.ReadAllLines(Path.Combine(Folder, "Account.txt")))
            End Sub)
    End Sub

    <Fact>
    Public Sub LoadWithNothingSelectedReadsAccount()
        Ui.Run(
            Sub()
                Dim tracker = OpenTracker()
                Dim account = Path.Combine(Folder, "Account.txt")
                ' An account record with AC2 ticked and fractal level 5, written directly so that
                ' Load has known values to read.
                Dim record = Enumerable.Repeat("False", 33).Concat({"5"}).ToArray()
                record(1) = "True"
                File.WriteAllLines(account, record)
                Create(tracker, "Taimi")
                tracker.LoadList.SelectedItem = "Taimi.txt"
                tracker.LoadButton.PerformClick()
                Create(tracker, "Eir")
                ' Creating the second character leaves nothing selected, so this Load falls back
                ' to Account.txt rather than the character loaded before.
                tracker.LoadButton.PerformClick()
                Assert.Equal("Account.txt", tracker.CurrentChara.Text)
                Assert.True(tracker.AC2.Checked)
                Assert.Equal("5", tracker.FotMLvl.Text)
                Ui.Click(tracker.SaveButton)
                ' Saving writes back to Account.txt, not to either character, so the file stays as
                ' written.
                Assert.Equal(record, File.ReadAllLines(account))
            End Sub)
    End Sub

    <Fact>
    Public Sub FractalLevelNeverGoesBelowZero()
        Ui.Run(
            Sub()
                Dim tracker = OpenTracker()
                tracker.LoadList.SelectedItem = "Account.txt"
                tracker.LoadButton.PerformClick()
                tracker.FractalMinus.PerformClick()
                Assert.Equal("0", tracker.FotMLvl.Text)
                ' A negative level is corrected to 0 as soon as it is typed, without pressing a
                ' button.
                tracker.FotMLvl.Text = "-3"
                Assert.Equal("0", tracker.FotMLvl.Text)

                ' A level typed with letters is reported and kept, not a crash.
                tracker.FotMLvl.Text = "1o"
                ' Both buttons refuse a level that is not a number and leave the text as typed.
                Assert.Equal({"The fractal level must be a number"}, Ui.Click(tracker.FractalPlus))
                Assert.Equal({"The fractal level must be a number"}, Ui.Click(tracker.FractalMinus))
                Assert.Equal("1o", tracker.FotMLvl.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RenameAndDeleteActOnTheFileButSpareAccount()
        Ui.Run(
            Sub()
                Dim tracker = OpenTracker()
                Create(tracker, "Rytlock")
                tracker.LoadList.SelectedItem = "Rytlock.txt"
                tracker.NewCharaName.Text = "Logan"
                ' Renaming moves the file and asks the user to load the renamed character.
                Assert.Equal({"please load the character you just renamed now"}, Ui.Click(tracker.CharaRename))
                Assert.False(File.Exists(Path.Combine(Folder, "Rytlock.txt")))
                Assert.True(File.Exists(Path.Combine(Folder, "Logan.txt")))

                Create(tracker, "Zojja")
                tracker.LoadList.SelectedItem = "Zojja.txt"
                tracker.NewCharaName.Text = "Logan"
                ' The rename is refused when a file with the new name already exists.
                Assert.StartsWith("Could not rename", Ui.Click(tracker.CharaRename).Single())
                tracker.LoadList.SelectedItem = Nothing
                ' The rename is refused too when nothing is selected.
                Assert.StartsWith("Could not rename", Ui.Click(tracker.CharaRename).Single())
                Assert.True(File.Exists(Path.Combine(Folder, "Zojja.txt")))
                ' Removed here so the last check sees only Account.txt.
                File.Delete(Path.Combine(Folder, "Zojja.txt"))

                tracker.LoadList.SelectedItem = "Logan.txt"
                Ui.Click(tracker.CharaDelete, DialogResult.Yes)
                Assert.False(File.Exists(Path.Combine(Folder, "Logan.txt")))

                tracker.LoadList.SelectedItem = "Account.txt"
                tracker.NewCharaName.Text = "Zojja"
                Assert.Equal({"You cannot rename Account.txt"}, Ui.Click(tracker.CharaRename))
                tracker.LoadList.SelectedItem = "Account.txt"
                ' Account.txt is refused for both rename and delete, even when the delete prompt
                ' is answered Yes.
                Assert.Equal({"Cannot Delete Account.txt"}, Ui.Click(tracker.CharaDelete, DialogResult.Yes))
                ' After all this, Account.txt is the only file left.
                Assert.Equal({"Account.txt"}, Directory.GetFiles(Folder).Select(Function(f) Path.GetFileName(f)))
            End Sub)
    End Sub

End Class
