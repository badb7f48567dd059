' Declares a Windows Forms window class, marked as designer-generated, that holds its controls as
' fields: text boxes, labels, combo boxes, buttons, check boxes, group boxes, a menu strip with
' its items, and an open and a save file dialog. It also holds private Integer and String arrays
' and a Boolean flag. None of these fields has an initializer, so every reference-typed field
' starts as Nothing and the flag starts as False until something assigns them. The WithEvents
' fields let handlers written with Handles clauses attach to whatever control is currently stored
' in the field.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly. WithEvents means
    ''' that assigning a new control to a field detaches Handles-clause handlers from the old
    ''' instance and attaches them to the new one. Assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents Hunting_lvl As System.Windows.Forms.TextBox
    Friend WithEvents Hunting_pm As System.Windows.Forms.Label
    Friend WithEvents Mining_pm As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.Text is always a String, so any numeric use of these boxes needs a conversion that
    ''' must cope with empty or non-numeric text. For example, Integer.Parse throws on "" while
    ''' Integer.TryParse returns False and yields 0.
    ''' </summary>
    Friend WithEvents hunting_mod As System.Windows.Forms.TextBox
    Friend WithEvents herbalism_mod As System.Windows.Forms.TextBox
    Friend WithEvents Mining_lvl As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents mining_mod As System.Windows.Forms.TextBox
    Friend WithEvents Herbalism_pm As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox only draws a captioned frame and acts as parent for the controls placed inside
    ''' it. Moving or hiding it moves or hides those children too.
    ''' </summary>
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Aeolandis_lvl As System.Windows.Forms.TextBox
    Friend WithEvents Heiroform_lvl As System.Windows.Forms.TextBox
    Friend WithEvents Heiroform_pm As System.Windows.Forms.Label
    Friend WithEvents aeolandis_mod As System.Windows.Forms.TextBox
    Friend WithEvents heiroform_mod As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Aeolandis_pm As System.Windows.Forms.Label
    Friend WithEvents Runic_lvl As System.Windows.Forms.TextBox
    Friend WithEvents Praxic_lvl As System.Windows.Forms.TextBox
    Friend WithEvents Runic_pm As System.Windows.Forms.Label
    Friend WithEvents Praxic_pm As System.Windows.Forms.Label
    Friend WithEvents old_praxic_mod As System.Windows.Forms.TextBox
    Friend WithEvents praxic_mod As System.Windows.Forms.TextBox
    Friend WithEvents runic_mod As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Old_Praxic_lvl As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents high_gundis_mod As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Old_Praxic_pm As System.Windows.Forms.Label
    Friend WithEvents High_Gundis_pm As System.Windows.Forms.Label
    Friend WithEvents High_Gundis_lvl As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ComboBox reports SelectedIndex -1 and SelectedItem Nothing while no entry is chosen, so
    ''' reading a selection must allow for that case.
    ''' </summary>
    Friend WithEvents select_race As System.Windows.Forms.ComboBox
    Friend WithEvents select_profession As System.Windows.Forms.ComboBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the other text boxes, this holds a String, so a level typed here has to be converted
    ''' before any arithmetic.
    ''' </summary>
    Friend WithEvents select_lvl As System.Windows.Forms.TextBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Button raises Click both when pressed and when PerformClick is called, so menu items can
    ''' reuse the same handler path.
    ''' </summary>
    Friend WithEvents Calculate_chance As System.Windows.Forms.Button
    Friend WithEvents PercentChance As System.Windows.Forms.Label
    Friend WithEvents spell_cost_input As System.Windows.Forms.TextBox
    Friend WithEvents armor_enc_input As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents MaxMods As System.Windows.Forms.Button
    Friend WithEvents Strength_init As System.Windows.Forms.TextBox
    Friend WithEvents Constitution_init As System.Windows.Forms.TextBox
    Friend WithEvents Dexterity_init As System.Windows.Forms.TextBox
    Friend WithEvents Intelligence_init As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents r_Profession As System.Windows.Forms.Label
    Friend WithEvents r_Race As System.Windows.Forms.Label
    Friend WithEvents r_dpspend As System.Windows.Forms.Label
    Friend WithEvents r_HP As System.Windows.Forms.Label
    Friend WithEvents r_enc As System.Windows.Forms.Label
    Friend WithEvents r_Intelligence As System.Windows.Forms.Label
    Friend WithEvents r_statpoints_left As System.Windows.Forms.Label
    Friend WithEvents r_dpleft As System.Windows.Forms.Label
    ''' <summary>
    ''' A CheckBox starts with Checked False unless set otherwise. CheckedChanged fires only when
    ''' the value actually changes, not when it is set to its current value.
    ''' </summary>
    Friend WithEvents calc_initialStats As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents r_Constitution As System.Windows.Forms.Label
    Friend WithEvents r_Dexterity As System.Windows.Forms.Label
    Friend WithEvents r_Strength As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents r_MP As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' These combo boxes share the SelectedIndex -1 rule noted above. With DropDownStyle left at
    ''' DropDown, Text can also hold typed text that matches no item.
    ''' </summary>
    Friend WithEvents spellschool_input As System.Windows.Forms.ComboBox
    Friend WithEvents Single_spellschool As System.Windows.Forms.ComboBox
    Friend WithEvents Mods_per_school As System.Windows.Forms.Label
    Friend WithEvents all_results As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' The MenuStrip owns its ToolStripMenuItem entries; each item raises Click when chosen.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Although named like a menu item, this field is typed as a ToolStripSeparator, which draws a
    ''' divider line inside the menu.
    ''' </summary>
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControllsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaxModsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EquipmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Equipment1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Equipment2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Equipment3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Equipment4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Equipment5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Equipment6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Equipment7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Equipment8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Equipment9ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Equipment10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ShowDialog on either dialog returns DialogResult.OK only when the user confirms. FileName
    ''' then holds the chosen path; on Cancel it should not be trusted as a new choice.
    ''' </summary>
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFD As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' This check box follows the same Checked and CheckedChanged rules as calc_initialStats.
    ''' </summary>
    Friend WithEvents CB_xls As System.Windows.Forms.CheckBox
    Friend WithEvents SubstractModsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#Region "Globals"

    ''' <summary>
    ''' Inside this class an unqualified Debug binds to this Boolean field rather than to
    ''' System.Diagnostics.Debug, so that class must be written with its namespace here. The flag
    ''' starts as False.
    ''' </summary>
    Private Debug As Boolean

    ''' <summary>
    ''' Declared without bounds, this holds Nothing until an array is assigned or ReDim sizes it.
    ''' Indexing it or reading Length before then throws NullReferenceException.
    ''' </summary>
    Private lvlDP() As Integer

    ''' <summary>
    ''' Same rule as lvlDP. After sizing, each String element is Nothing rather than "", so string
    ''' methods on an unset element throw.
    ''' </summary>
    Private Profession() As String

    ''' <summary>
    ''' As declared this holds Nothing, not a zero-length array. Is Nothing is True and Length
    ''' throws, whereas a zero-length array would report Length 0.
    ''' </summary>
    Private EmptyArray() As Integer

    ''' <summary>
    ''' Each of these race arrays is Nothing until assigned. Arrays are reference types, so
    ''' assigning one of these fields to another variable shares the same instance, and writes
    ''' through either are seen by both.
    ''' </summary>
    Private Dwarf() As Integer
    Private Elf() As Integer
    Private Gnome() As Integer
    Private Human() As Integer
    Private Leshy() As Integer
    Private Ogre() As Integer
    Private Orc() As Integer

    ''' <summary>
    ''' The profession arrays follow the same rules: Nothing until assigned, and shared rather than
    ''' copied on assignment. Integer elements of a newly sized array start at 0.
    ''' </summary>
    Private Adventurer() As Integer
    Private Alchemist() As Integer
    Private Archer() As Integer
    Private Armorsmith() As Integer
    Private Armsman() As Integer
    Private Artificer() As Integer
    Private Assassin() As Integer
    Private Axeman() As Integer
    Private Bandit() As Integer
    Private Barbarian() As Integer
    Private Barber() As Integer
    Private Bard() As Integer
    Private Berserker() As Integer
    Private Blacksmith() As Integer
    Private Bombadier() As Integer
    Private Bowyer() As Integer
    Private Brawler() As Integer
    Private Brewer() As Integer
    Private Cabalist() As Integer
    Private Calligrapher() As Integer
    Private Cavalier() As Integer
    Private Cleric() As Integer
    Private Commoner() As Integer
    Private Conjurer() As Integer
    Private Crafter() As Integer
    Private Crossbowman() As Integer
    Private Dark_Paladin() As Integer
    Private Demiurge() As Integer
    Private Diabolist() As Integer
    Private Druid() As Integer
    Private Duelist() As Integer
    Private Empyreal() As Integer
    Private Enchanter() As Integer
    Private Engineer() As Integer
    Private Etherialist() As Integer
    Private Explorer() As Integer
    Private Fletcher() As Integer
    Private Friar() As Integer
    Private Geomancer() As Integer
    Private Gladiator() As Integer
    Private Healer() As Integer
    Private Herbalist() As Integer
    Private Highlander() As Integer
    Private Hunter() As Integer
    Private Huntsman() As Integer
    Private Illusionist() As Integer
    Private Infernalist() As Integer
    Private Jeweler() As Integer
    Private Linguist() As Integer
    Private Lumberjack() As Integer
    Private Mage() As Integer
    Private Magician() As Integer
    Private Marksman() As Integer
    Private Mercenary() As Integer
    Private Merchant() As Integer
    Private Miner() As Integer
    Private Minstrel() As Integer
    Private Monk() As Integer
    Private Muse() As Integer
    Private Mystic() As Integer
    Private Necromancer() As Integer
    Private Outlaw() As Integer
    Private Paladin() As Integer
    Private Peasant() As Integer
    Private Performer() As Integer
    Private Philosopher() As Integer
    Private Pikeman() As Integer
    Private Poet() As Integer
    Private Prestidigitator() As Integer
    Private Pugilist() As Integer
    Private Ranger() As Integer
    Private Rogue() As Integer
    Private Sage() As Integer
    Private Scholar() As Integer
    Private Scoundrel() As Integer
    Private Scout() As Integer
    Private Scribe() As Integer
    Private Seer() As Integer
    Private Shaman() As Integer
    Private Skald() As Integer
    Private Slinger() As Integer
    Private Soldier() As Integer
    Private Sorcerer() As Integer
    Private Squire() As Integer
    Private Summoner() As Integer
    Private Swashbuckler() As Integer
    Private Sycophant() As Integer
    Private Tailor() As Integer
    Private Templar() As Integer
    Private Thaumaturgist() As Integer
    Private Theurge() As Integer
    Private Thief() As Integer
    Private Tinker() As Integer
    Private Troubadour() As Integer
    Private Viking() As Integer
    Private Vintner() As Integer
    Private Warden() As Integer
    Private Warrior() As Integer
    Private Weaponsmith() As Integer
    Private Witch() As Integer
    Private Wizard() As Integer
    Private Woodsman() As Integer
    Private Zealot() As Integer


#End Region
End Class
