''' <summary>
''' Tests the karma setup window opened from the legendary tracker. The tests cover its raw and
''' boosted karma totals, the refusal of text that is not a number, handing the boosted total to the
''' tracker's CoKarma box, the save file that brings the boxes back on reopening, and where the two
''' windows sit. OpenSetup goes through the main window and the tracker to click KarmaSetup, then
''' pumps messages so the setup's Shown work has run before the test looks.
''' </summary>
Public Class KarmaTests

    Private Shared ReadOnly SaveFile As String = Path.Combine(Application.StartupPath, "data", "legendarytracker", "KarmaSave.txt")

    Private Shared Function OpenSetup() As GW2Calc.LegendaryTrackerKarmaSetup
        Forms.MainFRM.Show()
        Forms.MainFRM.GoLegendaryTracker.Parent.Show()
        Forms.LegendaryTracker.Show()
        Forms.LegendaryTracker.KarmaSetup.PerformClick()
        ' Shown is raised from the message queue, which the program's message loop pumps.
        Application.DoEvents()
        Return Forms.LegendaryTrackerKarmaSetup
    End Function

    <Fact>
    Public Sub BoostedKarmaGoesToTheTrackerAndIsRestored()
        Ui.Run(
            Sub()
                ' Removing the save file makes the setup open with its defaults rather than with
                ' values from an earlier run.
                File.Delete(SaveFile)
                Dim setup = OpenSetup()
                setup.NrOfDrops.Text = "2"
                setup.NrOfJugs.Text = "1"
                setup.NrofSips.Text = ""
                setup.KarmaBooster.Checked = True
                setup.KarmaBuff.Checked = True
                setup.CalculateKarma.PerformClick()
                ' Booster and guild buff add up: 2 * 400 + 4500 = 5300 raw, times 1.65.
                Assert.Equal("5300", setup.TotalRawJugs.Text)
                ' Compared to six decimal places, since the boosted total comes from a
                ' multiplication by a fraction.
                Assert.Equal(8745, CDbl(setup.TotalBoostedJugs.Text), 6)
                setup.NrOfJugs.Text = "one"
                Assert.Equal({"Every box must hold a number"}, Ui.Click(setup.CalculateKarma))
                setup.NrOfJugs.Text = "1"
                setup.AddToCoKarma.PerformClick()
                Assert.Equal(setup.TotalBoostedJugs.Text, Forms.LegendaryTracker.CoKarma.Text)
                Dim saved = File.ReadAllLines(SaveFile)
                ' The save file starts with the boosted total, then the number of drops.
                Assert.Equal({setup.TotalBoostedJugs.Text, "2"}, saved.Take(2))

                setup.Close()
                setup = OpenSetup()
                Assert.Equal("2", setup.NrOfDrops.Text)
                Assert.Equal("1", setup.NrOfJugs.Text)
                Assert.True(setup.KarmaBuff.Checked)
                ' Reopening reads the save file back into the boxes and into the boosted total.
                Assert.Equal(saved(0), setup.TotalBoostedJugs.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub TwoBannersGiveRawKarmaOnly()
        Ui.Run(
            Sub()
                File.Delete(SaveFile)
                Dim setup = OpenSetup()
                setup.NrOfJugs.Text = "2"
                setup.TotalBoostedJugs.Text = "123"
                setup.KarmaBanner.Checked = True
                setup.KarmaBannerTEN.Checked = True
                Dim shown = Ui.Click(setup.CalculateKarma)
                Assert.Contains("two Guild Karma Banner", shown.Single())
                ' Two jugs give 2 * 4500 = 9000 raw, while the boosted box keeps the 123 typed
                ' before, since two banners leave the boosted total uncalculated.
                Assert.Equal("9000", setup.TotalRawJugs.Text)
                Assert.Equal("123", setup.TotalBoostedJugs.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SetupStaysWhereShownWithTheTrackerBesideIt()
        Ui.Run(
            Sub()
                Dim setup = OpenSetup()
                Dim shownAt = setup.Location
                ' The tracker is placed 10 pixels right of the setup's right edge, level with its
                ' top.
                Assert.Equal(New Point(setup.Bounds.Right + 10, setup.Bounds.Top), Forms.LegendaryTracker.Location)
                setup.Location = New Point(shownAt.X + 40, shownAt.Y + 40)
                ' A move of 40 by 40 is undone, so the setup stays where it was first shown.
                Assert.Equal(shownAt, setup.Location)
            End Sub)
    End Sub

End Class
