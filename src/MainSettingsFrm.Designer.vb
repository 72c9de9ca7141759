<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainSettingsFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.AlwaysOnTopCheck = New System.Windows.Forms.CheckBox()
        Me.HidemainCheck = New System.Windows.Forms.CheckBox()
        Me.SaveSettingsBtn = New System.Windows.Forms.Button()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TransparencyTracker = New System.Windows.Forms.TrackBar()
        Me.TransparencyTrackerLabel = New System.Windows.Forms.Label()
        Me.TransparancyTrackerPercentLabel = New System.Windows.Forms.Label()
        CType(Me.TransparencyTracker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AlwaysOnTopCheck
        '
        Me.AlwaysOnTopCheck.AutoSize = True
        Me.AlwaysOnTopCheck.Location = New System.Drawing.Point(12, 35)
        Me.AlwaysOnTopCheck.Name = "AlwaysOnTopCheck"
        Me.AlwaysOnTopCheck.Size = New System.Drawing.Size(92, 17)
        Me.AlwaysOnTopCheck.TabIndex = 49
        Me.AlwaysOnTopCheck.Text = "Always on top"
        Me.AlwaysOnTopCheck.UseVisualStyleBackColor = True
        '
        'HidemainCheck
        '
        Me.HidemainCheck.AutoSize = True
        Me.HidemainCheck.Checked = True
        Me.HidemainCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HidemainCheck.Location = New System.Drawing.Point(12, 12)
        Me.HidemainCheck.Name = "HidemainCheck"
        Me.HidemainCheck.Size = New System.Drawing.Size(138, 17)
        Me.HidemainCheck.TabIndex = 48
        Me.HidemainCheck.Text = "Hide main on form open"
        Me.HidemainCheck.UseVisualStyleBackColor = True
        '
        'SaveSettingsBtn
        '
        Me.SaveSettingsBtn.Location = New System.Drawing.Point(12, 99)
        Me.SaveSettingsBtn.Name = "SaveSettingsBtn"
        Me.SaveSettingsBtn.Size = New System.Drawing.Size(138, 27)
        Me.SaveSettingsBtn.TabIndex = 50
        Me.SaveSettingsBtn.Text = "Save Settings"
        Me.SaveSettingsBtn.UseVisualStyleBackColor = True
        '
        'CloseBtn
        '
        Me.CloseBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseBtn.Location = New System.Drawing.Point(12, 130)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(138, 27)
        Me.CloseBtn.TabIndex = 51
        Me.CloseBtn.Text = "Close"
        Me.CloseBtn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoEllipsis = True
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Opacity:"
        '
        'TransparencyTracker
        '
        Me.TransparencyTracker.Location = New System.Drawing.Point(12, 71)
        Me.TransparencyTracker.Maximum = 100
        Me.TransparencyTracker.Minimum = 50
        Me.TransparencyTracker.Name = "TransparencyTracker"
        Me.TransparencyTracker.Size = New System.Drawing.Size(138, 45)
        Me.TransparencyTracker.TabIndex = 56
        Me.TransparencyTracker.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TransparencyTracker.Value = 100
        '
        'TransparencyTrackerLabel
        '
        Me.TransparencyTrackerLabel.AutoSize = True
        Me.TransparencyTrackerLabel.Location = New System.Drawing.Point(124, 55)
        Me.TransparencyTrackerLabel.Name = "TransparencyTrackerLabel"
        Me.TransparencyTrackerLabel.Size = New System.Drawing.Size(13, 13)
        Me.TransparencyTrackerLabel.TabIndex = 57
        Me.TransparencyTrackerLabel.Text = "0"
        Me.TransparencyTrackerLabel.Visible = False
        '
        'TransparancyTrackerPercentLabel
        '
        Me.TransparancyTrackerPercentLabel.AutoSize = True
        Me.TransparancyTrackerPercentLabel.Location = New System.Drawing.Point(64, 55)
        Me.TransparancyTrackerPercentLabel.Name = "TransparancyTrackerPercentLabel"
        Me.TransparancyTrackerPercentLabel.Size = New System.Drawing.Size(33, 13)
        Me.TransparancyTrackerPercentLabel.TabIndex = 58
        Me.TransparancyTrackerPercentLabel.Text = "100%"
        '
        'MainSettingsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(162, 166)
        Me.ControlBox = False
        Me.Controls.Add(Me.CloseBtn)
        Me.Controls.Add(Me.SaveSettingsBtn)
        Me.Controls.Add(Me.TransparancyTrackerPercentLabel)
        Me.Controls.Add(Me.TransparencyTrackerLabel)
        Me.Controls.Add(Me.TransparencyTracker)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AlwaysOnTopCheck)
        Me.Controls.Add(Me.HidemainCheck)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "MainSettingsFrm"
        Me.ShowInTaskbar = False
        Me.Text = "GW2Calc - Settings"
        CType(Me.TransparencyTracker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AlwaysOnTopCheck As System.Windows.Forms.CheckBox
    Friend WithEvents HidemainCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SaveSettingsBtn As System.Windows.Forms.Button
    Friend WithEvents CloseBtn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TransparencyTracker As System.Windows.Forms.TrackBar
    Friend WithEvents TransparencyTrackerLabel As System.Windows.Forms.Label
    Friend WithEvents TransparancyTrackerPercentLabel As System.Windows.Forms.Label
End Class
