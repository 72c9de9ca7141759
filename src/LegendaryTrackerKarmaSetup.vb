' Computes a karma total from counts of karma items and a set of percentage boosts, then keeps the
' form's inputs between runs. A click first fills blank boxes with zero, then
' CalculateKarmaFunction writes the raw total into TotalRawJugs and the boosted total into
' TotalBoostedJugs. AddToCoKarma copies the boosted total into the LegendaryTracker form's CoKarma
' box and writes every input and result, one per line, to KarmaSave.txt under the startup folder.
' The Load handler reads that file back in the same line order, so the write and read sequences
' must always change together.
Imports System.Windows.Forms
Imports System.IO

Public Class LegendaryTrackerKarmaSetup

    Dim immobiliser As New FormImmobiliser(Me)

    Private Sub CalculateKarma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateKarma.Click

        ' CDbl throws on an empty string, so blanks are turned into "0" first. Any other
        ' non-numeric text still makes the calculation throw, shown as a message.
        FixBlankFields()
        Try
            CalculateKarmaFunction()
        Catch ex As InvalidCastException
            MsgBox("Every box must hold a number")
        End Try

    End Sub
    ''' <summary>
    ''' Puts "0" into each empty input and result box so that the CDbl calls in
    ''' CalculateKarmaFunction see a number. Only a box that is exactly empty is replaced, so a box
    ''' holding spaces is left as it is.
    ''' </summary>
    Sub FixBlankFields()

        If NrOfDrops.Text = "" Then NrOfDrops.Text = "0"
        If NrofTastes.Text = "" Then NrofTastes.Text = "0"
        If NrofKarmaGiftBox.Text = "" Then NrofKarmaGiftBox.Text = "0"
        If NrofVials.Text = "" Then NrofVials.Text = "0"
        If NrofSwigs.Text = "" Then NrofSwigs.Text = "0"
        If NrOfGulps.Text = "" Then NrOfGulps.Text = "0"
        If NrOfFlasks.Text = "" Then NrOfFlasks.Text = "0"
        If NrOfJugs.Text = "" Then NrOfJugs.Text = "0"
        If NrofRefDraws.Text = "" Then NrofRefDraws.Text = "0"
        If NrofEncryptedLetter.Text = "" Then NrofEncryptedLetter.Text = "0"
        If NrofSips.Text = "" Then NrofSips.Text = "0"
        If NrofKegs.Text = "" Then NrofKegs.Text = "0"

        If NrOfDrops.Text = "" Then NrOfDrops.Text = "0"
        If AccBonus.Text = "" Then AccBonus.Text = "0"
        If TotalRawJugs.Text = "" Then TotalRawJugs.Text = "0"
        If TotalBoostedJugs.Text = "" Then TotalBoostedJugs.Text = "0"

    End Sub

    ''' <summary>
    ''' Each item count is multiplied by its own fixed karma value and the products are summed into
    ''' the raw total. The raw total is then multiplied by one plus the sum of the checked boosts
    ''' and the account bonus. For example, 2 drops and 1 jug give 2*400 + 1*4500 = 5300.
    ''' </summary>
    Sub CalculateKarmaFunction()

        ''actual number
        TotalRawJugs.Text = CDbl(NrOfDrops.Text) * 400 + CDbl(NrofTastes.Text) * 1700 + CDbl(NrofKarmaGiftBox.Text) * 2000 + CDbl(NrofVials.Text) * 2500 + CDbl(NrofSwigs.Text) * 3000 + CDbl(NrOfGulps.Text) * 3500 + CDbl(NrOfFlasks.Text) * 4000 + CDbl(NrOfJugs.Text) * 4500 + CDbl(NrofRefDraws.Text) * 5000 + CDbl(NrofEncryptedLetter.Text) * 5000 + NrofSips.Text * 1000 + NrofKegs.Text * 5000

        ' The raw total has already been written at this point. If both banners are checked,
        ' TotalRawJugs is updated, but Boost and TotalBoostedJugs keep the values from the last
        ' full calculation.
        If KarmaBanner.Checked And KarmaBannerTEN.Checked Then
            MsgBox("You cannot have two Guild Karma Banner's checked off at once, only raw karma will be calculated..", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        ' Resetting Boost before summing keeps repeated clicks from adding the same boosts again.
        Boost.Text = "0"

        ' Each checked box adds its fraction to the running sum. The sum is kept in Boost's text,
        ' so it is converted back with CDbl at every step.
        If KarmaBooster.Checked Then Boost.Text = CDbl(Boost.Text) + 0.5
        If KarmaBuff.Checked Then Boost.Text = CDbl(Boost.Text) + 0.15
        If KarmaBanner.Checked Then Boost.Text = CDbl(Boost.Text) + 0.05
        If KarmaBannerTEN.Checked Then Boost.Text = CDbl(Boost.Text) + 0.1
        If KarmaIceCream.Checked Then Boost.Text = CDbl(Boost.Text) + 0.05
        If KarmaInfusion.Checked Then Boost.Text = CDbl(Boost.Text) + 0.15

        ' AccBonus is read as a whole percentage, so a value of 10 adds 0.1.
        Boost.Text = CDbl(Boost.Text) + AccBonus.Text * 0.01

        ' Adding 1 turns the summed bonus into a multiplier. With the booster, the buff and
        ' AccBonus 10, the sum 0.5 + 0.15 + 0.1 = 0.75 becomes 1.75.
        Boost.Text = CDbl(Boost.Text) + 1
        ' Continuing the example, 5300 * 1.75 = 9275.
        TotalBoostedJugs.Text = CDbl(TotalRawJugs.Text) * CDbl(Boost.Text)

    End Sub

    ''' <summary>
    ''' Sends the current boosted total to the tracker form and saves a snapshot of every field. It
    ''' uses whatever the boxes show and does not recalculate first.
    ''' </summary>
    Private Sub AddToCoKarma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToCoKarma.Click

        ' The button is disabled while the file is written and enabled again once the write is
        ' done.
        AddToCoKarma.Enabled = False

        LegendaryTracker.CoKarma.Text = TotalBoostedJugs.Text

        Dim Kfilepath As String = Application.StartupPath + "\data\legendarytracker\KarmaSave.txt"

        ' File.Create returns an open stream. It is disposed at once so the StreamWriter below can
        ' open the file. MainFRM_Load creates the data\legendarytracker folder at start.
        If Not (System.IO.File.Exists(Kfilepath)) Then
            System.IO.File.Create(Kfilepath).Dispose()
        End If

        If (System.IO.File.Exists(Kfilepath)) Then

            ' This StreamWriter constructor overwrites the file instead of appending to it, so the
            ' file holds only the latest 22-line snapshot.
            Using DataFile As StreamWriter = New StreamWriter(Kfilepath)

                DataFile.WriteLine(TotalBoostedJugs.Text)
                DataFile.WriteLine(NrOfDrops.Text)
                DataFile.WriteLine(NrOfGulps.Text)
                DataFile.WriteLine(NrOfFlasks.Text)
                DataFile.WriteLine(NrOfJugs.Text)
                ' Check box states are written as the text True or False, which the Load handler
                ' converts back to Boolean.
                DataFile.WriteLine(KarmaBooster.Checked)
                DataFile.WriteLine(KarmaBuff.Checked)
                DataFile.WriteLine(KarmaBanner.Checked)
                DataFile.WriteLine(KarmaIceCream.Checked)
                DataFile.WriteLine(TotalRawJugs.Text)
                DataFile.WriteLine(Boost.Text)
                DataFile.WriteLine(NrofTastes.Text)
                DataFile.WriteLine(NrofVials.Text)
                DataFile.WriteLine(NrofSwigs.Text)
                DataFile.WriteLine(NrofRefDraws.Text)
                DataFile.WriteLine(KarmaInfusion.Checked)
                DataFile.WriteLine(KarmaBannerTEN.Checked)
                DataFile.WriteLine(NrofKarmaGiftBox.Text)
                DataFile.WriteLine(NrofEncryptedLetter.Text)
                DataFile.WriteLine(NrofSips.Text)
                DataFile.WriteLine(NrofKegs.Text)
                DataFile.WriteLine(AccBonus.Text)

            End Using

        End If

        AddToCoKarma.Enabled = True

    End Sub

    ''' <summary>
    ''' Turns off tab stops for the link labels, places the LegendaryTracker form beside this one
    ''' and restores the saved fields if a save file exists.
    ''' </summary>
    Private Sub LegendaryTrackerKarmaSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' With tab stops off, the Tab key moves only between the input controls and skips the
        ' links.
        LinkLabel1.TabStop = False
        LinkLabel2.TabStop = False
        LinkLabel3.TabStop = False
        LinkLabel4.TabStop = False
        LinkLabel5.TabStop = False
        LinkLabel6.TabStop = False
        LinkLabel7.TabStop = False
        LinkLabel8.TabStop = False
        LinkLabel9.TabStop = False
        LinkLabel10.TabStop = False
        LinkLabel11.TabStop = False
        LinkLabel12.TabStop = False

        Dim bounds As Rectangle = Me.Bounds()

        ' Aligns the LegendaryTracker form with this form's top edge, 10 pixels to the right of
        ' this form's right edge.
        LegendaryTracker.Location = New Point(bounds.Right + 10, bounds.Top)

        Dim filepath As String = Application.StartupPath + "\data\legendarytracker\KarmaSave.txt"

        ' When there is no save file, the controls keep their designer defaults.
        If (System.IO.File.Exists(filepath)) Then

            ' Lines are read in exactly the order AddToCoKarma_Click writes them. Adding or moving
            ' a field in one method without the other shifts every value after it into the wrong
            ' control.
            Using DataFile As TextReader = New StreamReader(filepath)

                TotalBoostedJugs.Text = DataFile.ReadLine()
                NrOfDrops.Text = DataFile.ReadLine()
                NrOfGulps.Text = DataFile.ReadLine()
                NrOfFlasks.Text = DataFile.ReadLine()
                NrOfJugs.Text = DataFile.ReadLine()
                ' Assigning the line read from the file to Checked relies on implicit conversion
                ' of the saved text True or False to Boolean.
                KarmaBooster.Checked = DataFile.ReadLine()
                KarmaBuff.Checked = DataFile.ReadLine()
                KarmaBanner.Checked = DataFile.ReadLine()
                KarmaIceCream.Checked = DataFile.ReadLine()
                TotalRawJugs.Text = DataFile.ReadLine()
                Boost.Text = DataFile.ReadLine()
                NrofTastes.Text = DataFile.ReadLine()
                NrofVials.Text = DataFile.ReadLine()
                NrofSwigs.Text = DataFile.ReadLine()
                NrofRefDraws.Text = DataFile.ReadLine()
                KarmaInfusion.Checked = DataFile.ReadLine()
                KarmaBannerTEN.Checked = DataFile.ReadLine()
                NrofKarmaGiftBox.Text = DataFile.ReadLine()
                NrofEncryptedLetter.Text = DataFile.ReadLine()
                NrofSips.Text = DataFile.ReadLine()
                NrofKegs.Text = DataFile.ReadLine()
                AccBonus.Text = DataFile.ReadLine()

            End Using

        End If

    End Sub

    ''' <summary>
    ''' Each link handler passes a web address to Process.Start, which opens it in the default
    ''' browser.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://wiki.guildwars2.com/wiki/Drop_of_Liquid_Karma")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://wiki.guildwars2.com/wiki/Gulp_of_Liquid_Karma")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        System.Diagnostics.Process.Start("http://wiki.guildwars2.com/wiki/Flask_of_Liquid_Karma")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        System.Diagnostics.Process.Start("http://wiki.guildwars2.com/wiki/Jug_of_Liquid_Karma")
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        System.Diagnostics.Process.Start("http://wiki.guildwars2.com/wiki/Taste_of_Liquid_Karma")
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        System.Diagnostics.Process.Start("http://wiki.guildwars2.com/wiki/Vial_of_Liquid_Karma")
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        System.Diagnostics.Process.Start("http://wiki.guildwars2.com/wiki/Swig_of_Liquid_Karma")
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        System.Diagnostics.Process.Start("http://wiki.guildwars2.com/wiki/Refugee_Child%27s_Drawing")
    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        System.Diagnostics.Process.Start("http://wiki.guildwars2.com/wiki/Sip_of_Liquid_Karma")
    End Sub
End Class
