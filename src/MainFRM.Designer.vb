<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainFRM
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainFRM))
        Me.GlobCraftQ = New System.Windows.Forms.Button()
        Me.GoGlobcraft = New System.Windows.Forms.Button()
        Me.CoreProQ = New System.Windows.Forms.Button()
        Me.CommonMatProQ = New System.Windows.Forms.Button()
        Me.FineMatProQ = New System.Windows.Forms.Button()
        Me.GoCorePromotion = New System.Windows.Forms.Button()
        Me.GoFineMatPromotion = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GoCommonMatPromotion = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdatelogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpcomingChangesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportABugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JewCQ = New System.Windows.Forms.Button()
        Me.GoTrinketCrafting = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GoOrbtrancmogrifying = New System.Windows.Forms.Button()
        Me.OTQ = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GoAscendedArmorTracker = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GoDungeonTracker = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GoLegendaryTracker = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.NewVer = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GlobCraftQ
        '
        Me.GlobCraftQ.Enabled = False
        Me.GlobCraftQ.Location = New System.Drawing.Point(212, 6)
        Me.GlobCraftQ.Name = "GlobCraftQ"
        Me.GlobCraftQ.Size = New System.Drawing.Size(17, 22)
        Me.GlobCraftQ.TabIndex = 38
        Me.GlobCraftQ.Text = "?"
        Me.ToolTip1.SetToolTip(Me.GlobCraftQ, "Help form will be added soon!")
        Me.GlobCraftQ.UseVisualStyleBackColor = True
        '
        'GoGlobcraft
        '
        Me.GoGlobcraft.Location = New System.Drawing.Point(6, 6)
        Me.GoGlobcraft.Name = "GoGlobcraft"
        Me.GoGlobcraft.Size = New System.Drawing.Size(200, 22)
        Me.GoGlobcraft.TabIndex = 37
        Me.GoGlobcraft.Text = "Globcraft"
        Me.GoGlobcraft.UseVisualStyleBackColor = True
        '
        'CoreProQ
        '
        Me.CoreProQ.Location = New System.Drawing.Point(212, 62)
        Me.CoreProQ.Name = "CoreProQ"
        Me.CoreProQ.Size = New System.Drawing.Size(17, 22)
        Me.CoreProQ.TabIndex = 36
        Me.CoreProQ.Text = "?"
        Me.CoreProQ.UseVisualStyleBackColor = True
        '
        'CommonMatProQ
        '
        Me.CommonMatProQ.Location = New System.Drawing.Point(212, 34)
        Me.CommonMatProQ.Name = "CommonMatProQ"
        Me.CommonMatProQ.Size = New System.Drawing.Size(17, 23)
        Me.CommonMatProQ.TabIndex = 35
        Me.CommonMatProQ.Text = "?"
        Me.CommonMatProQ.UseVisualStyleBackColor = True
        '
        'FineMatProQ
        '
        Me.FineMatProQ.Location = New System.Drawing.Point(212, 6)
        Me.FineMatProQ.Name = "FineMatProQ"
        Me.FineMatProQ.Size = New System.Drawing.Size(17, 22)
        Me.FineMatProQ.TabIndex = 34
        Me.FineMatProQ.Text = "?"
        Me.FineMatProQ.UseVisualStyleBackColor = True
        '
        'GoCorePromotion
        '
        Me.GoCorePromotion.Location = New System.Drawing.Point(6, 62)
        Me.GoCorePromotion.Name = "GoCorePromotion"
        Me.GoCorePromotion.Size = New System.Drawing.Size(200, 22)
        Me.GoCorePromotion.TabIndex = 33
        Me.GoCorePromotion.Text = "Core Promotion"
        Me.GoCorePromotion.UseVisualStyleBackColor = True
        '
        'GoFineMatPromotion
        '
        Me.GoFineMatPromotion.Location = New System.Drawing.Point(6, 6)
        Me.GoFineMatPromotion.Name = "GoFineMatPromotion"
        Me.GoFineMatPromotion.Size = New System.Drawing.Size(200, 22)
        Me.GoFineMatPromotion.TabIndex = 28
        Me.GoFineMatPromotion.Text = "Fine Material Promotion T5 -> T6"
        Me.GoFineMatPromotion.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(50, 149)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(159, 22)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "© Jalmevia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "© Sample Company"
        '
        'GoCommonMatPromotion
        '
        Me.GoCommonMatPromotion.Location = New System.Drawing.Point(6, 34)
        Me.GoCommonMatPromotion.Name = "GoCommonMatPromotion"
        Me.GoCommonMatPromotion.Size = New System.Drawing.Size(200, 22)
        Me.GoCommonMatPromotion.TabIndex = 30
        Me.GoCommonMatPromotion.Text = "Common Material Promotion T5 -> T6"
        Me.GoCommonMatPromotion.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.ToolsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(267, 24)
        Me.MenuStrip1.TabIndex = 32
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.UpdatelogToolStripMenuItem, Me.UpcomingChangesToolStripMenuItem, Me.ReportABugToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'UpdatelogToolStripMenuItem
        '
        Me.UpdatelogToolStripMenuItem.Name = "UpdatelogToolStripMenuItem"
        Me.UpdatelogToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.UpdatelogToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.UpdatelogToolStripMenuItem.Text = "Updatelog"
        '
        'UpcomingChangesToolStripMenuItem
        '
        Me.UpcomingChangesToolStripMenuItem.Name = "UpcomingChangesToolStripMenuItem"
        Me.UpcomingChangesToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.UpcomingChangesToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.UpcomingChangesToolStripMenuItem.Text = "Upcoming changes"
        '
        'ReportABugToolStripMenuItem
        '
        Me.ReportABugToolStripMenuItem.Name = "ReportABugToolStripMenuItem"
        Me.ReportABugToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.ReportABugToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.ReportABugToolStripMenuItem.Text = "Report a bug"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.CheckForUpdatesToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.SettingsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check for updates"
        '
        'JewCQ
        '
        Me.JewCQ.Enabled = False
        Me.JewCQ.Location = New System.Drawing.Point(212, 34)
        Me.JewCQ.Name = "JewCQ"
        Me.JewCQ.Size = New System.Drawing.Size(17, 22)
        Me.JewCQ.TabIndex = 43
        Me.JewCQ.Text = "?"
        Me.ToolTip1.SetToolTip(Me.JewCQ, "Help form will be added soon!")
        Me.JewCQ.UseVisualStyleBackColor = True
        '
        'GoTrinketCrafting
        '
        Me.GoTrinketCrafting.Location = New System.Drawing.Point(6, 34)
        Me.GoTrinketCrafting.Name = "GoTrinketCrafting"
        Me.GoTrinketCrafting.Size = New System.Drawing.Size(200, 22)
        Me.GoTrinketCrafting.TabIndex = 42
        Me.GoTrinketCrafting.Text = "Trinketcraft"
        Me.GoTrinketCrafting.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 27)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(245, 119)
        Me.TabControl1.TabIndex = 46
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GoFineMatPromotion)
        Me.TabPage1.Controls.Add(Me.GoCommonMatPromotion)
        Me.TabPage1.Controls.Add(Me.GoCorePromotion)
        Me.TabPage1.Controls.Add(Me.FineMatProQ)
        Me.TabPage1.Controls.Add(Me.CommonMatProQ)
        Me.TabPage1.Controls.Add(Me.CoreProQ)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(237, 93)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Mystic Forge"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GoOrbtrancmogrifying)
        Me.TabPage2.Controls.Add(Me.OTQ)
        Me.TabPage2.Controls.Add(Me.GoGlobcraft)
        Me.TabPage2.Controls.Add(Me.GlobCraftQ)
        Me.TabPage2.Controls.Add(Me.GoTrinketCrafting)
        Me.TabPage2.Controls.Add(Me.JewCQ)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(237, 93)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Crafting"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GoOrbtrancmogrifying
        '
        Me.GoOrbtrancmogrifying.Location = New System.Drawing.Point(6, 62)
        Me.GoOrbtrancmogrifying.Name = "GoOrbtrancmogrifying"
        Me.GoOrbtrancmogrifying.Size = New System.Drawing.Size(200, 22)
        Me.GoOrbtrancmogrifying.TabIndex = 44
        Me.GoOrbtrancmogrifying.Text = "Orb Transmogrifying"
        Me.GoOrbtrancmogrifying.UseVisualStyleBackColor = True
        '
        'OTQ
        '
        Me.OTQ.Location = New System.Drawing.Point(212, 62)
        Me.OTQ.Name = "OTQ"
        Me.OTQ.Size = New System.Drawing.Size(17, 22)
        Me.OTQ.TabIndex = 45
        Me.OTQ.Text = "?"
        Me.OTQ.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GoAscendedArmorTracker)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.GoDungeonTracker)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(Me.GoLegendaryTracker)
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(237, 93)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Misc"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GoAscendedArmorTracker
        '
        Me.GoAscendedArmorTracker.Location = New System.Drawing.Point(6, 34)
        Me.GoAscendedArmorTracker.Name = "GoAscendedArmorTracker"
        Me.GoAscendedArmorTracker.Size = New System.Drawing.Size(200, 22)
        Me.GoAscendedArmorTracker.TabIndex = 44
        Me.GoAscendedArmorTracker.Text = "Ascended Armor Tracker"
        Me.GoAscendedArmorTracker.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Location = New System.Drawing.Point(212, 62)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(17, 22)
        Me.Button5.TabIndex = 43
        Me.Button5.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Button5, "Help form will be added soon!")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GoDungeonTracker
        '
        Me.GoDungeonTracker.Location = New System.Drawing.Point(6, 62)
        Me.GoDungeonTracker.Name = "GoDungeonTracker"
        Me.GoDungeonTracker.Size = New System.Drawing.Size(200, 22)
        Me.GoDungeonTracker.TabIndex = 42
        Me.GoDungeonTracker.Text = "Dungeon Tracker"
        Me.GoDungeonTracker.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(212, 34)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(17, 22)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Button1, "Help form will be added soon!")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GoLegendaryTracker
        '
        Me.GoLegendaryTracker.Location = New System.Drawing.Point(6, 6)
        Me.GoLegendaryTracker.Name = "GoLegendaryTracker"
        Me.GoLegendaryTracker.Size = New System.Drawing.Size(200, 22)
        Me.GoLegendaryTracker.TabIndex = 41
        Me.GoLegendaryTracker.Text = "Legendary Tracker"
        Me.GoLegendaryTracker.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(212, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(17, 22)
        Me.Button2.TabIndex = 42
        Me.Button2.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Button2, "Help form will be added soon!")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'NewVer
        '
        Me.NewVer.AutoSize = True
        Me.NewVer.Location = New System.Drawing.Point(123, 0)
        Me.NewVer.Name = "NewVer"
        Me.NewVer.Size = New System.Drawing.Size(13, 13)
        Me.NewVer.TabIndex = 37
        Me.NewVer.Text = "0"
        Me.NewVer.Visible = False
        '
        'MainFRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(267, 173)
        Me.Controls.Add(Me.NewVer)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainFRM"
        Me.Opacity = 0.5R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MainFRM"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GlobCraftQ As System.Windows.Forms.Button
    Friend WithEvents GoGlobcraft As System.Windows.Forms.Button
    Friend WithEvents CoreProQ As System.Windows.Forms.Button
    Friend WithEvents CommonMatProQ As System.Windows.Forms.Button
    Friend WithEvents FineMatProQ As System.Windows.Forms.Button
    Friend WithEvents GoCorePromotion As System.Windows.Forms.Button
    Friend WithEvents GoFineMatPromotion As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GoCommonMatPromotion As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JewCQ As System.Windows.Forms.Button
    Friend WithEvents GoTrinketCrafting As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GoOrbtrancmogrifying As System.Windows.Forms.Button
    Friend WithEvents OTQ As System.Windows.Forms.Button
    Friend WithEvents GoLegendaryTracker As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GoDungeonTracker As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ReportABugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewVer As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents UpdatelogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpcomingChangesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoAscendedArmorTracker As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
