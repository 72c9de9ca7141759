''' <summary>
''' Windows form that turns three numeric text boxes into a total cost and a ratio, and links its
''' menu items and labels to other forms and web pages. Each handler runs alone, and no state is
''' shared among them apart from the boxes read by Calculate. Loading calls MainFRM.OpenFormFunc,
''' and closing shows MainFRM again.
''' </summary>
Public Class CommonMatPromo

    Private Sub Calculate_Click(sender As Object, e As EventArgs) Handles Calculate.Click
        ' Text is converted to Double at run time, so non-numeric input throws
        ' InvalidCastException, shown as a message. A HighMat of 0 gives Infinity or NaN rather
        ' than an error. Example: 1, 10 and 2 give 270 / 8.5 ≈ 31.76.
        Try
            Needed.Text = (0 + LowMat.Text * 250 + HighMat.Text + HighDust.Text * 5) / (HighMat.Text * 0.85)
            ' This is the same sum as the numerator above, so change both together; when a cast
            ' fails above, this line is skipped and TotCost keeps its old value.
            TotCost.Text = 0 + LowMat.Text * 250 + HighMat.Text + HighDust.Text * 5
        Catch ex As InvalidCastException
            ' Only cast failures are caught, so any other exception still propagates.
            MsgBox("Every box must hold a number")
        End Try
    End Sub

    Private Sub CommonMatPromoFRM_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        MainFRM.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://wiki.guildwars2.com/wiki/Pile_of_Crystalline_Dust")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("http://wiki.guildwars2.com/wiki/Crafting_material#Common_crafting_materials")
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' This opens the same page as LinkLabel2.
        Process.Start("http://wiki.guildwars2.com/wiki/Crafting_material#Common_crafting_materials")
    End Sub

    Private Sub HowDoesItWorkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HowDoesItWorkToolStripMenuItem.Click
        HowToCommonMatPromo.Show()
    End Sub

    Private Sub ReportABugToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReportABugToolStripMenuItem.Click
        BugMailForm.Show()
    End Sub

    Private Sub CommonMatPromo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MainFRM.OpenFormFunc()
    End Sub
End Class
