Imports System.ComponentModel
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LegendaryTrackerKarmaSetup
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
        Me.components = New System.ComponentModel.Container
        Me.NrOfDrops = New System.Windows.Forms.TextBox
        Me.NrOfGulps = New System.Windows.Forms.TextBox
        Me.NrOfFlasks = New System.Windows.Forms.TextBox
        Me.NrOfJugs = New System.Windows.Forms.TextBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.KarmaBooster = New System.Windows.Forms.CheckBox
        Me.KarmaBuff = New System.Windows.Forms.CheckBox
        Me.KarmaBanner = New System.Windows.Forms.CheckBox
        Me.KarmaIceCream = New System.Windows.Forms.CheckBox
        Me.CalculateKarma = New System.Windows.Forms.Button
        Me.TotalRawJugs = New System.Windows.Forms.TextBox
        Me.TotalBoostedJugs = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Boost = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.AddToCoKarma = New System.Windows.Forms.Button
        Me.NrofTastes = New System.Windows.Forms.TextBox
        Me.NrofVials = New System.Windows.Forms.TextBox
        Me.NrofSwigs = New System.Windows.Forms.TextBox
        Me.NrofRefDraws = New System.Windows.Forms.TextBox
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.KarmaInfusion = New System.Windows.Forms.CheckBox
        Me.KarmaBannerTEN = New System.Windows.Forms.CheckBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NrofKarmaGiftBox = New System.Windows.Forms.TextBox
        Me.NrofEncryptedLetter = New System.Windows.Forms.TextBox
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.NrofSips = New System.Windows.Forms.TextBox
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel
        Me.NrofKegs = New System.Windows.Forms.TextBox
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel
        Me.AccBonus = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'NrOfDrops
        '
        Me.NrOfDrops.Location = New System.Drawing.Point(140, 25)
        Me.NrOfDrops.Name = "NrOfDrops"
        Me.NrOfDrops.Size = New System.Drawing.Size(89, 20)
        Me.NrOfDrops.TabIndex = 0
        Me.NrOfDrops.Text = "0"
        '
        'NrOfGulps
        '
        Me.NrOfGulps.Location = New System.Drawing.Point(140, 181)
        Me.NrOfGulps.Name = "NrOfGulps"
        Me.NrOfGulps.Size = New System.Drawing.Size(89, 20)
        Me.NrOfGulps.TabIndex = 6
        Me.NrOfGulps.Text = "0"
        '
        'NrOfFlasks
        '
        Me.NrOfFlasks.Location = New System.Drawing.Point(140, 207)
        Me.NrOfFlasks.Name = "NrOfFlasks"
        Me.NrOfFlasks.Size = New System.Drawing.Size(89, 20)
        Me.NrOfFlasks.TabIndex = 7
        Me.NrOfFlasks.Text = "0"
        '
        'NrOfJugs
        '
        Me.NrOfJugs.Location = New System.Drawing.Point(140, 233)
        Me.NrOfJugs.Name = "NrOfJugs"
        Me.NrOfJugs.Size = New System.Drawing.Size(89, 20)
        Me.NrOfJugs.TabIndex = 8
        Me.NrOfJugs.Text = "0"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkArea = New System.Windows.Forms.LinkArea(0, 20)
        Me.LinkLabel1.Location = New System.Drawing.Point(20, 28)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(114, 17)
        Me.LinkLabel1.TabIndex = 4
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Drop of Liquid Karma:"
        Me.LinkLabel1.UseCompatibleTextRendering = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkArea = New System.Windows.Forms.LinkArea(0, 20)
        Me.LinkLabel2.Location = New System.Drawing.Point(20, 184)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(114, 17)
        Me.LinkLabel2.TabIndex = 5
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Gulp of Liquid Karma:"
        Me.LinkLabel2.UseCompatibleTextRendering = True
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.LinkArea = New System.Windows.Forms.LinkArea(0, 21)
        Me.LinkLabel3.Location = New System.Drawing.Point(17, 210)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(117, 17)
        Me.LinkLabel3.TabIndex = 6
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Flask of Liquid Karma:"
        Me.LinkLabel3.UseCompatibleTextRendering = True
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.LinkArea = New System.Windows.Forms.LinkArea(0, 21)
        Me.LinkLabel4.Location = New System.Drawing.Point(26, 236)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(108, 17)
        Me.LinkLabel4.TabIndex = 7
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Jug of Liquid Karma:"
        Me.LinkLabel4.UseCompatibleTextRendering = True
        '
        'KarmaBooster
        '
        Me.KarmaBooster.AutoSize = True
        Me.KarmaBooster.Location = New System.Drawing.Point(12, 356)
        Me.KarmaBooster.Name = "KarmaBooster"
        Me.KarmaBooster.Size = New System.Drawing.Size(168, 17)
        Me.KarmaBooster.TabIndex = 30
        Me.KarmaBooster.Text = "+50% Karma Booster / Bonfire"
        Me.KarmaBooster.UseVisualStyleBackColor = True
        '
        'KarmaBuff
        '
        Me.KarmaBuff.AutoSize = True
        Me.KarmaBuff.Location = New System.Drawing.Point(12, 379)
        Me.KarmaBuff.Name = "KarmaBuff"
        Me.KarmaBuff.Size = New System.Drawing.Size(134, 17)
        Me.KarmaBuff.TabIndex = 31
        Me.KarmaBuff.Text = "+15% Guild Karma Buff"
        Me.KarmaBuff.UseVisualStyleBackColor = True
        '
        'KarmaBanner
        '
        Me.KarmaBanner.AutoSize = True
        Me.KarmaBanner.Location = New System.Drawing.Point(13, 425)
        Me.KarmaBanner.Name = "KarmaBanner"
        Me.KarmaBanner.Size = New System.Drawing.Size(143, 17)
        Me.KarmaBanner.TabIndex = 33
        Me.KarmaBanner.Text = "+5% Guild Karma Banner"
        Me.KarmaBanner.UseVisualStyleBackColor = True
        '
        'KarmaIceCream
        '
        Me.KarmaIceCream.AutoSize = True
        Me.KarmaIceCream.Location = New System.Drawing.Point(13, 448)
        Me.KarmaIceCream.Name = "KarmaIceCream"
        Me.KarmaIceCream.Size = New System.Drawing.Size(120, 17)
        Me.KarmaIceCream.TabIndex = 34
        Me.KarmaIceCream.Text = "+5% Ice Cream Item"
        Me.KarmaIceCream.UseVisualStyleBackColor = True
        '
        'CalculateKarma
        '
        Me.CalculateKarma.Location = New System.Drawing.Point(169, 518)
        Me.CalculateKarma.Name = "CalculateKarma"
        Me.CalculateKarma.Size = New System.Drawing.Size(60, 20)
        Me.CalculateKarma.TabIndex = 39
        Me.CalculateKarma.Text = "Calculate"
        Me.CalculateKarma.UseVisualStyleBackColor = True
        '
        'TotalRawJugs
        '
        Me.TotalRawJugs.Location = New System.Drawing.Point(68, 519)
        Me.TotalRawJugs.Name = "TotalRawJugs"
        Me.TotalRawJugs.Size = New System.Drawing.Size(59, 20)
        Me.TotalRawJugs.TabIndex = 37
        Me.TotalRawJugs.Text = "0"
        '
        'TotalBoostedJugs
        '
        Me.TotalBoostedJugs.Location = New System.Drawing.Point(68, 545)
        Me.TotalBoostedJugs.Name = "TotalBoostedJugs"
        Me.TotalBoostedJugs.Size = New System.Drawing.Size(59, 20)
        Me.TotalBoostedJugs.TabIndex = 38
        Me.TotalBoostedJugs.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 522)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Raw:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 548)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Boosted:"
        '
        'Boost
        '
        Me.Boost.AutoSize = True
        Me.Boost.Location = New System.Drawing.Point(216, 502)
        Me.Boost.Name = "Boost"
        Me.Boost.Size = New System.Drawing.Size(13, 13)
        Me.Boost.TabIndex = 17
        Me.Boost.Text = "0"
        Me.Boost.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(166, 502)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Boost:"
        Me.Label3.Visible = False
        '
        'AddToCoKarma
        '
        Me.AddToCoKarma.Location = New System.Drawing.Point(169, 544)
        Me.AddToCoKarma.Name = "AddToCoKarma"
        Me.AddToCoKarma.Size = New System.Drawing.Size(60, 20)
        Me.AddToCoKarma.TabIndex = 40
        Me.AddToCoKarma.Text = ">>"
        Me.ToolTip1.SetToolTip(Me.AddToCoKarma, "Add to Tracker and Save Karma")
        Me.AddToCoKarma.UseVisualStyleBackColor = True
        '
        'NrofTastes
        '
        Me.NrofTastes.Location = New System.Drawing.Point(140, 77)
        Me.NrofTastes.Name = "NrofTastes"
        Me.NrofTastes.Size = New System.Drawing.Size(89, 20)
        Me.NrofTastes.TabIndex = 2
        Me.NrofTastes.Text = "0"
        '
        'NrofVials
        '
        Me.NrofVials.Location = New System.Drawing.Point(140, 129)
        Me.NrofVials.Name = "NrofVials"
        Me.NrofVials.Size = New System.Drawing.Size(89, 20)
        Me.NrofVials.TabIndex = 4
        Me.NrofVials.Text = "0"
        '
        'NrofSwigs
        '
        Me.NrofSwigs.Location = New System.Drawing.Point(140, 155)
        Me.NrofSwigs.Name = "NrofSwigs"
        Me.NrofSwigs.Size = New System.Drawing.Size(89, 20)
        Me.NrofSwigs.TabIndex = 5
        Me.NrofSwigs.Text = "0"
        '
        'NrofRefDraws
        '
        Me.NrofRefDraws.Location = New System.Drawing.Point(140, 259)
        Me.NrofRefDraws.Name = "NrofRefDraws"
        Me.NrofRefDraws.Size = New System.Drawing.Size(89, 20)
        Me.NrofRefDraws.TabIndex = 9
        Me.NrofRefDraws.Text = "0"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.LinkArea = New System.Windows.Forms.LinkArea(0, 21)
        Me.LinkLabel5.Location = New System.Drawing.Point(16, 80)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(118, 17)
        Me.LinkLabel5.TabIndex = 4
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Taste of Liquid Karma:"
        Me.LinkLabel5.UseCompatibleTextRendering = True
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.LinkArea = New System.Windows.Forms.LinkArea(0, 20)
        Me.LinkLabel6.Location = New System.Drawing.Point(25, 132)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(109, 17)
        Me.LinkLabel6.TabIndex = 4
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Vial of Liquid Karma:"
        Me.LinkLabel6.UseCompatibleTextRendering = True
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.LinkArea = New System.Windows.Forms.LinkArea(0, 20)
        Me.LinkLabel7.Location = New System.Drawing.Point(20, 158)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(114, 17)
        Me.LinkLabel7.TabIndex = 4
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Swig of Liquid Karma:"
        Me.LinkLabel7.UseCompatibleTextRendering = True
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.LinkArea = New System.Windows.Forms.LinkArea(0, 23)
        Me.LinkLabel8.Location = New System.Drawing.Point(2, 262)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(132, 17)
        Me.LinkLabel8.TabIndex = 7
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Refugee Child's Drawing:"
        Me.LinkLabel8.UseCompatibleTextRendering = True
        '
        'KarmaInfusion
        '
        Me.KarmaInfusion.AutoSize = True
        Me.KarmaInfusion.Location = New System.Drawing.Point(13, 471)
        Me.KarmaInfusion.Name = "KarmaInfusion"
        Me.KarmaInfusion.Size = New System.Drawing.Size(127, 17)
        Me.KarmaInfusion.TabIndex = 35
        Me.KarmaInfusion.Text = "+15% Karmic Infusion"
        Me.KarmaInfusion.UseVisualStyleBackColor = True
        '
        'KarmaBannerTEN
        '
        Me.KarmaBannerTEN.AutoSize = True
        Me.KarmaBannerTEN.Location = New System.Drawing.Point(12, 402)
        Me.KarmaBannerTEN.Name = "KarmaBannerTEN"
        Me.KarmaBannerTEN.Size = New System.Drawing.Size(149, 17)
        Me.KarmaBannerTEN.TabIndex = 32
        Me.KarmaBannerTEN.Text = "+10% Guild Karma Banner"
        Me.KarmaBannerTEN.UseVisualStyleBackColor = True
        '
        'NrofKarmaGiftBox
        '
        Me.NrofKarmaGiftBox.Location = New System.Drawing.Point(140, 103)
        Me.NrofKarmaGiftBox.Name = "NrofKarmaGiftBox"
        Me.NrofKarmaGiftBox.Size = New System.Drawing.Size(89, 20)
        Me.NrofKarmaGiftBox.TabIndex = 3
        Me.NrofKarmaGiftBox.Text = "0"
        '
        'NrofEncryptedLetter
        '
        Me.NrofEncryptedLetter.Location = New System.Drawing.Point(140, 285)
        Me.NrofEncryptedLetter.Name = "NrofEncryptedLetter"
        Me.NrofEncryptedLetter.Size = New System.Drawing.Size(89, 20)
        Me.NrofEncryptedLetter.TabIndex = 10
        Me.NrofEncryptedLetter.Text = "0"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.LinkArea = New System.Windows.Forms.LinkArea(0, 14)
        Me.LinkLabel9.Location = New System.Drawing.Point(50, 106)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(84, 17)
        Me.LinkLabel9.TabIndex = 22
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Karma Gift Box:"
        Me.LinkLabel9.UseCompatibleTextRendering = True
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.LinkArea = New System.Windows.Forms.LinkArea(0, 19)
        Me.LinkLabel10.Location = New System.Drawing.Point(26, 288)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(108, 17)
        Me.LinkLabel10.TabIndex = 23
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "Encrypted TY Letter:"
        Me.LinkLabel10.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 340)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 13)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Boosters:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Consumables:"
        '
        'NrofSips
        '
        Me.NrofSips.Location = New System.Drawing.Point(140, 51)
        Me.NrofSips.Name = "NrofSips"
        Me.NrofSips.Size = New System.Drawing.Size(89, 20)
        Me.NrofSips.TabIndex = 1
        Me.NrofSips.Text = "0"
        '
        'LinkLabel11
        '
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.LinkArea = New System.Windows.Forms.LinkArea(0, 19)
        Me.LinkLabel11.Location = New System.Drawing.Point(28, 54)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(106, 17)
        Me.LinkLabel11.TabIndex = 27
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "Sip of Liquid Karma:"
        Me.LinkLabel11.UseCompatibleTextRendering = True
        '
        'NrofKegs
        '
        Me.NrofKegs.Location = New System.Drawing.Point(140, 311)
        Me.NrofKegs.Name = "NrofKegs"
        Me.NrofKegs.Size = New System.Drawing.Size(89, 20)
        Me.NrofKegs.TabIndex = 11
        Me.NrofKegs.Text = "0"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.LinkArea = New System.Windows.Forms.LinkArea(0, 19)
        Me.LinkLabel12.Location = New System.Drawing.Point(24, 314)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(110, 17)
        Me.LinkLabel12.TabIndex = 23
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "Keg of Liquid Karma:"
        Me.LinkLabel12.UseCompatibleTextRendering = True
        '
        'AccBonus
        '
        Me.AccBonus.Location = New System.Drawing.Point(12, 493)
        Me.AccBonus.Name = "AccBonus"
        Me.AccBonus.Size = New System.Drawing.Size(36, 20)
        Me.AccBonus.TabIndex = 36
        Me.AccBonus.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(49, 496)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 13)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "% Account Bonus"
        '
        'LegendaryTrackerKarmaSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(241, 576)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.AccBonus)
        Me.Controls.Add(Me.LinkLabel11)
        Me.Controls.Add(Me.NrofSips)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LinkLabel12)
        Me.Controls.Add(Me.LinkLabel10)
        Me.Controls.Add(Me.LinkLabel9)
        Me.Controls.Add(Me.NrofKegs)
        Me.Controls.Add(Me.NrofEncryptedLetter)
        Me.Controls.Add(Me.NrofKarmaGiftBox)
        Me.Controls.Add(Me.NrofSwigs)
        Me.Controls.Add(Me.NrofVials)
        Me.Controls.Add(Me.NrofTastes)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Boost)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TotalBoostedJugs)
        Me.Controls.Add(Me.TotalRawJugs)
        Me.Controls.Add(Me.CalculateKarma)
        Me.Controls.Add(Me.LinkLabel8)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel7)
        Me.Controls.Add(Me.LinkLabel6)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.NrofRefDraws)
        Me.Controls.Add(Me.NrOfJugs)
        Me.Controls.Add(Me.NrOfFlasks)
        Me.Controls.Add(Me.NrOfGulps)
        Me.Controls.Add(Me.NrOfDrops)
        Me.Controls.Add(Me.AddToCoKarma)
        Me.Controls.Add(Me.KarmaBannerTEN)
        Me.Controls.Add(Me.KarmaInfusion)
        Me.Controls.Add(Me.KarmaIceCream)
        Me.Controls.Add(Me.KarmaBanner)
        Me.Controls.Add(Me.KarmaBuff)
        Me.Controls.Add(Me.KarmaBooster)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LegendaryTrackerKarmaSetup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "LegendaryTrackerKarmaSetup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NrOfDrops As System.Windows.Forms.TextBox
    Friend WithEvents NrOfGulps As System.Windows.Forms.TextBox
    Friend WithEvents NrOfFlasks As System.Windows.Forms.TextBox
    Friend WithEvents NrOfJugs As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents KarmaBooster As System.Windows.Forms.CheckBox
    Friend WithEvents KarmaBuff As System.Windows.Forms.CheckBox
    Friend WithEvents KarmaBanner As System.Windows.Forms.CheckBox
    Friend WithEvents KarmaIceCream As System.Windows.Forms.CheckBox
    Friend WithEvents CalculateKarma As System.Windows.Forms.Button
    Friend WithEvents TotalRawJugs As System.Windows.Forms.TextBox
    Friend WithEvents TotalBoostedJugs As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Boost As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AddToCoKarma As System.Windows.Forms.Button
    Friend WithEvents NrofTastes As System.Windows.Forms.TextBox
    Friend WithEvents NrofVials As System.Windows.Forms.TextBox
    Friend WithEvents NrofSwigs As System.Windows.Forms.TextBox
    Friend WithEvents NrofRefDraws As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents KarmaInfusion As System.Windows.Forms.CheckBox
    Friend WithEvents KarmaBannerTEN As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents NrofKarmaGiftBox As System.Windows.Forms.TextBox
    Friend WithEvents NrofEncryptedLetter As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NrofSips As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents NrofKegs As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents AccBonus As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
