<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CorePromo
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
        Me.CorePrice = New System.Windows.Forms.TextBox()
        Me.CrystallineDustPrice = New System.Windows.Forms.TextBox()
        Me.LodestonePrice = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowDoesItWorkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportABugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Calculate = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TotCost = New System.Windows.Forms.Label()
        Me.Earnings = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CorePrice
        '
        Me.CorePrice.Location = New System.Drawing.Point(121, 27)
        Me.CorePrice.Name = "CorePrice"
        Me.CorePrice.Size = New System.Drawing.Size(80, 20)
        Me.CorePrice.TabIndex = 15
        Me.CorePrice.Text = "0"
        '
        'CrystallineDustPrice
        '
        Me.CrystallineDustPrice.Location = New System.Drawing.Point(121, 53)
        Me.CrystallineDustPrice.Name = "CrystallineDustPrice"
        Me.CrystallineDustPrice.Size = New System.Drawing.Size(80, 20)
        Me.CrystallineDustPrice.TabIndex = 17
        Me.CrystallineDustPrice.Text = "0"
        '
        'LodestonePrice
        '
        Me.LodestonePrice.Location = New System.Drawing.Point(121, 79)
        Me.LodestonePrice.Name = "LodestonePrice"
        Me.LodestonePrice.Size = New System.Drawing.Size(80, 20)
        Me.LodestonePrice.TabIndex = 18
        Me.LodestonePrice.Text = "0"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(205, 24)
        Me.MenuStrip1.TabIndex = 21
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowDoesItWorkToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ReportABugToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HowDoesItWorkToolStripMenuItem
        '
        Me.HowDoesItWorkToolStripMenuItem.Name = "HowDoesItWorkToolStripMenuItem"
        Me.HowDoesItWorkToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HowDoesItWorkToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.HowDoesItWorkToolStripMenuItem.Text = "How Does It Work"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ReportABugToolStripMenuItem
        '
        Me.ReportABugToolStripMenuItem.Name = "ReportABugToolStripMenuItem"
        Me.ReportABugToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.ReportABugToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ReportABugToolStripMenuItem.Text = "Report a bug"
        '
        'Calculate
        '
        Me.Calculate.Location = New System.Drawing.Point(25, 105)
        Me.Calculate.Name = "Calculate"
        Me.Calculate.Size = New System.Drawing.Size(158, 20)
        Me.Calculate.TabIndex = 22
        Me.Calculate.Text = "Calculate"
        Me.Calculate.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(57, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Total Cost:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(64, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Earnings:"
        '
        'TotCost
        '
        Me.TotCost.AutoSize = True
        Me.TotCost.Location = New System.Drawing.Point(118, 132)
        Me.TotCost.Name = "TotCost"
        Me.TotCost.Size = New System.Drawing.Size(13, 13)
        Me.TotCost.TabIndex = 25
        Me.TotCost.Text = "0"
        '
        'Earnings
        '
        Me.Earnings.AutoSize = True
        Me.Earnings.Location = New System.Drawing.Point(118, 145)
        Me.Earnings.Name = "Earnings"
        Me.Earnings.Size = New System.Drawing.Size(13, 13)
        Me.Earnings.TabIndex = 26
        Me.Earnings.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(23, 164)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(159, 22)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "© Jalmevia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "© Example Team"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.LinkLabel1.Location = New System.Drawing.Point(54, 30)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(61, 17)
        Me.LinkLabel1.TabIndex = 28
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Core Price:"
        Me.LinkLabel1.UseCompatibleTextRendering = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkArea = New System.Windows.Forms.LinkArea(0, 16)
        Me.LinkLabel2.Location = New System.Drawing.Point(-1, 56)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(116, 17)
        Me.LinkLabel2.TabIndex = 29
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Crystalline Dust Price:"
        Me.LinkLabel2.UseCompatibleTextRendering = True
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.LinkLabel3.Location = New System.Drawing.Point(26, 82)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(89, 17)
        Me.LinkLabel3.TabIndex = 30
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Lodestone Price:"
        Me.LinkLabel3.UseCompatibleTextRendering = True
        '
        'CorePromo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(205, 189)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Earnings)
        Me.Controls.Add(Me.TotCost)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Calculate)
        Me.Controls.Add(Me.LodestonePrice)
        Me.Controls.Add(Me.CrystallineDustPrice)
        Me.Controls.Add(Me.CorePrice)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "CorePromo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CorePromo"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CorePrice As System.Windows.Forms.TextBox
    Friend WithEvents CrystallineDustPrice As System.Windows.Forms.TextBox
    Friend WithEvents LodestonePrice As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowDoesItWorkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Calculate As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TotCost As System.Windows.Forms.Label
    Friend WithEvents Earnings As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents ReportABugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
