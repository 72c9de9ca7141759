' Computes the total cost and net earnings of a crafting promotion from three prices typed into
' the form. It also opens wiki pages and helper forms. Calculate reads the text boxes and writes
' both results back as text. Load calls MainFRM.OpenFormFunc, and closing the form shows MainFRM.
Imports System.ComponentModel

Public Class CorePromo

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub Calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calculate.Click

        ' Each Text is converted to a number, so text that is not numeric throws
        ' InvalidCastException, shown as a message. Example: core 100 and dust 300 give
        ' 100*2 + 300 + 2560 = 3060.
        Try
            TotCost.Text = 0 + (CorePrice.Text * 2) + CrystallineDustPrice.Text + 2560
            ' Earnings keeps 85% of the lodestone price and subtracts the same total cost as
            ' TotCost. With lodestone 4000 and the example prices, 3400 - 3060 = 340.
            Earnings.Text = 0 + (LodestonePrice.Text * 0.85) - ((CorePrice.Text * 2) + CrystallineDustPrice.Text + 2560)
        Catch ex As InvalidCastException
            MsgBox("Every box must hold a number")
        End Try

    End Sub

    Private Sub CorePromo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Closing this form brings MainFRM into view.
        MainFRM.Show()
    End Sub

    Private Sub HowDoesItWorkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowDoesItWorkToolStripMenuItem.Click
        HowToCorePromo.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start hands the address to the system, which opens the page in the default
        ' browser.
        Process.Start("http://wiki.guildwars2.com/wiki/Category:Rare_crafting_materials")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("http://wiki.guildwars2.com/wiki/Pile_of_Crystalline_Dust")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' This opens the same wiki category page as LinkLabel1.
        Process.Start("http://wiki.guildwars2.com/wiki/Category:Rare_crafting_materials")
    End Sub

    Private Sub ReportABugToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportABugToolStripMenuItem.Click
        BugMailForm.Show()
    End Sub

    Private Sub CorePromo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        MainFRM.OpenFormFunc()
    End Sub
End Class
