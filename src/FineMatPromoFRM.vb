''' <summary>
''' A Windows Forms calculator for fine material promotion. It reads three price boxes, and writes
''' the total cost and that total divided by 85% of the Tier 6 price. Loading it calls
''' MainFRM.OpenFormFunc and sets the window title. Closing it brings MainFRM back. Menu items open
''' the about, help and bug-report forms, and the link labels open wiki pages.
''' </summary>
Public Class FineMatPromoFRM
    Private Sub Calculate_Click(sender As Object, e As EventArgs) Handles Calculate.Click


        ' Needed = (Tier5*50 + Tier6 + Crystalline*5) / (Tier6*0.85); e.g. 1, 10, 2 give 70 / 8.5
        ' ≈ 8.24. Text that is not a number throws, shown as a message; a zero Tier 6 price gives
        ' Infinity, or NaN with the default zeros.
        Try
            Needed.Text = ((((0 + Tier5Mat.Text * 50) + Tier6Mat.Text) + (Crystalline.Text * 5)) / (Tier6Mat.Text * 0.85))
            ' TotCost repeats the numerator of Needed, so 1, 10 and 2 give 70 here. The Text
            ' strings are turned into Double by late binding, and both sums must change together.
            TotCost.Text = (0 + Tier5Mat.Text * 50) + Tier6Mat.Text + (Crystalline.Text * 5)
        Catch ex As InvalidCastException
            MsgBox("Every box must hold a number")
        End Try
    End Sub

    Private Sub FineMatPromoFRM_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        ' Showing MainFRM again on close keeps the main window from staying hidden once this form
        ' is gone.
        MainFRM.Show()


    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click

        AboutBox1.Show()

    End Sub

    Private Sub HowDoesIWorkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HowDoesIWorkToolStripMenuItem.Click

        HowToFineMatPromo.Show()


    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        Process.Start("http://wiki.guildwars2.com/wiki/Pile_of_Crystalline_Dust")

    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked

        ' LinkLabel2 and LinkLabel3 open the same wiki page in the default browser.
        Process.Start("http://wiki.guildwars2.com/wiki/Crafting_material#Fine_crafting_materials")

    End Sub
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

        Process.Start("http://wiki.guildwars2.com/wiki/Crafting_material#Fine_crafting_materials")

    End Sub
    Private Sub FineMatPromoFRM_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        MainFRM.OpenFormFunc()
        ' The title joins the assembly title, the product version and the page name.
        Me.Text = My.Application.Info.Title + " v" + Application.ProductVersion + " - Fine Material Promotion"

    End Sub

    Private Sub ReportABugToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReportABugToolStripMenuItem.Click

        BugMailForm.Show()

    End Sub
End Class
