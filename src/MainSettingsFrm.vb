' Loads and saves three settings in data\MainSettings.txt under the program folder: a hide-main
' flag, an always-on-top flag and a transparency fraction. On load, the checkboxes and a hidden
' label are filled from the file, and the trackbar is then set from that label. Scrolling writes
' the fraction back into the label. Saving writes the three lines in the same order that loading
' reads them.
Imports System.IO

Public Class MainSettingsFrm

    Private Sub MainSettingsFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'reads the file that holds the startup information
        If File.Exists(Application.StartupPath & "\data\MainSettings.txt") Then
            Dim file As String = Application.StartupPath & "\data\MainSettings.txt"

            If System.IO.File.Exists(file) Then
                Using objReader As System.IO.TextReader = New StreamReader(file)

                    'reads each line and stores the information into variables
                    HidemainCheck.Checked = objReader.ReadLine
                    AlwaysOnTopCheck.Checked = objReader.ReadLine
                    TransparencyTrackerLabel.Text = objReader.ReadLine

                End Using
            End If

        End If

        Dim dFirstTracker As Double

        ' A stored 0 or an empty value falls back to 1, so the trackbar starts at 100%.
        If TransparencyTrackerLabel.Text = "0" Then
            TransparencyTrackerLabel.Text = "1"
        End If

        If TransparencyTrackerLabel.Text = "" Then
            TransparencyTrackerLabel.Text = "1"
        End If

        ' The label holds a fraction, so "0.5" becomes 50 on the trackbar.
        dFirstTracker = TransparencyTrackerLabel.Text * 100

        TransparencyTracker.Value = dFirstTracker

        TransparancyTrackerPercentLabel.Text = CStr(TransparencyTracker.Value) & "%"

    End Sub

    Private Sub SaveSettingsBtn_Click(sender As Object, e As EventArgs) Handles SaveSettingsBtn.Click

        If Not Directory.Exists(Application.StartupPath & "\data\") Then
            Directory.CreateDirectory(Application.StartupPath & "\data\")
        End If

        Dim FILE_NAME As String = Application.StartupPath & "\data\MainSettings.txt"

        If System.IO.File.Exists(FILE_NAME) = False Then
            Using objFileStream As System.IO.FileStream = System.IO.File.Create(FILE_NAME)
            End Using
        End If


        If File.Exists(FILE_NAME) Then
            Using writer As New StreamWriter(FILE_NAME)
                writer.WriteLine(HidemainCheck.Checked)
                writer.WriteLine(AlwaysOnTopCheck.Checked)
                writer.WriteLine(TransparencyTrackerLabel.Text)
            End Using
        End If

        MainFRM.OpenFormFunc()


    End Sub

    Private Sub TransparacyTracker_Scroll(sender As Object, e As EventArgs) Handles TransparencyTracker.Scroll
        TransparancyTrackerPercentLabel.Text = CStr(TransparencyTracker.Value) & "%"
        ' Keeps the fraction that gets saved, so position 75 stores "0.75".
        TransparencyTrackerLabel.Text = CStr(TransparencyTracker.Value / 100)
    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click

        ' Hides instead of closing, so the form instance keeps its control values.
        Me.Hide()

    End Sub

End Class
