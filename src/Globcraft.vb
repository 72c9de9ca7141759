Public Class Globcraft

    Private Sub Calculate_Click(sender As System.Object, e As System.EventArgs) Handles Calculate.Click
        ' Text converts to Double at run time, so empty or non-numeric input throws, shown as a
        ' message. The Tier 5 count of 15 and thread price of 48 are fixed, matching the form's
        ' labels.
        Try
            RecCost.Text = 0 + (Item1Nr.Text * Item1Price.Text + Item2Nr.Text * Item2Price.Text + Item3Nr.Text * Item3Price.Text + SilkNr.Text * SilkPrice.Text + 15 * Tier5Price.Text + ThreadNr.Text * 48)
            TotCost.Text = RecCost.Text * RecX.Text
            ' A Glob Price of 0 yields Infinity. Total 1000 at price 50 shows 1000 / (50 * 0.85) ≈ 23.53.
            Even.Text = TotCost.Text / (GlobPrice.Text * 0.85)
        Catch ex As InvalidCastException
            MsgBox("Every box must hold a number")
        End Try
    End Sub

    Private Sub Globcraft_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainFRM.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://wiki.guildwars2.com/wiki/Glob_of_Ectoplasm")
    End Sub

    Private Sub ReportABugToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReportABugToolStripMenuItem.Click
        BugMailForm.Show()
    End Sub

    Private Sub Globcraft_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        MainFRM.OpenFormFunc()
    End Sub
End Class
