<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FineMatPromoFRM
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
        Me.Needed = New System.Windows.Forms.Label()
        Me.Calculate = New System.Windows.Forms.Button()
        Me.Tier5Mat = New System.Windows.Forms.TextBox()
        Me.Tier6Mat = New System.Windows.Forms.TextBox()
        Me.Crystalline = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowDoesIWorkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TotCost = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ReportABugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Needed
        '
        Me.Needed.AutoSize = True
        Me.Needed.Location = New System.Drawing.Point(87, 126)
        Me.Needed.Name = "Needed"
        Me.Needed.Size = New System.Drawing.Size(13, 13)
        Me.Needed.TabIndex = 0
        Me.Needed.Text = "0"
        '
        'Calculate
        '
        Me.Calculate.Location = New System.Drawing.Point(12, 101)
        Me.Calculate.Name = "Calculate"
        Me.Calculate.Size = New System.Drawing.Size(158, 20)
        Me.Calculate.TabIndex = 1
        Me.Calculate.Text = "Calculate"
        Me.Calculate.UseVisualStyleBackColor = True
        '
        'Tier5Mat
        '
        Me.Tier5Mat.Location = New System.Drawing.Point(90, 23)
        Me.Tier5Mat.Name = "Tier5Mat"
        Me.Tier5Mat.Size = New System.Drawing.Size(80, 20)
        Me.Tier5Mat.TabIndex = 2
        Me.Tier5Mat.Text = "0"
        '
        'Tier6Mat
        '
        Me.Tier6Mat.Location = New System.Drawing.Point(90, 49)
        Me.Tier6Mat.Name = "Tier6Mat"
        Me.Tier6Mat.Size = New System.Drawing.Size(80, 20)
        Me.Tier6Mat.TabIndex = 3
        Me.Tier6Mat.Text = "0"
        '
        'Crystalline
        '
        Me.Crystalline.Location = New System.Drawing.Point(90, 75)
        Me.Crystalline.Name = "Crystalline"
        Me.Crystalline.Size = New System.Drawing.Size(80, 20)
        Me.Crystalline.TabIndex = 4
        Me.Crystalline.Text = "0"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(178, 24)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowDoesIWorkToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ReportABugToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HowDoesIWorkToolStripMenuItem
        '
        Me.HowDoesIWorkToolStripMenuItem.Name = "HowDoesIWorkToolStripMenuItem"
        Me.HowDoesIWorkToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HowDoesIWorkToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.HowDoesIWorkToolStripMenuItem.Text = "How Does It Work"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(11, 158)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(159, 22)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "© Jalmevia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "© Sample Fellowship"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(33, 126)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Needed:"
        '
        'TotCost
        '
        Me.TotCost.AutoSize = True
        Me.TotCost.Location = New System.Drawing.Point(87, 139)
        Me.TotCost.Name = "TotCost"
        Me.TotCost.Size = New System.Drawing.Size(13, 13)
        Me.TotCost.TabIndex = 21
        Me.TotCost.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 139)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Total Cost:"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.LinkArea = New System.Windows.Forms.LinkArea(0, 10)
        Me.LinkLabel3.Location = New System.Drawing.Point(0, 52)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(84, 17)
        Me.LinkLabel3.TabIndex = 31
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Tier 6 Mat Cost:"
        Me.LinkLabel3.UseCompatibleTextRendering = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkArea = New System.Windows.Forms.LinkArea(0, 10)
        Me.LinkLabel2.Location = New System.Drawing.Point(0, 26)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(84, 17)
        Me.LinkLabel2.TabIndex = 30
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Tier 5 Mat Cost:"
        Me.LinkLabel2.UseCompatibleTextRendering = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkArea = New System.Windows.Forms.LinkArea(0, 11)
        Me.LinkLabel1.Location = New System.Drawing.Point(24, 78)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(60, 17)
        Me.LinkLabel1.TabIndex = 29
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Crystalline:"
        Me.LinkLabel1.UseCompatibleTextRendering = True
        '
        'ReportABugToolStripMenuItem
        '
        Me.ReportABugToolStripMenuItem.Name = "ReportABugToolStripMenuItem"
        Me.ReportABugToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.ReportABugToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ReportABugToolStripMenuItem.Text = "Report a bug"
        '
        'FineMatPromoFRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(178, 180)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TotCost)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Crystalline)
        Me.Controls.Add(Me.Tier6Mat)
        Me.Controls.Add(Me.Tier5Mat)
        Me.Controls.Add(Me.Calculate)
        Me.Controls.Add(Me.Needed)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FineMatPromoFRM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fine"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Needed As System.Windows.Forms.Label
    Friend WithEvents Calculate As System.Windows.Forms.Button
    Friend WithEvents Tier5Mat As System.Windows.Forms.TextBox
    Friend WithEvents Tier6Mat As System.Windows.Forms.TextBox
    Friend WithEvents Crystalline As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowDoesIWorkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TotCost As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ReportABugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
