''' <summary>
''' Tests the mod tools: Max mods fills common mod values after an info dialog, Substract lowers
''' skills by their mods, a spell line shows its stat mods, and the chance to cast follows the
''' school, intelligence, spellcraft and armor.
''' </summary>
Public Class ModsTests
    Inherits PlannerTest

    <Fact>
    Public Sub MaxModsButtonAndMenuExplainThenFillCommonMods()
        Assert.Equal("Max mods info", Answering("OK", Sub() Click("MaxMods")))
        Assert.Equal({"132", "116"}, {Ctl("Strength_mod").Text, Ctl("sword_mod").Text})
        ' Clearing both boxes shows the menu item fills them again on its own.
        Enter("Strength_mod", "", "sword_mod", "")
        Assert.Equal("Max mods info", Answering("OK", Sub() Menu("MaxModsToolStripMenuItem").PerformClick()))
        Assert.Equal({"132", "116"}, {Ctl("Strength_mod").Text, Ctl("sword_mod").Text})
    End Sub

    <Fact>
    Public Sub SubstractModsLowersEachSkillButNotBelowZero()
        Enter("Sword_lvl", "100", "sword_mod", "30", "Axe_lvl", "10", "axe_mod", "30", "Strength_lvl", "100", "Strength_mod", "30")
        Menu("SubstractModsToolStripMenuItem").PerformClick()
        ' Sword 100 - 30 = 70, Axe 10 - 30 stops at 0, and Strength keeps 100 despite its mod.
        Assert.Equal({"70", "0", "100"}, {Ctl("Sword_lvl").Text, Ctl("Axe_lvl").Text, Ctl("Strength_lvl").Text})
    End Sub

    <Fact>
    Public Sub SpellschoolShowsTheModsItsSpellLineGives()
        Enter("Conjuring_lvl", "30")
        DirectCast(Ctl("Single_spellschool"), ComboBox).SelectedItem = "Conjuring Might"
        ' Rank 3 of the 30 line: +3 Str and Con, and half of it off Dex, -1.5 rounding to -2.
        Assert.Equal("Str: 3 Int: 0 Dex: -2 Con: 3", Ctl("Mods_per_school").Text)
    End Sub

    <Fact>
    Public Sub ChanceToCastFollowsSchoolIntelligenceSpellcraftAndArmor()
        Enter("select_race", "Human", "select_profession", "Adventurer", "select_lvl", "50",
              "Intelligence_lvl", "150", "Sorcery_lvl", "200", "Spellcraft_lvl", "100")
        Click("calculate")
        Enter("armor_enc_input", "0", "spell_cost_input", "50", "spellschool_input", "Sorcery")
        ' Runs after calculate, which enables this button.
        Click("Calculate_chance")
        ' 100 x log10((600 + 300 + 100) / 30) / log10(100) = 76.
        Assert.Equal("76", Ctl("PercentChance").Text)
        ' Armor at the full max encumbrance of 8 takes 100 - 50 - 15/40 off.
        Enter("armor_enc_input", "8")
        Click("Calculate_chance")
        ' Armor at encumbrance 8 drops the chance from 76 to 27.
        Assert.Equal("27", Ctl("PercentChance").Text)
    End Sub
End Class
