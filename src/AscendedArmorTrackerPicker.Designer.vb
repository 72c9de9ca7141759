<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AscendedArmorTrackerPicker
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
        Me.PictureLight = New System.Windows.Forms.PictureBox()
        Me.PictureMedium = New System.Windows.Forms.PictureBox()
        Me.PictureHeavy = New System.Windows.Forms.PictureBox()
        CType(Me.PictureLight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureMedium, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureHeavy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureLight
        '
        Me.PictureLight.Location = New System.Drawing.Point(0, 0)
        Me.PictureLight.Name = "PictureLight"
        Me.PictureLight.Size = New System.Drawing.Size(128, 225)
        Me.PictureLight.TabIndex = 0
        Me.PictureLight.TabStop = False
        '
        'PictureMedium
        '
        Me.PictureMedium.Location = New System.Drawing.Point(128, 0)
        Me.PictureMedium.Name = "PictureMedium"
        Me.PictureMedium.Size = New System.Drawing.Size(128, 225)
        Me.PictureMedium.TabIndex = 1
        Me.PictureMedium.TabStop = False
        '
        'PictureHeavy
        '
        Me.PictureHeavy.Location = New System.Drawing.Point(256, 0)
        Me.PictureHeavy.Name = "PictureHeavy"
        Me.PictureHeavy.Size = New System.Drawing.Size(128, 225)
        Me.PictureHeavy.TabIndex = 2
        Me.PictureHeavy.TabStop = False
        '
        'AscendedArmorTracker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 225)
        Me.Controls.Add(Me.PictureHeavy)
        Me.Controls.Add(Me.PictureMedium)
        Me.Controls.Add(Me.PictureLight)
        Me.Name = "AscendedArmorTracker"
        Me.Text = "AscendedTracker"
        CType(Me.PictureLight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureMedium, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureHeavy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureLight As System.Windows.Forms.PictureBox
    Friend WithEvents PictureMedium As System.Windows.Forms.PictureBox
    Friend WithEvents PictureHeavy As System.Windows.Forms.PictureBox
End Class
