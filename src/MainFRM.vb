Imports System.Net
Imports System.IO

Public Class MainFRM

    Sub OpenFormFunc()
        If MainSettingsFrm.AlwaysOnTopCheck.Checked = True Then
            MainSettingsFrm.TopMost = True
        ElseIf MainSettingsFrm.AlwaysOnTopCheck.Checked = False Then
            MainSettingsFrm.TopMost = False
        End If

        If MainSettingsFrm.AlwaysOnTopCheck.Checked = True Then
            Me.TopMost = True
        ElseIf MainSettingsFrm.AlwaysOnTopCheck.Checked = False Then
            Me.TopMost = False
        End If

        If MainSettingsFrm.AlwaysOnTopCheck.Checked = True Then
            Trinketcraft.TopMost = True
        ElseIf MainSettingsFrm.AlwaysOnTopCheck.Checked = False Then
            Trinketcraft.TopMost = False
        End If

        If MainSettingsFrm.AlwaysOnTopCheck.Checked = True Then
            OrbTransmogrifying.TopMost = True
        ElseIf MainSettingsFrm.AlwaysOnTopCheck.Checked = False Then
            OrbTransmogrifying.TopMost = False
        End If

        If MainSettingsFrm.AlwaysOnTopCheck.Checked = True Then
            LegendaryTracker.TopMost = True
        ElseIf MainSettingsFrm.AlwaysOnTopCheck.Checked = False Then
            LegendaryTracker.TopMost = False
        End If

        If MainSettingsFrm.AlwaysOnTopCheck.Checked = True Then
            CommonMatPromo.TopMost = True
        ElseIf MainSettingsFrm.AlwaysOnTopCheck.Checked = False Then
            CommonMatPromo.TopMost = False
        End If

        If MainSettingsFrm.AlwaysOnTopCheck.Checked = True Then
            CorePromo.TopMost = True
        ElseIf MainSettingsFrm.AlwaysOnTopCheck.Checked = False Then
            CorePromo.TopMost = False
        End If

        If MainSettingsFrm.AlwaysOnTopCheck.Checked = True Then
            DungeonTracker.TopMost = True
        ElseIf MainSettingsFrm.AlwaysOnTopCheck.Checked = False Then
            DungeonTracker.TopMost = False
        End If

        If MainSettingsFrm.AlwaysOnTopCheck.Checked = True Then
            BugMailForm.TopMost = True
        ElseIf MainSettingsFrm.AlwaysOnTopCheck.Checked = False Then
            BugMailForm.TopMost = False
        End If

        If MainSettingsFrm.AlwaysOnTopCheck.Checked = True Then
            FineMatPromoFRM.TopMost = True
        ElseIf MainSettingsFrm.AlwaysOnTopCheck.Checked = False Then
            FineMatPromoFRM.TopMost = False
        End If

        If MainSettingsFrm.AlwaysOnTopCheck.Checked = True Then
            Globcraft.TopMost = True
        ElseIf MainSettingsFrm.AlwaysOnTopCheck.Checked = False Then
            Globcraft.TopMost = False
        End If

        If MainSettingsFrm.TransparencyTrackerLabel.Text < 0.5 Then
            MainSettingsFrm.TransparencyTrackerLabel.Text = "1"
        End If
        MainSettingsFrm.Opacity = MainSettingsFrm.TransparencyTrackerLabel.Text
        Me.Opacity = MainSettingsFrm.TransparencyTrackerLabel.Text
        Trinketcraft.Opacity = MainSettingsFrm.TransparencyTrackerLabel.Text
        OrbTransmogrifying.Opacity = MainSettingsFrm.TransparencyTrackerLabel.Text
        LegendaryTracker.Opacity = MainSettingsFrm.TransparencyTrackerLabel.Text
        CommonMatPromo.Opacity = MainSettingsFrm.TransparencyTrackerLabel.Text
        CorePromo.Opacity = MainSettingsFrm.TransparencyTrackerLabel.Text
        DungeonTracker.Opacity = MainSettingsFrm.TransparencyTrackerLabel.Text
        BugMailForm.Opacity = MainSettingsFrm.TransparencyTrackerLabel.Text
        FineMatPromoFRM.Opacity = MainSettingsFrm.TransparencyTrackerLabel.Text
        Globcraft.Opacity = MainSettingsFrm.TransparencyTrackerLabel.Text

        Me.Text = My.Application.Info.Title & " " & "v" & Application.ProductVersion
        FineMatPromoFRM.Text = My.Application.Info.Title & " " & "v" & Application.ProductVersion & " - Fine Material Promotion"
        HowToFineMatPromo.Text = My.Application.Info.Title & " " & "v" & Application.ProductVersion
        CommonMatPromo.Text = My.Application.Info.Title & " " & "v" & Application.ProductVersion & " - Common Material Promotion"
        HowToCommonMatPromo.Text = My.Application.Info.Title & " " & "v" & Application.ProductVersion
        CorePromo.Text = My.Application.Info.Title & " " & "v" & Application.ProductVersion & " - Core Promotion"
        HowToCorePromo.Text = My.Application.Info.Title & " " & "v" & Application.ProductVersion
        Globcraft.Text = My.Application.Info.Title & " " & "v" & Application.ProductVersion & " - Globcraft"
        Trinketcraft.Text = My.Application.Info.Title & " " & "v" & Application.ProductVersion & " - Trinketcraft"
        OrbTransmogrifying.Text = My.Application.Info.Title & " " & "v" & Application.ProductVersion & " - Orb Transmogrifying"
        HowToOrbTransmogrifying.Text = My.Application.Info.Title & " " & "v" & Application.ProductVersion
        LegendaryTracker.Text = My.Application.Info.Title & " " & "v" & Application.ProductVersion & " - Legendary Tracker"
        LegendaryTrackerKarmaSetup.Text = My.Application.Info.Title & " " & "v" & Application.ProductVersion & "- Karma"
        DungeonTracker.Text = My.Application.Info.Title & " " & "v" & Application.ProductVersion & " - Dungeon Tracker"
        BugMailForm.Text = My.Application.Info.Title & " " & "v" & Application.ProductVersion & " - Bugreport"

        HowToCommonMatPromo.ShowIcon = False
        HowToCorePromo.ShowIcon = False
        HowToFineMatPromo.ShowIcon = False
        HowToOrbTransmogrifying.ShowIcon = False
        OrbTransmogrifying.ShowIcon = False
        Trinketcraft.ShowIcon = False
        Globcraft.ShowIcon = False
        FineMatPromoFRM.ShowIcon = False
        DungeonTracker.ShowIcon = False
        CorePromo.ShowIcon = False
        CommonMatPromo.ShowIcon = False
        BugMailForm.ShowIcon = False
        AboutBox1.ShowIcon = False
        LegendaryTracker.ShowIcon = False
        LegendaryTrackerKarmaSetup.ShowIcon = False

        Me.ShowIcon = False
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()

    End Sub

    Private Sub UpdatelogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdatelogToolStripMenuItem.Click
        Process.Start(Application.StartupPath & "\updatelog.txt")
    End Sub

    Private Sub UpcomingChangesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpcomingChangesToolStripMenuItem.Click
        Process.Start(Application.StartupPath & "\GW2Calc Upcoming Changes and Features.txt")
    End Sub

    Private Sub MainFRM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MainSettingsFrm.Show()
        MainSettingsFrm.Hide()
        OpenFormFunc()


        'LoadData Deletes:
        If File.Exists(Application.StartupPath & "\update.exe") Then
            File.Delete(Application.StartupPath & "\update.exe")
        End If

        If File.Exists(Application.StartupPath & "\version.txt") Then
            File.Delete(Application.StartupPath & "\version.txt")
        End If

        If File.Exists(Application.StartupPath & "\formlist.txt") Then
            File.Delete(Application.StartupPath & "\formlist.txt")
        End If

        If Directory.Exists(Application.StartupPath & "\data\") = False Then
            Directory.CreateDirectory(Application.StartupPath & "\data\")
        End If

        If Directory.Exists(Application.StartupPath & "\legendarytracker\") Then
            My.Computer.FileSystem.MoveDirectory(Application.StartupPath & "\legendarytracker\",
                                                 Application.StartupPath & "\data\legendarytracker\")
        End If
        If Directory.Exists(Application.StartupPath & "\data\legendarytracker\") = False Then
            Directory.CreateDirectory(Application.StartupPath & "\data\legendarytracker\")
        End If

        If Directory.Exists(Application.StartupPath & "\data\legendarytracker\legendarylists\") = False Then
            Directory.CreateDirectory(Application.StartupPath & "\data\legendarytracker\legendarylists\")
        End If

        If Directory.Exists(Application.StartupPath & "\dungeontracker\") Then
            My.Computer.FileSystem.MoveDirectory(Application.StartupPath & "\dungeontracker\",
                                                 Application.StartupPath & "\data\dungeontracker\")
        End If
        If Directory.Exists(Application.StartupPath & "\data\dungeontracker\") = False Then
            Directory.CreateDirectory(Application.StartupPath & "\data\dungeontracker\")
        End If

        If Directory.Exists(Application.StartupPath & "\data\ascended\") = False Then
            Directory.CreateDirectory(Application.StartupPath & "\data\ascended\")
        End If

        If Directory.Exists(Application.StartupPath & "\data\ascended\armor\") = False Then
            Directory.CreateDirectory(Application.StartupPath & "\data\ascended\armor\")
        End If

        If File.Exists(Application.StartupPath & "\dungeontrack.txt") Then
            My.Computer.FileSystem.RenameFile(Application.StartupPath & "\dungeontrack.txt",
                                              "AccountDungeonTrack.txt")
        End If

        If File.Exists(Application.StartupPath & "\AccountDungeonTrack.txt") Then
            My.Computer.FileSystem.MoveFile(Application.StartupPath & "\AccountDungeonTrack.txt",
                                            Application.StartupPath & "\data\dungeontracker\AccountDungeonTrack.txt")
        End If

        If File.Exists(Application.StartupPath & "\data\dungeontracker\AccountDungeonTrack.txt") Then
            My.Computer.FileSystem.RenameFile(Application.StartupPath & "\data\dungeontracker\AccountDungeonTrack.txt",
                                              "Account.txt")
        End If

        If File.Exists(Application.StartupPath & "\karmaSave.txt") Then
            My.Computer.FileSystem.MoveFile(Application.StartupPath & "\karmaSave.txt",
                                            Application.StartupPath & "\data\legendarytracker\karmaSave.txt")
        End If


        If File.Exists(Application.StartupPath & "\RelicSave.txt") Then
            My.Computer.FileSystem.MoveFile(Application.StartupPath & "\RelicSave.txt",
                                            Application.StartupPath & "\data\legendarytracker\RelicSave.txt")
        End If

        If File.Exists(Application.StartupPath & "\UpdateVB.dll") Then
             My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\UpdateVB.dll")
        End If

        If File.Exists(Application.StartupPath & "\data\legendarytracker\karmaSave.txt") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\data\legendarytracker\karmaSave.txt")
        End If

        If File.Exists(Application.StartupPath & "\Uninstall.$$A") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Uninstall.$$A")
        End If

        If File.Exists(Application.StartupPath & "\Uninstall.$$B") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Uninstall.$$B")
        End If

        If File.Exists(Application.StartupPath & "\Uninstall.$$C") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Uninstall.$$C")
        End If

        If File.Exists(Application.StartupPath & "\Uninstall.$$D") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Uninstall.$$D")
        End If

        If File.Exists(Application.StartupPath & "\Uninstall.$$E") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Uninstall.$$E")
        End If

        If File.Exists(Application.StartupPath & "\Uninstall.$$F") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Uninstall.$$F")
        End If

        If File.Exists(Application.StartupPath & "\Uninstall.$$G") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Uninstall.$$G")
        End If

        If File.Exists(Application.StartupPath & "\Uninstall.$$H") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Uninstall.$$H")
        End If

        If File.Exists(Application.StartupPath & "\Uninstall.$$I") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Uninstall.$$I")
        End If

        If File.Exists(Application.StartupPath & "\Uninstall.$$J") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Uninstall.$$J")
        End If

        If File.Exists(Application.StartupPath & "\Uninstall.$$K") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Uninstall.$$K")
        End If

    End Sub

    Private Sub GoFineMatPromotion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoFineMatPromotion.Click
        FineMatPromoFRM.Show()
        Call Hidemainfunction()
    End Sub

    Private Sub GoCommonMatPromotion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoCommonMatPromotion.Click
        CommonMatPromo.Show()
        Call Hidemainfunction()
    End Sub

    Private Sub GoCorePromotion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoCorePromotion.Click
        CorePromo.Show()
        Call Hidemainfunction()
    End Sub

    Private Sub GoGlobcraft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoGlobcraft.Click
        Globcraft.Show()
        Call Hidemainfunction()
    End Sub

    Private Sub FineMatProQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FineMatProQ.Click
        HowToFineMatPromo.Show()

    End Sub

    Private Sub CommonMatProQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommonMatProQ.Click
        HowToCommonMatPromo.Show()

    End Sub

    Private Sub CoreProQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoreProQ.Click
        HowToCorePromo.Show()

    End Sub

    Private Sub GoTrinketCrafting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoTrinketCrafting.Click
        Trinketcraft.Show()
        Call Hidemainfunction()
    End Sub
    Sub Hidemainfunction()
        If MainSettingsFrm.HidemainCheck.Checked = True Then
            Me.Hide()
        End If
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        Dim wc = New System.Net.WebClient

        ' Both addresses use HTTPS, so the version and the update cannot be changed on the way.
        Dim content As String
        Try
            content = wc.DownloadString("https://updates.example/gw2calcupdatefolder/version.txt")
        Catch ex As WebException
            MsgBox("Could not check for updates: " & ex.Message)
            Exit Sub
        End Try
        NewVer.Text = content
        If NewVer.Text = Application.ProductVersion Then
            MsgBox("You have the latest version!")
            Exit Sub

        Else
            MsgBox("GW2Calc version " & NewVer.Text & " is available! Redirecting..")
            Process.Start("https://updates.example/gw2calcupdatefolder/update.exe")
            Application.Exit()
        End If
    End Sub

    Private Sub GoOrbtrancmogrifying_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoOrbtrancmogrifying.Click
        OrbTransmogrifying.Show()
        Call Hidemainfunction()
    End Sub

    Private Sub GoLegendaryTracker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoLegendaryTracker.Click
        LegendaryTracker.Show()
        Call Hidemainfunction()
    End Sub

    Private Sub OTQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OTQ.Click
        HowToOrbTransmogrifying.Show()
    End Sub

    Private Sub GoDungeonTracker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoDungeonTracker.Click
        DungeonTracker.Show()
        Call Hidemainfunction()
    End Sub

    Private Sub ReportABugToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportABugToolStripMenuItem.Click
        BugMailForm.Show()
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        MainSettingsFrm.Show()
    End Sub


    Private Sub GoAscendedArmorTracker_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GoAscendedArmorTracker.Click
        AscendedArmorTracker.Show()
        Call Hidemainfunction()
    End Sub
End Class
