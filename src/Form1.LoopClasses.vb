Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scores each profession's table against the given race through loopStats, passes every score
    ''' to addbuild under "race - profession", and returns the build with the lowest score in slot
    ''' 0.
    ''' </summary>
    Private Function loopClasses(race() As Integer, racename As String) As String()
        ' The profession tables in the order of the names in Profession.
        Dim tables As Integer()() = {
            Adventurer, Alchemist, Archer, Armorsmith, Armsman, Artificer, Assassin, Axeman, Bandit,
            Barbarian, Barber, Bard, Berserker, Blacksmith, Bombadier, Bowyer, Brawler, Brewer,
            Cabalist, Calligrapher, Cavalier, Cleric, Commoner, Conjurer, Crafter, Crossbowman,
            Dark_Paladin, Demiurge, Diabolist, Druid, Duelist, Empyreal, Enchanter, Engineer,
            Etherialist, Explorer, Fletcher, Friar, Geomancer, Gladiator, Healer, Herbalist,
            Highlander, Hunter, Huntsman, Illusionist, Infernalist, Jeweler, Linguist, Lumberjack,
            Mage, Magician, Marksman, Mercenary, Merchant, Miner, Minstrel, Monk, Muse, Mystic,
            Necromancer, Outlaw, Paladin, Peasant, Performer, Philosopher, Pikeman, Poet,
            Prestidigitator, Pugilist, Ranger, Rogue, Sage, Scholar, Scoundrel, Scout, Scribe, Seer,
            Shaman, Skald, Slinger, Soldier, Sorcerer, Squire, Summoner, Swashbuckler, Sycophant,
            Tailor, Templar, Thaumaturgist, Theurge, Thief, Tinker, Troubadour, Viking, Vintner,
            Warden, Warrior, Weaponsmith, Witch, Wizard, Woodsman, Zealot}
        ' When the box text matches no name in Profession, chosen is False and every profession is
        ' tried.
        Dim chosen As Boolean = Array.IndexOf(Profession, select_profession.Text) >= 0
        ' Stays Nothing until a build is scored, so the function returns Nothing if no profession
        ' is tried.
        Dim goal As String() = Nothing
        Dim Compare As String()
        For i As Integer = 0 To Profession.Length - 1
            ' Only the chosen profession is tried, or every one when the box names none of them.
            If Not chosen OrElse Profession(i) = select_profession.Text Then
                ' tables(i) must line up with Profession(i), so adding a name to one list without
                ' the other pairs it with the wrong table.
                Compare = loopStats(race, tables(i))
                ' Slot 2 gets the profession name and slot 7 the table's first value, replacing
                ' what loopStats put there.
                Compare(2) = Profession(i)
                Compare(7) = tables(i)(0)
                addbuild(Compare(0), racename & " - " & Profession(i))
                ' Strict less-than keeps the first build found on ties, as in loopStats.
                If goal Is Nothing OrElse CInt(Compare(0)) < CInt(goal(0)) Then
                    goal = Compare
                End If
            End If
        Next
        Return goal
    End Function

End Class
