''' <summary>
''' Estimates the cost and profit of crafting an item. Button1 turns the recipe picked in
''' ChooseOreNr into an ore count in OreNr, and Calculate uses that count with five orbs and five
''' globs to find the total cost, then takes profit as 85% of the sell value minus that cost.
''' Closing the form shows MainFRM again.
''' </summary>
Public Class Trinketcraft
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each option must match exactly, and the number written is the one in the option's
        ' parentheses; any other text leaves OreNr unchanged.
        If ChooseOreNr.Text = "Craft Accessory using ore (28)" Then
            OreNr.Text = "28"
        End If
        If ChooseOreNr.Text = "Craft Accessory using ingots (14)" Then
            OreNr.Text = "14"
        End If
        If ChooseOreNr.Text = "Craft Ring using ore (30)" Then
            OreNr.Text = "30"
        End If
        If ChooseOreNr.Text = "Craft Ring using ingots (15)" Then
            OreNr.Text = "15"
        End If
        If ChooseOreNr.Text = "Craft Amulet using ore (32)" Then
            OreNr.Text = "32"
        End If
        If ChooseOreNr.Text = "Craft Amulet using ingots (16)" Then
            OreNr.Text = "16"
        End If
    End Sub

    Private Sub Trinketcraft_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        MainFRM.Show()
    End Sub

    Private Sub Calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calculate.Click
        ' Text is converted to Double implicitly, so non-numeric or empty input throws
        ' InvalidCastException, shown as a message. Five orbs and five globs: orb 10, glob 20 and
        ' 28 ore at 2 give 50+100+56 = 206.
        Try
            TotCost.Text = OrbPrice.Text * 5 + GlobPrice.Text * 5 + OrePrice.Text * OreNr.Text
            ' This reads back the TotCost.Text set just above, so that line must run first; a sell
            ' value of 300 against the 206 cost gives 255 - 206 = 49.
            Profit.Text = ItemSellValue.Text * 0.85 - TotCost.Text
        Catch ex As InvalidCastException
            MsgBox("Every box must hold a number")
        End Try
    End Sub

    Private Sub ReportABugToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportABugToolStripMenuItem.Click
        BugMailForm.Show()
    End Sub

    Private Sub Trinketcraft_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call MainFRM.OpenFormFunc()
    End Sub
End Class
