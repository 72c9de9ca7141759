' Tracks per-character checkbox progress and a numeric level. Each character is kept as one text
' file in the data\dungeontracker folder under the startup path. Every file holds 34 lines in a
' fixed order: 33 Boolean lines for the AC, CM, TA, SE, CF, HW, CE and RC checkboxes, then the
' FotMLvl text. LoadFunction reads that layout, SaveButton_Click writes it, and the two creation
' routines write defaults in the same order, so all four must change together. CallListDir
' rebuilds the list box after each create, delete or rename, and CurrentChara holds the file name
' that loading sets and saving targets. Account.txt is recreated at form load if missing, cannot
' be deleted or renamed, and is the only file for which LoadFunction enables the later columns.
Imports System.IO
Public Class DungeonTracker
    ''' <summary>
    ''' Hands control back to MainFRM by showing it again once this form has closed.
    ''' </summary>
    Private Sub DungeonTracker_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainFRM.Show()
    End Sub
    ''' <summary>
    ''' Appends the bare file name, without its folder, of each file in directory matching the
    ''' fileType pattern; it does not clear the list first, so callers go through CallListDir to
    ''' avoid duplicate entries.
    ''' </summary>
    Sub ListDir(ByVal directory As String, ByVal fileType As String)
        Dim fileInfo As FileInfo = Nothing
        Dim theDir As DirectoryInfo = New IO.DirectoryInfo(directory)
        For Each fileInfo In theDir.GetFiles(fileType)
            LoadList.Items.Add(fileInfo.Name)
        Next fileInfo
    End Sub
    Sub CallListDir() 'how about a nice clean it up refresh call?
        ' Clearing first keeps a refresh from duplicating entries, but it also drops the current
        ' selection, so any caller that reads SelectedItem must do so before calling this.
        LoadList.Items.Clear()
        ListDir(Application.StartupPath + "\data\dungeontracker\", "*.txt")
    End Sub
    ''' <summary>
    ''' Reads the chosen file into the form, then sets which controls are usable: the first box of
    ''' each row is always enabled, while the remaining boxes, the level box and its two buttons
    ''' depend on whether the loaded file is Account.txt.
    ''' </summary>
    Sub LoadFunction()
        CurrentChara.Text = LoadList.SelectedItem
        ' With nothing selected, Account.txt is read before the path is built.
        If CurrentChara.Text = "" Then 'something has gone really really wrong here, but try this test
            CurrentChara.Text = "Account.txt"
        End If
        ' If the file does not exist the reads are skipped, and the controls keep whatever values
        ' they already had.
        Dim path As String = Application.StartupPath + "\data\dungeontracker\" + CurrentChara.Text
        If File.Exists(path) Then
            Using sr As TextReader = New StreamReader(path)
                ' Each line is converted from text to Boolean, so the "True" and "False" lines
                ' written by SaveButton_Click read back as saved; the lines must stay in exactly
                ' this order to land on the right boxes.
                AC1.Checked = sr.ReadLine()
                AC2.Checked = sr.ReadLine()
                AC3.Checked = sr.ReadLine()
                AC4.Checked = sr.ReadLine()
                CM1.Checked = sr.ReadLine()
                CM2.Checked = sr.ReadLine()
                CM3.Checked = sr.ReadLine()
                CM4.Checked = sr.ReadLine()
                TA1.Checked = sr.ReadLine()
                TA2.Checked = sr.ReadLine()
                TA3.Checked = sr.ReadLine()
                TA4.Checked = sr.ReadLine()
                SE1.Checked = sr.ReadLine()
                SE2.Checked = sr.ReadLine()
                SE3.Checked = sr.ReadLine()
                SE4.Checked = sr.ReadLine()
                CF1.Checked = sr.ReadLine()
                CF2.Checked = sr.ReadLine()
                CF3.Checked = sr.ReadLine()
                CF4.Checked = sr.ReadLine()
                HW1.Checked = sr.ReadLine()
                HW2.Checked = sr.ReadLine()
                HW3.Checked = sr.ReadLine()
                HW4.Checked = sr.ReadLine()
                CE1.Checked = sr.ReadLine()
                CE2.Checked = sr.ReadLine()
                CE3.Checked = sr.ReadLine()
                CE4.Checked = sr.ReadLine()
                RC1.Checked = sr.ReadLine()
                RC2.Checked = sr.ReadLine()
                RC3.Checked = sr.ReadLine()
                RC4.Checked = sr.ReadLine()
                RC5.Checked = sr.ReadLine()
                ' The 34th line is the level, copied as text with no numeric check at this point.
                FotMLvl.Text = sr.ReadLine()
            End Using
        End If
        If AC1.Enabled = False Then
            AC1.Enabled = True
        End If
        If CM1.Enabled = False Then
            CM1.Enabled = True
        End If
        If TA1.Enabled = False Then
            TA1.Enabled = True
        End If
        If SE1.Enabled = False Then
            SE1.Enabled = True
        End If
        If CF1.Enabled = False Then
            CF1.Enabled = True
        End If
        If HW1.Enabled = False Then
            HW1.Enabled = True
        End If
        If CE1.Enabled = False Then
            CE1.Enabled = True
        End If
        If RC1.Enabled = False Then
            RC1.Enabled = True
        End If
        ' Account.txt gets the full grid and a taller form (480 + 28 = 508 pixels); any other file
        ' has those controls disabled and the height set to 478.
        If CurrentChara.Text = "Account.txt" Then
            AC2.Enabled = True
            AC3.Enabled = True
            AC4.Enabled = True
            CM2.Enabled = True
            CM3.Enabled = True
            CM4.Enabled = True
            TA2.Enabled = True
            TA3.Enabled = True
            TA4.Enabled = True
            SE2.Enabled = True
            SE3.Enabled = True
            SE4.Enabled = True
            CF2.Enabled = True
            CF3.Enabled = True
            CF4.Enabled = True
            HW2.Enabled = True
            HW3.Enabled = True
            HW4.Enabled = True
            CE2.Enabled = True
            CE3.Enabled = True
            CE4.Enabled = True
            RC2.Enabled = True
            RC3.Enabled = True
            RC4.Enabled = True
            RC5.Enabled = True
            FotMLvl.Enabled = True
            FractalMinus.Enabled = True
            FractalPlus.Enabled = True
            Me.Height = 480 + 28
        Else
            AC2.Enabled = False
            AC3.Enabled = False
            AC4.Enabled = False
            CM2.Enabled = False
            CM3.Enabled = False
            CM4.Enabled = False
            TA2.Enabled = False
            TA3.Enabled = False
            TA4.Enabled = False
            SE2.Enabled = False
            SE3.Enabled = False
            SE4.Enabled = False
            CF2.Enabled = False
            CF3.Enabled = False
            CF4.Enabled = False
            HW2.Enabled = False
            HW3.Enabled = False
            HW4.Enabled = False
            CE2.Enabled = False
            CE3.Enabled = False
            CE4.Enabled = False
            RC2.Enabled = False
            RC3.Enabled = False
            RC4.Enabled = False
            RC5.Enabled = False
            FotMLvl.Enabled = False
            FractalMinus.Enabled = False
            FractalPlus.Enabled = False
            Me.Height = 478
        End If
        If SaveButton.Enabled = False Then
            SaveButton.Enabled = True
        End If
        ' This is a string comparison, so an empty level sorts before "0" and is reset to "0".
        If FotMLvl.Text < "0" Then
            FotMLvl.Text = "0"
        End If
    End Sub
    Private Sub DungeonTracker_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        MainFRM.OpenFormFunc()
        ' Recreated before the list is built so Account.txt appears in it and the empty-selection
        ' fallback in LoadFunction has a file to read.
        If File.Exists(Application.StartupPath + "\data\dungeontracker\Account.txt") = False Then 'in case someone deletes it badly
            DungeonAccountmissingfix()
        End If
        CallListDir()
        ' KeyPreview lets the form's KeyDown see keys before the focused control does, which is
        ' what makes the Hotkeys shortcuts work anywhere on the form.
        Me.KeyPreview = True
    End Sub
    Private Sub DungeonAccountmissingfix()
        ' Writes the same 33 "False" lines and "0" level as NewCharaCreate_Click, matching the
        ' 34-line layout LoadFunction reads; append False overwrites any existing content.
        Dim FileCreate As New StreamWriter(Application.StartupPath + "\data\dungeontracker\Account.txt", False)
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("False")
        FileCreate.WriteLine("0")
        FileCreate.Close()
        CallListDir()
        NewCharaName.Text = ""
    End Sub
    Private Sub Hotkeys(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+S, Ctrl+L and Ctrl+Delete raise the matching buttons' Click handlers, so the
        ' shortcuts go through the same checks and prompts as the buttons themselves.
        If e.Control AndAlso e.KeyCode = Keys.S Then
            SaveButton.PerformClick()
        End If
        If e.Control AndAlso e.KeyCode = Keys.L Then
            LoadButton.PerformClick()
        End If
        If e.Control AndAlso e.KeyCode = Keys.Delete Then
            CharaDelete.PerformClick()
        End If
    End Sub
    Private Sub NewCharaCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewCharaCreate.Click
        If NewCharaName.Text <> "" Then
            ' The typed name is used as the file name as it stands. Because append is False, an
            ' existing file with that name is reset to the defaults, so the user is asked first.
            Dim path As String = Application.StartupPath + "\data\dungeontracker\" + NewCharaName.Text + ".txt"
            ' Answering No leaves the existing file untouched; a new name, or a Yes answer, goes
            ' on to write the defaults.
            If File.Exists(path) AndAlso MsgBox(NewCharaName.Text & ".txt already exists. Are you sure you want to reset it?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "WARNING") = MsgBoxResult.No Then
                Exit Sub
            End If
            ' Same 34-line default layout as DungeonAccountmissingfix: 33 "False" lines for the
            ' checkboxes, then "0" for the level.
            Dim FileCreate As New StreamWriter(path, False)
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("False")
            FileCreate.WriteLine("0")
            FileCreate.Close()
        Else
            MsgBox("Character name cannot be blank")
        End If
        ' Runs on both branches, so the list refreshes and the name box clears even after the
        ' blank-name message.
        CallListDir()
        NewCharaName.Text = ""
    End Sub
    Private Sub CharaDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CharaDelete.Click
        ' Account.txt is refused here and skipped by the checks below, so it can only ever be
        ' overwritten, never removed through this form.
        If LoadList.SelectedItem = "Account.txt" Then
            MsgBox("Cannot Delete Account.txt")
        End If
        If Not LoadList.SelectedItem = "Account.txt" Then
            If MsgBox("Are you sure you want to Delete " & LoadList.SelectedItem & "?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "WARNING") = MsgBoxResult.Yes Then
                If Not LoadList.SelectedItem = "Account.txt" Then
                    ' The path joins the folder with the bare listed name; with nothing selected
                    ' it names the folder itself, which File.Exists reports as false, so nothing
                    ' is deleted.
                    If IO.File.Exists(Application.StartupPath + "\data\dungeontracker\" & LoadList.SelectedItem) Then
                        IO.File.Delete(Application.StartupPath + "\data\dungeontracker\" & LoadList.SelectedItem)
                    End If
                End If
            End If
        End If
        CallListDir()
    End Sub
    Private Sub CharaRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CharaRename.Click
        If Not LoadList.SelectedItem = "Account.txt" Then
            If NewCharaName.Text <> "" Then
                ' Fails with nothing selected or with a name that is already taken.
                Try
                    ' RenameFile takes only the new name, not a path, so the file stays in the
                    ' same folder with ".txt" appended to the typed text.
                    My.Computer.FileSystem.RenameFile(Application.StartupPath + "\data\dungeontracker\" & LoadList.SelectedItem, NewCharaName.Text + ".txt")
                Catch ex As Exception
                    MsgBox("Could not rename: " & ex.Message)
                    Exit Sub
                End Try
            End If
        End If
        ' These messages only report on the attempt above; Account.txt and blank names were
        ' already skipped before any rename.
        If LoadList.SelectedItem = "Account.txt" Then
            MsgBox("You cannot rename Account.txt")
        End If
        If Not LoadList.SelectedItem = "Account.txt" AndAlso NewCharaName.Text = "" Then
            MsgBox("You cannot rename " & LoadList.SelectedItem & " to blank")
        End If
        ' The rename refreshes the list and drops the selection, while CurrentChara keeps the old
        ' name. Saving before reloading recreates the old file, because save creates a missing
        ' file. So the check is made before the refresh.
        If Not LoadList.SelectedItem = "Account.txt" AndAlso Not NewCharaName.Text = "" Then
            MsgBox("please load the character you just renamed now")
        End If
        CallListDir()
        ' Clearing the name box after each attempt keeps a later Create or Rename from reusing the
        ' same typed name.
        NewCharaName.Text = ""
    End Sub
    Private Sub LoadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadButton.Click
        LoadFunction()
    End Sub
    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' Targets CurrentChara, the file last loaded, not the list's current selection, so
        ' changing the selection without loading still saves to the previously loaded file.
        Dim path As String = Application.StartupPath + "\data\dungeontracker\" + CurrentChara.Text
        If Not File.Exists(path) Then
            Using fs As FileStream = File.Create(path)
            End Using
        End If
        If File.Exists(path) Then
            ' StreamWriter without an append flag overwrites the file; WriteLine(Boolean) writes
            ' "True" or "False", the text LoadFunction converts back.
            Using sw As IO.StreamWriter = New StreamWriter(path)
                sw.WriteLine(AC1.Checked)
                sw.WriteLine(AC2.Checked)
                sw.WriteLine(AC3.Checked)
                sw.WriteLine(AC4.Checked)

                sw.WriteLine(CM1.Checked)
                sw.WriteLine(CM2.Checked)
                sw.WriteLine(CM3.Checked)
                sw.WriteLine(CM4.Checked)

                sw.WriteLine(TA1.Checked)
                sw.WriteLine(TA2.Checked)
                sw.WriteLine(TA3.Checked)
                sw.WriteLine(TA4.Checked)

                sw.WriteLine(SE1.Checked)
                sw.WriteLine(SE2.Checked)
                sw.WriteLine(SE3.Checked)
                sw.WriteLine(SE4.Checked)

                sw.WriteLine(CF1.Checked)
                sw.WriteLine(CF2.Checked)
                sw.WriteLine(CF3.Checked)
                sw.WriteLine(CF4.Checked)

                sw.WriteLine(HW1.Checked)
                sw.WriteLine(HW2.Checked)
                sw.WriteLine(HW3.Checked)
                sw.WriteLine(HW4.Checked)

                sw.WriteLine(CE1.Checked)
                sw.WriteLine(CE2.Checked)
                sw.WriteLine(CE3.Checked)
                sw.WriteLine(CE4.Checked)

                sw.WriteLine(RC1.Checked)
                sw.WriteLine(RC2.Checked)
                sw.WriteLine(RC3.Checked)
                sw.WriteLine(RC4.Checked)
                sw.WriteLine(RC5.Checked)

                ' The level is written as its text, closing the 34-line record in the same
                ' position LoadFunction reads it from.
                sw.WriteLine(FotMLvl.Text)
            End Using
        End If
        ' Save is disabled while the confirmation message is shown and enabled again once it is
        ' dismissed.
        SaveButton.Enabled = False
        MsgBox(CurrentChara.Text & " was saved!")
        SaveButton.Enabled = True

    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Show opens AboutBox1 modelessly, so this form stays usable while it is open.
        AboutBox1.Show()
    End Sub
    Private Sub LoadList_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LoadList.MouseDoubleClick
        ' LoadFunction assigns CurrentChara from the selection itself, so this assignment is
        ' repeated at its start.
        CurrentChara.Text = LoadList.SelectedItem
        LoadFunction()
    End Sub
    Private Sub FractalMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FractalMinus.Click
        ' The text is converted to a number before subtracting; text that is not numeric throws
        ' InvalidCastException, shown as a message.
        ' For example "3" becomes 2, and "0" becomes -1, which the check below resets to "0".
        Try
            FotMLvl.Text = FotMLvl.Text - 1
        Catch ex As InvalidCastException
            MsgBox("The fractal level must be a number")
        End Try
        ' TextChanged already ran when the new value was set above, so this repeat check gives the
        ' same result.
        If FotMLvl.Text < "0" Then
            FotMLvl.Text = "0"
        End If
    End Sub
    Private Sub FractalPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FractalPlus.Click
        ' With a string and a number, + adds numerically rather than joining them, so "5" becomes
        ' 6 and not "51". Text that is not numeric throws InvalidCastException, shown as a message.
        Try
            FotMLvl.Text = FotMLvl.Text + 1
        Catch ex As InvalidCastException
            MsgBox("The fractal level must be a number")
        End Try
    End Sub
    Private Sub FotMLvl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FotMLvl.TextChanged
        ' Runs on every change, whether typed or set in code; setting "0" raises the event once
        ' more, and since "0" < "0" is false the handler stops there. Being a string comparison,
        ' it also turns an empty box into "0".
        If FotMLvl.Text < "0" Then
            FotMLvl.Text = "0"
        End If
    End Sub
    Private Sub ReportABugToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportABugToolStripMenuItem.Click
        ' Show opens BugMailForm modelessly, so this form stays usable while it is open.
        BugMailForm.Show()
    End Sub
End Class
