' On load, makes sure a picture cache folder exists under the program's startup path, downloads
' each of the three armor thumbnails into it only when that file is missing, and shows them in
' three picture boxes. Any failure stops the remaining steps, clears out files that were not
' shown, and reports the error. Closing the form disposes the images so their files are released.
Imports System
Imports System.IO
Imports System.Net

Public Class AscendedArmorTrackerPicker

    Private Sub AscendedTracker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The folder must exist before DownloadFile writes into it, otherwise every download
        ' throws.
        If Not System.IO.Directory.Exists(Application.StartupPath & "/data/AscendedTracker/") Then
            System.IO.Directory.CreateDirectory(Application.StartupPath & "/data/AscendedTracker/")
        End If
        ' One client serves all three fetches and is disposed when the Using block ends, including
        ' after an error.
        Using DownloadClient As New WebClient()
            ' The first download or image load that throws skips every later step, so the pictures
            ' after it stay empty and are handled by the catch below.
            Try
                ' A file is fetched only when no cached copy exists, so after one full run the
                ' form no longer needs the network; a file that exists is never re-fetched here.
                If Not File.Exists(Application.StartupPath & "/data/AscendedTracker/LightArmor.jpg") Then
                    DownloadClient.DownloadFile("http://wiki.guildwars2.com/images/thumb/9/9f/Ascended_armor_concept_art4.jpg/128px-Ascended_armor_concept_art4.jpg", Application.StartupPath & "/data/AscendedTracker/LightArmor.jpg")
                End If
                If Not File.Exists(Application.StartupPath & "/data/AscendedTracker/MediumArmor.jpg") Then
                    DownloadClient.DownloadFile("http://wiki.guildwars2.com/images/thumb/8/88/Ascended_armor_concept_art3.jpg/128px-Ascended_armor_concept_art3.jpg", Application.StartupPath & "/data/AscendedTracker/MediumArmor.jpg")
                End If
                If Not File.Exists(Application.StartupPath & "/data/AscendedTracker/HeavyArmor.jpg") Then
                    DownloadClient.DownloadFile("http://wiki.guildwars2.com/images/thumb/5/55/Ascended_armor_concept_art1.jpg/128px-Ascended_armor_concept_art1.jpg", Application.StartupPath & "/data/AscendedTracker/HeavyArmor.jpg")
                End If
                ' Image.FromFile keeps each file locked while its image is in use, so the cached copies
                ' cannot be replaced while this window is open; closing it disposes them.
                PictureLight.Image = Image.FromFile(Application.StartupPath & "/data/AscendedTracker/LightArmor.jpg")
                PictureMedium.Image = Image.FromFile(Application.StartupPath & "/data/AscendedTracker/MediumArmor.jpg")
                PictureHeavy.Image = Image.FromFile(Application.StartupPath & "/data/AscendedTracker/HeavyArmor.jpg")
            Catch ex As Exception
                ' A picture that was not shown may be a part-fetched file, which would fail every
                ' later open, so it is deleted and fetched again next time.
                If PictureLight.Image Is Nothing Then File.Delete(Application.StartupPath & "/data/AscendedTracker/LightArmor.jpg")
                If PictureMedium.Image Is Nothing Then File.Delete(Application.StartupPath & "/data/AscendedTracker/MediumArmor.jpg")
                If PictureHeavy.Image Is Nothing Then File.Delete(Application.StartupPath & "/data/AscendedTracker/HeavyArmor.jpg")
                MsgBox("Could not show the armor pictures: " & ex.Message)
            End Try
        End Using
    End Sub

    Private Sub AscendedTracker_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' The null-conditional skips any box left empty by a failed load, and disposing releases
        ' the file locks.
        PictureLight.Image?.Dispose()
        PictureMedium.Image?.Dispose()
        PictureHeavy.Image?.Dispose()
    End Sub

End Class
