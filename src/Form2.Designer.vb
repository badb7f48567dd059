<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.CB_xls = New System.Windows.Forms.CheckBox
        Me.calc_initialStats = New System.Windows.Forms.CheckBox
        Me.MaxMods = New System.Windows.Forms.Button
        Me.select_lvl = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.select_profession = New System.Windows.Forms.ComboBox
        Me.select_race = New System.Windows.Forms.ComboBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.calculate = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Axe_lvl = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.axe_mod = New System.Windows.Forms.TextBox
        Me.Axe_pm = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.all_results = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.lbl_con = New System.Windows.Forms.Label
        Me.lbl_dex = New System.Windows.Forms.Label
        Me.lbl_int = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.lbl_str = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Strength_init = New System.Windows.Forms.TextBox
        Me.Strength_lvl = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Strength_mod = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.spellschool_input = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Calculate_chance = New System.Windows.Forms.Button
        Me.spell_cost_input = New System.Windows.Forms.TextBox
        Me.armor_enc_input = New System.Windows.Forms.TextBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(181, 554)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "close help"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CB_xls)
        Me.GroupBox5.Controls.Add(Me.calc_initialStats)
        Me.GroupBox5.Controls.Add(Me.MaxMods)
        Me.GroupBox5.Controls.Add(Me.select_lvl)
        Me.GroupBox5.Controls.Add(Me.Label76)
        Me.GroupBox5.Controls.Add(Me.select_profession)
        Me.GroupBox5.Controls.Add(Me.select_race)
        Me.GroupBox5.Controls.Add(Me.Label70)
        Me.GroupBox5.Controls.Add(Me.Label69)
        Me.GroupBox5.Controls.Add(Me.calculate)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 164)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(200, 162)
        Me.GroupBox5.TabIndex = 155
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Controlls"
        '
        'CB_xls
        '
        Me.CB_xls.AutoSize = True
        Me.CB_xls.Location = New System.Drawing.Point(9, 110)
        Me.CB_xls.Name = "CB_xls"
        Me.CB_xls.Size = New System.Drawing.Size(168, 17)
        Me.CB_xls.TabIndex = 171
        Me.CB_xls.Text = "Use better but slower formulas"
        Me.CB_xls.UseVisualStyleBackColor = True
        '
        'calc_initialStats
        '
        Me.calc_initialStats.AutoSize = True
        Me.calc_initialStats.Location = New System.Drawing.Point(9, 93)
        Me.calc_initialStats.Name = "calc_initialStats"
        Me.calc_initialStats.Size = New System.Drawing.Size(147, 17)
        Me.calc_initialStats.TabIndex = 33
        Me.calc_initialStats.Text = "Calculate initial stat points"
        Me.calc_initialStats.UseVisualStyleBackColor = True
        '
        'MaxMods
        '
        Me.MaxMods.Location = New System.Drawing.Point(74, 133)
        Me.MaxMods.Name = "MaxMods"
        Me.MaxMods.Size = New System.Drawing.Size(67, 23)
        Me.MaxMods.TabIndex = 32
        Me.MaxMods.Text = "Max mods"
        Me.MaxMods.UseVisualStyleBackColor = True
        '
        'select_lvl
        '
        Me.select_lvl.Location = New System.Drawing.Point(74, 67)
        Me.select_lvl.Name = "select_lvl"
        Me.select_lvl.Size = New System.Drawing.Size(100, 20)
        Me.select_lvl.TabIndex = 2
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(6, 67)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(33, 13)
        Me.Label76.TabIndex = 31
        Me.Label76.Text = "Level"
        '
        'select_profession
        '
        Me.select_profession.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.select_profession.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.select_profession.FormattingEnabled = True
        Me.select_profession.Items.AddRange(New Object() {"", "Adventurer", "Alchemist", "Archer", "Armorsmith", "Armsman", "Artificer", "Assassin", "Axeman", "Bandit", "Barbarian", "Barber", "Bard", "Berserker", "Blacksmith", "Bombadier", "Bowyer", "Brawler", "Brewer", "Cabalist", "Calligrapher", "Cavalier", "Cleric", "Commoner", "Conjurer", "Crafter", "Crossbowman", "Dark_Paladin", "Demiurge", "Diabolist", "Druid", "Duelist", "Empyreal", "Enchanter", "Engineer", "Etherialist", "Explorer", "Fletcher", "Friar", "Geomancer", "Gladiator", "Healer", "Herbalist", "Highlander", "Hunter", "Huntsman", "Illusionist", "Infernalist", "Jeweler", "Linguist", "Lumberjack", "Mage", "Magician", "Marksman", "Mercenary", "Merchant", "Miner", "Minstrel", "Monk", "Muse", "Mystic", "Necromancer", "Outlaw", "Paladin", "Peasant", "Performer", "Philosopher", "Pikeman", "Poet", "Prestidigitator", "Pugilist", "Ranger", "Rogue", "Sage", "Scholar", "Scoundrel", "Scout", "Scribe", "Seer", "Shaman", "Skald", "Slinger", "Soldier", "Sorcerer", "Squire", "Summoner", "Swashbuckler", "Sycophant", "Tailor", "Templar", "Thaumaturgist", "Theurge", "Thief", "Tinker", "Troubadour", "Viking", "Vintner", "Warden", "Warrior", "Weaponsmith", "Witch", "Wizard", "Woodsman", "Zealot"})
        Me.select_profession.Location = New System.Drawing.Point(74, 40)
        Me.select_profession.Name = "select_profession"
        Me.select_profession.Size = New System.Drawing.Size(120, 21)
        Me.select_profession.TabIndex = 1
        '
        'select_race
        '
        Me.select_race.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.select_race.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.select_race.FormattingEnabled = True
        Me.select_race.Items.AddRange(New Object() {"", "Dwarf", "Elf", "Gnome", "Human", "Leshy", "Ogre", "Orc"})
        Me.select_race.Location = New System.Drawing.Point(74, 13)
        Me.select_race.Name = "select_race"
        Me.select_race.Size = New System.Drawing.Size(120, 21)
        Me.select_race.TabIndex = 0
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(6, 45)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(56, 13)
        Me.Label70.TabIndex = 28
        Me.Label70.Text = "Profession"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(6, 16)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(33, 13)
        Me.Label69.TabIndex = 27
        Me.Label69.Text = "Race"
        '
        'calculate
        '
        Me.calculate.Location = New System.Drawing.Point(9, 133)
        Me.calculate.Name = "calculate"
        Me.calculate.Size = New System.Drawing.Size(59, 23)
        Me.calculate.TabIndex = 3
        Me.calculate.Text = "calculate"
        Me.calculate.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Axe_lvl)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.axe_mod)
        Me.GroupBox3.Controls.Add(Me.Axe_pm)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 122)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 42)
        Me.GroupBox3.TabIndex = 153
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Weaponskills"
        '
        'Axe_lvl
        '
        Me.Axe_lvl.Location = New System.Drawing.Point(96, 13)
        Me.Axe_lvl.Name = "Axe_lvl"
        Me.Axe_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Axe_lvl.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(6, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 13)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "Axe"
        '
        'axe_mod
        '
        Me.axe_mod.Location = New System.Drawing.Point(131, 13)
        Me.axe_mod.Name = "axe_mod"
        Me.axe_mod.Size = New System.Drawing.Size(30, 20)
        Me.axe_mod.TabIndex = 20
        '
        'Axe_pm
        '
        Me.Axe_pm.Location = New System.Drawing.Point(166, 16)
        Me.Axe_pm.Name = "Axe_pm"
        Me.Axe_pm.Size = New System.Drawing.Size(30, 13)
        Me.Axe_pm.TabIndex = 22
        Me.Axe_pm.Text = "0"
        Me.Axe_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.all_results)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.lbl_con)
        Me.GroupBox2.Controls.Add(Me.lbl_dex)
        Me.GroupBox2.Controls.Add(Me.lbl_int)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label108)
        Me.GroupBox2.Controls.Add(Me.lbl_str)
        Me.GroupBox2.Controls.Add(Me.Label103)
        Me.GroupBox2.Location = New System.Drawing.Point(212, 19)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 145)
        Me.GroupBox2.TabIndex = 157
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Results"
        '
        'all_results
        '
        Me.all_results.FormattingEnabled = True
        Me.all_results.Location = New System.Drawing.Point(6, 119)
        Me.all_results.Name = "all_results"
        Me.all_results.Size = New System.Drawing.Size(188, 21)
        Me.all_results.TabIndex = 170
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 107)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 167
        Me.Label15.Text = "MP/EP:"
        '
        'lbl_con
        '
        Me.lbl_con.AutoSize = True
        Me.lbl_con.Location = New System.Drawing.Point(6, 68)
        Me.lbl_con.Name = "lbl_con"
        Me.lbl_con.Size = New System.Drawing.Size(107, 13)
        Me.lbl_con.TabIndex = 163
        Me.lbl_con.Text = "Modded Constitution:"
        '
        'lbl_dex
        '
        Me.lbl_dex.AutoSize = True
        Me.lbl_dex.Location = New System.Drawing.Point(6, 55)
        Me.lbl_dex.Name = "lbl_dex"
        Me.lbl_dex.Size = New System.Drawing.Size(93, 13)
        Me.lbl_dex.TabIndex = 162
        Me.lbl_dex.Text = "Modded Dexterity:"
        '
        'lbl_int
        '
        Me.lbl_int.AutoSize = True
        Me.lbl_int.Location = New System.Drawing.Point(6, 42)
        Me.lbl_int.Name = "lbl_int"
        Me.lbl_int.Size = New System.Drawing.Size(106, 13)
        Me.lbl_int.TabIndex = 161
        Me.lbl_int.Text = "Modded Intelligence:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 94)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 152
        Me.Label5.Text = "HP/BP:"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(6, 81)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(80, 13)
        Me.Label108.TabIndex = 7
        Me.Label108.Text = "Max armor enc:"
        '
        'lbl_str
        '
        Me.lbl_str.AutoSize = True
        Me.lbl_str.Location = New System.Drawing.Point(6, 29)
        Me.lbl_str.Name = "lbl_str"
        Me.lbl_str.Size = New System.Drawing.Size(92, 13)
        Me.lbl_str.TabIndex = 6
        Me.lbl_str.Text = "Modded Strength:"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(6, 16)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(78, 13)
        Me.Label103.TabIndex = 3
        Me.Label103.Text = "Stat Points left:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Strength_init)
        Me.GroupBox1.Controls.Add(Me.Strength_lvl)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Strength_mod)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 74)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 42)
        Me.GroupBox1.TabIndex = 152
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Stats"
        '
        'Strength_init
        '
        Me.Strength_init.Location = New System.Drawing.Point(164, 13)
        Me.Strength_init.Name = "Strength_init"
        Me.Strength_init.Size = New System.Drawing.Size(30, 20)
        Me.Strength_init.TabIndex = 53
        '
        'Strength_lvl
        '
        Me.Strength_lvl.Location = New System.Drawing.Point(94, 13)
        Me.Strength_lvl.Name = "Strength_lvl"
        Me.Strength_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Strength_lvl.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Strength"
        '
        'Strength_mod
        '
        Me.Strength_mod.Location = New System.Drawing.Point(129, 13)
        Me.Strength_mod.Name = "Strength_mod"
        Me.Strength_mod.Size = New System.Drawing.Size(30, 20)
        Me.Strength_mod.TabIndex = 49
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.spellschool_input)
        Me.GroupBox10.Controls.Add(Me.Label13)
        Me.GroupBox10.Controls.Add(Me.Calculate_chance)
        Me.GroupBox10.Controls.Add(Me.spell_cost_input)
        Me.GroupBox10.Controls.Add(Me.armor_enc_input)
        Me.GroupBox10.Controls.Add(Me.Label110)
        Me.GroupBox10.Controls.Add(Me.Label109)
        Me.GroupBox10.Controls.Add(Me.Label90)
        Me.GroupBox10.Location = New System.Drawing.Point(212, 165)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(200, 141)
        Me.GroupBox10.TabIndex = 156
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Chance to cast spell"
        '
        'spellschool_input
        '
        Me.spellschool_input.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.spellschool_input.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.spellschool_input.FormattingEnabled = True
        Me.spellschool_input.Items.AddRange(New Object() {"Bardic", "Conjuring", "Druidic", "Illusion", "Necromancy", "Shamanic", "Sorcery", "Summoning"})
        Me.spellschool_input.Location = New System.Drawing.Point(94, 65)
        Me.spellschool_input.Name = "spellschool_input"
        Me.spellschool_input.Size = New System.Drawing.Size(100, 21)
        Me.spellschool_input.TabIndex = 34
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 68)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 13)
        Me.Label13.TabIndex = 134
        Me.Label13.Text = "Spellschool:"
        '
        'Calculate_chance
        '
        Me.Calculate_chance.Location = New System.Drawing.Point(35, 111)
        Me.Calculate_chance.Name = "Calculate_chance"
        Me.Calculate_chance.Size = New System.Drawing.Size(112, 23)
        Me.Calculate_chance.TabIndex = 132
        Me.Calculate_chance.Text = "Calculate chance"
        Me.Calculate_chance.UseVisualStyleBackColor = True
        '
        'spell_cost_input
        '
        Me.spell_cost_input.Location = New System.Drawing.Point(94, 39)
        Me.spell_cost_input.Name = "spell_cost_input"
        Me.spell_cost_input.Size = New System.Drawing.Size(100, 20)
        Me.spell_cost_input.TabIndex = 132
        '
        'armor_enc_input
        '
        Me.armor_enc_input.Location = New System.Drawing.Point(94, 13)
        Me.armor_enc_input.Name = "armor_enc_input"
        Me.armor_enc_input.Size = New System.Drawing.Size(100, 20)
        Me.armor_enc_input.TabIndex = 132
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(6, 91)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(82, 13)
        Me.Label110.TabIndex = 132
        Me.Label110.Text = "Chance to cast:"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(6, 42)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(56, 13)
        Me.Label109.TabIndex = 132
        Me.Label109.Text = "Spell cost:"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(6, 16)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(61, 13)
        Me.Label90.TabIndex = 132
        Me.Label90.Text = "Armor enc.:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(30, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(134, 26)
        Me.Label3.TabIndex = 158
        Me.Label3.Text = "Click on the field you want " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to know more about."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 464)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(378, 26)
        Me.Label4.TabIndex = 159
        Me.Label4.Text = "Don't enter non-existing values in the fields, otherwise the program might crash." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e.g. don't enter valu" & _
            "es below 0 or letters in boxes for lvls."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(405, 117)
        Me.Label7.TabIndex = 160
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(47, 512)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(347, 39)
        Me.Label9.TabIndex = 161
        Me.Label9.Text = "This character planner was created by Rowan Pike." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "More information about Rubies of Eventi" & _
            "de can be found on my website:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "roe.planner.example"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.GroupBox2)
        Me.GroupBox4.Controls.Add(Me.GroupBox10)
        Me.GroupBox4.Controls.Add(Me.GroupBox1)
        Me.GroupBox4.Controls.Add(Me.GroupBox3)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.GroupBox5)
        Me.GroupBox4.Location = New System.Drawing.Point(17, 129)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(417, 332)
        Me.GroupBox4.TabIndex = 162
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Help about the controlls of the program"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label2.Location = New System.Drawing.Point(218, 313)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 13)
        Me.Label2.TabIndex = 159
        Me.Label2.Text = "Substract Mods (ALT + S)"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(441, 584)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form2"
        Me.Text = "Help"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents calc_initialStats As System.Windows.Forms.CheckBox
    Friend WithEvents MaxMods As System.Windows.Forms.Button
    Friend WithEvents select_lvl As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents select_profession As System.Windows.Forms.ComboBox
    Friend WithEvents select_race As System.Windows.Forms.ComboBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents calculate As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Axe_lvl As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents axe_mod As System.Windows.Forms.TextBox
    Friend WithEvents Axe_pm As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lbl_con As System.Windows.Forms.Label
    Friend WithEvents lbl_dex As System.Windows.Forms.Label
    Friend WithEvents lbl_int As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents lbl_str As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Strength_init As System.Windows.Forms.TextBox
    Friend WithEvents Strength_lvl As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Strength_mod As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents spellschool_input As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Calculate_chance As System.Windows.Forms.Button
    Friend WithEvents spell_cost_input As System.Windows.Forms.TextBox
    Friend WithEvents armor_enc_input As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents all_results As System.Windows.Forms.ComboBox
    Friend WithEvents CB_xls As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
