<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AscendedArmorTracker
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
        Me.ArmorStat = New System.Windows.Forms.ComboBox()
        Me.ArmorClass = New System.Windows.Forms.ComboBox()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.NewName = New System.Windows.Forms.TextBox()
        Me.LoadList = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CurrentChosen = New System.Windows.Forms.Label()
        Me.CreateButton = New System.Windows.Forms.Button()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.RenameButton = New System.Windows.Forms.Button()
        Me.LoadButton = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Majorstat = New System.Windows.Forms.Label()
        Me.Minorstat1 = New System.Windows.Forms.Label()
        Me.Minorstat2 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.SigilName = New System.Windows.Forms.Label()
        Me.LinkLabel17 = New System.Windows.Forms.LinkLabel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ArmorStat
        '
        Me.ArmorStat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ArmorStat.FormattingEnabled = True
        Me.ArmorStat.Items.AddRange(New Object() {"Zojja's (Berserker's)", "Ahamid's (Soldier's)", "Gobrech's (Valkyrie)", "Keeper's (Zealot's)", "Saphir's (Assassin's)", "Forgemaster's (Rampager's)", "Angchu (Cavalier's)", "Beigarth's (Knight's)", "Leftpaw's (Settler's)", "Wei Qi's (Sentinel's)", "Zintl (Shaman's)", "Occam's (Carrion)", "Morbach's (Dire)", "Ferratus's (Rabid)", "Veldrunner (Apothecary's)", "Tateos's (Cleric's)", "Hronk's (Magi's)", "Wupwup (Celestial)"})
        Me.ArmorStat.Location = New System.Drawing.Point(363, 14)
        Me.ArmorStat.Name = "ArmorStat"
        Me.ArmorStat.Size = New System.Drawing.Size(239, 21)
        Me.ArmorStat.TabIndex = 2
        '
        'ArmorClass
        '
        Me.ArmorClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ArmorClass.FormattingEnabled = True
        Me.ArmorClass.Items.AddRange(New Object() {"Light", "Medium", "Heavy"})
        Me.ArmorClass.Location = New System.Drawing.Point(221, 14)
        Me.ArmorClass.Name = "ArmorClass"
        Me.ArmorClass.Size = New System.Drawing.Size(101, 21)
        Me.ArmorClass.TabIndex = 3
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(788, 98)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 4
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'NewName
        '
        Me.NewName.Location = New System.Drawing.Point(652, 14)
        Me.NewName.Name = "NewName"
        Me.NewName.Size = New System.Drawing.Size(130, 20)
        Me.NewName.TabIndex = 37
        '
        'LoadList
        '
        Me.LoadList.FormattingEnabled = True
        Me.LoadList.Items.AddRange(New Object() {"such easter egg, wow"})
        Me.LoadList.Location = New System.Drawing.Point(620, 40)
        Me.LoadList.Name = "LoadList"
        Me.LoadList.Size = New System.Drawing.Size(162, 329)
        Me.LoadList.Sorted = True
        Me.LoadList.TabIndex = 36
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(180, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Class:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(328, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Stat:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(608, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Name:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(620, 379)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Current:"
        '
        'CurrentChosen
        '
        Me.CurrentChosen.AutoSize = True
        Me.CurrentChosen.Location = New System.Drawing.Point(664, 379)
        Me.CurrentChosen.Name = "CurrentChosen"
        Me.CurrentChosen.Size = New System.Drawing.Size(0, 13)
        Me.CurrentChosen.TabIndex = 42
        '
        'CreateButton
        '
        Me.CreateButton.Location = New System.Drawing.Point(788, 12)
        Me.CreateButton.Name = "CreateButton"
        Me.CreateButton.Size = New System.Drawing.Size(75, 23)
        Me.CreateButton.TabIndex = 43
        Me.CreateButton.Text = "Create"
        Me.CreateButton.UseVisualStyleBackColor = True
        '
        'DeleteButton
        '
        Me.DeleteButton.Location = New System.Drawing.Point(788, 69)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(75, 23)
        Me.DeleteButton.TabIndex = 44
        Me.DeleteButton.Text = "Delete"
        Me.DeleteButton.UseVisualStyleBackColor = True
        '
        'RenameButton
        '
        Me.RenameButton.Location = New System.Drawing.Point(788, 41)
        Me.RenameButton.Name = "RenameButton"
        Me.RenameButton.Size = New System.Drawing.Size(75, 22)
        Me.RenameButton.TabIndex = 45
        Me.RenameButton.Text = "Rename"
        Me.RenameButton.UseVisualStyleBackColor = True
        '
        'LoadButton
        '
        Me.LoadButton.Location = New System.Drawing.Point(788, 127)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.Size = New System.Drawing.Size(75, 23)
        Me.LoadButton.TabIndex = 46
        Me.LoadButton.Text = "Load"
        Me.LoadButton.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(218, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "Major stat"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(360, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 13)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Minor stat"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(503, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "Minor stat"
        '
        'Majorstat
        '
        Me.Majorstat.AutoSize = True
        Me.Majorstat.Location = New System.Drawing.Point(218, 54)
        Me.Majorstat.Name = "Majorstat"
        Me.Majorstat.Size = New System.Drawing.Size(53, 13)
        Me.Majorstat.TabIndex = 50
        Me.Majorstat.Text = "Load First"
        '
        'Minorstat1
        '
        Me.Minorstat1.AutoSize = True
        Me.Minorstat1.Location = New System.Drawing.Point(360, 54)
        Me.Minorstat1.Name = "Minorstat1"
        Me.Minorstat1.Size = New System.Drawing.Size(53, 13)
        Me.Minorstat1.TabIndex = 51
        Me.Minorstat1.Text = "Load First"
        '
        'Minorstat2
        '
        Me.Minorstat2.AutoSize = True
        Me.Minorstat2.Location = New System.Drawing.Point(503, 54)
        Me.Minorstat2.Name = "Minorstat2"
        Me.Minorstat2.Size = New System.Drawing.Size(53, 13)
        Me.Minorstat2.TabIndex = 51
        Me.Minorstat2.Text = "Load First"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(12, 70)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(602, 326)
        Me.TabControl1.TabIndex = 52
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBox14)
        Me.TabPage1.Controls.Add(Me.TextBox11)
        Me.TabPage1.Controls.Add(Me.LinkLabel6)
        Me.TabPage1.Controls.Add(Me.LinkLabel5)
        Me.TabPage1.Controls.Add(Me.LinkLabel4)
        Me.TabPage1.Controls.Add(Me.LinkLabel3)
        Me.TabPage1.Controls.Add(Me.LinkLabel2)
        Me.TabPage1.Controls.Add(Me.TextBox10)
        Me.TabPage1.Controls.Add(Me.TextBox9)
        Me.TabPage1.Controls.Add(Me.TextBox8)
        Me.TabPage1.Controls.Add(Me.TextBox7)
        Me.TabPage1.Controls.Add(Me.TextBox6)
        Me.TabPage1.Controls.Add(Me.TextBox13)
        Me.TabPage1.Controls.Add(Me.LinkLabel8)
        Me.TabPage1.Controls.Add(Me.TextBox12)
        Me.TabPage1.Controls.Add(Me.LinkLabel7)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.LinkLabel9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.TextBox20)
        Me.TabPage1.Controls.Add(Me.LinkLabel15)
        Me.TabPage1.Controls.Add(Me.TextBox19)
        Me.TabPage1.Controls.Add(Me.LinkLabel14)
        Me.TabPage1.Controls.Add(Me.TextBox18)
        Me.TabPage1.Controls.Add(Me.LinkLabel13)
        Me.TabPage1.Controls.Add(Me.TextBox16)
        Me.TabPage1.Controls.Add(Me.LinkLabel11)
        Me.TabPage1.Controls.Add(Me.TextBox17)
        Me.TabPage1.Controls.Add(Me.LinkLabel12)
        Me.TabPage1.Controls.Add(Me.TextBox15)
        Me.TabPage1.Controls.Add(Me.LinkLabel10)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.LinkLabel1)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.SigilName)
        Me.TabPage1.Controls.Add(Me.LinkLabel17)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(594, 300)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Head"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(411, 84)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TabIndex = 67
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(411, 6)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(100, 20)
        Me.TextBox11.TabIndex = 67
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.LinkArea = New System.Windows.Forms.LinkArea(0, 14)
        Me.LinkLabel6.Location = New System.Drawing.Point(65, 269)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(84, 17)
        Me.LinkLabel6.TabIndex = 66
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Bolt of Damask:"
        Me.LinkLabel6.UseCompatibleTextRendering = True
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.LinkArea = New System.Windows.Forms.LinkArea(0, 22)
        Me.LinkLabel5.Location = New System.Drawing.Point(23, 243)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(126, 17)
        Me.LinkLabel5.TabIndex = 66
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Elonian Leather Square:"
        Me.LinkLabel5.UseCompatibleTextRendering = True
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.LinkArea = New System.Windows.Forms.LinkArea(0, 21)
        Me.LinkLabel4.Location = New System.Drawing.Point(35, 217)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(114, 17)
        Me.LinkLabel4.TabIndex = 66
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Deldrimor Steel Ingot:"
        Me.LinkLabel4.UseCompatibleTextRendering = True
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.LinkArea = New System.Windows.Forms.LinkArea(0, 23)
        Me.LinkLabel3.Location = New System.Drawing.Point(16, 191)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(133, 17)
        Me.LinkLabel3.TabIndex = 66
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Thermocatalytic Reagent:"
        Me.LinkLabel3.UseCompatibleTextRendering = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkArea = New System.Windows.Forms.LinkArea(0, 24)
        Me.LinkLabel2.Location = New System.Drawing.Point(6, 165)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(143, 17)
        Me.LinkLabel2.TabIndex = 66
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Spool of Gossamer Thread:"
        Me.LinkLabel2.UseCompatibleTextRendering = True
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(155, 266)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.TabIndex = 65
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(155, 240)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 20)
        Me.TextBox9.TabIndex = 64
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(155, 214)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TabIndex = 63
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(155, 188)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 20)
        Me.TextBox7.TabIndex = 62
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(155, 162)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 61
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(411, 58)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TabIndex = 60
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.LinkArea = New System.Windows.Forms.LinkArea(0, 19)
        Me.LinkLabel8.Location = New System.Drawing.Point(299, 61)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(106, 17)
        Me.LinkLabel8.TabIndex = 59
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Glob of Dark Matter:"
        Me.LinkLabel8.UseCompatibleTextRendering = True
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(411, 32)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TextBox12.TabIndex = 60
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.LinkArea = New System.Windows.Forms.LinkArea(0, 25)
        Me.LinkLabel7.Location = New System.Drawing.Point(278, 35)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(127, 17)
        Me.LinkLabel7.TabIndex = 59
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Piles of Crystalline Dust:"
        Me.LinkLabel7.UseCompatibleTextRendering = True
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(155, 136)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 60
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.LinkArea = New System.Windows.Forms.LinkArea(0, 25)
        Me.LinkLabel9.Location = New System.Drawing.Point(22, 139)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(127, 17)
        Me.LinkLabel9.TabIndex = 59
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Piles of Crystalline Dust:"
        Me.LinkLabel9.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(-47, 113)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(196, 16)
        Me.Label8.TabIndex = 58
        Me.Label8.Text = ":Helm Strap"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(155, 110)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 57
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(411, 266)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(100, 20)
        Me.TextBox20.TabIndex = 56
        '
        'LinkLabel15
        '
        Me.LinkLabel15.AutoSize = True
        Me.LinkLabel15.LinkArea = New System.Windows.Forms.LinkArea(0, 13)
        Me.LinkLabel15.Location = New System.Drawing.Point(327, 269)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(78, 17)
        Me.LinkLabel15.TabIndex = 55
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "Augur's Stone:"
        Me.LinkLabel15.UseCompatibleTextRendering = True
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(411, 240)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(100, 20)
        Me.TextBox19.TabIndex = 56
        '
        'LinkLabel14
        '
        Me.LinkLabel14.AutoSize = True
        Me.LinkLabel14.LinkArea = New System.Windows.Forms.LinkArea(0, 13)
        Me.LinkLabel14.Location = New System.Drawing.Point(326, 243)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(79, 17)
        Me.LinkLabel14.TabIndex = 55
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "Empyreal Star:"
        Me.LinkLabel14.UseCompatibleTextRendering = True
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(411, 214)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(100, 20)
        Me.TextBox18.TabIndex = 56
        '
        'LinkLabel13
        '
        Me.LinkLabel13.AutoSize = True
        Me.LinkLabel13.LinkArea = New System.Windows.Forms.LinkArea(0, 15)
        Me.LinkLabel13.Location = New System.Drawing.Point(320, 217)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(85, 17)
        Me.LinkLabel13.TabIndex = 55
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "Dragonite Ingot:"
        Me.LinkLabel13.UseCompatibleTextRendering = True
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(411, 188)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(100, 20)
        Me.TextBox16.TabIndex = 56
        '
        'LinkLabel11
        '
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.LinkArea = New System.Windows.Forms.LinkArea(0, 16)
        Me.LinkLabel11.Location = New System.Drawing.Point(313, 191)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(92, 17)
        Me.LinkLabel11.TabIndex = 55
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "Bloodstone Brick:"
        Me.LinkLabel11.UseCompatibleTextRendering = True
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(411, 162)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(100, 20)
        Me.TextBox17.TabIndex = 56
        '
        'LinkLabel12
        '
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.LinkArea = New System.Windows.Forms.LinkArea(0, 14)
        Me.LinkLabel12.Location = New System.Drawing.Point(328, 165)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(77, 17)
        Me.LinkLabel12.TabIndex = 55
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "Vision Crystal:"
        Me.LinkLabel12.UseCompatibleTextRendering = True
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(411, 110)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(100, 20)
        Me.TextBox15.TabIndex = 56
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.LinkArea = New System.Windows.Forms.LinkArea(0, 14)
        Me.LinkLabel10.Location = New System.Drawing.Point(321, 113)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(84, 17)
        Me.LinkLabel10.TabIndex = 55
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "Bolt of Damask:"
        Me.LinkLabel10.UseCompatibleTextRendering = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(155, 58)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 56
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkArea = New System.Windows.Forms.LinkArea(0, 14)
        Me.LinkLabel1.Location = New System.Drawing.Point(65, 61)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(84, 17)
        Me.LinkLabel1.TabIndex = 55
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Bolt of Damask:"
        Me.LinkLabel1.UseCompatibleTextRendering = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(155, 32)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 54
        '
        'SigilName
        '
        Me.SigilName.Location = New System.Drawing.Point(-47, 9)
        Me.SigilName.Name = "SigilName"
        Me.SigilName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SigilName.Size = New System.Drawing.Size(196, 16)
        Me.SigilName.TabIndex = 53
        Me.SigilName.Text = ":Helm Padding"
        '
        'LinkLabel17
        '
        Me.LinkLabel17.AutoSize = True
        Me.LinkLabel17.LinkArea = New System.Windows.Forms.LinkArea(0, 24)
        Me.LinkLabel17.Location = New System.Drawing.Point(6, 35)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(143, 17)
        Me.LinkLabel17.TabIndex = 40
        Me.LinkLabel17.TabStop = True
        Me.LinkLabel17.Text = "Spool of Gossamer Thread:"
        Me.LinkLabel17.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(209, 87)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(196, 16)
        Me.Label10.TabIndex = 68
        Me.Label10.Text = ":Exotic Insignia"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(155, 6)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(209, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(196, 16)
        Me.Label9.TabIndex = 68
        Me.Label9.Text = ":Insignia"
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(594, 300)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Shoulders"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(594, 300)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Chest"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(594, 300)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Gloves"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(594, 300)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Leggings"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(594, 300)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Boots"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'AscendedArmorTracker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(875, 407)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Minorstat2)
        Me.Controls.Add(Me.Minorstat1)
        Me.Controls.Add(Me.Majorstat)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LoadButton)
        Me.Controls.Add(Me.RenameButton)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.CreateButton)
        Me.Controls.Add(Me.CurrentChosen)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NewName)
        Me.Controls.Add(Me.LoadList)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.ArmorClass)
        Me.Controls.Add(Me.ArmorStat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "AscendedArmorTracker"
        Me.Text = "AscendedArmorTracker"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ArmorStat As System.Windows.Forms.ComboBox
    Friend WithEvents ArmorClass As System.Windows.Forms.ComboBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents NewName As System.Windows.Forms.TextBox
    Friend WithEvents LoadList As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CurrentChosen As System.Windows.Forms.Label
    Friend WithEvents CreateButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents RenameButton As System.Windows.Forms.Button
    Friend WithEvents LoadButton As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Majorstat As System.Windows.Forms.Label
    Friend WithEvents Minorstat1 As System.Windows.Forms.Label
    Friend WithEvents Minorstat2 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel17 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SigilName As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
End Class
