''' <summary>
''' Computes the cost and profit of one transmogrification from prices typed into text boxes, and
''' opens helper forms from the menu. Loading calls MainFRM.OpenFormFunc, and closing the form shows
''' MainFRM again.
''' </summary>
Public Class OrbTransmogrifying
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' Prices are converted from text implicitly, so non-numeric input throws, shown as a message.
    ''' </summary>
    Private Sub Calculate_Click(sender As Object, e As EventArgs) Handles Calculate.Click
        'Calculating calculator
        Try
            ' Cost is two Tier 5 jewels plus five at the IncDust price; prices 10 and 2 give 20 +
            ' 10 = 30.
            TotCost.Text = (Tier5JewelPrice.Text * 2) + (IncDustPrice.Text * 5)
            ' Reads the cost back from TotCost, so this must run after the line above; 85% of a
            ' Tier 6 price of 100, minus 30, gives 55.
            Profit.Text = (Tier6JewelPrice.Text * 0.85) - (TotCost.Text)
        Catch ex As InvalidCastException
            MsgBox("Every box must hold a number")
        End Try
    End Sub

    Private Sub OrbTransmogrifying_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        MainFRM.Show()
    End Sub

    Private Sub HowDoesItWorkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HowDoesItWorkToolStripMenuItem.Click
        'Showing form how does orb transmogrifying work
        HowToOrbTransmogrifying.Show()
    End Sub

    Private Sub ReportABugToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReportABugToolStripMenuItem.Click
        BugMailForm.Show()
    End Sub

    Private Sub OrbTransmogrifying_Load(sender As Object, e As EventArgs) Handles Me.Load
        MainFRM.OpenFormFunc()
    End Sub
End Class
