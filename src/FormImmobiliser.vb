''' <summary>
''' Keeps a form where it was first shown: once the form is on screen, any move puts it back.
''' </summary>
Public Class FormImmobiliser

    Private WithEvents Target As Form
    Private Home As Point
    Private Placed As Boolean

    Public Sub New(ByVal form As Form)
        Target = form
    End Sub

    Private Sub Target_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Target.Shown
        Home = Target.Location
        Placed = True
    End Sub

    Private Sub Target_Move(ByVal sender As Object, ByVal e As EventArgs) Handles Target.Move
        If Placed AndAlso Target.Location <> Home Then
            Target.Location = Home
        End If
    End Sub
End Class
