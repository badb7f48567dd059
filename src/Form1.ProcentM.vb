' Fills a set of skill labels whose names end in _pm with values derived from the chosen race and
' profession. One handler is wired to the selection-change events of both the race and profession
' combo boxes. It maps each box's text to an integer array held elsewhere on the form, then writes
' the position-by-position sum of the two arrays into one label per skill. Because both arrays are
' read at the same index, position n must mean the same skill in every race table and every
' profession table. Nothing is kept between calls, so each change recomputes every label from the
' current text of both boxes.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both combo boxes share this handler, and it reads the Text of both boxes rather than using
    ''' sender. Changing either box therefore recomputes all labels from the current pair, so the
    ''' order in which race and profession are picked does not matter. The sender and e arguments
    ''' are not used.
    ''' </summary>
    Private Sub updateProcentM(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles select_race.SelectedIndexChanged, select_profession.SelectedIndexChanged
        ' Only a reference to one of the race arrays is taken here, because arrays are reference
        ' types, and this method only reads from it.
        Dim selected_racetable As Integer()
        ' The race is chosen by matching the displayed text against fixed names. A name added to
        ' the combo box needs a Case here with identical spelling, or it falls through to the
        ' default below.
        Select Case select_race.Text
            Case "Dwarf"
                ' Each race name selects the array field of the same name, so the combo box
                ' entries, these Case labels and the fields must be kept in step when a race is
                ' added or renamed.
                selected_racetable = Dwarf
            Case "Elf"
                selected_racetable = Elf
            Case "Gnome"
                selected_racetable = Gnome
            Case "Human"
                selected_racetable = Human
            Case "Leshy"
                selected_racetable = Leshy
            Case "Ogre"
                selected_racetable = Ogre
            Case "Orc"
                selected_racetable = Orc
            Case Else
                ' Any unmatched text, including an empty box before the first selection, uses
                ' EmptyArray as the race contribution. Like every table used below, it must hold
                ' at least 57 elements, since index 56 is read.
                selected_racetable = EmptyArray
        End Select

        ' This holds the profession's array, which is combined with the race array at matching
        ' positions.
        Dim selected_classtable As Integer()
        ' Profession names are matched the same exact way. The case "Dark_Paladin" contains an
        ' underscore, so the combo box text must include it as well.
        Select Case select_profession.Text
            Case "Adventurer"
                ' Each profession name selects the array field of the same name, so adding or
                ' renaming a profession means changing the combo box, this Case list and the field
                ' together.
                selected_classtable = Adventurer
            Case "Alchemist"
                selected_classtable = Alchemist
            Case "Archer"
                selected_classtable = Archer
            Case "Armorsmith"
                selected_classtable = Armorsmith
            Case "Armsman"
                selected_classtable = Armsman
            Case "Artificer"
                selected_classtable = Artificer
            Case "Assassin"
                selected_classtable = Assassin
            Case "Axeman"
                selected_classtable = Axeman
            Case "Bandit"
                selected_classtable = Bandit
            Case "Barbarian"
                selected_classtable = Barbarian
            Case "Barber"
                selected_classtable = Barber
            Case "Bard"
                selected_classtable = Bard
            Case "Berserker"
                selected_classtable = Berserker
            Case "Blacksmith"
                selected_classtable = Blacksmith
            Case "Bombadier"
                selected_classtable = Bombadier
            Case "Bowyer"
                selected_classtable = Bowyer
            Case "Brawler"
                selected_classtable = Brawler
            Case "Brewer"
                selected_classtable = Brewer
            Case "Cabalist"
                selected_classtable = Cabalist
            Case "Calligrapher"
                selected_classtable = Calligrapher
            Case "Cavalier"
                selected_classtable = Cavalier
            Case "Cleric"
                selected_classtable = Cleric
            Case "Commoner"
                selected_classtable = Commoner
            Case "Conjurer"
                selected_classtable = Conjurer
            Case "Crafter"
                selected_classtable = Crafter
            Case "Crossbowman"
                selected_classtable = Crossbowman
            Case "Dark_Paladin"
                selected_classtable = Dark_Paladin
            Case "Demiurge"
                selected_classtable = Demiurge
            Case "Diabolist"
                selected_classtable = Diabolist
            Case "Druid"
                selected_classtable = Druid
            Case "Duelist"
                selected_classtable = Duelist
            Case "Empyreal"
                selected_classtable = Empyreal
            Case "Enchanter"
                selected_classtable = Enchanter
            Case "Engineer"
                selected_classtable = Engineer
            Case "Etherialist"
                selected_classtable = Etherialist
            Case "Explorer"
                selected_classtable = Explorer
            Case "Fletcher"
                selected_classtable = Fletcher
            Case "Friar"
                selected_classtable = Friar
            Case "Geomancer"
                selected_classtable = Geomancer
            Case "Gladiator"
                selected_classtable = Gladiator
            Case "Healer"
                selected_classtable = Healer
            Case "Herbalist"
                selected_classtable = Herbalist
            Case "Highlander"
                selected_classtable = Highlander
            Case "Hunter"
                selected_classtable = Hunter
            Case "Huntsman"
                selected_classtable = Huntsman
            Case "Illusionist"
                selected_classtable = Illusionist
            Case "Infernalist"
                selected_classtable = Infernalist
            Case "Jeweler"
                selected_classtable = Jeweler
            Case "Linguist"
                selected_classtable = Linguist
            Case "Lumberjack"
                selected_classtable = Lumberjack
            Case "Mage"
                selected_classtable = Mage
            Case "Magician"
                selected_classtable = Magician
            Case "Marksman"
                selected_classtable = Marksman
            Case "Mercenary"
                selected_classtable = Mercenary
            Case "Merchant"
                selected_classtable = Merchant
            Case "Miner"
                selected_classtable = Miner
            Case "Minstrel"
                selected_classtable = Minstrel
            Case "Monk"
                selected_classtable = Monk
            Case "Muse"
                selected_classtable = Muse
            Case "Mystic"
                selected_classtable = Mystic
            Case "Necromancer"
                selected_classtable = Necromancer
            Case "Outlaw"
                selected_classtable = Outlaw
            Case "Paladin"
                selected_classtable = Paladin
            Case "Peasant"
                selected_classtable = Peasant
            Case "Performer"
                selected_classtable = Performer
            Case "Philosopher"
                selected_classtable = Philosopher
            Case "Pikeman"
                selected_classtable = Pikeman
            Case "Poet"
                selected_classtable = Poet
            Case "Prestidigitator"
                selected_classtable = Prestidigitator
            Case "Pugilist"
                selected_classtable = Pugilist
            Case "Ranger"
                selected_classtable = Ranger
            Case "Rogue"
                selected_classtable = Rogue
            Case "Sage"
                selected_classtable = Sage
            Case "Scholar"
                selected_classtable = Scholar
            Case "Scoundrel"
                selected_classtable = Scoundrel
            Case "Scout"
                selected_classtable = Scout
            Case "Scribe"
                selected_classtable = Scribe
            Case "Seer"
                selected_classtable = Seer
            Case "Shaman"
                selected_classtable = Shaman
            Case "Skald"
                selected_classtable = Skald
            Case "Slinger"
                selected_classtable = Slinger
            Case "Soldier"
                selected_classtable = Soldier
            Case "Sorcerer"
                selected_classtable = Sorcerer
            Case "Squire"
                selected_classtable = Squire
            Case "Summoner"
                selected_classtable = Summoner
            Case "Swashbuckler"
                selected_classtable = Swashbuckler
            Case "Sycophant"
                selected_classtable = Sycophant
            Case "Tailor"
                selected_classtable = Tailor
            Case "Templar"
                selected_classtable = Templar
            Case "Thaumaturgist"
                selected_classtable = Thaumaturgist
            Case "Theurge"
                selected_classtable = Theurge
            Case "Thief"
                selected_classtable = Thief
            Case "Tinker"
                selected_classtable = Tinker
            Case "Troubadour"
                selected_classtable = Troubadour
            Case "Viking"
                selected_classtable = Viking
            Case "Vintner"
                selected_classtable = Vintner
            Case "Warden"
                selected_classtable = Warden
            Case "Warrior"
                selected_classtable = Warrior
            Case "Weaponsmith"
                selected_classtable = Weaponsmith
            Case "Witch"
                selected_classtable = Witch
            Case "Wizard"
                selected_classtable = Wizard
            Case "Woodsman"
                selected_classtable = Woodsman
            Case "Zealot"
                selected_classtable = Zealot
            Case Else
                ' Unlike race, an unrecognised profession falls back to the Adventurer table
                ' rather than to EmptyArray. Before any profession is picked, the labels therefore
                ' show the Adventurer values plus the race values.
                selected_classtable = Adventurer
        End Select

        ' Each label gets the profession value plus the race value at the same index. Both
        ' operands are Integer, so this is numeric addition and only the sum is turned into text:
        ' profession 10 and race 5 at index 6 display as 15, not 105. Indices 0 to 5, 7, 14, 21,
        ' 36, 41, 49 and 54 are never read here, so those positions feed no label in this method.
        Aeolandis_pm.Text = selected_classtable(6) + selected_racetable(6)
        Archery_pm.Text = selected_classtable(8) + selected_racetable(8)
        Armor_pm.Text = selected_classtable(9) + selected_racetable(9)
        Armorsmithing_pm.Text = selected_classtable(10) + selected_racetable(10)
        Axe_pm.Text = selected_classtable(11) + selected_racetable(11)
        Bardic_pm.Text = selected_classtable(12) + selected_racetable(12)
        Bargaining_pm.Text = selected_classtable(13) + selected_racetable(13)
        ' Index 14 is skipped between Bargaining and Camping, so inserting a skill into the tables
        ' means shifting every later index used here to keep labels aligned.
        Camping_pm.Text = selected_classtable(15) + selected_racetable(15)
        Conjuring_pm.Text = selected_classtable(16) + selected_racetable(16)
        Crossbow_pm.Text = selected_classtable(17) + selected_racetable(17)
        Dagger_pm.Text = selected_classtable(18) + selected_racetable(18)
        Druidic_pm.Text = selected_classtable(19) + selected_racetable(19)
        Dual_Weapon_pm.Text = selected_classtable(20) + selected_racetable(20)
        First_Aid_pm.Text = selected_classtable(22) + selected_racetable(22)
        Fletching_pm.Text = selected_classtable(23) + selected_racetable(23)
        Focus_pm.Text = selected_classtable(24) + selected_racetable(24)
        Hammer_pm.Text = selected_classtable(25) + selected_racetable(25)
        Heiroform_pm.Text = selected_classtable(26) + selected_racetable(26)
        Herbalism_pm.Text = selected_classtable(27) + selected_racetable(27)
        High_Gundis_pm.Text = selected_classtable(28) + selected_racetable(28)
        Hunting_pm.Text = selected_classtable(29) + selected_racetable(29)
        Illusion_pm.Text = selected_classtable(30) + selected_racetable(30)
        Lapidary_pm.Text = selected_classtable(31) + selected_racetable(31)
        Lore_pm.Text = selected_classtable(32) + selected_racetable(32)
        Mining_pm.Text = selected_classtable(33) + selected_racetable(33)
        Necromancy_pm.Text = selected_classtable(34) + selected_racetable(34)
        Old_Praxic_pm.Text = selected_classtable(35) + selected_racetable(35)
        ' Polearm jumps from 35 to 37. Like the other gaps, position 36 is left out of the sum,
        ' while its neighbours must stay at these exact indices.
        Polearm_pm.Text = selected_classtable(37) + selected_racetable(37)
        Praxic_pm.Text = selected_classtable(38) + selected_racetable(38)
        Runic_pm.Text = selected_classtable(39) + selected_racetable(39)
        Scouting_pm.Text = selected_classtable(40) + selected_racetable(40)
        Shamanic_pm.Text = selected_classtable(42) + selected_racetable(42)
        Shield_pm.Text = selected_classtable(43) + selected_racetable(43)
        Sling_pm.Text = selected_classtable(44) + selected_racetable(44)
        Sorcery_pm.Text = selected_classtable(45) + selected_racetable(45)
        Spear_pm.Text = selected_classtable(46) + selected_racetable(46)
        Spellcraft_pm.Text = selected_classtable(47) + selected_racetable(47)
        Staff_pm.Text = selected_classtable(48) + selected_racetable(48)
        ' Summoning reads 50 after Staff at 48, so position 49 in both tables has no effect on any
        ' label here.
        Summoning_pm.Text = selected_classtable(50) + selected_racetable(50)
        Sword_pm.Text = selected_classtable(51) + selected_racetable(51)
        Tailoring_pm.Text = selected_classtable(52) + selected_racetable(52)
        Thrown_pm.Text = selected_classtable(53) + selected_racetable(53)
        Unarmed_pm.Text = selected_classtable(55) + selected_racetable(55)
        ' Index 56 is the highest position read, which sets the minimum table length of 57 noted
        ' above. The labels are assigned one at a time in this order, so a table shorter than that
        ' raises IndexOutOfRangeException partway through and leaves the earlier labels already
        ' updated.
        Weaponsmithing_pm.Text = selected_classtable(56) + selected_racetable(56)

    End Sub

End Class
