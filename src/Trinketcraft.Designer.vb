<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Trinketcraft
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowDoesItWorkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportABugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Calculate = New System.Windows.Forms.Button()
        Me.GlobPrice = New System.Windows.Forms.TextBox()
        Me.OrbPrice = New System.Windows.Forms.TextBox()
        Me.OrePrice = New System.Windows.Forms.TextBox()
        Me.OreNr = New System.Windows.Forms.TextBox()
        Me.ChooseOreNr = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ItemSellValue = New System.Windows.Forms.TextBox()
        Me.TotCost = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Profit = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(212, 24)
        Me.MenuStrip1.TabIndex = 0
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
        Me.HowDoesItWorkToolStripMenuItem.Enabled = False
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
        Me.Calculate.Location = New System.Drawing.Point(12, 184)
        Me.Calculate.Name = "Calculate"
        Me.Calculate.Size = New System.Drawing.Size(188, 20)
        Me.Calculate.TabIndex = 35
        Me.Calculate.Text = "Calculate"
        Me.Calculate.UseVisualStyleBackColor = True
        '
        'GlobPrice
        '
        Me.GlobPrice.Location = New System.Drawing.Point(123, 27)
        Me.GlobPrice.Name = "GlobPrice"
        Me.GlobPrice.Size = New System.Drawing.Size(77, 20)
        Me.GlobPrice.TabIndex = 36
        Me.GlobPrice.Text = "0"
        '
        'OrbPrice
        '
        Me.OrbPrice.Location = New System.Drawing.Point(123, 53)
        Me.OrbPrice.Name = "OrbPrice"
        Me.OrbPrice.Size = New System.Drawing.Size(77, 20)
        Me.OrbPrice.TabIndex = 37
        Me.OrbPrice.Text = "0"
        '
        'OrePrice
        '
        Me.OrePrice.Location = New System.Drawing.Point(123, 79)
        Me.OrePrice.Name = "OrePrice"
        Me.OrePrice.Size = New System.Drawing.Size(77, 20)
        Me.OrePrice.TabIndex = 38
        Me.OrePrice.Text = "0"
        '
        'OreNr
        '
        Me.OreNr.Location = New System.Drawing.Point(123, 105)
        Me.OreNr.Name = "OreNr"
        Me.OreNr.Size = New System.Drawing.Size(77, 20)
        Me.OreNr.TabIndex = 39
        Me.OreNr.Text = "0"
        '
        'ChooseOreNr
        '
        Me.ChooseOreNr.FormattingEnabled = True
        Me.ChooseOreNr.Items.AddRange(New Object() {"Craft Accessory using ore (28)", "Craft Accessory using ingots (14)", "Craft Ring using ore (30)", "Craft Ring using ingots (15)", "Craft Amulet using ore (32)", "Craft Amulet using ingots (16)"})
        Me.ChooseOreNr.Location = New System.Drawing.Point(12, 131)
        Me.ChooseOreNr.Name = "ChooseOreNr"
        Me.ChooseOreNr.Size = New System.Drawing.Size(148, 21)
        Me.ChooseOreNr.TabIndex = 40
        Me.ChooseOreNr.Text = "Choose Ore Preset"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(64, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Orb Price:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(59, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Glob Price:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(35, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 13)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Ore/Ingot Price:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(35, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 13)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Nr of Ore/Ingot:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(166, 131)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(34, 21)
        Me.Button1.TabIndex = 45
        Me.Button1.Text = "GO"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(38, 161)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "Item Sell Value:"
        '
        'ItemSellValue
        '
        Me.ItemSellValue.Location = New System.Drawing.Point(123, 158)
        Me.ItemSellValue.Name = "ItemSellValue"
        Me.ItemSellValue.Size = New System.Drawing.Size(77, 20)
        Me.ItemSellValue.TabIndex = 46
        Me.ItemSellValue.Text = "0"
        '
        'TotCost
        '
        Me.TotCost.AutoSize = True
        Me.TotCost.Location = New System.Drawing.Point(120, 207)
        Me.TotCost.Name = "TotCost"
        Me.TotCost.Size = New System.Drawing.Size(13, 13)
        Me.TotCost.TabIndex = 48
        Me.TotCost.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(56, 207)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 13)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "Total Cost:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(80, 220)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 13)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Profit:"
        '
        'Profit
        '
        Me.Profit.AutoSize = True
        Me.Profit.Location = New System.Drawing.Point(120, 220)
        Me.Profit.Name = "Profit"
        Me.Profit.Size = New System.Drawing.Size(13, 13)
        Me.Profit.TabIndex = 50
        Me.Profit.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(22, 242)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(159, 22)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "© Samplesoft" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "© Example Company"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Trinketcraft
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(212, 266)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Profit)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TotCost)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ItemSellValue)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ChooseOreNr)
        Me.Controls.Add(Me.OreNr)
        Me.Controls.Add(Me.OrePrice)
        Me.Controls.Add(Me.OrbPrice)
        Me.Controls.Add(Me.GlobPrice)
        Me.Controls.Add(Me.Calculate)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Trinketcraft"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Trinketcraft"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowDoesItWorkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Calculate As System.Windows.Forms.Button
    Friend WithEvents GlobPrice As System.Windows.Forms.TextBox
    Friend WithEvents OrbPrice As System.Windows.Forms.TextBox
    Friend WithEvents OrePrice As System.Windows.Forms.TextBox
    Friend WithEvents OreNr As System.Windows.Forms.TextBox
    Friend WithEvents ChooseOreNr As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ItemSellValue As System.Windows.Forms.TextBox
    Friend WithEvents TotCost As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Profit As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ReportABugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
