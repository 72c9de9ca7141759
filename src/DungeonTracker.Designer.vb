<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DungeonTracker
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DungeonTracker))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.AC2 = New System.Windows.Forms.CheckBox()
        Me.AC3 = New System.Windows.Forms.CheckBox()
        Me.AC4 = New System.Windows.Forms.CheckBox()
        Me.AC1 = New System.Windows.Forms.CheckBox()
        Me.CM1 = New System.Windows.Forms.CheckBox()
        Me.CM2 = New System.Windows.Forms.CheckBox()
        Me.CM3 = New System.Windows.Forms.CheckBox()
        Me.CM4 = New System.Windows.Forms.CheckBox()
        Me.TA1 = New System.Windows.Forms.CheckBox()
        Me.TA2 = New System.Windows.Forms.CheckBox()
        Me.TA3 = New System.Windows.Forms.CheckBox()
        Me.TA4 = New System.Windows.Forms.CheckBox()
        Me.SE1 = New System.Windows.Forms.CheckBox()
        Me.SE2 = New System.Windows.Forms.CheckBox()
        Me.SE3 = New System.Windows.Forms.CheckBox()
        Me.SE4 = New System.Windows.Forms.CheckBox()
        Me.CF1 = New System.Windows.Forms.CheckBox()
        Me.CF2 = New System.Windows.Forms.CheckBox()
        Me.CF3 = New System.Windows.Forms.CheckBox()
        Me.CF4 = New System.Windows.Forms.CheckBox()
        Me.HW1 = New System.Windows.Forms.CheckBox()
        Me.HW2 = New System.Windows.Forms.CheckBox()
        Me.HW3 = New System.Windows.Forms.CheckBox()
        Me.HW4 = New System.Windows.Forms.CheckBox()
        Me.CE1 = New System.Windows.Forms.CheckBox()
        Me.CE2 = New System.Windows.Forms.CheckBox()
        Me.CE3 = New System.Windows.Forms.CheckBox()
        Me.CE4 = New System.Windows.Forms.CheckBox()
        Me.RC2 = New System.Windows.Forms.CheckBox()
        Me.RC3 = New System.Windows.Forms.CheckBox()
        Me.RC4 = New System.Windows.Forms.CheckBox()
        Me.RC5 = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RC1 = New System.Windows.Forms.CheckBox()
        Me.NewCharaCreate = New System.Windows.Forms.Button()
        Me.CharaDelete = New System.Windows.Forms.Button()
        Me.CharaRename = New System.Windows.Forms.Button()
        Me.LoadButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.LoadList = New System.Windows.Forms.ListBox()
        Me.NewCharaName = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CurrentChara = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowDoesItWorkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportABugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.FotMLvl = New System.Windows.Forms.TextBox()
        Me.FractalMinus = New System.Windows.Forms.Button()
        Me.FractalPlus = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 247)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Ascalonian Catacombs:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(37, 273)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Caudecus's Manor:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(61, 299)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Twilight Arbor:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(40, 325)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Sorrow's Embrace:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(50, 351)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Citadel of Flame:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(29, 377)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Honor of the Waves:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(37, 403)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Crucible of Eternity:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 430)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(123, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "The Ruined City of Arah:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(141, 225)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Story"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(175, 225)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 13)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Exp 1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(212, 225)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(34, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Exp 2"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(249, 225)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 13)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Exp 3"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(286, 225)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(34, 13)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Exp 4"
        '
        'AC2
        '
        Me.AC2.AutoSize = True
        Me.AC2.Enabled = False
        Me.AC2.Location = New System.Drawing.Point(178, 247)
        Me.AC2.Name = "AC2"
        Me.AC2.Size = New System.Drawing.Size(15, 14)
        Me.AC2.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.AC2, "Ascalonian Catacombs Explorable Path 1 (35)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =HODGINS AND THE HOWLING KING" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Help Hodgins locate t" & _
                "he flame scepters." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Search the catacombs for the patriarch.")
        Me.AC2.UseVisualStyleBackColor = True
        '
        'AC3
        '
        Me.AC3.AutoSize = True
        Me.AC3.Enabled = False
        Me.AC3.Location = New System.Drawing.Point(215, 247)
        Me.AC3.Name = "AC3"
        Me.AC3.Size = New System.Drawing.Size(15, 14)
        Me.AC3.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.AC3, "Ascalonian Catacombs Explorable Path 2 (35)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =DETHA AND THE GHOST EATER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Help Detha set a trap to kil" & _
                "l the patriarch." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Trap and kill the patriarch.")
        Me.AC3.UseVisualStyleBackColor = True
        '
        'AC4
        '
        Me.AC4.AutoSize = True
        Me.AC4.Enabled = False
        Me.AC4.Location = New System.Drawing.Point(252, 247)
        Me.AC4.Name = "AC4"
        Me.AC4.Size = New System.Drawing.Size(15, 14)
        Me.AC4.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.AC4, resources.GetString("AC4.ToolTip"))
        Me.AC4.UseVisualStyleBackColor = True
        '
        'AC1
        '
        Me.AC1.AutoSize = True
        Me.AC1.Enabled = False
        Me.AC1.Location = New System.Drawing.Point(141, 247)
        Me.AC1.Name = "AC1"
        Me.AC1.Size = New System.Drawing.Size(15, 14)
        Me.AC1.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.AC1, resources.GetString("AC1.ToolTip"))
        Me.AC1.UseVisualStyleBackColor = True
        '
        'CM1
        '
        Me.CM1.AutoSize = True
        Me.CM1.Enabled = False
        Me.CM1.Location = New System.Drawing.Point(141, 273)
        Me.CM1.Name = "CM1"
        Me.CM1.Size = New System.Drawing.Size(15, 14)
        Me.CM1.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.CM1, resources.GetString("CM1.ToolTip"))
        Me.CM1.UseVisualStyleBackColor = True
        '
        'CM2
        '
        Me.CM2.AutoSize = True
        Me.CM2.Enabled = False
        Me.CM2.Location = New System.Drawing.Point(178, 273)
        Me.CM2.Name = "CM2"
        Me.CM2.Size = New System.Drawing.Size(15, 14)
        Me.CM2.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.CM2, "Caudecus's Manor Explorable Path 1 (45)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =ASURA PATH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Meet with Shining Blade Exemplar T" & _
                "alie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Help Traffa locate the stolen asura technology." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Clear out the bandits.")
        Me.CM2.UseVisualStyleBackColor = True
        '
        'CM3
        '
        Me.CM3.AutoSize = True
        Me.CM3.Enabled = False
        Me.CM3.Location = New System.Drawing.Point(215, 273)
        Me.CM3.Name = "CM3"
        Me.CM3.Size = New System.Drawing.Size(15, 14)
        Me.CM3.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.CM3, "Caudecus's Manor Explorable Path 2 (45)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =SERAPH PATH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Locate the missing Seraph." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Save the Seraph serg" & _
                "eant from the bandits.")
        Me.CM3.UseVisualStyleBackColor = True
        '
        'CM4
        '
        Me.CM4.AutoSize = True
        Me.CM4.Enabled = False
        Me.CM4.Location = New System.Drawing.Point(252, 273)
        Me.CM4.Name = "CM4"
        Me.CM4.Size = New System.Drawing.Size(15, 14)
        Me.CM4.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.CM4, "Caudecus's Manor Explorable Path 3 (45)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =BUTLER PATH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Learn about the missing servants." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Stop the slave-r" & _
                "unning operation.")
        Me.CM4.UseVisualStyleBackColor = True
        '
        'TA1
        '
        Me.TA1.AutoSize = True
        Me.TA1.Enabled = False
        Me.TA1.Location = New System.Drawing.Point(141, 299)
        Me.TA1.Name = "TA1"
        Me.TA1.Size = New System.Drawing.Size(15, 14)
        Me.TA1.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.TA1, resources.GetString("TA1.ToolTip"))
        Me.TA1.UseVisualStyleBackColor = True
        '
        'TA2
        '
        Me.TA2.AutoSize = True
        Me.TA2.Enabled = False
        Me.TA2.Location = New System.Drawing.Point(178, 299)
        Me.TA2.Name = "TA2"
        Me.TA2.Size = New System.Drawing.Size(15, 14)
        Me.TA2.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.TA2, "Twilight Arbor Explorable Path 1 (55)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =UP PATH (Laurent)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Explore Twilight Arbor and stop t" & _
                "he Nightmare Court." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Locate the Nightmare Tree.")
        Me.TA2.UseVisualStyleBackColor = True
        '
        'TA3
        '
        Me.TA3.AutoSize = True
        Me.TA3.Enabled = False
        Me.TA3.Location = New System.Drawing.Point(215, 299)
        Me.TA3.Name = "TA3"
        Me.TA3.Size = New System.Drawing.Size(15, 14)
        Me.TA3.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.TA3, "Twilight Arbor Explorable Path 2 (55)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =FORWARD FORWARD PATH (Vevina)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Explore Twilight Ar" & _
                "bor and stop the Nightmare Court." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Locate the Nightmare Tree.")
        Me.TA3.UseVisualStyleBackColor = True
        '
        'TA4
        '
        Me.TA4.AutoSize = True
        Me.TA4.Enabled = False
        Me.TA4.Location = New System.Drawing.Point(252, 299)
        Me.TA4.Name = "TA4"
        Me.TA4.Size = New System.Drawing.Size(15, 14)
        Me.TA4.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.TA4, resources.GetString("TA4.ToolTip"))
        Me.TA4.UseVisualStyleBackColor = True
        '
        'SE1
        '
        Me.SE1.AutoSize = True
        Me.SE1.Enabled = False
        Me.SE1.Location = New System.Drawing.Point(141, 325)
        Me.SE1.Name = "SE1"
        Me.SE1.Size = New System.Drawing.Size(15, 14)
        Me.SE1.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.SE1, resources.GetString("SE1.ToolTip"))
        Me.SE1.UseVisualStyleBackColor = True
        '
        'SE2
        '
        Me.SE2.AutoSize = True
        Me.SE2.Enabled = False
        Me.SE2.Location = New System.Drawing.Point(178, 325)
        Me.SE2.Name = "SE2"
        Me.SE2.Size = New System.Drawing.Size(15, 14)
        Me.SE2.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.SE2, "Sorrow's Embrace Explorable Path 1 (65)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =FERGG'S PATH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Search for the Inquest hol" & _
                "douts." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Disrupt the Inquest operations." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Defeat Tazza.")
        Me.SE2.UseVisualStyleBackColor = True
        '
        'SE3
        '
        Me.SE3.AutoSize = True
        Me.SE3.Enabled = False
        Me.SE3.Location = New System.Drawing.Point(215, 325)
        Me.SE3.Name = "SE3"
        Me.SE3.Size = New System.Drawing.Size(15, 14)
        Me.SE3.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.SE3, "Sorrow's Embrace Explorable Path 2 (65)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =RASOLOV'S PATH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Search the mining facility wit" & _
                "h Rasolov.")
        Me.SE3.UseVisualStyleBackColor = True
        '
        'SE4
        '
        Me.SE4.AutoSize = True
        Me.SE4.Enabled = False
        Me.SE4.Location = New System.Drawing.Point(252, 325)
        Me.SE4.Name = "SE4"
        Me.SE4.Size = New System.Drawing.Size(15, 14)
        Me.SE4.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.SE4, "Sorrow's Embrace Explorable Path 3 (65)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =KOPTEV'S PATH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Find and stop the rogue generals.")
        Me.SE4.UseVisualStyleBackColor = True
        '
        'CF1
        '
        Me.CF1.AutoSize = True
        Me.CF1.Enabled = False
        Me.CF1.Location = New System.Drawing.Point(141, 351)
        Me.CF1.Name = "CF1"
        Me.CF1.Size = New System.Drawing.Size(15, 14)
        Me.CF1.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.CF1, resources.GetString("CF1.ToolTip"))
        Me.CF1.UseVisualStyleBackColor = True
        '
        'CF2
        '
        Me.CF2.AutoSize = True
        Me.CF2.Enabled = False
        Me.CF2.Location = New System.Drawing.Point(178, 351)
        Me.CF2.Name = "CF2"
        Me.CF2.Size = New System.Drawing.Size(15, 14)
        Me.CF2.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.CF2, resources.GetString("CF2.ToolTip"))
        Me.CF2.UseVisualStyleBackColor = True
        '
        'CF3
        '
        Me.CF3.AutoSize = True
        Me.CF3.Enabled = False
        Me.CF3.Location = New System.Drawing.Point(215, 351)
        Me.CF3.Name = "CF3"
        Me.CF3.Size = New System.Drawing.Size(15, 14)
        Me.CF3.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.CF3, resources.GetString("CF3.ToolTip"))
        Me.CF3.UseVisualStyleBackColor = True
        '
        'CF4
        '
        Me.CF4.AutoSize = True
        Me.CF4.Enabled = False
        Me.CF4.Location = New System.Drawing.Point(252, 351)
        Me.CF4.Name = "CF4"
        Me.CF4.Size = New System.Drawing.Size(15, 14)
        Me.CF4.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.CF4, "Citadel of Flame Explorable Path 3 (75)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =RHIANNON PATH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Sneak through the Undermuck" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Find the new Flame Legion tribune" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Kill the Tribune Burntclaw")
        Me.CF4.UseVisualStyleBackColor = True
        '
        'HW1
        '
        Me.HW1.AutoSize = True
        Me.HW1.Enabled = False
        Me.HW1.Location = New System.Drawing.Point(141, 377)
        Me.HW1.Name = "HW1"
        Me.HW1.Size = New System.Drawing.Size(15, 14)
        Me.HW1.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.HW1, resources.GetString("HW1.ToolTip"))
        Me.HW1.UseVisualStyleBackColor = True
        '
        'HW2
        '
        Me.HW2.AutoSize = True
        Me.HW2.Enabled = False
        Me.HW2.Location = New System.Drawing.Point(178, 377)
        Me.HW2.Name = "HW2"
        Me.HW2.Size = New System.Drawing.Size(15, 14)
        Me.HW2.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.HW2, "Honor of the Waves Explorable Path 1 (80)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =BUTCHER PATH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Begin the search for Ginva the b" & _
                "utcher." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Kill Ginva's champion." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Use the broken floor to keep explo" & _
                "ring." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Defeat Ginva the butcher.")
        Me.HW2.UseVisualStyleBackColor = True
        '
        'HW3
        '
        Me.HW3.AutoSize = True
        Me.HW3.Enabled = False
        Me.HW3.Location = New System.Drawing.Point(215, 377)
        Me.HW3.Name = "HW3"
        Me.HW3.Size = New System.Drawing.Size(15, 14)
        Me.HW3.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.HW3, resources.GetString("HW3.ToolTip"))
        Me.HW3.UseVisualStyleBackColor = True
        '
        'HW4
        '
        Me.HW4.AutoSize = True
        Me.HW4.Enabled = False
        Me.HW4.Location = New System.Drawing.Point(252, 377)
        Me.HW4.Name = "HW4"
        Me.HW4.Size = New System.Drawing.Size(15, 14)
        Me.HW4.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.HW4, resources.GetString("HW4.ToolTip"))
        Me.HW4.UseVisualStyleBackColor = True
        '
        'CE1
        '
        Me.CE1.AutoSize = True
        Me.CE1.Enabled = False
        Me.CE1.Location = New System.Drawing.Point(141, 403)
        Me.CE1.Name = "CE1"
        Me.CE1.Size = New System.Drawing.Size(15, 14)
        Me.CE1.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.CE1, resources.GetString("CE1.ToolTip"))
        Me.CE1.UseVisualStyleBackColor = True
        '
        'CE2
        '
        Me.CE2.AutoSize = True
        Me.CE2.Enabled = False
        Me.CE2.Location = New System.Drawing.Point(178, 403)
        Me.CE2.Name = "CE2"
        Me.CE2.Size = New System.Drawing.Size(15, 14)
        Me.CE2.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.CE2, "Crucible of Eternity Explorable Path 1 (80)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =SUBMARINE PATH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Escape the Inquest facility." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Lasers room" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Mark T-B34RC3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Exploding Golems" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Bjarl the Rampager" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Subject Alpha")
        Me.CE2.UseVisualStyleBackColor = True
        '
        'CE3
        '
        Me.CE3.AutoSize = True
        Me.CE3.Enabled = False
        Me.CE3.Location = New System.Drawing.Point(215, 403)
        Me.CE3.Name = "CE3"
        Me.CE3.Size = New System.Drawing.Size(15, 14)
        Me.CE3.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.CE3, "Crucible of Eternity Explorable Path 2 (80)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =EXPERIMENTAL TELEPORTER PATH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Towards Green Lab" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Experimental Green Lab" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " *Subject Alpha Returns")
        Me.CE3.UseVisualStyleBackColor = True
        '
        'CE4
        '
        Me.CE4.AutoSize = True
        Me.CE4.Enabled = False
        Me.CE4.Location = New System.Drawing.Point(252, 403)
        Me.CE4.Name = "CE4"
        Me.CE4.Size = New System.Drawing.Size(15, 14)
        Me.CE4.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.CE4, resources.GetString("CE4.ToolTip"))
        Me.CE4.UseVisualStyleBackColor = True
        '
        'RC2
        '
        Me.RC2.AutoSize = True
        Me.RC2.Enabled = False
        Me.RC2.Location = New System.Drawing.Point(178, 430)
        Me.RC2.Name = "RC2"
        Me.RC2.Size = New System.Drawing.Size(15, 14)
        Me.RC2.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.RC2, "The Ruined City of Arah Explorable Path 1 (80)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =JOTUN PATH")
        Me.RC2.UseVisualStyleBackColor = True
        '
        'RC3
        '
        Me.RC3.AutoSize = True
        Me.RC3.Enabled = False
        Me.RC3.Location = New System.Drawing.Point(215, 430)
        Me.RC3.Name = "RC3"
        Me.RC3.Size = New System.Drawing.Size(15, 14)
        Me.RC3.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.RC3, "The Ruined City of Arah Explorable Path 2 (80)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =MURSAAT PATH")
        Me.RC3.UseVisualStyleBackColor = True
        '
        'RC4
        '
        Me.RC4.AutoSize = True
        Me.RC4.Enabled = False
        Me.RC4.Location = New System.Drawing.Point(252, 430)
        Me.RC4.Name = "RC4"
        Me.RC4.Size = New System.Drawing.Size(15, 14)
        Me.RC4.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.RC4, "The Ruined City of Arah Explorable Path 3 (80)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =FORGOTTEN PATH")
        Me.RC4.UseVisualStyleBackColor = True
        '
        'RC5
        '
        Me.RC5.AutoSize = True
        Me.RC5.Enabled = False
        Me.RC5.Location = New System.Drawing.Point(289, 430)
        Me.RC5.Name = "RC5"
        Me.RC5.Size = New System.Drawing.Size(15, 14)
        Me.RC5.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.RC5, "The Ruined City of Arah Explorable Path 4 (80)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " =SEER PATH ")
        Me.RC5.UseVisualStyleBackColor = True
        '
        'RC1
        '
        Me.RC1.AutoSize = True
        Me.RC1.Enabled = False
        Me.RC1.Location = New System.Drawing.Point(141, 430)
        Me.RC1.Name = "RC1"
        Me.RC1.Size = New System.Drawing.Size(15, 14)
        Me.RC1.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.RC1, resources.GetString("RC1.ToolTip"))
        Me.RC1.UseVisualStyleBackColor = True
        '
        'NewCharaCreate
        '
        Me.NewCharaCreate.Location = New System.Drawing.Point(180, 53)
        Me.NewCharaCreate.Name = "NewCharaCreate"
        Me.NewCharaCreate.Size = New System.Drawing.Size(130, 20)
        Me.NewCharaCreate.TabIndex = 36
        Me.NewCharaCreate.Text = "Create"
        Me.ToolTip1.SetToolTip(Me.NewCharaCreate, "Write a name in the box above and press to create a new character file")
        Me.NewCharaCreate.UseVisualStyleBackColor = True
        '
        'CharaDelete
        '
        Me.CharaDelete.Location = New System.Drawing.Point(180, 105)
        Me.CharaDelete.Name = "CharaDelete"
        Me.CharaDelete.Size = New System.Drawing.Size(130, 20)
        Me.CharaDelete.TabIndex = 38
        Me.CharaDelete.Text = "Delete"
        Me.ToolTip1.SetToolTip(Me.CharaDelete, "Select a character on the left and click this button to delete the saved characte" & _
                "r file")
        Me.CharaDelete.UseVisualStyleBackColor = True
        '
        'CharaRename
        '
        Me.CharaRename.Location = New System.Drawing.Point(180, 79)
        Me.CharaRename.Name = "CharaRename"
        Me.CharaRename.Size = New System.Drawing.Size(130, 20)
        Me.CharaRename.TabIndex = 37
        Me.CharaRename.Text = "Rename"
        Me.ToolTip1.SetToolTip(Me.CharaRename, "Select a character on the left, write a new name above, adn click this button to " & _
                "rename")
        Me.CharaRename.UseVisualStyleBackColor = True
        '
        'LoadButton
        '
        Me.LoadButton.Location = New System.Drawing.Point(180, 157)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.Size = New System.Drawing.Size(130, 20)
        Me.LoadButton.TabIndex = 40
        Me.LoadButton.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.LoadButton, "Select a character in the list then click this button to load their info, altern" & _
                "atively you can double click the name in the list")
        Me.LoadButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Enabled = False
        Me.SaveButton.Location = New System.Drawing.Point(180, 131)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(130, 20)
        Me.SaveButton.TabIndex = 39
        Me.SaveButton.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.SaveButton, "The currently selected character is saved")
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'LoadList
        '
        Me.LoadList.FormattingEnabled = True
        Me.LoadList.Items.AddRange(New Object() {"such easter egg, wow"})
        Me.LoadList.Location = New System.Drawing.Point(12, 27)
        Me.LoadList.Name = "LoadList"
        Me.LoadList.Size = New System.Drawing.Size(162, 186)
        Me.LoadList.Sorted = True
        Me.LoadList.TabIndex = 34
        '
        'NewCharaName
        '
        Me.NewCharaName.Location = New System.Drawing.Point(180, 27)
        Me.NewCharaName.Name = "NewCharaName"
        Me.NewCharaName.Size = New System.Drawing.Size(130, 20)
        Me.NewCharaName.TabIndex = 35
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(180, 180)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(95, 13)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = "Chosen Character:"
        '
        'CurrentChara
        '
        Me.CurrentChara.AutoSize = True
        Me.CurrentChara.Location = New System.Drawing.Point(180, 193)
        Me.CurrentChara.Name = "CurrentChara"
        Me.CurrentChara.Size = New System.Drawing.Size(0, 13)
        Me.CurrentChara.TabIndex = 42
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(322, 24)
        Me.MenuStrip1.TabIndex = 43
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
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(31, 457)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 13)
        Me.Label15.TabIndex = 44
        Me.Label15.Text = "Fractals of the Mists:"
        '
        'FotMLvl
        '
        Me.FotMLvl.Enabled = False
        Me.FotMLvl.Location = New System.Drawing.Point(162, 454)
        Me.FotMLvl.Name = "FotMLvl"
        Me.FotMLvl.Size = New System.Drawing.Size(52, 20)
        Me.FotMLvl.TabIndex = 33
        Me.FotMLvl.Text = "0"
        '
        'FractalMinus
        '
        Me.FractalMinus.Enabled = False
        Me.FractalMinus.Location = New System.Drawing.Point(141, 453)
        Me.FractalMinus.Name = "FractalMinus"
        Me.FractalMinus.Size = New System.Drawing.Size(15, 20)
        Me.FractalMinus.TabIndex = 80
        Me.FractalMinus.Text = "-"
        Me.FractalMinus.UseVisualStyleBackColor = True
        '
        'FractalPlus
        '
        Me.FractalPlus.Enabled = False
        Me.FractalPlus.Location = New System.Drawing.Point(220, 453)
        Me.FractalPlus.Name = "FractalPlus"
        Me.FractalPlus.Size = New System.Drawing.Size(15, 20)
        Me.FractalPlus.TabIndex = 81
        Me.FractalPlus.Text = "+"
        Me.FractalPlus.UseVisualStyleBackColor = True
        '
        'DungeonTracker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(322, 480)
        Me.Controls.Add(Me.FractalPlus)
        Me.Controls.Add(Me.FractalMinus)
        Me.Controls.Add(Me.FotMLvl)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.CurrentChara)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.LoadButton)
        Me.Controls.Add(Me.CharaRename)
        Me.Controls.Add(Me.CharaDelete)
        Me.Controls.Add(Me.NewCharaCreate)
        Me.Controls.Add(Me.NewCharaName)
        Me.Controls.Add(Me.LoadList)
        Me.Controls.Add(Me.RC5)
        Me.Controls.Add(Me.RC4)
        Me.Controls.Add(Me.CE4)
        Me.Controls.Add(Me.HW4)
        Me.Controls.Add(Me.CF4)
        Me.Controls.Add(Me.SE4)
        Me.Controls.Add(Me.TA4)
        Me.Controls.Add(Me.CM4)
        Me.Controls.Add(Me.AC4)
        Me.Controls.Add(Me.RC3)
        Me.Controls.Add(Me.CE3)
        Me.Controls.Add(Me.HW3)
        Me.Controls.Add(Me.CF3)
        Me.Controls.Add(Me.SE3)
        Me.Controls.Add(Me.TA3)
        Me.Controls.Add(Me.CM3)
        Me.Controls.Add(Me.AC3)
        Me.Controls.Add(Me.RC2)
        Me.Controls.Add(Me.CE2)
        Me.Controls.Add(Me.HW2)
        Me.Controls.Add(Me.CF2)
        Me.Controls.Add(Me.SE2)
        Me.Controls.Add(Me.TA2)
        Me.Controls.Add(Me.CM2)
        Me.Controls.Add(Me.AC2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CE1)
        Me.Controls.Add(Me.HW1)
        Me.Controls.Add(Me.CF1)
        Me.Controls.Add(Me.SE1)
        Me.Controls.Add(Me.TA1)
        Me.Controls.Add(Me.CM1)
        Me.Controls.Add(Me.AC1)
        Me.Controls.Add(Me.RC1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "DungeonTracker"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DungeonTracker"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents AC2 As System.Windows.Forms.CheckBox
    Friend WithEvents AC3 As System.Windows.Forms.CheckBox
    Friend WithEvents AC4 As System.Windows.Forms.CheckBox
    Friend WithEvents AC1 As System.Windows.Forms.CheckBox
    Friend WithEvents CM1 As System.Windows.Forms.CheckBox
    Friend WithEvents CM2 As System.Windows.Forms.CheckBox
    Friend WithEvents CM3 As System.Windows.Forms.CheckBox
    Friend WithEvents CM4 As System.Windows.Forms.CheckBox
    Friend WithEvents TA1 As System.Windows.Forms.CheckBox
    Friend WithEvents TA2 As System.Windows.Forms.CheckBox
    Friend WithEvents TA3 As System.Windows.Forms.CheckBox
    Friend WithEvents TA4 As System.Windows.Forms.CheckBox
    Friend WithEvents SE1 As System.Windows.Forms.CheckBox
    Friend WithEvents SE2 As System.Windows.Forms.CheckBox
    Friend WithEvents SE3 As System.Windows.Forms.CheckBox
    Friend WithEvents SE4 As System.Windows.Forms.CheckBox
    Friend WithEvents CF1 As System.Windows.Forms.CheckBox
    Friend WithEvents CF2 As System.Windows.Forms.CheckBox
    Friend WithEvents CF3 As System.Windows.Forms.CheckBox
    Friend WithEvents CF4 As System.Windows.Forms.CheckBox
    Friend WithEvents HW1 As System.Windows.Forms.CheckBox
    Friend WithEvents HW2 As System.Windows.Forms.CheckBox
    Friend WithEvents HW3 As System.Windows.Forms.CheckBox
    Friend WithEvents HW4 As System.Windows.Forms.CheckBox
    Friend WithEvents CE1 As System.Windows.Forms.CheckBox
    Friend WithEvents CE2 As System.Windows.Forms.CheckBox
    Friend WithEvents CE3 As System.Windows.Forms.CheckBox
    Friend WithEvents CE4 As System.Windows.Forms.CheckBox
    Friend WithEvents RC2 As System.Windows.Forms.CheckBox
    Friend WithEvents RC3 As System.Windows.Forms.CheckBox
    Friend WithEvents RC4 As System.Windows.Forms.CheckBox
    Friend WithEvents RC5 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LoadList As System.Windows.Forms.ListBox
    Friend WithEvents NewCharaName As System.Windows.Forms.TextBox
    Friend WithEvents NewCharaCreate As System.Windows.Forms.Button
    Friend WithEvents CharaDelete As System.Windows.Forms.Button
    Friend WithEvents CharaRename As System.Windows.Forms.Button
    Friend WithEvents LoadButton As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CurrentChara As System.Windows.Forms.Label
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowDoesItWorkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents RC1 As System.Windows.Forms.CheckBox
    Friend WithEvents FotMLvl As System.Windows.Forms.TextBox
    Friend WithEvents FractalMinus As System.Windows.Forms.Button
    Friend WithEvents FractalPlus As System.Windows.Forms.Button
    Friend WithEvents ReportABugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
