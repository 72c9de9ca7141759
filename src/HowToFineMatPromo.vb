Public Class HowToFineMatPromo

    ''' <summary>
    ''' Overwrites the designer caption "MatUpgrader" with the application title and version.
    ''' </summary>
    Private Sub HowToFineMatPromo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'set the title
        Me.Text = My.Application.Info.Title & " v" & Application.ProductVersion
    End Sub
End Class
