''' <summary>
''' Form that, on load, captions itself with the application title and product version.
''' </summary>
Public Class HowToCommonMatPromo

    Private Sub HowToCommonMatPromo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = My.Application.Info.Title & " v" & Application.ProductVersion
    End Sub

End Class
