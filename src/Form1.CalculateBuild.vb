' Computes the point cost of a character build from the skill and stat levels typed into the form.
' The race and profession arrays supply bonuses that adjust those costs. calculateBuild first
' compresses each base stat above 20. It then adds up the cost of every skill, plus the cost of
' any stat level beyond its bonuses, its compressed base and 40. The CB_xls check box chooses
' whether prices come from DPTotalCost or from calculateSkill and calculateStat. The total is
' returned in the first slot of a string array that also echoes the raw stats.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' race and profession must each hold at least 57 entries, since index 56 is read. Slots 2 to 5
    ''' carry stat bonuses and slots 6 to 56 skill bonuses, and the two arrays are added together
    ''' per skill. The stats are passed ByVal, so the compression below leaves the caller's values
    ''' alone.
    ''' </summary>
    Private Function calculateBuild(ByVal race As Integer(), ByVal profession As Integer(), ByVal str As Integer, ByVal int As Integer, ByVal dex As Integer, ByVal con As Integer) As String()
        ' Slot 0 receives the total cost, slots 3 to 6 echo the stats as passed in, and slots 1, 2
        ' and 7 stay at zero. Integers assigned here are implicitly converted to strings.
        Dim result(7) As String
        result(0) = 0
        result(1) = 0
        result(2) = 0
        ' These are stored before the loops below change the parameters, so the caller gets the
        ' uncompressed values.
        result(3) = str
        result(4) = int
        result(5) = dex
        result(6) = con
        result(7) = 0
        Dim cost As Integer = 0
        ' Serves as the counter in each compression loop and then as the per-stat excess in the
        ' cost branches. It is reset to zero after every loop.
        Dim divisable As Integer = 0
        ' Each pass above 20 takes off 2 and counts 1, and the count is added back afterwards, so
        ' two points above 20 are worth one. For example, 25 goes to 23, 21 and 19 with a count of
        ' 3 and ends at 22. 21 ends at 20, and anything at or below 20 is unchanged.
        While str > 20
            str -= 2
            divisable += 1
        End While
        str += divisable
        divisable = 0

        ' Same compression for intelligence, then dexterity and constitution.
        While int > 20
            int -= 2
            divisable += 1
        End While
        int += divisable
        divisable = 0
        While dex > 20
            dex -= 2
            divisable += 1
        End While
        dex += divisable
        divisable = 0
        While con > 20
            con -= 2
            divisable += 1
        End While
        con += divisable
        divisable = 0
        ' When checked, each skill and stat is priced by DPTotalCost with an extra argument: 5 for
        ' skills and 20 for stats. Otherwise calculateSkill and calculateStat get the same inputs
        ' without it. Both branches list the same skills and must be changed together.
        If CB_xls.Checked = True Then
            ' Each skill level is read from its text box and passed with the summed profession and
            ' race bonus at that skill's index. Text that cannot be converted to a number raises
            ' an InvalidCastException.
            cost += DPTotalCost(Aeolandis_lvl.Text, 5, profession(6) + race(6))
            cost += DPTotalCost(Archery_lvl.Text, 5, profession(8) + race(8))
            cost += DPTotalCost(Armor_lvl.Text, 5, profession(9) + race(9))
            cost += DPTotalCost(Armorsmithing_lvl.Text, 5, profession(10) + race(10))
            cost += DPTotalCost(Axe_lvl.Text, 5, profession(11) + race(11))
            cost += DPTotalCost(Bardic_lvl.Text, 5, profession(12) + race(12))
            cost += DPTotalCost(Bargaining_lvl.Text, 5, profession(13) + race(13))
            cost += DPTotalCost(Camping_lvl.Text, 5, profession(15) + race(15))
            cost += DPTotalCost(Conjuring_lvl.Text, 5, profession(16) + race(16))
            cost += DPTotalCost(Crossbow_lvl.Text, 5, profession(17) + race(17))
            cost += DPTotalCost(Dagger_lvl.Text, 5, profession(18) + race(18))
            cost += DPTotalCost(Druidic_lvl.Text, 5, profession(19) + race(19))
            cost += DPTotalCost(Dual_Weapon_lvl.Text, 5, profession(20) + race(20))
            cost += DPTotalCost(First_Aid_lvl.Text, 5, profession(22) + race(22))
            cost += DPTotalCost(Fletching_lvl.Text, 5, profession(23) + race(23))
            cost += DPTotalCost(Focus_lvl.Text, 5, profession(24) + race(24))
            cost += DPTotalCost(Hammer_lvl.Text, 5, profession(25) + race(25))
            cost += DPTotalCost(Heiroform_lvl.Text, 5, profession(26) + race(26))
            cost += DPTotalCost(Herbalism_lvl.Text, 5, profession(27) + race(27))
            cost += DPTotalCost(High_Gundis_lvl.Text, 5, profession(28) + race(28))
            cost += DPTotalCost(Hunting_lvl.Text, 5, profession(29) + race(29))
            cost += DPTotalCost(Illusion_lvl.Text, 5, profession(30) + race(30))
            cost += DPTotalCost(Lapidary_lvl.Text, 5, profession(31) + race(31))
            cost += DPTotalCost(Lore_lvl.Text, 5, profession(32) + race(32))
            cost += DPTotalCost(Mining_lvl.Text, 5, profession(33) + race(33))
            cost += DPTotalCost(Necromancy_lvl.Text, 5, profession(34) + race(34))
            cost += DPTotalCost(Old_Praxic_lvl.Text, 5, profession(35) + race(35))
            cost += DPTotalCost(Polearm_lvl.Text, 5, profession(37) + race(37))
            cost += DPTotalCost(Praxic_lvl.Text, 5, profession(38) + race(38))
            cost += DPTotalCost(Runic_lvl.Text, 5, profession(39) + race(39))
            cost += DPTotalCost(Scouting_lvl.Text, 5, profession(40) + race(40))
            cost += DPTotalCost(Shamanic_lvl.Text, 5, profession(42) + race(42))
            cost += DPTotalCost(Shield_lvl.Text, 5, profession(43) + race(43))
            cost += DPTotalCost(Sling_lvl.Text, 5, profession(44) + race(44))
            cost += DPTotalCost(Sorcery_lvl.Text, 5, profession(45) + race(45))
            cost += DPTotalCost(Spear_lvl.Text, 5, profession(46) + race(46))
            cost += DPTotalCost(Spellcraft_lvl.Text, 5, profession(47) + race(47))
            cost += DPTotalCost(Staff_lvl.Text, 5, profession(48) + race(48))
            cost += DPTotalCost(Summoning_lvl.Text, 5, profession(50) + race(50))
            cost += DPTotalCost(Sword_lvl.Text, 5, profession(51) + race(51))
            cost += DPTotalCost(Tailoring_lvl.Text, 5, profession(52) + race(52))
            cost += DPTotalCost(Thrown_lvl.Text, 5, profession(53) + race(53))
            cost += DPTotalCost(Unarmed_lvl.Text, 5, profession(55) + race(55))
            cost += DPTotalCost(Weaponsmithing_lvl.Text, 5, profession(56) + race(56))
            ' The points charged are the typed level minus both bonuses, the compressed base stat
            ' and an allowance of 40. For example, a level of 70 with bonuses 3 and 2 and a base
            ' of 22 gives 3. A result of zero or less adds nothing.
            divisable = Strength_lvl.Text - profession(2) - race(2) - str - 40
            If divisable > 0 Then cost += DPTotalCost(divisable, 20, 0)
            ' For intelligence the profession index is 5 and the race index is 3. Dexterity uses
            ' profession(3) with race(4), and constitution uses profession(4) with race(5), so the
            ' two arrays use different slots for these stats.
            divisable = Intelligence_lvl.Text - profession(5) - race(3) - int - 40
            If divisable > 0 Then cost += DPTotalCost(divisable, 20, 0)
            divisable = Dexterity_lvl.Text - profession(3) - race(4) - dex - 40
            If divisable > 0 Then cost += DPTotalCost(divisable, 20, 0)
            divisable = Constitution_lvl.Text - profession(4) - race(5) - con - 40
            If divisable > 0 Then cost += DPTotalCost(divisable, 20, 0)
        Else
            ' Same skills and bonus indices as the checked branch, priced without the extra
            ' argument.
            cost += calculateSkill(Aeolandis_lvl.Text, profession(6) + race(6))
            cost += calculateSkill(Archery_lvl.Text, profession(8) + race(8))
            cost += calculateSkill(Armor_lvl.Text, profession(9) + race(9))
            cost += calculateSkill(Armorsmithing_lvl.Text, profession(10) + race(10))
            cost += calculateSkill(Axe_lvl.Text, profession(11) + race(11))
            cost += calculateSkill(Bardic_lvl.Text, profession(12) + race(12))
            cost += calculateSkill(Bargaining_lvl.Text, profession(13) + race(13))
            cost += calculateSkill(Camping_lvl.Text, profession(15) + race(15))
            cost += calculateSkill(Conjuring_lvl.Text, profession(16) + race(16))
            cost += calculateSkill(Crossbow_lvl.Text, profession(17) + race(17))
            cost += calculateSkill(Dagger_lvl.Text, profession(18) + race(18))
            cost += calculateSkill(Druidic_lvl.Text, profession(19) + race(19))
            cost += calculateSkill(Dual_Weapon_lvl.Text, profession(20) + race(20))
            cost += calculateSkill(First_Aid_lvl.Text, profession(22) + race(22))
            cost += calculateSkill(Fletching_lvl.Text, profession(23) + race(23))
            cost += calculateSkill(Focus_lvl.Text, profession(24) + race(24))
            cost += calculateSkill(Hammer_lvl.Text, profession(25) + race(25))
            cost += calculateSkill(Heiroform_lvl.Text, profession(26) + race(26))
            cost += calculateSkill(Herbalism_lvl.Text, profession(27) + race(27))
            cost += calculateSkill(High_Gundis_lvl.Text, profession(28) + race(28))
            cost += calculateSkill(Hunting_lvl.Text, profession(29) + race(29))
            cost += calculateSkill(Illusion_lvl.Text, profession(30) + race(30))
            cost += calculateSkill(Lapidary_lvl.Text, profession(31) + race(31))
            cost += calculateSkill(Lore_lvl.Text, profession(32) + race(32))
            cost += calculateSkill(Mining_lvl.Text, profession(33) + race(33))
            cost += calculateSkill(Necromancy_lvl.Text, profession(34) + race(34))
            cost += calculateSkill(Old_Praxic_lvl.Text, profession(35) + race(35))
            cost += calculateSkill(Polearm_lvl.Text, profession(37) + race(37))
            cost += calculateSkill(Praxic_lvl.Text, profession(38) + race(38))
            cost += calculateSkill(Runic_lvl.Text, profession(39) + race(39))
            cost += calculateSkill(Scouting_lvl.Text, profession(40) + race(40))
            cost += calculateSkill(Shamanic_lvl.Text, profession(42) + race(42))
            cost += calculateSkill(Shield_lvl.Text, profession(43) + race(43))
            cost += calculateSkill(Sling_lvl.Text, profession(44) + race(44))
            cost += calculateSkill(Sorcery_lvl.Text, profession(45) + race(45))
            cost += calculateSkill(Spear_lvl.Text, profession(46) + race(46))
            cost += calculateSkill(Spellcraft_lvl.Text, profession(47) + race(47))
            cost += calculateSkill(Staff_lvl.Text, profession(48) + race(48))
            cost += calculateSkill(Summoning_lvl.Text, profession(50) + race(50))
            cost += calculateSkill(Sword_lvl.Text, profession(51) + race(51))
            cost += calculateSkill(Tailoring_lvl.Text, profession(52) + race(52))
            cost += calculateSkill(Thrown_lvl.Text, profession(53) + race(53))
            cost += calculateSkill(Unarmed_lvl.Text, profession(55) + race(55))
            cost += calculateSkill(Weaponsmithing_lvl.Text, profession(56) + race(56))
            divisable = Strength_lvl.Text - profession(2) - race(2) - str - 40
            ' calculateStat is reached only for a positive excess, so it never receives zero or a
            ' negative count.
            If divisable > 0 Then cost += calculateStat(divisable)
            divisable = Intelligence_lvl.Text - profession(5) - race(3) - int - 40
            If divisable > 0 Then cost += calculateStat(divisable)
            divisable = Dexterity_lvl.Text - profession(3) - race(4) - dex - 40
            If divisable > 0 Then cost += calculateStat(divisable)
            divisable = Constitution_lvl.Text - profession(4) - race(5) - con - 40
            If divisable > 0 Then cost += calculateStat(divisable)
        End If

        ' Only the total is written here; the stat echoes and the zero slots come back as set at
        ' the start.
        result(0) = cost
        Return result
    End Function

End Class
