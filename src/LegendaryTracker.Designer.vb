<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LegendaryTracker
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CoKarma = New System.Windows.Forms.TextBox()
        Me.KarmaSetup = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Karma:"
        '
        'CoKarma
        '
        Me.CoKarma.Location = New System.Drawing.Point(58, 12)
        Me.CoKarma.Name = "CoKarma"
        Me.CoKarma.Size = New System.Drawing.Size(100, 20)
        Me.CoKarma.TabIndex = 1
        Me.CoKarma.Text = "0"
        '
        'KarmaSetup
        '
        Me.KarmaSetup.Location = New System.Drawing.Point(164, 10)
        Me.KarmaSetup.Name = "KarmaSetup"
        Me.KarmaSetup.Size = New System.Drawing.Size(80, 23)
        Me.KarmaSetup.TabIndex = 2
        Me.KarmaSetup.Text = "Karma setup"
        Me.KarmaSetup.UseVisualStyleBackColor = True
        '
        'LegendaryTracker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(256, 45)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CoKarma)
        Me.Controls.Add(Me.KarmaSetup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "LegendaryTracker"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LegendaryTracker"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CoKarma As System.Windows.Forms.TextBox
    Friend WithEvents KarmaSetup As System.Windows.Forms.Button
End Class
