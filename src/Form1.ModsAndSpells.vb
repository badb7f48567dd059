' Turns the numbers typed into the form's level and mod text boxes into spell stat bonuses and a
' casting chance, and handles some option, preset and exit prompts. Every spell-school and
' Spellcraft level used here is a level box plus its matching mod box, converted implicitly from
' text, so the MaxMods preset directly changes what the calculations read. Stat bonuses flow from
' loopSpells or the single-spell handler into loopSpellSchool, which steps through a spell's
' 100-level tiers and asks calculate_spell for the highest tier reached. Results are kept in an
' array whose slots 0 to 3 hold Str, Int, Dex and Con, the order the single-spell handler prints
' them in. The chance handler instead combines one school, Intelligence, Spellcraft, spell cost
' and an armour penalty in a logarithmic formula.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks for confirmation only when the box becomes checked; unchecking it is never questioned.
    ''' </summary>
    Private Sub calc_initialStats_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calc_initialStats.CheckedChanged
        If (calc_initialStats.Checked) Then
            Dim msg As String = "Checking this option will make the script calculate how much" + Environment.NewLine + "of the initial statpoints you should put in every stat." + Environment.NewLine + "This will require the script to calculate around 750 million builds." + Environment.NewLine + "If you don't select a race and profession," + Environment.NewLine + "this means the script will have to calculate for almost 2 full hours." + Environment.NewLine + "You can decrease this time by selecting a specific race and profession." + Environment.NewLine + "When both are selected, the script will calculate about 30 seconds." + Environment.NewLine + "Are you sure you want to put this option on?"
            If MsgBoxResult.No = MsgBox(msg, MsgBoxStyle.YesNo, "Are you sure?") Then
                ' Answering No unchecks the box, which raises this event again, but with Checked
                ' now False the prompt is not shown a second time.
                calc_initialStats.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by the button and the menu item; after the info message it overwrites the stat and
    ''' skill mod boxes below with fixed values, so anything typed there before is lost.
    ''' </summary>
    Private Sub MaxMods_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxMods.Click, MaxModsToolStripMenuItem.Click
        Dim msg As String = "Some common used mods will now be entered for all stats." + Environment.NewLine + "Please note that rare items and not much used items aren't counted." + Environment.NewLine + "e.g. Chalite Pants, Praxic Legate Helm, Spear of Destruction,... add str, but they aren't counted." + Environment.NewLine + "        DL Cloak, Earrings of Strength, CP, DBP,... are counted"
        MsgBox(msg, MsgBoxStyle.OkOnly, "Max mods info")
        ' Values are written as text because the calculations read each box's Text and convert it
        ' when adding it to a level; for example, spellcraft_mod's 95 is later added to
        ' Spellcraft_lvl.
        Strength_mod.Text = "132"
        Intelligence_mod.Text = "73"
        Dexterity_mod.Text = "44"
        Constitution_mod.Text = "98"
        aeolandis_mod.Text = "0"
        archery_mod.Text = "25"
        armor_mod.Text = "31"
        armorsmithing_mod.Text = "85"
        axe_mod.Text = "30"
        bardic_mod.Text = "41"
        bargaining_mod.Text = "40"
        camping_mod.Text = "25"
        conjuring_mod.Text = "84"
        crossbow_mod.Text = "26"
        dagger_mod.Text = "0"
        druidic_mod.Text = "50"
        dual_weapon_mod.Text = "55"
        first_aid_mod.Text = "10"
        fletching_mod.Text = "0"
        focus_mod.Text = "95"
        hammer_mod.Text = "30"
        heiroform_mod.Text = "0"
        herbalism_mod.Text = "0"
        high_gundis_mod.Text = "0"
        hunting_mod.Text = "10"
        illusion_mod.Text = "29"
        lapidary_mod.Text = "20"
        lore_mod.Text = "75"
        mining_mod.Text = "0"
        necromancy_mod.Text = "95"
        old_praxic_mod.Text = "0"
        polearm_mod.Text = "20"
        praxic_mod.Text = "0"
        runic_mod.Text = "0"
        scouting_mod.Text = "45"
        shamanic_mod.Text = "69"
        shield_mod.Text = "45"
        sling_mod.Text = "16"
        sorcery_mod.Text = "44"
        spear_mod.Text = "10"
        spellcraft_mod.Text = "95"
        staff_mod.Text = "0"
        summoning_mod.Text = "78"
        sword_mod.Text = "116"
        tailoring_mod.Text = "10"
        thrown_mod.Text = "1"
        unarmed_mod.Text = "15"
        weaponsmithing_mod.Text = "85"
    End Sub

    ''' <summary>
    ''' Adds up the Str, Int, Dex and Con bonuses from the listed buff spells at the current school
    ''' and Spellcraft levels; a spell may add to or subtract from several stats.
    ''' </summary>
    Private Function loopSpells() As Integer()
        Dim Spellcraft As Integer
        Dim spellschool As Integer
        Dim spell_lvl As Integer

        ' Text-to-Integer assignments rely on implicit conversion, so non-numeric text in a level
        ' or mod box makes the conversion throw.
        Spellcraft = Spellcraft_lvl.Text
        ' Effective Spellcraft is the level plus its mod, and it is shared by every school below.
        Spellcraft = Spellcraft + spellcraft_mod.Text
        ' Five slots, indices 0 to 4; only 0 to 3 (Str, Int, Dex, Con) are ever written, so slot 4
        ' stays 0.
        Dim _spell_lvl(4) As Integer

        'bardic
        spellschool = Bardic_lvl.Text
        spellschool = spellschool + bardic_mod.Text
        ' Bardic yields two spells: one from base level 10 feeding Str and one from base 40
        ' feeding Int.
        spell_lvl = loopSpellSchool(spellschool, Spellcraft, 10)
        _spell_lvl(0) += spell_lvl
        spell_lvl = loopSpellSchool(spellschool, Spellcraft, 40)
        _spell_lvl(1) += spell_lvl

        'Conjuring
        spellschool = Conjuring_lvl.Text
        spellschool = spellschool + conjuring_mod.Text
        ' The Conjuring spell raises Str and Con by its level and lowers Dex by half of it.
        spell_lvl = loopSpellSchool(spellschool, Spellcraft, 30)
        _spell_lvl(0) += spell_lvl
        ' Math.Round uses banker's rounding, so a level of 27 gives -13.5, which rounds to -14,
        ' while 26 gives -13.
        _spell_lvl(2) += Math.Round(spell_lvl / -2)
        _spell_lvl(3) += spell_lvl

        'Druidic
        spellschool = Druidic_lvl.Text
        spellschool = spellschool + druidic_mod.Text
        ' Druidic has three spells on bases 10, 40 and 60; spell_lvl is reused, so each result
        ' must be added before the next call overwrites it.
        spell_lvl = loopSpellSchool(spellschool, Spellcraft, 10)
        _spell_lvl(0) += spell_lvl
        spell_lvl = loopSpellSchool(spellschool, Spellcraft, 40)
        _spell_lvl(2) += spell_lvl
        _spell_lvl(3) += spell_lvl
        spell_lvl = loopSpellSchool(spellschool, Spellcraft, 60)
        _spell_lvl(0) += spell_lvl
        ' The base-60 spell costs half its level in Int while adding the full level to Str and
        ' Dex.
        _spell_lvl(1) += Math.Round(spell_lvl / -2)
        _spell_lvl(2) += spell_lvl

        'illusion
        spellschool = Illusion_lvl.Text
        spellschool = spellschool + illusion_mod.Text
        spell_lvl = loopSpellSchool(spellschool, Spellcraft, 30)
        _spell_lvl(1) += spell_lvl

        'necromancy
        spellschool = Necromancy_lvl.Text
        spellschool = spellschool + necromancy_mod.Text
        spell_lvl = loopSpellSchool(spellschool, Spellcraft, 30)
        ' Necromancy trades half its level of Str and the full level of Con for the same level of
        ' Int.
        _spell_lvl(0) += Math.Round(spell_lvl / -2)
        _spell_lvl(1) += spell_lvl
        _spell_lvl(3) += -1 * spell_lvl

        'shamanic
        spellschool = Shamanic_lvl.Text
        spellschool = spellschool + shamanic_mod.Text
        spell_lvl = loopSpellSchool(spellschool, Spellcraft, 30)
        ' Shamanic always adds to Con; the Str share below depends on the school level.
        _spell_lvl(3) += +spell_lvl

        ' 230 is the third tier of a base-30 spell (30, 130, 230), so only from that tier on does
        ' the spell also give half its level, rounded to even, to Str; for example, a level of 27
        ' adds 14.
        If (spellschool >= 230) Then
            _spell_lvl(0) += Math.Round(spell_lvl / 2)
        End If

        'summoning
        spellschool = Summoning_lvl.Text
        spellschool = spellschool + summoning_mod.Text
        ' Summoning has a base-30 spell for Int and a base-70 spell for Str and Dex.
        spell_lvl = loopSpellSchool(spellschool, Spellcraft, 30)
        _spell_lvl(1) += spell_lvl
        spell_lvl = loopSpellSchool(spellschool, Spellcraft, 70)
        _spell_lvl(0) += spell_lvl
        _spell_lvl(2) += spell_lvl

        Return _spell_lvl

    End Function

    ''' <summary>
    ''' Walks a spell's tiers from its base level upward in steps of 100 while the school level
    ''' still reaches the tier, and returns only the highest tier's result. A school below the base
    ''' level returns 0. Example: school 250 with base 30 evaluates tiers 30, 130 and 230 and
    ''' returns the 230 result.
    ''' </summary>
    Private Function loopSpellSchool(ByVal spellschool As Integer, ByVal Spellcraft As Integer, ByVal SpellLvl As Integer) As Integer
        Dim _spell_lvl As Integer = 0
        While (spellschool >= SpellLvl)
            ' Each pass overwrites the previous result rather than adding to it.
            _spell_lvl = calculate_spell(spellschool, Spellcraft, SpellLvl)
            SpellLvl = SpellLvl + 100
        End While
        Return _spell_lvl
    End Function

    ''' <summary>
    ''' Gives a spell's level for one tier: the tier (SpellLvl) picks a starting level and a step
    ''' per rank, and the school and Spellcraft levels decide how many ranks above the start are
    ''' reached. A school below the tier yields 0.
    ''' </summary>
    Private Function calculate_spell(ByVal Spellschool As Integer, ByVal Spellcraft As Integer, ByVal SpellLvl As Integer)
        '* starting level
        '* 1 rank per ...  (10 per lvl means increase per level of spell)
        '* iterations per point
        '* result
        Dim starting_lvl As Integer = 1
        Dim iterations_per_rank As Integer = 2
        ' Bands match the 100-level steps of loopSpellSchool: below 100 starts at 1 with 2 per
        ' rank, then 10 and 3, 20 and 4, 40 and 5, and 60 and 6 from 400 up.
        Select Case SpellLvl
            Case Is < 100
                starting_lvl = 1
                iterations_per_rank = 2
            Case Is < 200
                starting_lvl = 10
                iterations_per_rank = 3
            Case Is < 300
                starting_lvl = 20
                iterations_per_rank = 4
            Case Is < 400
                starting_lvl = 40
                iterations_per_rank = 5
            Case Is >= 400
                starting_lvl = 60
                iterations_per_rank = 6
        End Select

        Dim spell_lvl As Integer
        If (Spellschool >= SpellLvl) Then
            Dim aantal_points As Double
            ' Points are a weighted mix of three parts school to seven parts Spellcraft, divided
            ' by 24 and rounded to a whole number.
            aantal_points = ((3 * Spellschool) + (7 * Spellcraft)) / 24
            aantal_points = Math.Round(aantal_points)
            ' These steps solve n² - n + (2 - 20·points/SpellLvl) = 0 for its larger root and keep
            ' the whole part as the rank count. Example: school 250, Spellcraft 200 and tier 230
            ' give points round(2150/24) = 90, constant 2 - 1800/230 ≈ -5.83, root (1 + √24.30)/2
            ' ≈ 2.96, so 2 ranks and a level of 20 + 4·2 = 28.
            aantal_points = 2 - 20 * aantal_points / (SpellLvl)
            aantal_points = 1 - 4 * aantal_points
            aantal_points = 1 + Math.Sqrt(aantal_points)
            aantal_points = aantal_points / 2
            aantal_points = Math.Floor(aantal_points)
            spell_lvl = starting_lvl + iterations_per_rank * aantal_points
        Else
            spell_lvl = 0
        End If
        Return spell_lvl
    End Function

    ''' <summary>
    ''' Computes the casting chance for one spell in the school chosen in spellschool_input. And
    ''' does not short-circuit, so both conditions are evaluated, and a spell cost of exactly "0"
    ''' gets the same error message as bad input.
    ''' </summary>
    Private Sub Calculate_chance_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calculate_chance.Click
        If (CheckInput() And spell_cost_input.Text <> "0") Then
            Dim armor_enc As Integer
            Dim r_enc_value As Integer
            Dim dex As Integer
            Dim spell_cost As Integer
            Dim possible_Spellschool_lvl As Integer = 0
            Dim Spellcraft As Integer
            Dim intelligence As Integer
            Dim _armorPenalty As Double
            Dim _percentChance_int As Integer

            ' Intelligence and Dexterity are read from the r_ boxes with no mod added, unlike the
            ' school and Spellcraft levels.
            armor_enc = armor_enc_input.Text
            r_enc_value = r_enc.Text
            dex = r_Dexterity.Text
            spell_cost = spell_cost_input.Text
            intelligence = r_Intelligence.Text
            Spellcraft = CInt(Spellcraft_lvl.Text) + spellcraft_mod.Text

            ' An unlisted or empty school name leaves the level at 0, which the next check raises
            ' to 1, just like a real total of 0.
            Select Case (spellschool_input.Text)
                Case "Bardic"
                    possible_Spellschool_lvl = Bardic_lvl.Text
                    possible_Spellschool_lvl = possible_Spellschool_lvl + bardic_mod.Text
                Case "Conjuring"
                    possible_Spellschool_lvl = Conjuring_lvl.Text
                    possible_Spellschool_lvl = possible_Spellschool_lvl + conjuring_mod.Text
                Case "Druidic"
                    possible_Spellschool_lvl = Druidic_lvl.Text
                    possible_Spellschool_lvl = possible_Spellschool_lvl + druidic_mod.Text
                Case "Illusion"
                    possible_Spellschool_lvl = Illusion_lvl.Text
                    possible_Spellschool_lvl = possible_Spellschool_lvl + illusion_mod.Text
                Case "Necromancy"
                    possible_Spellschool_lvl = Necromancy_lvl.Text
                    possible_Spellschool_lvl = possible_Spellschool_lvl + necromancy_mod.Text
                Case "Shamanic"
                    possible_Spellschool_lvl = Shamanic_lvl.Text
                    possible_Spellschool_lvl = possible_Spellschool_lvl + shamanic_mod.Text
                Case "Sorcery"
                    possible_Spellschool_lvl = Sorcery_lvl.Text
                    possible_Spellschool_lvl = possible_Spellschool_lvl + sorcery_mod.Text
                Case "Summoning"
                    possible_Spellschool_lvl = Summoning_lvl.Text
                    possible_Spellschool_lvl = possible_Spellschool_lvl + summoning_mod.Text
            End Select
            If (possible_Spellschool_lvl = 0) Then
                possible_Spellschool_lvl = 1
            End If
            ' The armour penalty in percent: encumbrance as a share of r_enc, less 50,
            ' less dex/40. For example, 60 of 100 with 400 dex gives 60 - 50 - 10 = 0.
            _armorPenalty = ((100 * armor_enc) / r_enc_value) - 50 - (dex / 40)

            ' Clamps the penalty to the range 0 to 100; a negative value, such as from high
            ' Dexterity, means no penalty.
            If (_armorPenalty >= 0) Then
                'do nothing
            Else
                _armorPenalty = 0
            End If
            If (_armorPenalty > 100) Then
                _armorPenalty = 100
            End If

            ' With a positive cost, the chance is 100·log10((3·school + 2·Int + Spellcraft)/30) /
            ' log10(2·cost) minus the penalty; a negative cost skips this and leaves the chance at
            ' 0. Example: school 200, Int 150, Spellcraft 200, cost 20 and no penalty give
            ' 100·log10(36.67)/log10(40) ≈ 97.6, stored as 98 on conversion to Integer.
            If (spell_cost > 0) Then
                _percentChance_int = 100 * Math.Log10((3 * possible_Spellschool_lvl + 2 * intelligence + Spellcraft) / (10 * 3)) / Math.Log10((2 * spell_cost)) - _armorPenalty
            End If
            ' The result is clamped to 0 to 100 before it is shown.
            If (_percentChance_int > 100) Then
                _percentChance_int = 100
            End If
            If (_percentChance_int < 0) Then
                _percentChance_int = 0
            End If
            PercentChance.Text = _percentChance_int
        Else
            MsgBox("Please check if all values you entered in the fiels are numbers." + Environment.NewLine + "The program will not calculate your build.", MsgBoxStyle.OkOnly, "error")
        End If
    End Sub

    ''' <summary>
    ''' Shows the Str, Int, Dex and Con bonus of just the spell picked in Single_spellschool, using
    ''' the same per-spell rules and base levels as loopSpells, so the two must be changed together.
    ''' A name that matches no case leaves all four at 0.
    ''' </summary>
    Private Sub Single_spellschool_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Single_spellschool.SelectedIndexChanged
        If (CheckInput()) Then
            Dim Spellcraft As Integer
            Dim SpellSchool As Integer
            Dim _spellschool_lvl As Integer
            Dim _spell_lvl(4) As Integer

            Spellcraft = Spellcraft_lvl.Text
            Spellcraft = Spellcraft + spellcraft_mod.Text
            Select Case (Single_spellschool.Text)
                ' Each case recomputes the effective school level and evaluates one spell from its
                ' base level.
                Case "Bardic Strength"
                    SpellSchool = Bardic_lvl.Text
                    SpellSchool = SpellSchool + bardic_mod.Text
                    _spellschool_lvl = loopSpellSchool(SpellSchool, Spellcraft, 10)
                    _spell_lvl(0) += _spellschool_lvl
                Case "Bardic Intelligence"
                    SpellSchool = Bardic_lvl.Text
                    SpellSchool = SpellSchool + bardic_mod.Text
                    _spellschool_lvl = loopSpellSchool(SpellSchool, Spellcraft, 40)
                    _spell_lvl(1) += _spellschool_lvl
                Case "Conjuring Might"
                    SpellSchool = Conjuring_lvl.Text
                    SpellSchool = SpellSchool + conjuring_mod.Text
                    _spellschool_lvl = loopSpellSchool(SpellSchool, Spellcraft, 30)
                    _spell_lvl(0) += _spellschool_lvl
                    _spell_lvl(2) += Math.Round(_spellschool_lvl / -2)
                    _spell_lvl(3) += _spellschool_lvl
                Case "Druidic Strength"
                    SpellSchool = Druidic_lvl.Text
                    SpellSchool = SpellSchool + druidic_mod.Text
                    _spellschool_lvl = loopSpellSchool(SpellSchool, Spellcraft, 10)
                    _spell_lvl(0) += _spellschool_lvl
                Case "Druidic Grace"
                    SpellSchool = Druidic_lvl.Text
                    SpellSchool = SpellSchool + druidic_mod.Text
                    _spellschool_lvl = loopSpellSchool(SpellSchool, Spellcraft, 40)
                    _spell_lvl(2) += _spellschool_lvl
                    _spell_lvl(3) += _spellschool_lvl
                Case "Druidic Predator"
                    SpellSchool = Druidic_lvl.Text
                    SpellSchool = SpellSchool + druidic_mod.Text
                    _spellschool_lvl = loopSpellSchool(SpellSchool, Spellcraft, 60)
                    _spell_lvl(0) += _spellschool_lvl
                    _spell_lvl(1) += Math.Round(_spellschool_lvl / -2)
                    _spell_lvl(2) += _spellschool_lvl
                Case "Illusion"
                    SpellSchool = Illusion_lvl.Text
                    SpellSchool = SpellSchool + illusion_mod.Text
                    _spellschool_lvl = loopSpellSchool(SpellSchool, Spellcraft, 30)
                    _spell_lvl(1) += _spellschool_lvl
                Case "Necromancy"
                    SpellSchool = Necromancy_lvl.Text
                    SpellSchool = SpellSchool + necromancy_mod.Text
                    _spellschool_lvl = loopSpellSchool(SpellSchool, Spellcraft, 30)
                    _spell_lvl(0) += Math.Round(_spellschool_lvl / -2)
                    _spell_lvl(1) += _spellschool_lvl
                    _spell_lvl(3) += -1 * _spellschool_lvl
                Case "Shamanic"
                    SpellSchool = Shamanic_lvl.Text
                    SpellSchool = SpellSchool + shamanic_mod.Text
                    _spellschool_lvl = loopSpellSchool(SpellSchool, Spellcraft, 30)
                    _spell_lvl(3) += +_spellschool_lvl

                    ' Same third-tier rule as in loopSpells: from school 230 the Shamanic spell
                    ' also gives half its level to Str.
                    If (SpellSchool >= 230) Then
                        _spell_lvl(0) += Math.Round(_spellschool_lvl / 2)
                    End If
                Case "Summoning Insight"
                    SpellSchool = Summoning_lvl.Text
                    SpellSchool = SpellSchool + summoning_mod.Text
                    _spellschool_lvl = loopSpellSchool(SpellSchool, Spellcraft, 30)
                    _spell_lvl(1) += _spellschool_lvl
                Case "Summoning Might"
                    SpellSchool = Summoning_lvl.Text
                    SpellSchool = SpellSchool + summoning_mod.Text
                    _spellschool_lvl = loopSpellSchool(SpellSchool, Spellcraft, 70)
                    _spell_lvl(0) += _spellschool_lvl
                    _spell_lvl(2) += _spellschool_lvl
            End Select
            ' Only slots 0 to 3 are shown; slot 4 is never written.
            Mods_per_school.Text = "Str: " & _spell_lvl(0) & " Int: " & _spell_lvl(1) & " Dex: " & _spell_lvl(2) & " Con: " & _spell_lvl(3)
        Else
            MsgBox("Please check if all values you entered in the fiels are numbers." + Environment.NewLine + "The program will not calculate your build.", MsgBoxStyle.OkOnly, "error")
        End If
    End Sub

    ''' <summary>
    ''' Closes the form only after a Yes answer; nothing is saved here.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        If (MsgBoxResult.Yes = MsgBox("Are you sure you want to exit the program?" + Environment.NewLine + "All unsaved work will be lost.", MsgBoxStyle.YesNo, "Exit?")) Then Me.Close()
    End Sub

End Class
