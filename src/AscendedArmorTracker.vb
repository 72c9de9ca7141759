' Manages armor profiles kept as text files in the data\ascended\armor folder under the
' application's startup path. Each file holds two lines: the ArmorClass text, then the ArmorStat
' text. CallListDir refills LoadList from that folder and runs after every create, delete and
' rename, so the list follows the disk. Loading a file puts its name in CurrentChosen, which Save
' then writes back to, and fills both fields before RefreshStatCombo sets the three stat fields.
' Opening the form calls MainFRM.OpenFormFunc, and closing it shows MainFRM again.
Imports System.IO

Public Class AscendedArmorTracker

    ''' <summary>
    ''' Because it handles FormClosed, every way of closing this form brings MainFRM back into view.
    ''' </summary>
    Private Sub AscendedArmorTracker_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainFRM.Show()
    End Sub

    ''' <summary>
    ''' Appends file names that match the pattern without clearing LoadList first, so callers clear
    ''' it to avoid duplicates. DirectoryInfo.GetFiles throws if the folder does not exist.
    ''' </summary>
    Public Sub ListDir(ByVal directory As String, ByVal fileType As String)
        Dim di As New IO.DirectoryInfo(directory)
        Dim files As IO.FileInfo() = di.GetFiles(fileType)
        Dim fileInfo As IO.FileInfo
        For Each fileInfo In files
            ' Only the bare name, extension included, is stored, so the other handlers rebuild
            ' full paths by putting the same folder string in front of it.
            LoadList.Items.Add(fileInfo.Name)
        Next
    End Sub
    ''' <summary>
    ''' This is the single place that resets LoadList, and form load, create, delete and rename all
    ''' end by calling it.
    ''' </summary>
    Public Sub CallListDir()
        LoadList.Items.Clear()
        ListDir(Application.StartupPath & "\data\ascended\armor\", "*.txt")
    End Sub
    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' CurrentChosen already holds the name with .txt, since LoadButton_Click copies it from
        ' LoadList, so no extension is added here, unlike CreateButton_Click.
        Dim newFilePath As String = Application.StartupPath & "\data\ascended\armor\" & CurrentChosen.Text
        If Not File.Exists(newFilePath) Then
            ' The Using block closes the new empty file at once, freeing the handle so the
            ' StreamWriter below can open the same path.
            Using newLocalFile As FileStream = File.Create(newFilePath)
            End Using
        End If
        If File.Exists(newFilePath) Then
            ' StreamWriter(path) overwrites the file, putting the class on the first line and the
            ' stat on the second, the order LoadButton_Click reads them back.
            Using streamW As New StreamWriter(newFilePath)
                streamW.WriteLine(ArmorClass.Text)
                streamW.WriteLine(ArmorStat.Text)
            End Using
        End If
        SaveButton.Enabled = False
        'disable button here
        MsgBox(CurrentChosen.Text & " was saved!")
        SaveButton.Enabled = True
        'enable button here
    End Sub
    Private Sub AscendedArmorTracker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MainFRM.OpenFormFunc()
        CallListDir()
    End Sub

    Private Sub CreateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateButton.Click
        ' This parses as (NewName.Text = "") = False, which means the name is not blank.
        If NewName.Text = "" = False Then
            ' Append mode is False, so creating a profile with an existing name overwrites that
            ' profile, once the user agrees.
            Dim newFilePath As String = Application.StartupPath & "\data\ascended\armor\" & NewName.Text & ".txt"
            ' AndAlso shows the prompt only when the file already exists, and answering Yes falls
            ' through to the overwrite.
            If File.Exists(newFilePath) AndAlso MsgBox(NewName.Text & ".txt already exists. Are you sure you want to overwrite it?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "WARNING") = MsgBoxResult.No Then
                Exit Sub
            End If
            Dim create As New StreamWriter(newFilePath, False)
            create.WriteLine(ArmorClass.Text)
            create.WriteLine(ArmorStat.Text)
            ' Close flushes the buffered writer so both lines are on disk before CallListDir lists
            ' the folder.
            create.Close()
        Else : MsgBox("Character name cannot be blank")
        End If
        ' This runs in both branches, including after the blank-name message, so the list refresh
        ' and the clearing of NewName happen either way.
        CallListDir()
        NewName.Text = ""
    End Sub

    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        ' With nothing selected, SelectedItem is Nothing and & turns it into an empty string. The
        ' path then names the folder itself, File.Exists returns False for it, and the 'does not
        ' exist' message shows.
        If MsgBox("Are you sure you want to Delete " & LoadList.SelectedItem & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "WARNING") = MsgBoxResult.Yes Then
            If File.Exists(Application.StartupPath & "\data\ascended\armor\" & LoadList.SelectedItem) Then
                File.Delete(Application.StartupPath & "\data\ascended\armor\" & LoadList.SelectedItem)
            Else : MsgBox("file does not exist!")
            End If
        End If
        CallListDir()
    End Sub

    Private Sub RenameButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RenameButton.Click
        If NewName.Text = "" = False Then
            ' RenameFile takes only the new file name, not a path. ".txt" is added so the file
            ' stays visible to the "*.txt" listing. It fails with nothing selected or with a name
            ' that is already taken.
            Try
                My.Computer.FileSystem.RenameFile(Application.StartupPath & "\data\ascended\armor\" & LoadList.SelectedItem, NewName.Text & ".txt")
            Catch ex As Exception
                MsgBox("Could not rename: " & ex.Message)
                Exit Sub
            End Try
        End If
        ' This check is separate from the rename branch above, so a blank name skips renaming and
        ' only shows this warning.
        If NewName.Text = "" Then
            MsgBox("You cannot rename " & LoadList.SelectedItem & " to blank")
        End If
        CallListDir()
        ' After a rename, CurrentChosen still holds the old file name, and Save would create a
        ' file under that old name. The prompt asks the user to reload so CurrentChosen picks up
        ' the new name.
        If NewName.Text = "" = False Then
            MsgBox("please load the saved armor you just renamed now")
        End If
        NewName.Text = ""
    End Sub

    Private Sub LoadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadButton.Click
        ' A Nothing selection becomes an empty name, so the path is the folder, File.Exists
        ' returns False and nothing is loaded.
        CurrentChosen.Text = LoadList.SelectedItem
        Dim newFilePath As String = Application.StartupPath & "\data\ascended\armor\" & CurrentChosen.Text
        If File.Exists(newFilePath) Then
            Using reader As TextReader = New StreamReader(newFilePath)
                ' ReadLine returns Nothing past the end of the file, so a file with fewer than two
                ' lines leaves the missing field empty.
                ArmorClass.Text = reader.ReadLine
                ArmorStat.Text = reader.ReadLine
            End Using
            ' This sets the stat fields from the loaded stat text directly, without relying on the
            ' text change to raise SelectedIndexChanged.
            RefreshStatCombo()
        End If
    End Sub

    ''' <summary>
    ''' Compares ArmorStat.Text exactly, apostrophes and case included, against 18 named sets, each
    ''' tested by three separate If checks on the same string. It writes one major and two minor
    ''' stats; for example "Occam's (Carrion)" gives Condition Damage, Power, Vitality. Text that
    ''' matches no set leaves all three fields holding whatever was last written.
    ''' </summary>
    Sub RefreshStatCombo()
        If ArmorStat.Text = "Zojja's (Berserker's)" Then
            Majorstat.Text = "Power"
        End If
        If ArmorStat.Text = "Zojja's (Berserker's)" Then
            Minorstat1.Text = "Precision"
        End If
        If ArmorStat.Text = "Zojja's (Berserker's)" Then
            Minorstat2.Text = "Ferocity"
        End If

        If ArmorStat.Text = "Ahamid's (Soldier's)" Then
            Majorstat.Text = "Power"
        End If
        If ArmorStat.Text = "Ahamid's (Soldier's)" Then
            Minorstat1.Text = "Vitality"
        End If
        If ArmorStat.Text = "Ahamid's (Soldier's)" Then
            Minorstat2.Text = "Toughness"
        End If

        If ArmorStat.Text = "Gobrech's (Valkyrie)" Then
            Majorstat.Text = "Power"
        End If
        If ArmorStat.Text = "Gobrech's (Valkyrie)" Then
            Minorstat1.Text = "Vitality"
        End If
        If ArmorStat.Text = "Gobrech's (Valkyrie)" Then
            Minorstat2.Text = "Ferocity"
        End If

        If ArmorStat.Text = "Keeper's (Zealot's)" Then
            Majorstat.Text = "Power"
        End If
        If ArmorStat.Text = "Keeper's (Zealot's)" Then
            Minorstat1.Text = "Precision"
        End If
        If ArmorStat.Text = "Keeper's (Zealot's)" Then
            Minorstat2.Text = "Healing Power"
        End If

        If ArmorStat.Text = "Saphir's (Assassin's)" Then
            Majorstat.Text = "Precision"
        End If
        If ArmorStat.Text = "Saphir's (Assassin's)" Then
            Minorstat1.Text = "Power"
        End If
        If ArmorStat.Text = "Saphir's (Assassin's)" Then
            Minorstat2.Text = "Ferocity"
        End If

        If ArmorStat.Text = "Forgemaster's (Rampager's)" Then
            Majorstat.Text = "Precision"
        End If
        If ArmorStat.Text = "Forgemaster's (Rampager's)" Then
            Minorstat1.Text = "Power"
        End If
        If ArmorStat.Text = "Forgemaster's (Rampager's)" Then
            Minorstat2.Text = "Condition Damage"
        End If

        If ArmorStat.Text = "Angchu (Cavalier's)" Then
            Majorstat.Text = "Toughness"
        End If
        If ArmorStat.Text = "Angchu (Cavalier's)" Then
            Minorstat1.Text = "Power"
        End If
        If ArmorStat.Text = "Angchu (Cavalier's)" Then
            Minorstat2.Text = "Ferocity"
        End If

        If ArmorStat.Text = "Beigarth's (Knight's)" Then
            Majorstat.Text = "Toughness"
        End If
        If ArmorStat.Text = "Beigarth's (Knight's)" Then
            Minorstat1.Text = "Power"
        End If
        If ArmorStat.Text = "Beigarth's (Knight's)" Then
            Minorstat2.Text = "Precision"
        End If

        If ArmorStat.Text = "Leftpaw's (Settler's)" Then
            Majorstat.Text = "Toughness"
        End If
        If ArmorStat.Text = "Leftpaw's (Settler's)" Then
            Minorstat1.Text = "Condition Damage"
        End If
        If ArmorStat.Text = "Leftpaw's (Settler's)" Then
            Minorstat2.Text = "Healing Power"
        End If

        If ArmorStat.Text = "Wei Qi's (Sentinel's)" Then
            Majorstat.Text = "Vitality"
        End If
        If ArmorStat.Text = "Wei Qi's (Sentinel's)" Then
            Minorstat1.Text = "Power"
        End If
        If ArmorStat.Text = "Wei Qi's (Sentinel's)" Then
            Minorstat2.Text = "Toughness"
        End If

        If ArmorStat.Text = "Zintl (Shaman's)" Then
            Majorstat.Text = "Vitality"
        End If
        If ArmorStat.Text = "Zintl (Shaman's)" Then
            Minorstat1.Text = "Condition Damage"
        End If
        If ArmorStat.Text = "Zintl (Shaman's)" Then
            Minorstat2.Text = "Healing Power"
        End If

        If ArmorStat.Text = "Occam's (Carrion)" Then
            Majorstat.Text = "Condition Damage"
        End If
        If ArmorStat.Text = "Occam's (Carrion)" Then
            Minorstat1.Text = "Power"
        End If
        If ArmorStat.Text = "Occam's (Carrion)" Then
            Minorstat2.Text = "Vitality"
        End If

        If ArmorStat.Text = "Morbach's (Dire)" Then
            Majorstat.Text = "Condition Damage"
        End If
        If ArmorStat.Text = "Morbach's (Dire)" Then
            Minorstat1.Text = "Toughness"
        End If
        If ArmorStat.Text = "Morbach's (Dire)" Then
            Minorstat2.Text = "Vitality"
        End If

        If ArmorStat.Text = "Ferratus's (Rabid)" Then
            Majorstat.Text = "Condition Damage"
        End If
        If ArmorStat.Text = "Ferratus's (Rabid)" Then
            Minorstat1.Text = "Precision"
        End If
        If ArmorStat.Text = "Ferratus's (Rabid)" Then
            Minorstat2.Text = "Toughness"
        End If

        If ArmorStat.Text = "Veldrunner (Apothecary's)" Then
            Majorstat.Text = "Healing Power"
        End If
        If ArmorStat.Text = "Veldrunner (Apothecary's)" Then
            Minorstat1.Text = "Toughness"
        End If
        If ArmorStat.Text = "Veldrunner (Apothecary's)" Then
            Minorstat2.Text = "Condition Damage"
        End If

        If ArmorStat.Text = "Tateos's (Cleric's)" Then
            Majorstat.Text = "Healing Power"
        End If
        If ArmorStat.Text = "Tateos's (Cleric's)" Then
            Minorstat1.Text = "Power"
        End If
        If ArmorStat.Text = "Tateos's (Cleric's)" Then
            Minorstat2.Text = "Toughness"
        End If

        If ArmorStat.Text = "Hronk's (Magi's)" Then
            Majorstat.Text = "Healing Power"
        End If
        If ArmorStat.Text = "Hronk's (Magi's)" Then
            Minorstat1.Text = "Precision"
        End If
        If ArmorStat.Text = "Hronk's (Magi's)" Then
            Minorstat2.Text = "Vitality"
        End If

        ' This set has no minor stats, so both minor fields get a dash instead of keeping the
        ' previous set's values.
        If ArmorStat.Text = "Wupwup (Celestial)" Then
            Majorstat.Text = "Small bonus to everything"
        End If
        If ArmorStat.Text = "Wupwup (Celestial)" Then
            Minorstat1.Text = "-"
        End If
        If ArmorStat.Text = "Wupwup (Celestial)" Then
            Minorstat2.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Keeps the three stat fields in step whenever the user picks a different stat set.
    ''' </summary>
    Private Sub ArmorStat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArmorStat.SelectedIndexChanged
        RefreshStatCombo()
    End Sub
End Class
