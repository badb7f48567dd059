' Loads and saves a character build as a plain text file with one form field per line, and keeps a
' sorted results list of builds by cost. Opening a file fills the header fields, four attribute
' blocks and the skill fields, then recalculates through calculate_Click. Saving writes the same
' fields in the same order, so the two handlers must change together. A separate menu action takes
' each skill's modifier away from its level, stopping at zero, and both saving and that action run
' only when CheckInput returns True.
Partial Public Class Form1
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Reads exactly 107 lines, in the order SaveToolStripMenuItem_Click writes them. The first 7 are
  ''' header fields, the next 12 are four attributes with three lines each, and the last 88 are 44
  ''' skills with two lines each. Lines past the 107th are ignored. Adding or moving a field in only
  ''' one of the two handlers shifts every later value into the wrong control.
  ''' </summary>
  Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
    OpenFD.Title = "Open a saved build"
    OpenFD.Filter = "All Files(*.*)|*.*|Text Files(*.txt)|*.txt"
    If OpenFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
      ' Clears calc_initialStats before any field is filled, so the recalculation at the end of
      ' the load always runs with this box unchecked.
      calc_initialStats.Checked = False

      Dim filepath As String = OpenFD.FileName
      Try
        ' ReadLine returns Nothing once the file runs out, so a file that is too short does not
        ' fail while reading. The fields past the end just receive Nothing.
        Dim readfile As New System.IO.StreamReader(filepath)

        select_race.Text = readfile.ReadLine
        select_profession.Text = readfile.ReadLine
        select_lvl.Text = readfile.ReadLine
        armor_enc_input.Text = readfile.ReadLine
        spell_cost_input.Text = readfile.ReadLine
        spellschool_input.Text = readfile.ReadLine
        Single_spellschool.Text = readfile.ReadLine
        Strength_lvl.Text = readfile.ReadLine
        Strength_mod.Text = readfile.ReadLine
        Strength_init.Text = readfile.ReadLine
        Intelligence_lvl.Text = readfile.ReadLine
        Intelligence_mod.Text = readfile.ReadLine
        Intelligence_init.Text = readfile.ReadLine
        Dexterity_lvl.Text = readfile.ReadLine
        Dexterity_mod.Text = readfile.ReadLine
        Dexterity_init.Text = readfile.ReadLine
        Constitution_lvl.Text = readfile.ReadLine
        Constitution_mod.Text = readfile.ReadLine
        Constitution_init.Text = readfile.ReadLine
        Aeolandis_lvl.Text = readfile.ReadLine
        aeolandis_mod.Text = readfile.ReadLine
        Archery_lvl.Text = readfile.ReadLine
        archery_mod.Text = readfile.ReadLine
        Armor_lvl.Text = readfile.ReadLine
        armor_mod.Text = readfile.ReadLine
        Armorsmithing_lvl.Text = readfile.ReadLine
        armorsmithing_mod.Text = readfile.ReadLine
        Axe_lvl.Text = readfile.ReadLine
        axe_mod.Text = readfile.ReadLine
        Bardic_lvl.Text = readfile.ReadLine
        bardic_mod.Text = readfile.ReadLine
        Bargaining_lvl.Text = readfile.ReadLine
        bargaining_mod.Text = readfile.ReadLine
        Camping_lvl.Text = readfile.ReadLine
        camping_mod.Text = readfile.ReadLine
        Conjuring_lvl.Text = readfile.ReadLine
        conjuring_mod.Text = readfile.ReadLine
        Crossbow_lvl.Text = readfile.ReadLine
        crossbow_mod.Text = readfile.ReadLine
        Dagger_lvl.Text = readfile.ReadLine
        dagger_mod.Text = readfile.ReadLine
        Druidic_lvl.Text = readfile.ReadLine
        druidic_mod.Text = readfile.ReadLine
        Dual_Weapon_lvl.Text = readfile.ReadLine
        dual_weapon_mod.Text = readfile.ReadLine
        First_Aid_lvl.Text = readfile.ReadLine
        first_aid_mod.Text = readfile.ReadLine
        Fletching_lvl.Text = readfile.ReadLine
        fletching_mod.Text = readfile.ReadLine
        Focus_lvl.Text = readfile.ReadLine
        focus_mod.Text = readfile.ReadLine
        Hammer_lvl.Text = readfile.ReadLine
        hammer_mod.Text = readfile.ReadLine
        Heiroform_lvl.Text = readfile.ReadLine
        heiroform_mod.Text = readfile.ReadLine
        Herbalism_lvl.Text = readfile.ReadLine
        herbalism_mod.Text = readfile.ReadLine
        High_Gundis_lvl.Text = readfile.ReadLine
        high_gundis_mod.Text = readfile.ReadLine
        Hunting_lvl.Text = readfile.ReadLine
        hunting_mod.Text = readfile.ReadLine
        Illusion_lvl.Text = readfile.ReadLine
        illusion_mod.Text = readfile.ReadLine
        Lapidary_lvl.Text = readfile.ReadLine
        lapidary_mod.Text = readfile.ReadLine
        Lore_lvl.Text = readfile.ReadLine
        lore_mod.Text = readfile.ReadLine
        Mining_lvl.Text = readfile.ReadLine
        mining_mod.Text = readfile.ReadLine
        Necromancy_lvl.Text = readfile.ReadLine
        necromancy_mod.Text = readfile.ReadLine
        Old_Praxic_lvl.Text = readfile.ReadLine
        old_praxic_mod.Text = readfile.ReadLine
        Polearm_lvl.Text = readfile.ReadLine
        polearm_mod.Text = readfile.ReadLine
        Praxic_lvl.Text = readfile.ReadLine
        praxic_mod.Text = readfile.ReadLine
        Runic_lvl.Text = readfile.ReadLine
        runic_mod.Text = readfile.ReadLine
        Scouting_lvl.Text = readfile.ReadLine
        scouting_mod.Text = readfile.ReadLine
        Shamanic_lvl.Text = readfile.ReadLine
        shamanic_mod.Text = readfile.ReadLine
        Shield_lvl.Text = readfile.ReadLine
        shield_mod.Text = readfile.ReadLine
        Sling_lvl.Text = readfile.ReadLine
        sling_mod.Text = readfile.ReadLine
        Sorcery_lvl.Text = readfile.ReadLine
        sorcery_mod.Text = readfile.ReadLine
        Spear_lvl.Text = readfile.ReadLine
        spear_mod.Text = readfile.ReadLine
        Spellcraft_lvl.Text = readfile.ReadLine
        spellcraft_mod.Text = readfile.ReadLine
        Staff_lvl.Text = readfile.ReadLine
        staff_mod.Text = readfile.ReadLine
        Summoning_lvl.Text = readfile.ReadLine
        summoning_mod.Text = readfile.ReadLine
        Sword_lvl.Text = readfile.ReadLine
        sword_mod.Text = readfile.ReadLine
        Tailoring_lvl.Text = readfile.ReadLine
        tailoring_mod.Text = readfile.ReadLine
        Thrown_lvl.Text = readfile.ReadLine
        thrown_mod.Text = readfile.ReadLine
        Unarmed_lvl.Text = readfile.ReadLine
        unarmed_mod.Text = readfile.ReadLine
        Weaponsmithing_lvl.Text = readfile.ReadLine
        weaponsmithing_mod.Text = readfile.ReadLine

        ' Closes the file before the recalculation, so the file is no longer held open while
        ' calculate_Click runs.
        readfile.Close()

        ' Recalculates with the values just loaded, passing on this handler's own sender and e. An
        ' exception thrown inside calculate_Click is caught below and shown as a load error.
        calculate_Click(sender, e)
      Catch ex As Exception
        ' Catches failures from opening the file, from filling any field and from the
        ' recalculation. Fields filled before the failure keep their new values.
        MsgBox("An error occurred while loading the file. Maybe the file is corrupt.", , "Error")
      End Try
    End If
  End Sub

  ''' <summary>
  ''' Saves only when CheckInput returns True. Each field's text goes out in the exact order that
  ''' OpenToolStripMenuItem_Click reads it back.
  ''' </summary>
  Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
    If CheckInput() = True Then
      SaveFD.Title = "Open a saved build"
      SaveFD.Filter = "All Files(*.*)|*.*|Text Files(*.txt)|*.txt"
      ' Asks the user to confirm before an existing file is replaced.
      SaveFD.OverwritePrompt = True
      If SaveFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
        Dim filepath As String = SaveFD.FileName

        Try
          ' The Using block closes and flushes the writer even if a WriteLine throws. In that case
          ' the file can be left holding only the lines written before the error.
          Using writefile As New System.IO.StreamWriter(filepath)

            ' Field text is written unchanged. A value with a line break inside it would become
            ' two lines and shift every later field when the file is loaded.
            writefile.WriteLine(select_race.Text)
            writefile.WriteLine(select_profession.Text)
            writefile.WriteLine(select_lvl.Text)
            writefile.WriteLine(armor_enc_input.Text)
            writefile.WriteLine(spell_cost_input.Text)
            writefile.WriteLine(spellschool_input.Text)
            writefile.WriteLine(Single_spellschool.Text)
            writefile.WriteLine(Strength_lvl.Text)
            writefile.WriteLine(Strength_mod.Text)
            writefile.WriteLine(Strength_init.Text)
            writefile.WriteLine(Intelligence_lvl.Text)
            writefile.WriteLine(Intelligence_mod.Text)
            writefile.WriteLine(Intelligence_init.Text)
            writefile.WriteLine(Dexterity_lvl.Text)
            writefile.WriteLine(Dexterity_mod.Text)
            writefile.WriteLine(Dexterity_init.Text)
            writefile.WriteLine(Constitution_lvl.Text)
            writefile.WriteLine(Constitution_mod.Text)
            writefile.WriteLine(Constitution_init.Text)
            writefile.WriteLine(Aeolandis_lvl.Text)
            writefile.WriteLine(aeolandis_mod.Text)
            writefile.WriteLine(Archery_lvl.Text)
            writefile.WriteLine(archery_mod.Text)
            writefile.WriteLine(Armor_lvl.Text)
            writefile.WriteLine(armor_mod.Text)
            writefile.WriteLine(Armorsmithing_lvl.Text)
            writefile.WriteLine(armorsmithing_mod.Text)
            writefile.WriteLine(Axe_lvl.Text)
            writefile.WriteLine(axe_mod.Text)
            writefile.WriteLine(Bardic_lvl.Text)
            writefile.WriteLine(bardic_mod.Text)
            writefile.WriteLine(Bargaining_lvl.Text)
            writefile.WriteLine(bargaining_mod.Text)
            writefile.WriteLine(Camping_lvl.Text)
            writefile.WriteLine(camping_mod.Text)
            writefile.WriteLine(Conjuring_lvl.Text)
            writefile.WriteLine(conjuring_mod.Text)
            writefile.WriteLine(Crossbow_lvl.Text)
            writefile.WriteLine(crossbow_mod.Text)
            writefile.WriteLine(Dagger_lvl.Text)
            writefile.WriteLine(dagger_mod.Text)
            writefile.WriteLine(Druidic_lvl.Text)
            writefile.WriteLine(druidic_mod.Text)
            writefile.WriteLine(Dual_Weapon_lvl.Text)
            writefile.WriteLine(dual_weapon_mod.Text)
            writefile.WriteLine(First_Aid_lvl.Text)
            writefile.WriteLine(first_aid_mod.Text)
            writefile.WriteLine(Fletching_lvl.Text)
            writefile.WriteLine(fletching_mod.Text)
            writefile.WriteLine(Focus_lvl.Text)
            writefile.WriteLine(focus_mod.Text)
            writefile.WriteLine(Hammer_lvl.Text)
            writefile.WriteLine(hammer_mod.Text)
            writefile.WriteLine(Heiroform_lvl.Text)
            writefile.WriteLine(heiroform_mod.Text)
            writefile.WriteLine(Herbalism_lvl.Text)
            writefile.WriteLine(herbalism_mod.Text)
            writefile.WriteLine(High_Gundis_lvl.Text)
            writefile.WriteLine(high_gundis_mod.Text)
            writefile.WriteLine(Hunting_lvl.Text)
            writefile.WriteLine(hunting_mod.Text)
            writefile.WriteLine(Illusion_lvl.Text)
            writefile.WriteLine(illusion_mod.Text)
            writefile.WriteLine(Lapidary_lvl.Text)
            writefile.WriteLine(lapidary_mod.Text)
            writefile.WriteLine(Lore_lvl.Text)
            writefile.WriteLine(lore_mod.Text)
            writefile.WriteLine(Mining_lvl.Text)
            writefile.WriteLine(mining_mod.Text)
            writefile.WriteLine(Necromancy_lvl.Text)
            writefile.WriteLine(necromancy_mod.Text)
            writefile.WriteLine(Old_Praxic_lvl.Text)
            writefile.WriteLine(old_praxic_mod.Text)
            writefile.WriteLine(Polearm_lvl.Text)
            writefile.WriteLine(polearm_mod.Text)
            writefile.WriteLine(Praxic_lvl.Text)
            writefile.WriteLine(praxic_mod.Text)
            writefile.WriteLine(Runic_lvl.Text)
            writefile.WriteLine(runic_mod.Text)
            writefile.WriteLine(Scouting_lvl.Text)
            writefile.WriteLine(scouting_mod.Text)
            writefile.WriteLine(Shamanic_lvl.Text)
            writefile.WriteLine(shamanic_mod.Text)
            writefile.WriteLine(Shield_lvl.Text)
            writefile.WriteLine(shield_mod.Text)
            writefile.WriteLine(Sling_lvl.Text)
            writefile.WriteLine(sling_mod.Text)
            writefile.WriteLine(Sorcery_lvl.Text)
            writefile.WriteLine(sorcery_mod.Text)
            writefile.WriteLine(Spear_lvl.Text)
            writefile.WriteLine(spear_mod.Text)
            writefile.WriteLine(Spellcraft_lvl.Text)
            writefile.WriteLine(spellcraft_mod.Text)
            writefile.WriteLine(Staff_lvl.Text)
            writefile.WriteLine(staff_mod.Text)
            writefile.WriteLine(Summoning_lvl.Text)
            writefile.WriteLine(summoning_mod.Text)
            writefile.WriteLine(Sword_lvl.Text)
            writefile.WriteLine(sword_mod.Text)
            writefile.WriteLine(Tailoring_lvl.Text)
            writefile.WriteLine(tailoring_mod.Text)
            writefile.WriteLine(Thrown_lvl.Text)
            writefile.WriteLine(thrown_mod.Text)
            writefile.WriteLine(Unarmed_lvl.Text)
            writefile.WriteLine(unarmed_mod.Text)
            writefile.WriteLine(Weaponsmithing_lvl.Text)
            writefile.WriteLine(weaponsmithing_mod.Text)

          End Using
        Catch ex As Exception
          ' Shown when the file cannot be created or written.
          MsgBox("An error occurred while saving the file." & Environment.NewLine & "Your project has not been saved.", , "Error")
        End Try
      End If
    Else
      ' Reached when CheckInput returns False. No save dialog is shown and nothing is written.
      MsgBox("Please make sure that there are no invalid characters in the fields before you save it." & Environment.NewLine & "Your project has not been saved.", , "Error")
    End If
  End Sub

  ''' <summary>
  ''' Pads the cost with zeros to six digits so that sorting the text matches sorting by number. For
  ''' example, 950 becomes "000950: name" and sorts before "001200: ...". Without padding, "950"
  ''' would sort after "1200" because "9" comes after "1". PadLeft only adds digits and never cuts
  ''' them, so a cost with more than six digits keeps its full length.
  ''' </summary>
  Private Sub addbuild(ByVal cost As Integer, ByVal name As String)
    all_results.Items.Add(cost.ToString.PadLeft(6, "0") & ": " & name)
  End Sub

  ''' <summary>
  ''' Re-sorts all_results by copying its items into a fixed array of 801 slots, indices 0 to 800.
  ''' The array is sorted, the list is cleared and the items are put back. Because of the padded
  ''' prefix from addbuild, entries come out in rising cost order, and entries with the same cost
  ''' are ordered by name.
  ''' </summary>
  Private Sub sortBuilds()
    Dim sorter(800) As String
    Dim count As Integer = 0

    For Each item In all_results.Items
      sorter(count) = item.ToString
      count += 1
    Next

    ' Slots that were never filled hold Nothing, and Array.Sort places those first. They are
    ' skipped when the list is refilled, so only real entries return.
    Array.Sort(sorter)
    all_results.Items.Clear()

    For count = 0 To sorter.Length - 1 Step 1
      If sorter(count) IsNot Nothing Then
        all_results.Items.Add(sorter(count))
      End If
    Next
  End Sub

  ''' <summary>
  ''' Runs only when CheckInput returns True. Subtracts each of the 44 skill modifiers from its
  ''' skill level in place, and the four attributes are left alone. Running this twice subtracts the
  ''' modifiers a second time.
  ''' </summary>
  Private Sub SubstractModsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubstractModsToolStripMenuItem.Click
    If CheckInput() = True Then

      ' Each modifier's text is converted to Integer at the call, because substractMod takes the
      ' modifier as Integer.
      substractMod(Aeolandis_lvl, aeolandis_mod.Text)
      substractMod(Archery_lvl, archery_mod.Text)
      substractMod(Armor_lvl, armor_mod.Text)
      substractMod(Armorsmithing_lvl, armorsmithing_mod.Text)
      substractMod(Axe_lvl, axe_mod.Text)
      substractMod(Bardic_lvl, bardic_mod.Text)
      substractMod(Bargaining_lvl, bargaining_mod.Text)
      substractMod(Camping_lvl, camping_mod.Text)
      substractMod(Conjuring_lvl, conjuring_mod.Text)
      substractMod(Crossbow_lvl, crossbow_mod.Text)
      substractMod(Dagger_lvl, dagger_mod.Text)
      substractMod(Druidic_lvl, druidic_mod.Text)
      substractMod(Dual_Weapon_lvl, dual_weapon_mod.Text)
      substractMod(First_Aid_lvl, first_aid_mod.Text)
      substractMod(Fletching_lvl, fletching_mod.Text)
      substractMod(Focus_lvl, focus_mod.Text)
      substractMod(Hammer_lvl, hammer_mod.Text)
      substractMod(Heiroform_lvl, heiroform_mod.Text)
      substractMod(Herbalism_lvl, herbalism_mod.Text)
      substractMod(High_Gundis_lvl, high_gundis_mod.Text)
      substractMod(Hunting_lvl, hunting_mod.Text)
      substractMod(Illusion_lvl, illusion_mod.Text)
      substractMod(Lapidary_lvl, lapidary_mod.Text)
      substractMod(Lore_lvl, lore_mod.Text)
      substractMod(Mining_lvl, mining_mod.Text)
      substractMod(Necromancy_lvl, necromancy_mod.Text)
      substractMod(Old_Praxic_lvl, old_praxic_mod.Text)
      substractMod(Polearm_lvl, polearm_mod.Text)
      substractMod(Praxic_lvl, praxic_mod.Text)
      substractMod(Runic_lvl, runic_mod.Text)
      substractMod(Scouting_lvl, scouting_mod.Text)
      substractMod(Shamanic_lvl, shamanic_mod.Text)
      substractMod(Shield_lvl, shield_mod.Text)
      substractMod(Sling_lvl, sling_mod.Text)
      substractMod(Sorcery_lvl, sorcery_mod.Text)
      substractMod(Spear_lvl, spear_mod.Text)
      substractMod(Spellcraft_lvl, spellcraft_mod.Text)
      substractMod(Staff_lvl, staff_mod.Text)
      substractMod(Summoning_lvl, summoning_mod.Text)
      substractMod(Sword_lvl, sword_mod.Text)
      substractMod(Tailoring_lvl, tailoring_mod.Text)
      substractMod(Thrown_lvl, thrown_mod.Text)
      substractMod(Unarmed_lvl, unarmed_mod.Text)
      substractMod(Weaponsmithing_lvl, weaponsmithing_mod.Text)
    Else
      ' Nothing is changed when the input check fails.
      MsgBox("Please check if all values you entered in the fiels are numbers." & Environment.NewLine & "The program will not calculate your build.", , "error")
    End If
  End Sub

  ''' <summary>
  ''' skill_lvl is declared As Object, so its Text property is resolved at run time. The text minus
  ''' skill_mod is computed as a number, and CInt rounds the result to a whole number. Worked
  ''' examples: a level of "30" with a modifier of 5 gives 25. A level of "3" with a modifier of 5
  ''' gives -2, which is raised to 0. A level of "4.5" with a modifier of 0 gives 4, because CInt
  ''' rounds halves to the nearest even number.
  ''' </summary>
  Private Sub substractMod(ByVal skill_lvl As Object, ByVal skill_mod As Integer)
    Dim result As Integer = CInt(skill_lvl.Text - skill_mod)
    If result < 0 Then
      result = 0
    End If
    ' The Integer is turned back into text for the control, so the field ends up holding a whole
    ' number.
    skill_lvl.Text = result
  End Sub

  Private Sub DEBUG_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
  End Sub


End Class
