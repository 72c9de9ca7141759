<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Globcraft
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Even = New System.Windows.Forms.Label()
        Me.TotCost = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Calculate = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Item3Price = New System.Windows.Forms.TextBox()
        Me.Item2Price = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Item1Price = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowDoesItWorkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportABugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SilkPrice = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Tier5Price = New System.Windows.Forms.TextBox()
        Me.Item1Nr = New System.Windows.Forms.TextBox()
        Me.Item2Nr = New System.Windows.Forms.TextBox()
        Me.Item3Nr = New System.Windows.Forms.TextBox()
        Me.SilkNr = New System.Windows.Forms.TextBox()
        Me.ThreadNr = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GlobPrice = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.RecCost = New System.Windows.Forms.Label()
        Me.RecX = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(47, 296)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(159, 22)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "© Jalmevia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "© Example Team"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Even
        '
        Me.Even.AutoSize = True
        Me.Even.Location = New System.Drawing.Point(110, 283)
        Me.Even.Name = "Even"
        Me.Even.Size = New System.Drawing.Size(13, 13)
        Me.Even.TabIndex = 38
        Me.Even.Text = "0"
        '
        'TotCost
        '
        Me.TotCost.AutoSize = True
        Me.TotCost.Location = New System.Drawing.Point(110, 270)
        Me.TotCost.Name = "TotCost"
        Me.TotCost.Size = New System.Drawing.Size(13, 13)
        Me.TotCost.TabIndex = 37
        Me.TotCost.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(-1, 283)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 13)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Needed to get even:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(46, 270)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Total Cost:"
        '
        'Calculate
        '
        Me.Calculate.Location = New System.Drawing.Point(39, 234)
        Me.Calculate.Name = "Calculate"
        Me.Calculate.Size = New System.Drawing.Size(186, 20)
        Me.Calculate.TabIndex = 34
        Me.Calculate.Text = "Calculate"
        Me.Calculate.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Item 3 Price:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Item 2 Price:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Item3Price
        '
        Me.Item3Price.Location = New System.Drawing.Point(80, 77)
        Me.Item3Price.Name = "Item3Price"
        Me.Item3Price.Size = New System.Drawing.Size(47, 20)
        Me.Item3Price.TabIndex = 31
        Me.Item3Price.Text = "0"
        '
        'Item2Price
        '
        Me.Item2Price.Location = New System.Drawing.Point(80, 51)
        Me.Item2Price.Name = "Item2Price"
        Me.Item2Price.Size = New System.Drawing.Size(47, 20)
        Me.Item2Price.TabIndex = 30
        Me.Item2Price.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Item 1 Price:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Item1Price
        '
        Me.Item1Price.Location = New System.Drawing.Point(80, 25)
        Me.Item1Price.Name = "Item1Price"
        Me.Item1Price.Size = New System.Drawing.Size(47, 20)
        Me.Item1Price.TabIndex = 28
        Me.Item1Price.Text = "0"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(274, 24)
        Me.MenuStrip1.TabIndex = 40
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
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 13)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "Silk Price:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SilkPrice
        '
        Me.SilkPrice.Location = New System.Drawing.Point(80, 103)
        Me.SilkPrice.Name = "SilkPrice"
        Me.SilkPrice.Size = New System.Drawing.Size(47, 20)
        Me.SilkPrice.TabIndex = 41
        Me.SilkPrice.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(133, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 13)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "*"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(133, 54)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 13)
        Me.Label9.TabIndex = 44
        Me.Label9.Text = "*"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(133, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(11, 13)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "*"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(133, 106)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(11, 13)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "*"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 132)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 13)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "Tier 5 Price:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tier5Price
        '
        Me.Tier5Price.Location = New System.Drawing.Point(80, 129)
        Me.Tier5Price.Name = "Tier5Price"
        Me.Tier5Price.Size = New System.Drawing.Size(47, 20)
        Me.Tier5Price.TabIndex = 46
        Me.Tier5Price.Text = "0"
        '
        'Item1Nr
        '
        Me.Item1Nr.Location = New System.Drawing.Point(150, 25)
        Me.Item1Nr.Name = "Item1Nr"
        Me.Item1Nr.Size = New System.Drawing.Size(47, 20)
        Me.Item1Nr.TabIndex = 47
        Me.Item1Nr.Text = "0"
        '
        'Item2Nr
        '
        Me.Item2Nr.Location = New System.Drawing.Point(150, 51)
        Me.Item2Nr.Name = "Item2Nr"
        Me.Item2Nr.Size = New System.Drawing.Size(47, 20)
        Me.Item2Nr.TabIndex = 48
        Me.Item2Nr.Text = "0"
        '
        'Item3Nr
        '
        Me.Item3Nr.Location = New System.Drawing.Point(150, 77)
        Me.Item3Nr.Name = "Item3Nr"
        Me.Item3Nr.Size = New System.Drawing.Size(47, 20)
        Me.Item3Nr.TabIndex = 49
        Me.Item3Nr.Text = "0"
        '
        'SilkNr
        '
        Me.SilkNr.Location = New System.Drawing.Point(150, 103)
        Me.SilkNr.Name = "SilkNr"
        Me.SilkNr.Size = New System.Drawing.Size(47, 20)
        Me.SilkNr.TabIndex = 50
        Me.SilkNr.Text = "0"
        '
        'ThreadNr
        '
        Me.ThreadNr.Location = New System.Drawing.Point(150, 156)
        Me.ThreadNr.Name = "ThreadNr"
        Me.ThreadNr.Size = New System.Drawing.Size(47, 20)
        Me.ThreadNr.TabIndex = 51
        Me.ThreadNr.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(133, 132)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(11, 13)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "*"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(133, 159)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(11, 13)
        Me.Label14.TabIndex = 53
        Me.Label14.Text = "*"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(147, 132)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(19, 13)
        Me.Label15.TabIndex = 54
        Me.Label15.Text = "15"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(108, 159)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(19, 13)
        Me.Label16.TabIndex = 55
        Me.Label16.Text = "48"
        '
        'GlobPrice
        '
        Me.GlobPrice.Location = New System.Drawing.Point(80, 182)
        Me.GlobPrice.Name = "GlobPrice"
        Me.GlobPrice.Size = New System.Drawing.Size(47, 20)
        Me.GlobPrice.TabIndex = 56
        Me.GlobPrice.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(203, 54)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(65, 13)
        Me.Label18.TabIndex = 58
        Me.Label18.Text = ":Nr of Item 2"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(203, 28)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 13)
        Me.Label17.TabIndex = 58
        Me.Label17.Text = ":Nr of Item 1"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(203, 106)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 13)
        Me.Label19.TabIndex = 58
        Me.Label19.Text = ":Nr of Silk"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(203, 80)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 13)
        Me.Label20.TabIndex = 58
        Me.Label20.Text = ":Nr of Item 3"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(203, 159)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(70, 13)
        Me.Label21.TabIndex = 58
        Me.Label21.Text = ":Nr of Thread"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(203, 133)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 13)
        Me.Label22.TabIndex = 58
        Me.Label22.Text = ":Nr of Tier 5"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(3, 159)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(71, 13)
        Me.Label23.TabIndex = 45
        Me.Label23.Text = "Thread Price:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(25, 257)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(79, 13)
        Me.Label25.TabIndex = 35
        Me.Label25.Text = "1 Recipie Cost:"
        '
        'RecCost
        '
        Me.RecCost.AutoSize = True
        Me.RecCost.Location = New System.Drawing.Point(110, 257)
        Me.RecCost.Name = "RecCost"
        Me.RecCost.Size = New System.Drawing.Size(13, 13)
        Me.RecCost.TabIndex = 37
        Me.RecCost.Text = "0"
        '
        'RecX
        '
        Me.RecX.Location = New System.Drawing.Point(108, 208)
        Me.RecX.Name = "RecX"
        Me.RecX.Size = New System.Drawing.Size(47, 20)
        Me.RecX.TabIndex = 60
        Me.RecX.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(43, 211)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(61, 13)
        Me.Label27.TabIndex = 59
        Me.Label27.Text = "Run recipie"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(164, 211)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(34, 13)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "times."
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.LinkLabel1.Location = New System.Drawing.Point(14, 185)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(60, 17)
        Me.LinkLabel1.TabIndex = 62
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Glob Price:"
        Me.LinkLabel1.UseCompatibleTextRendering = True
        '
        'Globcraft
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(274, 321)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.RecX)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.GlobPrice)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.ThreadNr)
        Me.Controls.Add(Me.SilkNr)
        Me.Controls.Add(Me.Item3Nr)
        Me.Controls.Add(Me.Item2Nr)
        Me.Controls.Add(Me.Item1Nr)
        Me.Controls.Add(Me.Tier5Price)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.SilkPrice)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Even)
        Me.Controls.Add(Me.RecCost)
        Me.Controls.Add(Me.TotCost)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Calculate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Item3Price)
        Me.Controls.Add(Me.Item2Price)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Item1Price)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Globcraft"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Globcraft"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Even As System.Windows.Forms.Label
    Friend WithEvents TotCost As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Calculate As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Item3Price As System.Windows.Forms.TextBox
    Friend WithEvents Item2Price As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Item1Price As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowDoesItWorkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SilkPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Tier5Price As System.Windows.Forms.TextBox
    Friend WithEvents Item1Nr As System.Windows.Forms.TextBox
    Friend WithEvents Item2Nr As System.Windows.Forms.TextBox
    Friend WithEvents Item3Nr As System.Windows.Forms.TextBox
    Friend WithEvents SilkNr As System.Windows.Forms.TextBox
    Friend WithEvents ThreadNr As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GlobPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents RecCost As System.Windows.Forms.Label
    Friend WithEvents RecX As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ReportABugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
