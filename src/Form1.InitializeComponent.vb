Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "Interface"


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Strength_lvl = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Strength_mod = New System.Windows.Forms.TextBox()
        Me.Intelligence_mod = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Intelligence_lvl = New System.Windows.Forms.TextBox()
        Me.Dexterity_mod = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Dexterity_lvl = New System.Windows.Forms.TextBox()
        Me.Constitution_mod = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Constitution_lvl = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Strength_init = New System.Windows.Forms.TextBox()
        Me.Constitution_init = New System.Windows.Forms.TextBox()
        Me.Dexterity_init = New System.Windows.Forms.TextBox()
        Me.Intelligence_init = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.all_results = New System.Windows.Forms.ComboBox()
        Me.r_MP = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.r_Constitution = New System.Windows.Forms.Label()
        Me.r_Dexterity = New System.Windows.Forms.Label()
        Me.r_Strength = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.r_HP = New System.Windows.Forms.Label()
        Me.r_enc = New System.Windows.Forms.Label()
        Me.r_Intelligence = New System.Windows.Forms.Label()
        Me.r_statpoints_left = New System.Windows.Forms.Label()
        Me.r_dpleft = New System.Windows.Forms.Label()
        Me.r_dpspend = New System.Windows.Forms.Label()
        Me.r_Profession = New System.Windows.Forms.Label()
        Me.r_Race = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.spellschool_input = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Calculate_chance = New System.Windows.Forms.Button()
        Me.PercentChance = New System.Windows.Forms.Label()
        Me.spell_cost_input = New System.Windows.Forms.TextBox()
        Me.armor_enc_input = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Dual_Weapon_pm = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Dual_Weapon_lvl = New System.Windows.Forms.TextBox()
        Me.shield_mod = New System.Windows.Forms.TextBox()
        Me.dual_weapon_mod = New System.Windows.Forms.TextBox()
        Me.Shield_pm = New System.Windows.Forms.Label()
        Me.Shield_lvl = New System.Windows.Forms.TextBox()
        Me.Sling_lvl = New System.Windows.Forms.TextBox()
        Me.Sling_pm = New System.Windows.Forms.Label()
        Me.unarmed_mod = New System.Windows.Forms.TextBox()
        Me.Thrown_pm = New System.Windows.Forms.Label()
        Me.Unarmed_lvl = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Unarmed_pm = New System.Windows.Forms.Label()
        Me.sling_mod = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Thrown_lvl = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.armor_mod = New System.Windows.Forms.TextBox()
        Me.thrown_mod = New System.Windows.Forms.TextBox()
        Me.Armor_pm = New System.Windows.Forms.Label()
        Me.Armor_lvl = New System.Windows.Forms.TextBox()
        Me.Sword_lvl = New System.Windows.Forms.TextBox()
        Me.Sword_pm = New System.Windows.Forms.Label()
        Me.Archery_pm = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.sword_mod = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Archery_lvl = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.crossbow_mod = New System.Windows.Forms.TextBox()
        Me.archery_mod = New System.Windows.Forms.TextBox()
        Me.Crossbow_pm = New System.Windows.Forms.Label()
        Me.Crossbow_lvl = New System.Windows.Forms.TextBox()
        Me.Polearm_lvl = New System.Windows.Forms.TextBox()
        Me.Polearm_pm = New System.Windows.Forms.Label()
        Me.Spear_pm = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.polearm_mod = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Spear_lvl = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.staff_mod = New System.Windows.Forms.TextBox()
        Me.spear_mod = New System.Windows.Forms.TextBox()
        Me.Staff_pm = New System.Windows.Forms.Label()
        Me.Staff_lvl = New System.Windows.Forms.TextBox()
        Me.Axe_lvl = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Dagger_lvl = New System.Windows.Forms.TextBox()
        Me.Dagger_pm = New System.Windows.Forms.Label()
        Me.dagger_mod = New System.Windows.Forms.TextBox()
        Me.axe_mod = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.hammer_mod = New System.Windows.Forms.TextBox()
        Me.Hammer_pm = New System.Windows.Forms.Label()
        Me.Axe_pm = New System.Windows.Forms.Label()
        Me.Hammer_lvl = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Focus_pm = New System.Windows.Forms.Label()
        Me.Bardic_lvl = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Conjuring_lvl = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Conjuring_pm = New System.Windows.Forms.Label()
        Me.Focus_lvl = New System.Windows.Forms.TextBox()
        Me.bardic_mod = New System.Windows.Forms.TextBox()
        Me.spellcraft_mod = New System.Windows.Forms.TextBox()
        Me.conjuring_mod = New System.Windows.Forms.TextBox()
        Me.focus_mod = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Spellcraft_pm = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Spellcraft_lvl = New System.Windows.Forms.TextBox()
        Me.Bardic_pm = New System.Windows.Forms.Label()
        Me.Shamanic_lvl = New System.Windows.Forms.TextBox()
        Me.Necromancy_lvl = New System.Windows.Forms.TextBox()
        Me.Shamanic_pm = New System.Windows.Forms.Label()
        Me.Necromancy_pm = New System.Windows.Forms.Label()
        Me.Sorcery_pm = New System.Windows.Forms.Label()
        Me.illusion_mod = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.necromancy_mod = New System.Windows.Forms.TextBox()
        Me.shamanic_mod = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Illusion_lvl = New System.Windows.Forms.TextBox()
        Me.Sorcery_lvl = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.druidic_mod = New System.Windows.Forms.TextBox()
        Me.summoning_mod = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.sorcery_mod = New System.Windows.Forms.TextBox()
        Me.Illusion_pm = New System.Windows.Forms.Label()
        Me.Summoning_pm = New System.Windows.Forms.Label()
        Me.Druidic_pm = New System.Windows.Forms.Label()
        Me.Summoning_lvl = New System.Windows.Forms.TextBox()
        Me.Druidic_lvl = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CB_xls = New System.Windows.Forms.CheckBox()
        Me.calc_initialStats = New System.Windows.Forms.CheckBox()
        Me.MaxMods = New System.Windows.Forms.Button()
        Me.select_lvl = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.select_profession = New System.Windows.Forms.ComboBox()
        Me.select_race = New System.Windows.Forms.ComboBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.calculate = New System.Windows.Forms.Button()
        Me.help = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Weaponsmithing_lvl = New System.Windows.Forms.TextBox()
        Me.Weaponsmithing_pm = New System.Windows.Forms.Label()
        Me.weaponsmithing_mod = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Armorsmithing_lvl = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Fletching_lvl = New System.Windows.Forms.TextBox()
        Me.Fletching_pm = New System.Windows.Forms.Label()
        Me.Lapidary_pm = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.fletching_mod = New System.Windows.Forms.TextBox()
        Me.armorsmithing_mod = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Lapidary_lvl = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.tailoring_mod = New System.Windows.Forms.TextBox()
        Me.lapidary_mod = New System.Windows.Forms.TextBox()
        Me.Tailoring_pm = New System.Windows.Forms.Label()
        Me.Armorsmithing_pm = New System.Windows.Forms.Label()
        Me.Tailoring_lvl = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Scouting_lvl = New System.Windows.Forms.TextBox()
        Me.Scouting_pm = New System.Windows.Forms.Label()
        Me.scouting_mod = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Bargaining_lvl = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Camping_lvl = New System.Windows.Forms.TextBox()
        Me.Camping_pm = New System.Windows.Forms.Label()
        Me.First_Aid_pm = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.camping_mod = New System.Windows.Forms.TextBox()
        Me.bargaining_mod = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.First_Aid_lvl = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.lore_mod = New System.Windows.Forms.TextBox()
        Me.first_aid_mod = New System.Windows.Forms.TextBox()
        Me.Lore_pm = New System.Windows.Forms.Label()
        Me.Bargaining_pm = New System.Windows.Forms.Label()
        Me.Lore_lvl = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Herbalism_lvl = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Hunting_lvl = New System.Windows.Forms.TextBox()
        Me.Hunting_pm = New System.Windows.Forms.Label()
        Me.Mining_pm = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.hunting_mod = New System.Windows.Forms.TextBox()
        Me.herbalism_mod = New System.Windows.Forms.TextBox()
        Me.Mining_lvl = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.mining_mod = New System.Windows.Forms.TextBox()
        Me.Herbalism_pm = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Aeolandis_lvl = New System.Windows.Forms.TextBox()
        Me.Heiroform_lvl = New System.Windows.Forms.TextBox()
        Me.Heiroform_pm = New System.Windows.Forms.Label()
        Me.aeolandis_mod = New System.Windows.Forms.TextBox()
        Me.heiroform_mod = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Aeolandis_pm = New System.Windows.Forms.Label()
        Me.Runic_lvl = New System.Windows.Forms.TextBox()
        Me.Praxic_lvl = New System.Windows.Forms.TextBox()
        Me.Runic_pm = New System.Windows.Forms.Label()
        Me.Praxic_pm = New System.Windows.Forms.Label()
        Me.old_praxic_mod = New System.Windows.Forms.TextBox()
        Me.praxic_mod = New System.Windows.Forms.TextBox()
        Me.runic_mod = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Old_Praxic_lvl = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.high_gundis_mod = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Old_Praxic_pm = New System.Windows.Forms.Label()
        Me.High_Gundis_pm = New System.Windows.Forms.Label()
        Me.High_Gundis_lvl = New System.Windows.Forms.TextBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Mods_per_school = New System.Windows.Forms.Label()
        Me.Single_spellschool = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControllsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaxModsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EquipmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Equipment1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Equipment2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Equipment3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Equipment4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Equipment5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Equipment6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Equipment7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Equipment8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Equipment9ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Equipment10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFD = New System.Windows.Forms.SaveFileDialog()
        Me.SubstractModsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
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
        'Intelligence_mod
        '
        Me.Intelligence_mod.Location = New System.Drawing.Point(129, 35)
        Me.Intelligence_mod.Name = "Intelligence_mod"
        Me.Intelligence_mod.Size = New System.Drawing.Size(30, 20)
        Me.Intelligence_mod.TabIndex = 50
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(6, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Intelligence"
        '
        'Intelligence_lvl
        '
        Me.Intelligence_lvl.Location = New System.Drawing.Point(94, 35)
        Me.Intelligence_lvl.Name = "Intelligence_lvl"
        Me.Intelligence_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Intelligence_lvl.TabIndex = 1
        '
        'Dexterity_mod
        '
        Me.Dexterity_mod.Location = New System.Drawing.Point(129, 57)
        Me.Dexterity_mod.Name = "Dexterity_mod"
        Me.Dexterity_mod.Size = New System.Drawing.Size(30, 20)
        Me.Dexterity_mod.TabIndex = 51
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(6, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 13)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Dexterity"
        '
        'Dexterity_lvl
        '
        Me.Dexterity_lvl.Location = New System.Drawing.Point(94, 57)
        Me.Dexterity_lvl.Name = "Dexterity_lvl"
        Me.Dexterity_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Dexterity_lvl.TabIndex = 2
        '
        'Constitution_mod
        '
        Me.Constitution_mod.Location = New System.Drawing.Point(129, 79)
        Me.Constitution_mod.Name = "Constitution_mod"
        Me.Constitution_mod.Size = New System.Drawing.Size(30, 20)
        Me.Constitution_mod.TabIndex = 52
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(6, 82)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 13)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Constitution"
        '
        'Constitution_lvl
        '
        Me.Constitution_lvl.Location = New System.Drawing.Point(94, 79)
        Me.Constitution_lvl.Name = "Constitution_lvl"
        Me.Constitution_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Constitution_lvl.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Strength_init)
        Me.GroupBox1.Controls.Add(Me.Constitution_init)
        Me.GroupBox1.Controls.Add(Me.Dexterity_init)
        Me.GroupBox1.Controls.Add(Me.Intelligence_init)
        Me.GroupBox1.Controls.Add(Me.Strength_lvl)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Strength_mod)
        Me.GroupBox1.Controls.Add(Me.Dexterity_lvl)
        Me.GroupBox1.Controls.Add(Me.Constitution_mod)
        Me.GroupBox1.Controls.Add(Me.Constitution_lvl)
        Me.GroupBox1.Controls.Add(Me.Dexterity_mod)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Intelligence_mod)
        Me.GroupBox1.Controls.Add(Me.Intelligence_lvl)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 105)
        Me.GroupBox1.TabIndex = 1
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
        'Constitution_init
        '
        Me.Constitution_init.Location = New System.Drawing.Point(164, 79)
        Me.Constitution_init.Name = "Constitution_init"
        Me.Constitution_init.Size = New System.Drawing.Size(30, 20)
        Me.Constitution_init.TabIndex = 56
        '
        'Dexterity_init
        '
        Me.Dexterity_init.Location = New System.Drawing.Point(164, 57)
        Me.Dexterity_init.Name = "Dexterity_init"
        Me.Dexterity_init.Size = New System.Drawing.Size(30, 20)
        Me.Dexterity_init.TabIndex = 55
        '
        'Intelligence_init
        '
        Me.Intelligence_init.Location = New System.Drawing.Point(164, 35)
        Me.Intelligence_init.Name = "Intelligence_init"
        Me.Intelligence_init.Size = New System.Drawing.Size(30, 20)
        Me.Intelligence_init.TabIndex = 54
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.all_results)
        Me.GroupBox2.Controls.Add(Me.r_MP)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.r_Constitution)
        Me.GroupBox2.Controls.Add(Me.r_Dexterity)
        Me.GroupBox2.Controls.Add(Me.r_Strength)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.r_HP)
        Me.GroupBox2.Controls.Add(Me.r_enc)
        Me.GroupBox2.Controls.Add(Me.r_Intelligence)
        Me.GroupBox2.Controls.Add(Me.r_statpoints_left)
        Me.GroupBox2.Controls.Add(Me.r_dpleft)
        Me.GroupBox2.Controls.Add(Me.r_dpspend)
        Me.GroupBox2.Controls.Add(Me.r_Profession)
        Me.GroupBox2.Controls.Add(Me.r_Race)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label108)
        Me.GroupBox2.Controls.Add(Me.Label107)
        Me.GroupBox2.Controls.Add(Me.Label106)
        Me.GroupBox2.Controls.Add(Me.Label105)
        Me.GroupBox2.Controls.Add(Me.Label103)
        Me.GroupBox2.Controls.Add(Me.Label98)
        Me.GroupBox2.Controls.Add(Me.Label96)
        Me.GroupBox2.Controls.Add(Me.Label95)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 290)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 213)
        Me.GroupBox2.TabIndex = 151
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Results"
        '
        'all_results
        '
        Me.all_results.FormattingEnabled = True
        Me.all_results.Location = New System.Drawing.Point(6, 188)
        Me.all_results.Name = "all_results"
        Me.all_results.Size = New System.Drawing.Size(188, 21)
        Me.all_results.TabIndex = 169
        '
        'r_MP
        '
        Me.r_MP.Location = New System.Drawing.Point(104, 172)
        Me.r_MP.Name = "r_MP"
        Me.r_MP.Size = New System.Drawing.Size(90, 13)
        Me.r_MP.TabIndex = 168
        Me.r_MP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 172)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 167
        Me.Label15.Text = "MP/EP:"
        '
        'r_Constitution
        '
        Me.r_Constitution.Location = New System.Drawing.Point(124, 133)
        Me.r_Constitution.Name = "r_Constitution"
        Me.r_Constitution.Size = New System.Drawing.Size(70, 13)
        Me.r_Constitution.TabIndex = 166
        Me.r_Constitution.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'r_Dexterity
        '
        Me.r_Dexterity.Location = New System.Drawing.Point(124, 120)
        Me.r_Dexterity.Name = "r_Dexterity"
        Me.r_Dexterity.Size = New System.Drawing.Size(70, 13)
        Me.r_Dexterity.TabIndex = 165
        Me.r_Dexterity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'r_Strength
        '
        Me.r_Strength.Location = New System.Drawing.Point(124, 94)
        Me.r_Strength.Name = "r_Strength"
        Me.r_Strength.Size = New System.Drawing.Size(70, 13)
        Me.r_Strength.TabIndex = 164
        Me.r_Strength.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 133)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(107, 13)
        Me.Label10.TabIndex = 163
        Me.Label10.Text = "Modded Constitution:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 13)
        Me.Label8.TabIndex = 162
        Me.Label8.Text = "Modded Dexterity:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 107)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 13)
        Me.Label6.TabIndex = 161
        Me.Label6.Text = "Modded Intelligence:"
        '
        'r_HP
        '
        Me.r_HP.Location = New System.Drawing.Point(104, 159)
        Me.r_HP.Name = "r_HP"
        Me.r_HP.Size = New System.Drawing.Size(90, 13)
        Me.r_HP.TabIndex = 160
        Me.r_HP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'r_enc
        '
        Me.r_enc.Location = New System.Drawing.Point(104, 146)
        Me.r_enc.Name = "r_enc"
        Me.r_enc.Size = New System.Drawing.Size(90, 13)
        Me.r_enc.TabIndex = 159
        Me.r_enc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'r_Intelligence
        '
        Me.r_Intelligence.Location = New System.Drawing.Point(124, 107)
        Me.r_Intelligence.Name = "r_Intelligence"
        Me.r_Intelligence.Size = New System.Drawing.Size(70, 13)
        Me.r_Intelligence.TabIndex = 158
        Me.r_Intelligence.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'r_statpoints_left
        '
        Me.r_statpoints_left.Location = New System.Drawing.Point(124, 81)
        Me.r_statpoints_left.Name = "r_statpoints_left"
        Me.r_statpoints_left.Size = New System.Drawing.Size(70, 13)
        Me.r_statpoints_left.TabIndex = 157
        Me.r_statpoints_left.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'r_dpleft
        '
        Me.r_dpleft.Location = New System.Drawing.Point(104, 68)
        Me.r_dpleft.Name = "r_dpleft"
        Me.r_dpleft.Size = New System.Drawing.Size(90, 13)
        Me.r_dpleft.TabIndex = 156
        Me.r_dpleft.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'r_dpspend
        '
        Me.r_dpspend.Location = New System.Drawing.Point(104, 55)
        Me.r_dpspend.Name = "r_dpspend"
        Me.r_dpspend.Size = New System.Drawing.Size(90, 13)
        Me.r_dpspend.TabIndex = 155
        Me.r_dpspend.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'r_Profession
        '
        Me.r_Profession.Location = New System.Drawing.Point(104, 42)
        Me.r_Profession.Name = "r_Profession"
        Me.r_Profession.Size = New System.Drawing.Size(90, 13)
        Me.r_Profession.TabIndex = 154
        Me.r_Profession.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'r_Race
        '
        Me.r_Race.Location = New System.Drawing.Point(104, 29)
        Me.r_Race.Name = "r_Race"
        Me.r_Race.Size = New System.Drawing.Size(90, 13)
        Me.r_Race.TabIndex = 153
        Me.r_Race.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 159)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 152
        Me.Label5.Text = "HP/BP:"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(6, 146)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(80, 13)
        Me.Label108.TabIndex = 7
        Me.Label108.Text = "Max armor enc:"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(6, 94)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(92, 13)
        Me.Label107.TabIndex = 6
        Me.Label107.Text = "Modded Strength:"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(6, 68)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(42, 13)
        Me.Label106.TabIndex = 5
        Me.Label106.Text = "DP left:"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(6, 55)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(57, 13)
        Me.Label105.TabIndex = 4
        Me.Label105.Text = "DP spend:"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(6, 81)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(78, 13)
        Me.Label103.TabIndex = 3
        Me.Label103.Text = "Stat Points left:"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(6, 42)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(59, 13)
        Me.Label98.TabIndex = 2
        Me.Label98.Text = "Profession:"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(6, 29)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(36, 13)
        Me.Label96.TabIndex = 1
        Me.Label96.Text = "Race:"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(6, 16)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(169, 13)
        Me.Label95.TabIndex = 0
        Me.Label95.Text = "The best build for this character is:"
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
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.spellschool_input)
        Me.GroupBox10.Controls.Add(Me.Label13)
        Me.GroupBox10.Controls.Add(Me.Label2)
        Me.GroupBox10.Controls.Add(Me.Calculate_chance)
        Me.GroupBox10.Controls.Add(Me.PercentChance)
        Me.GroupBox10.Controls.Add(Me.spell_cost_input)
        Me.GroupBox10.Controls.Add(Me.armor_enc_input)
        Me.GroupBox10.Controls.Add(Me.Label110)
        Me.GroupBox10.Controls.Add(Me.Label109)
        Me.GroupBox10.Controls.Add(Me.Label90)
        Me.GroupBox10.Location = New System.Drawing.Point(12, 509)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(200, 141)
        Me.GroupBox10.TabIndex = 150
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(179, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 13)
        Me.Label2.TabIndex = 133
        Me.Label2.Text = "%"
        '
        'Calculate_chance
        '
        Me.Calculate_chance.Enabled = False
        Me.Calculate_chance.Location = New System.Drawing.Point(35, 111)
        Me.Calculate_chance.Name = "Calculate_chance"
        Me.Calculate_chance.Size = New System.Drawing.Size(112, 23)
        Me.Calculate_chance.TabIndex = 132
        Me.Calculate_chance.Text = "Calculate chance"
        Me.Calculate_chance.UseVisualStyleBackColor = True
        '
        'PercentChance
        '
        Me.PercentChance.Location = New System.Drawing.Point(106, 91)
        Me.PercentChance.Name = "PercentChance"
        Me.PercentChance.Size = New System.Drawing.Size(67, 13)
        Me.PercentChance.TabIndex = 132
        Me.PercentChance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Dual_Weapon_pm)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.Dual_Weapon_lvl)
        Me.GroupBox3.Controls.Add(Me.shield_mod)
        Me.GroupBox3.Controls.Add(Me.dual_weapon_mod)
        Me.GroupBox3.Controls.Add(Me.Shield_pm)
        Me.GroupBox3.Controls.Add(Me.Shield_lvl)
        Me.GroupBox3.Controls.Add(Me.Sling_lvl)
        Me.GroupBox3.Controls.Add(Me.Sling_pm)
        Me.GroupBox3.Controls.Add(Me.unarmed_mod)
        Me.GroupBox3.Controls.Add(Me.Thrown_pm)
        Me.GroupBox3.Controls.Add(Me.Unarmed_lvl)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Unarmed_pm)
        Me.GroupBox3.Controls.Add(Me.sling_mod)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Thrown_lvl)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.armor_mod)
        Me.GroupBox3.Controls.Add(Me.thrown_mod)
        Me.GroupBox3.Controls.Add(Me.Armor_pm)
        Me.GroupBox3.Controls.Add(Me.Armor_lvl)
        Me.GroupBox3.Controls.Add(Me.Sword_lvl)
        Me.GroupBox3.Controls.Add(Me.Sword_pm)
        Me.GroupBox3.Controls.Add(Me.Archery_pm)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.sword_mod)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Archery_lvl)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.crossbow_mod)
        Me.GroupBox3.Controls.Add(Me.archery_mod)
        Me.GroupBox3.Controls.Add(Me.Crossbow_pm)
        Me.GroupBox3.Controls.Add(Me.Crossbow_lvl)
        Me.GroupBox3.Controls.Add(Me.Polearm_lvl)
        Me.GroupBox3.Controls.Add(Me.Polearm_pm)
        Me.GroupBox3.Controls.Add(Me.Spear_pm)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.polearm_mod)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Spear_lvl)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.staff_mod)
        Me.GroupBox3.Controls.Add(Me.spear_mod)
        Me.GroupBox3.Controls.Add(Me.Staff_pm)
        Me.GroupBox3.Controls.Add(Me.Staff_lvl)
        Me.GroupBox3.Controls.Add(Me.Axe_lvl)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Dagger_lvl)
        Me.GroupBox3.Controls.Add(Me.Dagger_pm)
        Me.GroupBox3.Controls.Add(Me.dagger_mod)
        Me.GroupBox3.Controls.Add(Me.axe_mod)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.hammer_mod)
        Me.GroupBox3.Controls.Add(Me.Hammer_pm)
        Me.GroupBox3.Controls.Add(Me.Axe_pm)
        Me.GroupBox3.Controls.Add(Me.Hammer_lvl)
        Me.GroupBox3.Location = New System.Drawing.Point(218, 27)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 346)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Weaponskills"
        '
        'Dual_Weapon_pm
        '
        Me.Dual_Weapon_pm.Location = New System.Drawing.Point(166, 302)
        Me.Dual_Weapon_pm.Name = "Dual_Weapon_pm"
        Me.Dual_Weapon_pm.Size = New System.Drawing.Size(30, 13)
        Me.Dual_Weapon_pm.TabIndex = 86
        Me.Dual_Weapon_pm.Text = "0"
        Me.Dual_Weapon_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(6, 302)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(90, 13)
        Me.Label40.TabIndex = 84
        Me.Label40.Text = "Dual Weapon"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(6, 324)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(90, 13)
        Me.Label41.TabIndex = 88
        Me.Label41.Text = "Shield"
        '
        'Dual_Weapon_lvl
        '
        Me.Dual_Weapon_lvl.Location = New System.Drawing.Point(96, 299)
        Me.Dual_Weapon_lvl.Name = "Dual_Weapon_lvl"
        Me.Dual_Weapon_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Dual_Weapon_lvl.TabIndex = 17
        '
        'shield_mod
        '
        Me.shield_mod.Location = New System.Drawing.Point(131, 321)
        Me.shield_mod.Name = "shield_mod"
        Me.shield_mod.Size = New System.Drawing.Size(30, 20)
        Me.shield_mod.TabIndex = 89
        '
        'dual_weapon_mod
        '
        Me.dual_weapon_mod.Location = New System.Drawing.Point(131, 299)
        Me.dual_weapon_mod.Name = "dual_weapon_mod"
        Me.dual_weapon_mod.Size = New System.Drawing.Size(30, 20)
        Me.dual_weapon_mod.TabIndex = 85
        '
        'Shield_pm
        '
        Me.Shield_pm.Location = New System.Drawing.Point(166, 324)
        Me.Shield_pm.Name = "Shield_pm"
        Me.Shield_pm.Size = New System.Drawing.Size(30, 13)
        Me.Shield_pm.TabIndex = 90
        Me.Shield_pm.Text = "0"
        Me.Shield_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Shield_lvl
        '
        Me.Shield_lvl.Location = New System.Drawing.Point(96, 321)
        Me.Shield_lvl.Name = "Shield_lvl"
        Me.Shield_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Shield_lvl.TabIndex = 19
        '
        'Sling_lvl
        '
        Me.Sling_lvl.Location = New System.Drawing.Point(96, 233)
        Me.Sling_lvl.Name = "Sling_lvl"
        Me.Sling_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Sling_lvl.TabIndex = 14
        '
        'Sling_pm
        '
        Me.Sling_pm.Location = New System.Drawing.Point(166, 236)
        Me.Sling_pm.Name = "Sling_pm"
        Me.Sling_pm.Size = New System.Drawing.Size(30, 13)
        Me.Sling_pm.TabIndex = 70
        Me.Sling_pm.Text = "0"
        Me.Sling_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'unarmed_mod
        '
        Me.unarmed_mod.Location = New System.Drawing.Point(131, 167)
        Me.unarmed_mod.Name = "unarmed_mod"
        Me.unarmed_mod.Size = New System.Drawing.Size(30, 20)
        Me.unarmed_mod.TabIndex = 29
        '
        'Thrown_pm
        '
        Me.Thrown_pm.Location = New System.Drawing.Point(166, 258)
        Me.Thrown_pm.Name = "Thrown_pm"
        Me.Thrown_pm.Size = New System.Drawing.Size(30, 13)
        Me.Thrown_pm.TabIndex = 74
        Me.Thrown_pm.Text = "0"
        Me.Thrown_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Unarmed_lvl
        '
        Me.Unarmed_lvl.Location = New System.Drawing.Point(96, 167)
        Me.Unarmed_lvl.Name = "Unarmed_lvl"
        Me.Unarmed_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Unarmed_lvl.TabIndex = 6
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(6, 258)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(90, 13)
        Me.Label28.TabIndex = 72
        Me.Label28.Text = "Thrown"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(6, 170)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 13)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Unarmed"
        '
        'Unarmed_pm
        '
        Me.Unarmed_pm.Location = New System.Drawing.Point(166, 170)
        Me.Unarmed_pm.Name = "Unarmed_pm"
        Me.Unarmed_pm.Size = New System.Drawing.Size(30, 13)
        Me.Unarmed_pm.TabIndex = 30
        Me.Unarmed_pm.Text = "0"
        Me.Unarmed_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sling_mod
        '
        Me.sling_mod.Location = New System.Drawing.Point(131, 233)
        Me.sling_mod.Name = "sling_mod"
        Me.sling_mod.Size = New System.Drawing.Size(30, 20)
        Me.sling_mod.TabIndex = 69
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(6, 280)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(90, 13)
        Me.Label29.TabIndex = 76
        Me.Label29.Text = "Armor"
        '
        'Thrown_lvl
        '
        Me.Thrown_lvl.Location = New System.Drawing.Point(96, 255)
        Me.Thrown_lvl.Name = "Thrown_lvl"
        Me.Thrown_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Thrown_lvl.TabIndex = 15
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(6, 236)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(90, 13)
        Me.Label30.TabIndex = 68
        Me.Label30.Text = "Sling"
        '
        'armor_mod
        '
        Me.armor_mod.Location = New System.Drawing.Point(131, 277)
        Me.armor_mod.Name = "armor_mod"
        Me.armor_mod.Size = New System.Drawing.Size(30, 20)
        Me.armor_mod.TabIndex = 77
        '
        'thrown_mod
        '
        Me.thrown_mod.Location = New System.Drawing.Point(131, 255)
        Me.thrown_mod.Name = "thrown_mod"
        Me.thrown_mod.Size = New System.Drawing.Size(30, 20)
        Me.thrown_mod.TabIndex = 73
        '
        'Armor_pm
        '
        Me.Armor_pm.Location = New System.Drawing.Point(166, 280)
        Me.Armor_pm.Name = "Armor_pm"
        Me.Armor_pm.Size = New System.Drawing.Size(30, 13)
        Me.Armor_pm.TabIndex = 78
        Me.Armor_pm.Text = "0"
        Me.Armor_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Armor_lvl
        '
        Me.Armor_lvl.Location = New System.Drawing.Point(96, 277)
        Me.Armor_lvl.Name = "Armor_lvl"
        Me.Armor_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Armor_lvl.TabIndex = 16
        '
        'Sword_lvl
        '
        Me.Sword_lvl.Location = New System.Drawing.Point(96, 145)
        Me.Sword_lvl.Name = "Sword_lvl"
        Me.Sword_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Sword_lvl.TabIndex = 11
        '
        'Sword_pm
        '
        Me.Sword_pm.Location = New System.Drawing.Point(166, 148)
        Me.Sword_pm.Name = "Sword_pm"
        Me.Sword_pm.Size = New System.Drawing.Size(30, 13)
        Me.Sword_pm.TabIndex = 58
        Me.Sword_pm.Text = "0"
        Me.Sword_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Archery_pm
        '
        Me.Archery_pm.Location = New System.Drawing.Point(166, 192)
        Me.Archery_pm.Name = "Archery_pm"
        Me.Archery_pm.Size = New System.Drawing.Size(30, 13)
        Me.Archery_pm.TabIndex = 62
        Me.Archery_pm.Text = "0"
        Me.Archery_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(6, 192)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(90, 13)
        Me.Label35.TabIndex = 60
        Me.Label35.Text = "Archery"
        '
        'sword_mod
        '
        Me.sword_mod.Location = New System.Drawing.Point(131, 145)
        Me.sword_mod.Name = "sword_mod"
        Me.sword_mod.Size = New System.Drawing.Size(30, 20)
        Me.sword_mod.TabIndex = 57
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(6, 214)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(90, 13)
        Me.Label36.TabIndex = 64
        Me.Label36.Text = "Crossbow"
        '
        'Archery_lvl
        '
        Me.Archery_lvl.Location = New System.Drawing.Point(96, 189)
        Me.Archery_lvl.Name = "Archery_lvl"
        Me.Archery_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Archery_lvl.TabIndex = 12
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(6, 148)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(90, 13)
        Me.Label37.TabIndex = 56
        Me.Label37.Text = "Sword"
        '
        'crossbow_mod
        '
        Me.crossbow_mod.Location = New System.Drawing.Point(131, 211)
        Me.crossbow_mod.Name = "crossbow_mod"
        Me.crossbow_mod.Size = New System.Drawing.Size(30, 20)
        Me.crossbow_mod.TabIndex = 65
        '
        'archery_mod
        '
        Me.archery_mod.Location = New System.Drawing.Point(131, 189)
        Me.archery_mod.Name = "archery_mod"
        Me.archery_mod.Size = New System.Drawing.Size(30, 20)
        Me.archery_mod.TabIndex = 61
        '
        'Crossbow_pm
        '
        Me.Crossbow_pm.Location = New System.Drawing.Point(166, 214)
        Me.Crossbow_pm.Name = "Crossbow_pm"
        Me.Crossbow_pm.Size = New System.Drawing.Size(30, 13)
        Me.Crossbow_pm.TabIndex = 66
        Me.Crossbow_pm.Text = "0"
        Me.Crossbow_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Crossbow_lvl
        '
        Me.Crossbow_lvl.Location = New System.Drawing.Point(96, 211)
        Me.Crossbow_lvl.Name = "Crossbow_lvl"
        Me.Crossbow_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Crossbow_lvl.TabIndex = 13
        '
        'Polearm_lvl
        '
        Me.Polearm_lvl.Location = New System.Drawing.Point(96, 79)
        Me.Polearm_lvl.Name = "Polearm_lvl"
        Me.Polearm_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Polearm_lvl.TabIndex = 8
        '
        'Polearm_pm
        '
        Me.Polearm_pm.Location = New System.Drawing.Point(166, 82)
        Me.Polearm_pm.Name = "Polearm_pm"
        Me.Polearm_pm.Size = New System.Drawing.Size(30, 13)
        Me.Polearm_pm.TabIndex = 42
        Me.Polearm_pm.Text = "0"
        Me.Polearm_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Spear_pm
        '
        Me.Spear_pm.Location = New System.Drawing.Point(166, 104)
        Me.Spear_pm.Name = "Spear_pm"
        Me.Spear_pm.Size = New System.Drawing.Size(30, 13)
        Me.Spear_pm.TabIndex = 46
        Me.Spear_pm.Text = "0"
        Me.Spear_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(6, 104)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(90, 13)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "Spear"
        '
        'polearm_mod
        '
        Me.polearm_mod.Location = New System.Drawing.Point(131, 79)
        Me.polearm_mod.Name = "polearm_mod"
        Me.polearm_mod.Size = New System.Drawing.Size(30, 20)
        Me.polearm_mod.TabIndex = 41
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(6, 126)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 13)
        Me.Label24.TabIndex = 48
        Me.Label24.Text = "Staff"
        '
        'Spear_lvl
        '
        Me.Spear_lvl.Location = New System.Drawing.Point(96, 101)
        Me.Spear_lvl.Name = "Spear_lvl"
        Me.Spear_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Spear_lvl.TabIndex = 9
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(6, 82)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(90, 13)
        Me.Label25.TabIndex = 40
        Me.Label25.Text = "Polearm"
        '
        'staff_mod
        '
        Me.staff_mod.Location = New System.Drawing.Point(131, 123)
        Me.staff_mod.Name = "staff_mod"
        Me.staff_mod.Size = New System.Drawing.Size(30, 20)
        Me.staff_mod.TabIndex = 49
        '
        'spear_mod
        '
        Me.spear_mod.Location = New System.Drawing.Point(131, 101)
        Me.spear_mod.Name = "spear_mod"
        Me.spear_mod.Size = New System.Drawing.Size(30, 20)
        Me.spear_mod.TabIndex = 45
        '
        'Staff_pm
        '
        Me.Staff_pm.Location = New System.Drawing.Point(166, 126)
        Me.Staff_pm.Name = "Staff_pm"
        Me.Staff_pm.Size = New System.Drawing.Size(30, 13)
        Me.Staff_pm.TabIndex = 50
        Me.Staff_pm.Text = "0"
        Me.Staff_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Staff_lvl
        '
        Me.Staff_lvl.Location = New System.Drawing.Point(96, 123)
        Me.Staff_lvl.Name = "Staff_lvl"
        Me.Staff_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Staff_lvl.TabIndex = 10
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
        'Dagger_lvl
        '
        Me.Dagger_lvl.Location = New System.Drawing.Point(96, 35)
        Me.Dagger_lvl.Name = "Dagger_lvl"
        Me.Dagger_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Dagger_lvl.TabIndex = 5
        '
        'Dagger_pm
        '
        Me.Dagger_pm.Location = New System.Drawing.Point(166, 38)
        Me.Dagger_pm.Name = "Dagger_pm"
        Me.Dagger_pm.Size = New System.Drawing.Size(30, 13)
        Me.Dagger_pm.TabIndex = 26
        Me.Dagger_pm.Text = "0"
        Me.Dagger_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dagger_mod
        '
        Me.dagger_mod.Location = New System.Drawing.Point(131, 35)
        Me.dagger_mod.Name = "dagger_mod"
        Me.dagger_mod.Size = New System.Drawing.Size(30, 20)
        Me.dagger_mod.TabIndex = 25
        '
        'axe_mod
        '
        Me.axe_mod.Location = New System.Drawing.Point(131, 13)
        Me.axe_mod.Name = "axe_mod"
        Me.axe_mod.Size = New System.Drawing.Size(30, 20)
        Me.axe_mod.TabIndex = 20
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(6, 60)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "Hammer"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(6, 38)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(90, 13)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Dagger"
        '
        'hammer_mod
        '
        Me.hammer_mod.Location = New System.Drawing.Point(131, 57)
        Me.hammer_mod.Name = "hammer_mod"
        Me.hammer_mod.Size = New System.Drawing.Size(30, 20)
        Me.hammer_mod.TabIndex = 33
        '
        'Hammer_pm
        '
        Me.Hammer_pm.Location = New System.Drawing.Point(166, 60)
        Me.Hammer_pm.Name = "Hammer_pm"
        Me.Hammer_pm.Size = New System.Drawing.Size(30, 13)
        Me.Hammer_pm.TabIndex = 34
        Me.Hammer_pm.Text = "0"
        Me.Hammer_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Hammer_lvl
        '
        Me.Hammer_lvl.Location = New System.Drawing.Point(96, 57)
        Me.Hammer_lvl.Name = "Hammer_lvl"
        Me.Hammer_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Hammer_lvl.TabIndex = 7
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Focus_pm)
        Me.GroupBox4.Controls.Add(Me.Bardic_lvl)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Conjuring_lvl)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.Conjuring_pm)
        Me.GroupBox4.Controls.Add(Me.Focus_lvl)
        Me.GroupBox4.Controls.Add(Me.bardic_mod)
        Me.GroupBox4.Controls.Add(Me.spellcraft_mod)
        Me.GroupBox4.Controls.Add(Me.conjuring_mod)
        Me.GroupBox4.Controls.Add(Me.focus_mod)
        Me.GroupBox4.Controls.Add(Me.Label60)
        Me.GroupBox4.Controls.Add(Me.Spellcraft_pm)
        Me.GroupBox4.Controls.Add(Me.Label59)
        Me.GroupBox4.Controls.Add(Me.Spellcraft_lvl)
        Me.GroupBox4.Controls.Add(Me.Bardic_pm)
        Me.GroupBox4.Controls.Add(Me.Shamanic_lvl)
        Me.GroupBox4.Controls.Add(Me.Necromancy_lvl)
        Me.GroupBox4.Controls.Add(Me.Shamanic_pm)
        Me.GroupBox4.Controls.Add(Me.Necromancy_pm)
        Me.GroupBox4.Controls.Add(Me.Sorcery_pm)
        Me.GroupBox4.Controls.Add(Me.illusion_mod)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.necromancy_mod)
        Me.GroupBox4.Controls.Add(Me.shamanic_mod)
        Me.GroupBox4.Controls.Add(Me.Label56)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.Illusion_lvl)
        Me.GroupBox4.Controls.Add(Me.Sorcery_lvl)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Controls.Add(Me.druidic_mod)
        Me.GroupBox4.Controls.Add(Me.summoning_mod)
        Me.GroupBox4.Controls.Add(Me.Label54)
        Me.GroupBox4.Controls.Add(Me.sorcery_mod)
        Me.GroupBox4.Controls.Add(Me.Illusion_pm)
        Me.GroupBox4.Controls.Add(Me.Summoning_pm)
        Me.GroupBox4.Controls.Add(Me.Druidic_pm)
        Me.GroupBox4.Controls.Add(Me.Summoning_lvl)
        Me.GroupBox4.Controls.Add(Me.Druidic_lvl)
        Me.GroupBox4.Location = New System.Drawing.Point(218, 379)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(200, 242)
        Me.GroupBox4.TabIndex = 20
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Spellschools"
        '
        'Focus_pm
        '
        Me.Focus_pm.Location = New System.Drawing.Point(166, 192)
        Me.Focus_pm.Name = "Focus_pm"
        Me.Focus_pm.Size = New System.Drawing.Size(30, 13)
        Me.Focus_pm.TabIndex = 126
        Me.Focus_pm.Text = "0"
        Me.Focus_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Bardic_lvl
        '
        Me.Bardic_lvl.Location = New System.Drawing.Point(96, 13)
        Me.Bardic_lvl.Name = "Bardic_lvl"
        Me.Bardic_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Bardic_lvl.TabIndex = 20
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(6, 192)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(90, 13)
        Me.Label42.TabIndex = 124
        Me.Label42.Text = "Focus"
        '
        'Conjuring_lvl
        '
        Me.Conjuring_lvl.Location = New System.Drawing.Point(96, 35)
        Me.Conjuring_lvl.Name = "Conjuring_lvl"
        Me.Conjuring_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Conjuring_lvl.TabIndex = 21
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(6, 214)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(90, 13)
        Me.Label44.TabIndex = 128
        Me.Label44.Text = "Spellcraft"
        '
        'Conjuring_pm
        '
        Me.Conjuring_pm.Location = New System.Drawing.Point(166, 38)
        Me.Conjuring_pm.Name = "Conjuring_pm"
        Me.Conjuring_pm.Size = New System.Drawing.Size(30, 13)
        Me.Conjuring_pm.TabIndex = 98
        Me.Conjuring_pm.Text = "0"
        Me.Conjuring_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Focus_lvl
        '
        Me.Focus_lvl.Location = New System.Drawing.Point(96, 189)
        Me.Focus_lvl.Name = "Focus_lvl"
        Me.Focus_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Focus_lvl.TabIndex = 28
        '
        'bardic_mod
        '
        Me.bardic_mod.Location = New System.Drawing.Point(131, 13)
        Me.bardic_mod.Name = "bardic_mod"
        Me.bardic_mod.Size = New System.Drawing.Size(30, 20)
        Me.bardic_mod.TabIndex = 93
        '
        'spellcraft_mod
        '
        Me.spellcraft_mod.Location = New System.Drawing.Point(131, 211)
        Me.spellcraft_mod.Name = "spellcraft_mod"
        Me.spellcraft_mod.Size = New System.Drawing.Size(30, 20)
        Me.spellcraft_mod.TabIndex = 129
        '
        'conjuring_mod
        '
        Me.conjuring_mod.Location = New System.Drawing.Point(131, 35)
        Me.conjuring_mod.Name = "conjuring_mod"
        Me.conjuring_mod.Size = New System.Drawing.Size(30, 20)
        Me.conjuring_mod.TabIndex = 97
        '
        'focus_mod
        '
        Me.focus_mod.Location = New System.Drawing.Point(131, 189)
        Me.focus_mod.Name = "focus_mod"
        Me.focus_mod.Size = New System.Drawing.Size(30, 20)
        Me.focus_mod.TabIndex = 125
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(6, 38)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(90, 13)
        Me.Label60.TabIndex = 96
        Me.Label60.Text = "Conjuring"
        '
        'Spellcraft_pm
        '
        Me.Spellcraft_pm.Location = New System.Drawing.Point(166, 214)
        Me.Spellcraft_pm.Name = "Spellcraft_pm"
        Me.Spellcraft_pm.Size = New System.Drawing.Size(30, 13)
        Me.Spellcraft_pm.TabIndex = 130
        Me.Spellcraft_pm.Text = "0"
        Me.Spellcraft_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(6, 16)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(90, 13)
        Me.Label59.TabIndex = 92
        Me.Label59.Text = "Bardic"
        '
        'Spellcraft_lvl
        '
        Me.Spellcraft_lvl.Location = New System.Drawing.Point(96, 211)
        Me.Spellcraft_lvl.Name = "Spellcraft_lvl"
        Me.Spellcraft_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Spellcraft_lvl.TabIndex = 29
        '
        'Bardic_pm
        '
        Me.Bardic_pm.Location = New System.Drawing.Point(166, 16)
        Me.Bardic_pm.Name = "Bardic_pm"
        Me.Bardic_pm.Size = New System.Drawing.Size(30, 13)
        Me.Bardic_pm.TabIndex = 94
        Me.Bardic_pm.Text = "0"
        Me.Bardic_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Shamanic_lvl
        '
        Me.Shamanic_lvl.Location = New System.Drawing.Point(96, 123)
        Me.Shamanic_lvl.Name = "Shamanic_lvl"
        Me.Shamanic_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Shamanic_lvl.TabIndex = 25
        '
        'Necromancy_lvl
        '
        Me.Necromancy_lvl.Location = New System.Drawing.Point(96, 101)
        Me.Necromancy_lvl.Name = "Necromancy_lvl"
        Me.Necromancy_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Necromancy_lvl.TabIndex = 24
        '
        'Shamanic_pm
        '
        Me.Shamanic_pm.Location = New System.Drawing.Point(166, 126)
        Me.Shamanic_pm.Name = "Shamanic_pm"
        Me.Shamanic_pm.Size = New System.Drawing.Size(30, 13)
        Me.Shamanic_pm.TabIndex = 114
        Me.Shamanic_pm.Text = "0"
        Me.Shamanic_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Necromancy_pm
        '
        Me.Necromancy_pm.Location = New System.Drawing.Point(166, 104)
        Me.Necromancy_pm.Name = "Necromancy_pm"
        Me.Necromancy_pm.Size = New System.Drawing.Size(30, 13)
        Me.Necromancy_pm.TabIndex = 110
        Me.Necromancy_pm.Text = "0"
        Me.Necromancy_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Sorcery_pm
        '
        Me.Sorcery_pm.Location = New System.Drawing.Point(166, 148)
        Me.Sorcery_pm.Name = "Sorcery_pm"
        Me.Sorcery_pm.Size = New System.Drawing.Size(30, 13)
        Me.Sorcery_pm.TabIndex = 118
        Me.Sorcery_pm.Text = "0"
        Me.Sorcery_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'illusion_mod
        '
        Me.illusion_mod.Location = New System.Drawing.Point(131, 79)
        Me.illusion_mod.Name = "illusion_mod"
        Me.illusion_mod.Size = New System.Drawing.Size(30, 20)
        Me.illusion_mod.TabIndex = 105
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(6, 148)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(90, 13)
        Me.Label48.TabIndex = 116
        Me.Label48.Text = "Sorcery"
        '
        'necromancy_mod
        '
        Me.necromancy_mod.Location = New System.Drawing.Point(131, 101)
        Me.necromancy_mod.Name = "necromancy_mod"
        Me.necromancy_mod.Size = New System.Drawing.Size(30, 20)
        Me.necromancy_mod.TabIndex = 109
        '
        'shamanic_mod
        '
        Me.shamanic_mod.Location = New System.Drawing.Point(131, 123)
        Me.shamanic_mod.Name = "shamanic_mod"
        Me.shamanic_mod.Size = New System.Drawing.Size(30, 20)
        Me.shamanic_mod.TabIndex = 113
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(6, 60)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(90, 13)
        Me.Label56.TabIndex = 100
        Me.Label56.Text = "Druidic"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(6, 170)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(90, 13)
        Me.Label49.TabIndex = 120
        Me.Label49.Text = "Summoning"
        '
        'Illusion_lvl
        '
        Me.Illusion_lvl.Location = New System.Drawing.Point(96, 79)
        Me.Illusion_lvl.Name = "Illusion_lvl"
        Me.Illusion_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Illusion_lvl.TabIndex = 23
        '
        'Sorcery_lvl
        '
        Me.Sorcery_lvl.Location = New System.Drawing.Point(96, 145)
        Me.Sorcery_lvl.Name = "Sorcery_lvl"
        Me.Sorcery_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Sorcery_lvl.TabIndex = 26
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(6, 104)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(90, 13)
        Me.Label55.TabIndex = 108
        Me.Label55.Text = "Necromancy"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(6, 126)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(90, 13)
        Me.Label50.TabIndex = 112
        Me.Label50.Text = "Shamanic"
        '
        'druidic_mod
        '
        Me.druidic_mod.Location = New System.Drawing.Point(131, 57)
        Me.druidic_mod.Name = "druidic_mod"
        Me.druidic_mod.Size = New System.Drawing.Size(30, 20)
        Me.druidic_mod.TabIndex = 101
        '
        'summoning_mod
        '
        Me.summoning_mod.Location = New System.Drawing.Point(131, 167)
        Me.summoning_mod.Name = "summoning_mod"
        Me.summoning_mod.Size = New System.Drawing.Size(30, 20)
        Me.summoning_mod.TabIndex = 121
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(6, 82)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(90, 13)
        Me.Label54.TabIndex = 104
        Me.Label54.Text = "Illusion"
        '
        'sorcery_mod
        '
        Me.sorcery_mod.Location = New System.Drawing.Point(131, 145)
        Me.sorcery_mod.Name = "sorcery_mod"
        Me.sorcery_mod.Size = New System.Drawing.Size(30, 20)
        Me.sorcery_mod.TabIndex = 117
        '
        'Illusion_pm
        '
        Me.Illusion_pm.Location = New System.Drawing.Point(166, 82)
        Me.Illusion_pm.Name = "Illusion_pm"
        Me.Illusion_pm.Size = New System.Drawing.Size(30, 13)
        Me.Illusion_pm.TabIndex = 106
        Me.Illusion_pm.Text = "0"
        Me.Illusion_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Summoning_pm
        '
        Me.Summoning_pm.Location = New System.Drawing.Point(166, 170)
        Me.Summoning_pm.Name = "Summoning_pm"
        Me.Summoning_pm.Size = New System.Drawing.Size(30, 13)
        Me.Summoning_pm.TabIndex = 122
        Me.Summoning_pm.Text = "0"
        Me.Summoning_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Druidic_pm
        '
        Me.Druidic_pm.Location = New System.Drawing.Point(166, 60)
        Me.Druidic_pm.Name = "Druidic_pm"
        Me.Druidic_pm.Size = New System.Drawing.Size(30, 13)
        Me.Druidic_pm.TabIndex = 102
        Me.Druidic_pm.Text = "0"
        Me.Druidic_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Summoning_lvl
        '
        Me.Summoning_lvl.Location = New System.Drawing.Point(96, 167)
        Me.Summoning_lvl.Name = "Summoning_lvl"
        Me.Summoning_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Summoning_lvl.TabIndex = 27
        '
        'Druidic_lvl
        '
        Me.Druidic_lvl.Location = New System.Drawing.Point(96, 57)
        Me.Druidic_lvl.Name = "Druidic_lvl"
        Me.Druidic_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Druidic_lvl.TabIndex = 22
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
        Me.GroupBox5.Controls.Add(Me.help)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 138)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(200, 146)
        Me.GroupBox5.TabIndex = 50
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Controlls"
        '
        'CB_xls
        '
        Me.CB_xls.AutoSize = True
        Me.CB_xls.Location = New System.Drawing.Point(6, 99)
        Me.CB_xls.Name = "CB_xls"
        Me.CB_xls.Size = New System.Drawing.Size(168, 17)
        Me.CB_xls.TabIndex = 170
        Me.CB_xls.Text = "Use better but slower formulas"
        Me.CB_xls.UseVisualStyleBackColor = True
        '
        'calc_initialStats
        '
        Me.calc_initialStats.AutoSize = True
        Me.calc_initialStats.Location = New System.Drawing.Point(6, 81)
        Me.calc_initialStats.Name = "calc_initialStats"
        Me.calc_initialStats.Size = New System.Drawing.Size(147, 17)
        Me.calc_initialStats.TabIndex = 33
        Me.calc_initialStats.Text = "Calculate initial stat points"
        Me.calc_initialStats.UseVisualStyleBackColor = True
        '
        'MaxMods
        '
        Me.MaxMods.Location = New System.Drawing.Point(74, 120)
        Me.MaxMods.Name = "MaxMods"
        Me.MaxMods.Size = New System.Drawing.Size(67, 23)
        Me.MaxMods.TabIndex = 32
        Me.MaxMods.Text = "Max mods"
        Me.MaxMods.UseVisualStyleBackColor = True
        '
        'select_lvl
        '
        Me.select_lvl.Location = New System.Drawing.Point(74, 60)
        Me.select_lvl.Name = "select_lvl"
        Me.select_lvl.Size = New System.Drawing.Size(100, 20)
        Me.select_lvl.TabIndex = 2
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(6, 63)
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
        Me.select_profession.Location = New System.Drawing.Point(74, 37)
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
        Me.Label70.Location = New System.Drawing.Point(6, 40)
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
        Me.calculate.Location = New System.Drawing.Point(9, 120)
        Me.calculate.Name = "calculate"
        Me.calculate.Size = New System.Drawing.Size(59, 23)
        Me.calculate.TabIndex = 3
        Me.calculate.Text = "calculate"
        Me.calculate.UseVisualStyleBackColor = True
        '
        'help
        '
        Me.help.Location = New System.Drawing.Point(147, 120)
        Me.help.Name = "help"
        Me.help.Size = New System.Drawing.Size(47, 23)
        Me.help.TabIndex = 24
        Me.help.Text = "help"
        Me.help.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Weaponsmithing_lvl)
        Me.GroupBox6.Controls.Add(Me.Weaponsmithing_pm)
        Me.GroupBox6.Controls.Add(Me.weaponsmithing_mod)
        Me.GroupBox6.Controls.Add(Me.Label79)
        Me.GroupBox6.Controls.Add(Me.Armorsmithing_lvl)
        Me.GroupBox6.Controls.Add(Me.Label81)
        Me.GroupBox6.Controls.Add(Me.Fletching_lvl)
        Me.GroupBox6.Controls.Add(Me.Fletching_pm)
        Me.GroupBox6.Controls.Add(Me.Lapidary_pm)
        Me.GroupBox6.Controls.Add(Me.Label84)
        Me.GroupBox6.Controls.Add(Me.fletching_mod)
        Me.GroupBox6.Controls.Add(Me.armorsmithing_mod)
        Me.GroupBox6.Controls.Add(Me.Label85)
        Me.GroupBox6.Controls.Add(Me.Lapidary_lvl)
        Me.GroupBox6.Controls.Add(Me.Label86)
        Me.GroupBox6.Controls.Add(Me.tailoring_mod)
        Me.GroupBox6.Controls.Add(Me.lapidary_mod)
        Me.GroupBox6.Controls.Add(Me.Tailoring_pm)
        Me.GroupBox6.Controls.Add(Me.Armorsmithing_pm)
        Me.GroupBox6.Controls.Add(Me.Tailoring_lvl)
        Me.GroupBox6.Location = New System.Drawing.Point(424, 27)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(200, 130)
        Me.GroupBox6.TabIndex = 30
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Crafting"
        '
        'Weaponsmithing_lvl
        '
        Me.Weaponsmithing_lvl.Location = New System.Drawing.Point(96, 101)
        Me.Weaponsmithing_lvl.Name = "Weaponsmithing_lvl"
        Me.Weaponsmithing_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Weaponsmithing_lvl.TabIndex = 8
        '
        'Weaponsmithing_pm
        '
        Me.Weaponsmithing_pm.Location = New System.Drawing.Point(166, 104)
        Me.Weaponsmithing_pm.Name = "Weaponsmithing_pm"
        Me.Weaponsmithing_pm.Size = New System.Drawing.Size(30, 13)
        Me.Weaponsmithing_pm.TabIndex = 42
        Me.Weaponsmithing_pm.Text = "0"
        Me.Weaponsmithing_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'weaponsmithing_mod
        '
        Me.weaponsmithing_mod.Location = New System.Drawing.Point(131, 101)
        Me.weaponsmithing_mod.Name = "weaponsmithing_mod"
        Me.weaponsmithing_mod.Size = New System.Drawing.Size(30, 20)
        Me.weaponsmithing_mod.TabIndex = 9
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(6, 104)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(90, 13)
        Me.Label79.TabIndex = 40
        Me.Label79.Text = "Weaponsmithing"
        '
        'Armorsmithing_lvl
        '
        Me.Armorsmithing_lvl.Location = New System.Drawing.Point(96, 13)
        Me.Armorsmithing_lvl.Name = "Armorsmithing_lvl"
        Me.Armorsmithing_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Armorsmithing_lvl.TabIndex = 0
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(6, 16)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(90, 13)
        Me.Label81.TabIndex = 20
        Me.Label81.Text = "Armorsmithing"
        '
        'Fletching_lvl
        '
        Me.Fletching_lvl.Location = New System.Drawing.Point(96, 35)
        Me.Fletching_lvl.Name = "Fletching_lvl"
        Me.Fletching_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Fletching_lvl.TabIndex = 2
        '
        'Fletching_pm
        '
        Me.Fletching_pm.Location = New System.Drawing.Point(166, 38)
        Me.Fletching_pm.Name = "Fletching_pm"
        Me.Fletching_pm.Size = New System.Drawing.Size(30, 13)
        Me.Fletching_pm.TabIndex = 26
        Me.Fletching_pm.Text = "0"
        Me.Fletching_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lapidary_pm
        '
        Me.Lapidary_pm.Location = New System.Drawing.Point(166, 60)
        Me.Lapidary_pm.Name = "Lapidary_pm"
        Me.Lapidary_pm.Size = New System.Drawing.Size(30, 13)
        Me.Lapidary_pm.TabIndex = 30
        Me.Lapidary_pm.Text = "0"
        Me.Lapidary_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(6, 60)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(90, 13)
        Me.Label84.TabIndex = 28
        Me.Label84.Text = "Lapidary"
        '
        'fletching_mod
        '
        Me.fletching_mod.Location = New System.Drawing.Point(131, 35)
        Me.fletching_mod.Name = "fletching_mod"
        Me.fletching_mod.Size = New System.Drawing.Size(30, 20)
        Me.fletching_mod.TabIndex = 3
        '
        'armorsmithing_mod
        '
        Me.armorsmithing_mod.Location = New System.Drawing.Point(131, 13)
        Me.armorsmithing_mod.Name = "armorsmithing_mod"
        Me.armorsmithing_mod.Size = New System.Drawing.Size(30, 20)
        Me.armorsmithing_mod.TabIndex = 1
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(6, 82)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(90, 13)
        Me.Label85.TabIndex = 32
        Me.Label85.Text = "Tailoring"
        '
        'Lapidary_lvl
        '
        Me.Lapidary_lvl.Location = New System.Drawing.Point(96, 57)
        Me.Lapidary_lvl.Name = "Lapidary_lvl"
        Me.Lapidary_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Lapidary_lvl.TabIndex = 4
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(6, 38)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(90, 13)
        Me.Label86.TabIndex = 24
        Me.Label86.Text = "Fletching"
        '
        'tailoring_mod
        '
        Me.tailoring_mod.Location = New System.Drawing.Point(131, 79)
        Me.tailoring_mod.Name = "tailoring_mod"
        Me.tailoring_mod.Size = New System.Drawing.Size(30, 20)
        Me.tailoring_mod.TabIndex = 7
        '
        'lapidary_mod
        '
        Me.lapidary_mod.Location = New System.Drawing.Point(131, 57)
        Me.lapidary_mod.Name = "lapidary_mod"
        Me.lapidary_mod.Size = New System.Drawing.Size(30, 20)
        Me.lapidary_mod.TabIndex = 5
        '
        'Tailoring_pm
        '
        Me.Tailoring_pm.Location = New System.Drawing.Point(166, 82)
        Me.Tailoring_pm.Name = "Tailoring_pm"
        Me.Tailoring_pm.Size = New System.Drawing.Size(30, 13)
        Me.Tailoring_pm.TabIndex = 34
        Me.Tailoring_pm.Text = "0"
        Me.Tailoring_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Armorsmithing_pm
        '
        Me.Armorsmithing_pm.Location = New System.Drawing.Point(166, 16)
        Me.Armorsmithing_pm.Name = "Armorsmithing_pm"
        Me.Armorsmithing_pm.Size = New System.Drawing.Size(30, 13)
        Me.Armorsmithing_pm.TabIndex = 22
        Me.Armorsmithing_pm.Text = "0"
        Me.Armorsmithing_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tailoring_lvl
        '
        Me.Tailoring_lvl.Location = New System.Drawing.Point(96, 79)
        Me.Tailoring_lvl.Name = "Tailoring_lvl"
        Me.Tailoring_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Tailoring_lvl.TabIndex = 6
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Scouting_lvl)
        Me.GroupBox7.Controls.Add(Me.Scouting_pm)
        Me.GroupBox7.Controls.Add(Me.scouting_mod)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.Bargaining_lvl)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.Camping_lvl)
        Me.GroupBox7.Controls.Add(Me.Camping_pm)
        Me.GroupBox7.Controls.Add(Me.First_Aid_pm)
        Me.GroupBox7.Controls.Add(Me.Label64)
        Me.GroupBox7.Controls.Add(Me.camping_mod)
        Me.GroupBox7.Controls.Add(Me.bargaining_mod)
        Me.GroupBox7.Controls.Add(Me.Label65)
        Me.GroupBox7.Controls.Add(Me.First_Aid_lvl)
        Me.GroupBox7.Controls.Add(Me.Label66)
        Me.GroupBox7.Controls.Add(Me.lore_mod)
        Me.GroupBox7.Controls.Add(Me.first_aid_mod)
        Me.GroupBox7.Controls.Add(Me.Lore_pm)
        Me.GroupBox7.Controls.Add(Me.Bargaining_pm)
        Me.GroupBox7.Controls.Add(Me.Lore_lvl)
        Me.GroupBox7.Location = New System.Drawing.Point(424, 251)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(200, 130)
        Me.GroupBox7.TabIndex = 38
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Worldly"
        '
        'Scouting_lvl
        '
        Me.Scouting_lvl.Location = New System.Drawing.Point(96, 101)
        Me.Scouting_lvl.Name = "Scouting_lvl"
        Me.Scouting_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Scouting_lvl.TabIndex = 9
        '
        'Scouting_pm
        '
        Me.Scouting_pm.Location = New System.Drawing.Point(166, 104)
        Me.Scouting_pm.Name = "Scouting_pm"
        Me.Scouting_pm.Size = New System.Drawing.Size(30, 13)
        Me.Scouting_pm.TabIndex = 42
        Me.Scouting_pm.Text = "0"
        Me.Scouting_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'scouting_mod
        '
        Me.scouting_mod.Location = New System.Drawing.Point(131, 101)
        Me.scouting_mod.Name = "scouting_mod"
        Me.scouting_mod.Size = New System.Drawing.Size(30, 20)
        Me.scouting_mod.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 13)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Scouting"
        '
        'Bargaining_lvl
        '
        Me.Bargaining_lvl.Location = New System.Drawing.Point(96, 13)
        Me.Bargaining_lvl.Name = "Bargaining_lvl"
        Me.Bargaining_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Bargaining_lvl.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Bargaining"
        '
        'Camping_lvl
        '
        Me.Camping_lvl.Location = New System.Drawing.Point(96, 35)
        Me.Camping_lvl.Name = "Camping_lvl"
        Me.Camping_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Camping_lvl.TabIndex = 3
        '
        'Camping_pm
        '
        Me.Camping_pm.Location = New System.Drawing.Point(166, 38)
        Me.Camping_pm.Name = "Camping_pm"
        Me.Camping_pm.Size = New System.Drawing.Size(30, 13)
        Me.Camping_pm.TabIndex = 26
        Me.Camping_pm.Text = "0"
        Me.Camping_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'First_Aid_pm
        '
        Me.First_Aid_pm.Location = New System.Drawing.Point(166, 60)
        Me.First_Aid_pm.Name = "First_Aid_pm"
        Me.First_Aid_pm.Size = New System.Drawing.Size(30, 13)
        Me.First_Aid_pm.TabIndex = 30
        Me.First_Aid_pm.Text = "0"
        Me.First_Aid_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(6, 60)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(90, 13)
        Me.Label64.TabIndex = 28
        Me.Label64.Text = "First Aid"
        '
        'camping_mod
        '
        Me.camping_mod.Location = New System.Drawing.Point(131, 35)
        Me.camping_mod.Name = "camping_mod"
        Me.camping_mod.Size = New System.Drawing.Size(30, 20)
        Me.camping_mod.TabIndex = 4
        '
        'bargaining_mod
        '
        Me.bargaining_mod.Location = New System.Drawing.Point(131, 13)
        Me.bargaining_mod.Name = "bargaining_mod"
        Me.bargaining_mod.Size = New System.Drawing.Size(30, 20)
        Me.bargaining_mod.TabIndex = 2
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(6, 82)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(90, 13)
        Me.Label65.TabIndex = 32
        Me.Label65.Text = "Lore"
        '
        'First_Aid_lvl
        '
        Me.First_Aid_lvl.Location = New System.Drawing.Point(96, 57)
        Me.First_Aid_lvl.Name = "First_Aid_lvl"
        Me.First_Aid_lvl.Size = New System.Drawing.Size(30, 20)
        Me.First_Aid_lvl.TabIndex = 5
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(6, 38)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(90, 13)
        Me.Label66.TabIndex = 24
        Me.Label66.Text = "Camping"
        '
        'lore_mod
        '
        Me.lore_mod.Location = New System.Drawing.Point(131, 79)
        Me.lore_mod.Name = "lore_mod"
        Me.lore_mod.Size = New System.Drawing.Size(30, 20)
        Me.lore_mod.TabIndex = 8
        '
        'first_aid_mod
        '
        Me.first_aid_mod.Location = New System.Drawing.Point(131, 57)
        Me.first_aid_mod.Name = "first_aid_mod"
        Me.first_aid_mod.Size = New System.Drawing.Size(30, 20)
        Me.first_aid_mod.TabIndex = 6
        '
        'Lore_pm
        '
        Me.Lore_pm.Location = New System.Drawing.Point(166, 82)
        Me.Lore_pm.Name = "Lore_pm"
        Me.Lore_pm.Size = New System.Drawing.Size(30, 13)
        Me.Lore_pm.TabIndex = 34
        Me.Lore_pm.Text = "0"
        Me.Lore_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Bargaining_pm
        '
        Me.Bargaining_pm.Location = New System.Drawing.Point(166, 16)
        Me.Bargaining_pm.Name = "Bargaining_pm"
        Me.Bargaining_pm.Size = New System.Drawing.Size(30, 13)
        Me.Bargaining_pm.TabIndex = 22
        Me.Bargaining_pm.Text = "0"
        Me.Bargaining_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lore_lvl
        '
        Me.Lore_lvl.Location = New System.Drawing.Point(96, 79)
        Me.Lore_lvl.Name = "Lore_lvl"
        Me.Lore_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Lore_lvl.TabIndex = 7
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Herbalism_lvl)
        Me.GroupBox8.Controls.Add(Me.Label71)
        Me.GroupBox8.Controls.Add(Me.Hunting_lvl)
        Me.GroupBox8.Controls.Add(Me.Hunting_pm)
        Me.GroupBox8.Controls.Add(Me.Mining_pm)
        Me.GroupBox8.Controls.Add(Me.Label74)
        Me.GroupBox8.Controls.Add(Me.hunting_mod)
        Me.GroupBox8.Controls.Add(Me.herbalism_mod)
        Me.GroupBox8.Controls.Add(Me.Mining_lvl)
        Me.GroupBox8.Controls.Add(Me.Label77)
        Me.GroupBox8.Controls.Add(Me.mining_mod)
        Me.GroupBox8.Controls.Add(Me.Herbalism_pm)
        Me.GroupBox8.Location = New System.Drawing.Point(424, 163)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(200, 82)
        Me.GroupBox8.TabIndex = 35
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Gathering"
        '
        'Herbalism_lvl
        '
        Me.Herbalism_lvl.Location = New System.Drawing.Point(96, 13)
        Me.Herbalism_lvl.Name = "Herbalism_lvl"
        Me.Herbalism_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Herbalism_lvl.TabIndex = 1
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(6, 16)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(90, 13)
        Me.Label71.TabIndex = 20
        Me.Label71.Text = "Herbalism"
        '
        'Hunting_lvl
        '
        Me.Hunting_lvl.Location = New System.Drawing.Point(96, 35)
        Me.Hunting_lvl.Name = "Hunting_lvl"
        Me.Hunting_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Hunting_lvl.TabIndex = 3
        '
        'Hunting_pm
        '
        Me.Hunting_pm.Location = New System.Drawing.Point(166, 38)
        Me.Hunting_pm.Name = "Hunting_pm"
        Me.Hunting_pm.Size = New System.Drawing.Size(30, 13)
        Me.Hunting_pm.TabIndex = 26
        Me.Hunting_pm.Text = "0"
        Me.Hunting_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mining_pm
        '
        Me.Mining_pm.Location = New System.Drawing.Point(166, 60)
        Me.Mining_pm.Name = "Mining_pm"
        Me.Mining_pm.Size = New System.Drawing.Size(30, 13)
        Me.Mining_pm.TabIndex = 30
        Me.Mining_pm.Text = "0"
        Me.Mining_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(6, 60)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(90, 13)
        Me.Label74.TabIndex = 28
        Me.Label74.Text = "Mining"
        '
        'hunting_mod
        '
        Me.hunting_mod.Location = New System.Drawing.Point(131, 35)
        Me.hunting_mod.Name = "hunting_mod"
        Me.hunting_mod.Size = New System.Drawing.Size(30, 20)
        Me.hunting_mod.TabIndex = 4
        '
        'herbalism_mod
        '
        Me.herbalism_mod.Location = New System.Drawing.Point(131, 13)
        Me.herbalism_mod.Name = "herbalism_mod"
        Me.herbalism_mod.Size = New System.Drawing.Size(30, 20)
        Me.herbalism_mod.TabIndex = 2
        '
        'Mining_lvl
        '
        Me.Mining_lvl.Location = New System.Drawing.Point(96, 57)
        Me.Mining_lvl.Name = "Mining_lvl"
        Me.Mining_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Mining_lvl.TabIndex = 5
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(6, 38)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(90, 13)
        Me.Label77.TabIndex = 24
        Me.Label77.Text = "Hunting"
        '
        'mining_mod
        '
        Me.mining_mod.Location = New System.Drawing.Point(131, 57)
        Me.mining_mod.Name = "mining_mod"
        Me.mining_mod.Size = New System.Drawing.Size(30, 20)
        Me.mining_mod.TabIndex = 6
        '
        'Herbalism_pm
        '
        Me.Herbalism_pm.Location = New System.Drawing.Point(166, 16)
        Me.Herbalism_pm.Name = "Herbalism_pm"
        Me.Herbalism_pm.Size = New System.Drawing.Size(30, 13)
        Me.Herbalism_pm.TabIndex = 22
        Me.Herbalism_pm.Text = "0"
        Me.Herbalism_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Aeolandis_lvl)
        Me.GroupBox9.Controls.Add(Me.Heiroform_lvl)
        Me.GroupBox9.Controls.Add(Me.Heiroform_pm)
        Me.GroupBox9.Controls.Add(Me.aeolandis_mod)
        Me.GroupBox9.Controls.Add(Me.heiroform_mod)
        Me.GroupBox9.Controls.Add(Me.Label89)
        Me.GroupBox9.Controls.Add(Me.Label91)
        Me.GroupBox9.Controls.Add(Me.Aeolandis_pm)
        Me.GroupBox9.Controls.Add(Me.Runic_lvl)
        Me.GroupBox9.Controls.Add(Me.Praxic_lvl)
        Me.GroupBox9.Controls.Add(Me.Runic_pm)
        Me.GroupBox9.Controls.Add(Me.Praxic_pm)
        Me.GroupBox9.Controls.Add(Me.old_praxic_mod)
        Me.GroupBox9.Controls.Add(Me.praxic_mod)
        Me.GroupBox9.Controls.Add(Me.runic_mod)
        Me.GroupBox9.Controls.Add(Me.Label97)
        Me.GroupBox9.Controls.Add(Me.Old_Praxic_lvl)
        Me.GroupBox9.Controls.Add(Me.Label99)
        Me.GroupBox9.Controls.Add(Me.Label100)
        Me.GroupBox9.Controls.Add(Me.high_gundis_mod)
        Me.GroupBox9.Controls.Add(Me.Label101)
        Me.GroupBox9.Controls.Add(Me.Old_Praxic_pm)
        Me.GroupBox9.Controls.Add(Me.High_Gundis_pm)
        Me.GroupBox9.Controls.Add(Me.High_Gundis_lvl)
        Me.GroupBox9.Location = New System.Drawing.Point(424, 387)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(200, 151)
        Me.GroupBox9.TabIndex = 43
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Languages"
        '
        'Aeolandis_lvl
        '
        Me.Aeolandis_lvl.Location = New System.Drawing.Point(96, 13)
        Me.Aeolandis_lvl.Name = "Aeolandis_lvl"
        Me.Aeolandis_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Aeolandis_lvl.TabIndex = 43
        '
        'Heiroform_lvl
        '
        Me.Heiroform_lvl.Location = New System.Drawing.Point(96, 35)
        Me.Heiroform_lvl.Name = "Heiroform_lvl"
        Me.Heiroform_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Heiroform_lvl.TabIndex = 44
        '
        'Heiroform_pm
        '
        Me.Heiroform_pm.Location = New System.Drawing.Point(166, 38)
        Me.Heiroform_pm.Name = "Heiroform_pm"
        Me.Heiroform_pm.Size = New System.Drawing.Size(30, 13)
        Me.Heiroform_pm.TabIndex = 98
        Me.Heiroform_pm.Text = "0"
        Me.Heiroform_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aeolandis_mod
        '
        Me.aeolandis_mod.Location = New System.Drawing.Point(131, 13)
        Me.aeolandis_mod.Name = "aeolandis_mod"
        Me.aeolandis_mod.Size = New System.Drawing.Size(30, 20)
        Me.aeolandis_mod.TabIndex = 93
        '
        'heiroform_mod
        '
        Me.heiroform_mod.Location = New System.Drawing.Point(131, 35)
        Me.heiroform_mod.Name = "heiroform_mod"
        Me.heiroform_mod.Size = New System.Drawing.Size(30, 20)
        Me.heiroform_mod.TabIndex = 97
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(6, 38)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(90, 13)
        Me.Label89.TabIndex = 96
        Me.Label89.Text = "Heiroform"
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(6, 16)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(90, 13)
        Me.Label91.TabIndex = 92
        Me.Label91.Text = "Aeolandis"
        '
        'Aeolandis_pm
        '
        Me.Aeolandis_pm.Location = New System.Drawing.Point(166, 16)
        Me.Aeolandis_pm.Name = "Aeolandis_pm"
        Me.Aeolandis_pm.Size = New System.Drawing.Size(30, 13)
        Me.Aeolandis_pm.TabIndex = 94
        Me.Aeolandis_pm.Text = "0"
        Me.Aeolandis_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Runic_lvl
        '
        Me.Runic_lvl.Location = New System.Drawing.Point(96, 123)
        Me.Runic_lvl.Name = "Runic_lvl"
        Me.Runic_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Runic_lvl.TabIndex = 48
        '
        'Praxic_lvl
        '
        Me.Praxic_lvl.Location = New System.Drawing.Point(96, 101)
        Me.Praxic_lvl.Name = "Praxic_lvl"
        Me.Praxic_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Praxic_lvl.TabIndex = 47
        '
        'Runic_pm
        '
        Me.Runic_pm.Location = New System.Drawing.Point(166, 126)
        Me.Runic_pm.Name = "Runic_pm"
        Me.Runic_pm.Size = New System.Drawing.Size(30, 13)
        Me.Runic_pm.TabIndex = 114
        Me.Runic_pm.Text = "0"
        Me.Runic_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Praxic_pm
        '
        Me.Praxic_pm.Location = New System.Drawing.Point(166, 104)
        Me.Praxic_pm.Name = "Praxic_pm"
        Me.Praxic_pm.Size = New System.Drawing.Size(30, 13)
        Me.Praxic_pm.TabIndex = 110
        Me.Praxic_pm.Text = "0"
        Me.Praxic_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'old_praxic_mod
        '
        Me.old_praxic_mod.Location = New System.Drawing.Point(131, 79)
        Me.old_praxic_mod.Name = "old_praxic_mod"
        Me.old_praxic_mod.Size = New System.Drawing.Size(30, 20)
        Me.old_praxic_mod.TabIndex = 105
        '
        'praxic_mod
        '
        Me.praxic_mod.Location = New System.Drawing.Point(131, 101)
        Me.praxic_mod.Name = "praxic_mod"
        Me.praxic_mod.Size = New System.Drawing.Size(30, 20)
        Me.praxic_mod.TabIndex = 109
        '
        'runic_mod
        '
        Me.runic_mod.Location = New System.Drawing.Point(131, 123)
        Me.runic_mod.Name = "runic_mod"
        Me.runic_mod.Size = New System.Drawing.Size(30, 20)
        Me.runic_mod.TabIndex = 113
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(6, 60)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(90, 13)
        Me.Label97.TabIndex = 100
        Me.Label97.Text = "High Gundis"
        '
        'Old_Praxic_lvl
        '
        Me.Old_Praxic_lvl.Location = New System.Drawing.Point(96, 79)
        Me.Old_Praxic_lvl.Name = "Old_Praxic_lvl"
        Me.Old_Praxic_lvl.Size = New System.Drawing.Size(30, 20)
        Me.Old_Praxic_lvl.TabIndex = 46
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(6, 104)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(90, 13)
        Me.Label99.TabIndex = 108
        Me.Label99.Text = "Praxic"
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(6, 126)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(90, 13)
        Me.Label100.TabIndex = 112
        Me.Label100.Text = "Runic"
        '
        'high_gundis_mod
        '
        Me.high_gundis_mod.Location = New System.Drawing.Point(131, 57)
        Me.high_gundis_mod.Name = "high_gundis_mod"
        Me.high_gundis_mod.Size = New System.Drawing.Size(30, 20)
        Me.high_gundis_mod.TabIndex = 101
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(6, 82)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(90, 13)
        Me.Label101.TabIndex = 104
        Me.Label101.Text = "Old Praxic"
        '
        'Old_Praxic_pm
        '
        Me.Old_Praxic_pm.Location = New System.Drawing.Point(166, 82)
        Me.Old_Praxic_pm.Name = "Old_Praxic_pm"
        Me.Old_Praxic_pm.Size = New System.Drawing.Size(30, 13)
        Me.Old_Praxic_pm.TabIndex = 106
        Me.Old_Praxic_pm.Text = "0"
        Me.Old_Praxic_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'High_Gundis_pm
        '
        Me.High_Gundis_pm.Location = New System.Drawing.Point(166, 60)
        Me.High_Gundis_pm.Name = "High_Gundis_pm"
        Me.High_Gundis_pm.Size = New System.Drawing.Size(30, 13)
        Me.High_Gundis_pm.TabIndex = 102
        Me.High_Gundis_pm.Text = "0"
        Me.High_Gundis_pm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'High_Gundis_lvl
        '
        Me.High_Gundis_lvl.Location = New System.Drawing.Point(96, 57)
        Me.High_Gundis_lvl.Name = "High_Gundis_lvl"
        Me.High_Gundis_lvl.Size = New System.Drawing.Size(30, 20)
        Me.High_Gundis_lvl.TabIndex = 45
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Mods_per_school)
        Me.GroupBox12.Controls.Add(Me.Single_spellschool)
        Me.GroupBox12.Location = New System.Drawing.Point(424, 544)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(200, 77)
        Me.GroupBox12.TabIndex = 153
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Mods per spellschool:"
        '
        'Mods_per_school
        '
        Me.Mods_per_school.Location = New System.Drawing.Point(9, 43)
        Me.Mods_per_school.Name = "Mods_per_school"
        Me.Mods_per_school.Size = New System.Drawing.Size(185, 13)
        Me.Mods_per_school.TabIndex = 1
        '
        'Single_spellschool
        '
        Me.Single_spellschool.FormattingEnabled = True
        Me.Single_spellschool.Items.AddRange(New Object() {"Bardic Strength", "Bardic Intelligence", "Conjuring Might", "Druidic Strength", "Druidic Grace", "Druidic Predator", "Illusion", "Necromancy", "Shamanic", "Summoning Insight", "Summoning Might"})
        Me.Single_spellschool.Location = New System.Drawing.Point(9, 19)
        Me.Single_spellschool.Name = "Single_spellschool"
        Me.Single_spellschool.Size = New System.Drawing.Size(185, 21)
        Me.Single_spellschool.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(227, 627)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 154
        Me.Button1.Text = "Debug"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Gainsboro
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ControllsToolStripMenuItem, Me.EquipmentToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(636, 24)
        Me.MenuStrip1.TabIndex = 155
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.CloseToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FileToolStripMenuItem.ShowShortcutKeys = False
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(149, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ControllsToolStripMenuItem
        '
        Me.ControllsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalculateToolStripMenuItem, Me.MaxModsToolStripMenuItem, Me.SubstractModsToolStripMenuItem})
        Me.ControllsToolStripMenuItem.Name = "ControllsToolStripMenuItem"
        Me.ControllsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ControllsToolStripMenuItem.Text = "Controlls"
        '
        'CalculateToolStripMenuItem
        '
        Me.CalculateToolStripMenuItem.Name = "CalculateToolStripMenuItem"
        Me.CalculateToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CalculateToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.CalculateToolStripMenuItem.Text = "&Calculate"
        '
        'MaxModsToolStripMenuItem
        '
        Me.MaxModsToolStripMenuItem.Name = "MaxModsToolStripMenuItem"
        Me.MaxModsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.MaxModsToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.MaxModsToolStripMenuItem.Text = "&Max Mods"
        '
        'EquipmentToolStripMenuItem
        '
        Me.EquipmentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Equipment1ToolStripMenuItem, Me.Equipment2ToolStripMenuItem, Me.Equipment3ToolStripMenuItem, Me.Equipment4ToolStripMenuItem, Me.Equipment5ToolStripMenuItem, Me.Equipment6ToolStripMenuItem, Me.Equipment7ToolStripMenuItem, Me.Equipment8ToolStripMenuItem, Me.Equipment9ToolStripMenuItem, Me.Equipment10ToolStripMenuItem})
        Me.EquipmentToolStripMenuItem.Name = "EquipmentToolStripMenuItem"
        Me.EquipmentToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.EquipmentToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.EquipmentToolStripMenuItem.Text = "&Equipment"
        Me.EquipmentToolStripMenuItem.Visible = False
        '
        'Equipment1ToolStripMenuItem
        '
        Me.Equipment1ToolStripMenuItem.Name = "Equipment1ToolStripMenuItem"
        Me.Equipment1ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.Equipment1ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Equipment1ToolStripMenuItem.Text = "Equipment&1"
        '
        'Equipment2ToolStripMenuItem
        '
        Me.Equipment2ToolStripMenuItem.Name = "Equipment2ToolStripMenuItem"
        Me.Equipment2ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.Equipment2ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Equipment2ToolStripMenuItem.Text = "Equipment&2"
        '
        'Equipment3ToolStripMenuItem
        '
        Me.Equipment3ToolStripMenuItem.Name = "Equipment3ToolStripMenuItem"
        Me.Equipment3ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.Equipment3ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Equipment3ToolStripMenuItem.Text = "Equipment&3"
        '
        'Equipment4ToolStripMenuItem
        '
        Me.Equipment4ToolStripMenuItem.Name = "Equipment4ToolStripMenuItem"
        Me.Equipment4ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.Equipment4ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Equipment4ToolStripMenuItem.Text = "Equipment&4"
        '
        'Equipment5ToolStripMenuItem
        '
        Me.Equipment5ToolStripMenuItem.Name = "Equipment5ToolStripMenuItem"
        Me.Equipment5ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D5), System.Windows.Forms.Keys)
        Me.Equipment5ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Equipment5ToolStripMenuItem.Text = "Equipment&5"
        '
        'Equipment6ToolStripMenuItem
        '
        Me.Equipment6ToolStripMenuItem.Name = "Equipment6ToolStripMenuItem"
        Me.Equipment6ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D6), System.Windows.Forms.Keys)
        Me.Equipment6ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Equipment6ToolStripMenuItem.Text = "Equipment&6"
        '
        'Equipment7ToolStripMenuItem
        '
        Me.Equipment7ToolStripMenuItem.Name = "Equipment7ToolStripMenuItem"
        Me.Equipment7ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D7), System.Windows.Forms.Keys)
        Me.Equipment7ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Equipment7ToolStripMenuItem.Text = "Equipment&7"
        '
        'Equipment8ToolStripMenuItem
        '
        Me.Equipment8ToolStripMenuItem.Name = "Equipment8ToolStripMenuItem"
        Me.Equipment8ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D8), System.Windows.Forms.Keys)
        Me.Equipment8ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Equipment8ToolStripMenuItem.Text = "Equipment&8"
        '
        'Equipment9ToolStripMenuItem
        '
        Me.Equipment9ToolStripMenuItem.Name = "Equipment9ToolStripMenuItem"
        Me.Equipment9ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D9), System.Windows.Forms.Keys)
        Me.Equipment9ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Equipment9ToolStripMenuItem.Text = "Equipment&9"
        '
        'Equipment10ToolStripMenuItem
        '
        Me.Equipment10ToolStripMenuItem.Name = "Equipment10ToolStripMenuItem"
        Me.Equipment10ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D0), System.Windows.Forms.Keys)
        Me.Equipment10ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Equipment10ToolStripMenuItem.Text = "Equipment1&0"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'OpenFD
        '
        Me.OpenFD.FileName = "OpenFD"
        '
        'SubstractModsToolStripMenuItem
        '
        Me.SubstractModsToolStripMenuItem.Name = "SubstractModsToolStripMenuItem"
        Me.SubstractModsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SubstractModsToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.SubstractModsToolStripMenuItem.Text = "&Substract Mods"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(636, 656)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Rubies of Eventide character planner by Quillwright"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


#End Region

End Class
