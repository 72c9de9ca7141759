Public Class LegendaryTracker

    Private Sub LegendaryTracker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MainFRM.OpenFormFunc()
    End Sub

    Private Sub LegendaryTracker_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainFRM.Show()
    End Sub

    ''' <summary>
    ''' The Karma setup fills CoKarma with its boosted total and places this form beside itself.
    ''' </summary>
    Private Sub KarmaSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KarmaSetup.Click
        LegendaryTrackerKarmaSetup.Show()
    End Sub

End Class
