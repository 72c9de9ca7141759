' Shows a form whose two picture boxes are filled at load time with images fetched over HTTP by
' getimage, and whose five link labels each open a fixed web page. getimage reads the whole
' response into memory, decodes it and returns a detached copy, so the form keeps the returned
' images after the download objects are disposed.
Imports System.IO
Public Class HowToOrbTransmogrifying
    ''' <summary>
    ''' Downloads and decodes synchronously; a network error or data that is not an image throws,
    ''' and nothing here catches it.
    ''' </summary>
    Public Function getimage(url As String) As Image
        Using wc As New System.Net.WebClient()
            Using ms As New MemoryStream(wc.DownloadData(url)), read As Image = Image.FromStream(ms)
                ' Clone keeps the image usable after the Using blocks dispose the stream it was
                ' read from and the image read from it.
                Return CType(read.Clone(), Image)
            End Using
        End Using
    End Function

    Private Sub HowToOrbTransmogrifying_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = My.Application.Info.Title & " v" & Application.ProductVersion

        'Dust:http://wiki.guildwars2.com/images/thumb/3/35/Pile_of_Incandescent_Dust.png/20px-Pile_of_Incandescent_Dust.png
        'Emeral:  http://wiki.guildwars2.com/images/thumb/b/b7/Emerald_Crystal.png/20px-Emerald_Crystal.png
        PictureBox1.Image = getimage("http://wiki.guildwars2.com/images/thumb/b/b7/Emerald_Crystal.png/20px-Emerald_Crystal.png")
        ' Both downloads run one after the other on the UI thread, so the form appears only after
        ' both finish.
        PictureBox2.Image = getimage("http://wiki.guildwars2.com/images/thumb/3/35/Pile_of_Incandescent_Dust.png/20px-Pile_of_Incandescent_Dust.png")

    End Sub

    ''' <summary>
    ''' Process.Start hands the address to the system's default handler for web addresses; the other
    ''' link handlers follow the same pattern.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        'http://wiki.guildwars2.com/wiki/Pile_of_Incandescent_Dust
        Process.Start("http://wiki.guildwars2.com/wiki/Pile_of_Incandescent_Dust")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        'http://wiki.guildwars2.com/wiki/Gemstone#Transmogrification
        Process.Start("http://wiki.guildwars2.com/wiki/Gemstone#Transmogrification")
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        'http://wiki.guildwars2.com/wiki/Emerald_Orb
        Process.Start("http://wiki.guildwars2.com/wiki/Emerald_Orb")
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        'http://wiki.guildwars2.com/wiki/Emerald_Crystal
        Process.Start("http://wiki.guildwars2.com/wiki/Emerald_Crystal")
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        'http://wiki.guildwars2.com/wiki/Jeweler
        Process.Start("http://wiki.guildwars2.com/wiki/Jeweler")
    End Sub

End Class
