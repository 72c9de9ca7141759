<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BugMailForm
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
        Me.SendReport = New System.Windows.Forms.Button()
        Me.ChooseArea = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BugBox = New System.Windows.Forms.TextBox()
        Me.ReplyEmail = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'SendReport
        '
        Me.SendReport.Location = New System.Drawing.Point(297, 259)
        Me.SendReport.Name = "SendReport"
        Me.SendReport.Size = New System.Drawing.Size(107, 27)
        Me.SendReport.TabIndex = 10
        Me.SendReport.Text = "Send Report"
        Me.SendReport.UseVisualStyleBackColor = True
        '
        'ChooseArea
        '
        Me.ChooseArea.FormattingEnabled = True
        Me.ChooseArea.Items.AddRange(New Object() {"General", "Typo Correction", "Common Material Promotion", "Fine Material Promotion", "Core Promotion", "Globcraft", "Trinketcraft", "Orb Transmogrifying", "Legendary Tracker", "Dungeon Tracker"})
        Me.ChooseArea.Location = New System.Drawing.Point(88, 12)
        Me.ChooseArea.Name = "ChooseArea"
        Me.ChooseArea.Size = New System.Drawing.Size(316, 21)
        Me.ChooseArea.TabIndex = 1
        Me.ChooseArea.Text = "General"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Choose area:"
        '
        'BugBox
        '
        Me.BugBox.Location = New System.Drawing.Point(12, 75)
        Me.BugBox.Multiline = True
        Me.BugBox.Name = "BugBox"
        Me.BugBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BugBox.Size = New System.Drawing.Size(392, 178)
        Me.BugBox.TabIndex = 3
        '
        'ReplyEmail
        '
        Me.ReplyEmail.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.ReplyEmail.Location = New System.Drawing.Point(88, 39)
        Me.ReplyEmail.Name = "ReplyEmail"
        Me.ReplyEmail.Size = New System.Drawing.Size(316, 20)
        Me.ReplyEmail.TabIndex = 2
        Me.ReplyEmail.Text = "(Optional)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Your Email:"
        '
        'BugMailForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 292)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ReplyEmail)
        Me.Controls.Add(Me.BugBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ChooseArea)
        Me.Controls.Add(Me.SendReport)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "BugMailForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BugMailForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SendReport As System.Windows.Forms.Button
    Friend WithEvents ChooseArea As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BugBox As System.Windows.Forms.TextBox
    Friend WithEvents ReplyEmail As TextBox
    Friend WithEvents Label2 As Label
End Class
