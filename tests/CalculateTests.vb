''' <summary>
''' Drives the main planner window through the PlannerTest helpers: each test fills race,
''' profession, level and skill boxes, presses calculate or its menu item, and reads back the result
''' labels and the all_results list. Results gathers the twelve result labels in one fixed order, so
''' a single assertion checks a whole calculation. Dialogs are caught with Answering, and
''' Calculate_chance is checked to stay disabled until a calculation succeeds.
''' </summary>
Public Class CalculateTests
    Inherits PlannerTest

    ''' <summary>
    ''' The order here must match the expected arrays below; each name goes through Ctl, which takes
    ''' the first control of that name at any depth.
    ''' </summary>
    Private Function Results() As String()
        Return {"r_Race", "r_Profession", "r_dpspend", "r_dpleft", "r_statpoints_left", "r_Strength", "r_Intelligence",
                "r_Dexterity", "r_Constitution", "r_enc", "r_HP", "r_MP"}.Select(Function(name) Ctl(name).Text).ToArray()
    End Function

    <Fact>
    Public Sub RaceAndProfessionShowTheirPercentMBesideEachSkill()
        Dim race As ComboBox = Ctl("select_race"), profession As ComboBox = Ctl("select_profession")
        race.SelectedItem = "Elf"
        profession.SelectedItem = "Archer"
        ' Elf's -10 plus Archer's -10 makes Archery -20; clearing the profession leaves the
        ' race-only values, and Warrior alone gives Sword -10.
        Assert.Equal({"-20", "10", "0"}, {Ctl("Archery_pm").Text, Ctl("Hammer_pm").Text, Ctl("Sword_pm").Text})
        profession.SelectedItem = ""
        Assert.Equal({"-10", "10"}, {Ctl("Archery_pm").Text, Ctl("Hammer_pm").Text})
        race.SelectedItem = ""
        profession.SelectedItem = "Warrior"
        Assert.Equal({"0", "0", "-10"}, {Ctl("Archery_pm").Text, Ctl("Hammer_pm").Text, Ctl("Sword_pm").Text})
    End Sub

    <Fact>
    Public Sub ChosenRaceAndProfessionFillResults()
        Enter("select_race", "Human", "select_profession", "Warrior", "select_lvl", "10", "Sword_lvl", "10")
        ' Before any calculation the chance button is off.
        Assert.False(Ctl("Calculate_chance").Enabled)
        Click("calculate")
        ' Sword costs 137 at -10 %m; Warrior's HP weight 7 gives 7 x 10 + 15 HP and 3 x 10 + 15 MP.
        Assert.Equal({"Human", "Warrior", "137", "59863", "40", "15", "15", "15", "15", "8", "85/57", "45/30"}, Results())
        ' Each entry is the DP cost padded to six digits, then race and profession.
        Assert.Equal({"000137: Human - Warrior"}, DirectCast(Ctl("all_results"), ComboBox).Items.Cast(Of String)())
        Assert.True(Ctl("Calculate_chance").Enabled)
    End Sub

    <Fact>
    Public Sub EmptyRaceAndProfessionTryEveryBuildCheapestFirst()
        Enter("select_lvl", "10", "Sword_lvl", "10")
        Menu("CalculateToolStripMenuItem").PerformClick()
        Dim builds As String() = DirectCast(Ctl("all_results"), ComboBox).Items.Cast(Of String)().ToArray()
        ' With race and profession empty, every combination becomes one entry.
        Assert.Equal(721, builds.Length)
        ' Sorting a copy by the six-digit cost, ties by ordinal text, must give the same list, so
        ' the list is cheapest first.
        Assert.Equal(builds.OrderBy(Function(b) CInt(b.Substring(0, 6))).ThenBy(Function(b) b, StringComparer.Ordinal), builds)
        ' Orc and a sword profession give -20 %m; Armsman is the first of them tried.
        Assert.Equal("000121: Orc - Armsman", builds(0))
        Assert.Equal({"Orc", "Armsman", "121"}, Results().Take(3))
        Assert.Contains("000150: Ogre - Adventurer", builds)
        ' No entry spells the race with a zero in place of the O.
        Assert.DoesNotContain(builds, Function(b) b.Contains("0gre"))
        Enter("select_profession", "Warrior")
        Click("calculate")
        ' Fixing only the profession narrows the list to seven entries, and Orc is again the
        ' cheapest.
        Assert.Equal(7, DirectCast(Ctl("all_results"), ComboBox).Items.Count)
        Assert.Equal({"Orc", "Warrior", "121"}, Results().Take(3))
    End Sub

    <Fact>
    Public Sub TextThatIsNotANumberStopsTheCalculation()
        Enter("select_race", "Human", "select_lvl", "ten")
        ' A level of "ten" brings up a dialog titled "error", and nothing is written: the list and
        ' r_Race stay empty and the chance button stays off.
        Assert.Equal("error", Answering("OK", Sub() Click("calculate")))
        Assert.Empty(DirectCast(Ctl("all_results"), ComboBox).Items)
        Assert.Equal("", Ctl("r_Race").Text)
        Assert.False(Ctl("Calculate_chance").Enabled)
    End Sub

    <Fact>
    Public Sub NegativeRemaindersTurnRedAndLevelsAbove51CountAs51()
        Enter("select_race", "Human", "select_profession", "Warrior", "select_lvl", "0", "Sword_lvl", "10",
              "Strength_init", "10", "Intelligence_init", "10", "Dexterity_init", "10", "Constitution_init", "15")
        Click("calculate")
        ' At level 0 there is no DP, so 0 - 137 = -137; the initial stats sum to 45 against 40
        ' points, giving -5.
        Assert.Equal({"-137", "-5"}, {Ctl("r_dpleft").Text, Ctl("r_statpoints_left").Text})
        Assert.Equal(Color.Red, Ctl("r_dpleft").ForeColor)
        Assert.Equal(Color.Red, Ctl("r_statpoints_left").ForeColor)
        ' Level 60 is priced as level 51, and four 10s use exactly the 40 points.
        Enter("select_lvl", "60", "Strength_init", "10", "Intelligence_init", "10", "Dexterity_init", "10", "Constitution_init", "10")
        Click("calculate")
        ' 305863 + 137 = 306000 DP at level 51, against 60000 at level 10 in the earlier test.
        Assert.Equal({"305863", "0"}, {Ctl("r_dpleft").Text, Ctl("r_statpoints_left").Text})
        ' Zero and positive remainders go back to black.
        Assert.Equal(Color.Black, Ctl("r_dpleft").ForeColor)
        Assert.Equal(Color.Black, Ctl("r_statpoints_left").ForeColor)
    End Sub

    <Fact>
    Public Sub ModdedStatsHaveAFloorOf15AndWeightSplitsHpFromMp()
        Enter("select_race", "Human", "select_profession", "Mage", "select_lvl", "10",
              "Strength_lvl", "10", "Intelligence_lvl", "30", "Intelligence_mod", "10")
        Click("calculate")
        ' Strength 10 with no mod is raised to the floor of 15; Intelligence 30 plus mod 10 shows
        ' 40.
        Assert.Equal({"15", "40"}, {Ctl("r_Strength").Text, Ctl("r_Intelligence").Text})
        ' Mage's weight 3: 3 x 10 + 15 HP, 7 x 10 + 40 MP.
        Assert.Equal({"45/30", "110/73"}, {Ctl("r_HP").Text, Ctl("r_MP").Text})
    End Sub

    <Fact>
    Public Sub InitialStatPointsAskFirstThenTakeTheCheapestSplit()
        Dim box As CheckBox = Ctl("calc_initialStats")
        ' Checking the box asks first; No undoes the check and Yes keeps it.
        Assert.Equal("Are you sure?", Answering("No", Sub() box.Checked = True))
        Assert.False(box.Checked)
        Answering("Yes", Sub() box.Checked = True)
        Assert.True(box.Checked)
        Enter("select_race", "Human", "select_profession", "Adventurer", "select_lvl", "10", "Strength_lvl", "100")
        Click("calculate")
        ' With all the Strength wanted, the whole 40 points go to Strength and none to the other
        ' stats.
        Assert.Equal({"40", "0", "0", "0"},
                     {Ctl("Strength_init").Text, Ctl("Intelligence_init").Text, Ctl("Dexterity_init").Text, Ctl("Constitution_init").Text})
    End Sub

    <Fact>
    Public Sub BetterFormulasPriceWithDPTotalCost()
        Enter("select_race", "Human", "select_profession", "Warrior", "select_lvl", "10", "Sword_lvl", "1")
        ' CB_xls switches pricing to the other formula set.
        DirectCast(Ctl("CB_xls"), CheckBox).Checked = True
        Click("calculate")
        ' 5 x 0.9 rounds to 4; calculateSkill charges 5 for the first level.
        Assert.Equal("4", Ctl("r_dpspend").Text)
    End Sub
End Class
