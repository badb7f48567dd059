''' <summary>
''' Serves as a help screen for the main calculator. Each handler here except Button1's responds to
''' a click on a control by showing a modal message box explaining what that field, label or button
''' does. Several handlers cover more than one control through their Handles lists. The handlers
''' keep no state and read no input, so they can fire in any order and any number of times.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Button1 is the only control whose click closes this form. Every other click just opens a
        ' message box and leaves the form open.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The message appears each time the user clicks into the box, before any typing.
    ''' </summary>
    Private Sub Strength_lvl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Strength_lvl.Click
        ' MsgBox blocks until the user dismisses it, and Environment.NewLine splits the text into
        ' separate lines. The example in the text (enter 100 as the total, not the 60 you would
        ' add) describes how the calculator reads this field. If that reading changes, this text
        ' must change with it.
        MsgBox("Enter the stat lvl you want in this box." & Environment.NewLine & "Note that you have to enter the total stat lvl and not what you want to add." & Environment.NewLine & "e.g. You want a human adventurer with 100 strength, so you enter 100 here and not 60 like you would do in other charbuilders.")
    End Sub

    ''' <summary>
    ''' Only Axe_lvl is wired to this general skill message. Any other skill box that needs the same
    ''' help must be added to this Handles list.
    ''' </summary>
    Private Sub Axe_lvl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Axe_lvl.Click
        MsgBox("Enter the skill lvl you want in this box.")
    End Sub

    ''' <summary>
    ''' One handler serves both Strength_mod and axe_mod through its Handles list. A further mod box
    ''' can be appended here instead of getting its own handler.
    ''' </summary>
    Private Sub Strength_mod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Strength_mod.Click, axe_mod.Click
        MsgBox("Enter the mods you will recieve from the items you will wear in this box.")
    End Sub

    Private Sub Strength_init_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Strength_init.Click
        ' The 40-point budget stated here also appears in Label103's message. The two texts should
        ' stay consistent if that budget changes.
        MsgBox("Enter the initial stat points you will put in the stat in this box. (you have a total of 40 points to spend)" & Environment.NewLine & "Note that if you want +30 of a stat you have to spend 40 points for this, so you also have to enter 40 in this box.")
    End Sub

    Private Sub Axe_pm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Axe_pm.Click
        ' This text refers to the %m display, which depends on the race and profession choices
        ' described by the next two handlers.
        MsgBox("If a race and/or profession is selected, the %m will be displayed here.")
    End Sub

    Private Sub select_race_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles select_race.Click
        MsgBox("If you want a specific race, enter it in this box. If this is left empty, the program will calculate what the best race is for you.")
    End Sub

    Private Sub select_profession_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles select_profession.Click
        MsgBox("If you want a specific profession, enter it in this box. If this is left empty, the program will calculate what the best profession is for you.")
    End Sub

    Private Sub select_lvl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles select_lvl.Click
        MsgBox("Enter the lvl of your character in this box.")
    End Sub

    Private Sub calc_initialStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calc_initialStats.Click
        Dim s As String
        ' The text is built in a local variable first and then shown. Its build count and run
        ' times are fixed wording, not computed from the current selections.
        s = "Checking this option will make the script calculate how much" & Environment.NewLine & "of the initial statpoints you should put in every stat." & Environment.NewLine & "This will require the script to calculate around 750 million builds." & Environment.NewLine & "If you don't select a race and profession," & Environment.NewLine & "this means the script will have to calculate for almost 2 full hours." & Environment.NewLine & "You can decrease this time by selecting a specific race and profession." & Environment.NewLine & "When both are selected, the script will calculate about 30 seconds."
        MsgBox(s)
    End Sub

    Private Sub calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calculate.Click
        MsgBox("If you click on this button, the program will start calculating what the best build is with the stats, skills, ... you entered.")
    End Sub

    Private Sub MaxMods_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxMods.Click
        Dim s As String
        ' The leading spaces on the last line indent it beneath the line above, so the list of
        ' counted items sits under the example of items that are not counted.
        s = "When you click on this button," & Environment.NewLine & "some common used mods will now be entered for all stats." & Environment.NewLine & "Please note that rare items and not much used items aren't counted." & Environment.NewLine & "e.g. Chalite Pants, Praxic Legate Helm, Spear of Destruction,... add str, but they aren't counted." & Environment.NewLine & "        DL Cloak, Earrings of Strength, CP, DBP,... are counted"
        MsgBox(s)
    End Sub

    Private Sub Label103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label103.Click
        ' The remaining-points count mentioned here is shown by Label103 itself. This handler only
        ' explains it.
        MsgBox("You have 40 statpoints to use when you make a new character. The program shows how much of them you have left.")
    End Sub

    ''' <summary>
    ''' The four stat labels share this one explanation, so the text stays general and names no
    ''' single stat.
    ''' </summary>
    Private Sub lbl_stat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_str.Click, lbl_con.Click, lbl_dex.Click, lbl_int.Click
        MsgBox("The program calculates how much of this stat you have from your lvl and adds the lvls you get from item modifiers." & Environment.NewLine & "Then the program calculates how much mods you will get from spells and adds that too." & Environment.NewLine & "The sum of all these things will be displayed.")
    End Sub

    Private Sub Label108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label108.Click
        ' The message stresses that the modded strength is used, which sets this result apart from
        ' the unmodded stat input.
        MsgBox("The program calculates the maximum armor encumbrance you will have. Your MODDED strength and armor lvl will be used for these calculations.")
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click, Label15.Click
        ' Label5 and Label15 share this handler and show the same explanation of the derived point
        ' pools.
        MsgBox("The program calculates your healthpoints, bloodpoints, manapoints and essencepoints, based on your modded stats.")
    End Sub

    Private Sub armor_enc_input_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles armor_enc_input.Click
        MsgBox("Enter the armor encumbrance of your armor in this box." & Environment.NewLine & "You can find a list of some armors on http://roe.planner.example/armor.php")
    End Sub

    Private Sub spell_cost_input_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spell_cost_input.Click
        MsgBox("Enter how much MP the spell you want to cast costs.")
    End Sub

    Private Sub spellschool_input_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spellschool_input.Click
        MsgBox("Select a spellschool")
    End Sub

    Private Sub Label110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label110.Click
        ' Label110 only displays a result after Calculate_chance has been clicked. Until then,
        ' clicking it shows this notice.
        MsgBox("The resullt will be displayed here after you clicked on the button below.")
    End Sub

    Private Sub Calculate_chance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calculate_chance.Click
        MsgBox("Click this button to make the program calculate the chance you have to cast the spell.")
    End Sub

    Private Sub all_results_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles all_results.Click
        ' The format described here (total cost - race - profession) must match how all_results is
        ' actually filled. If that layout changes, this text must change too.
        MsgBox("After you clicked on the calculate button, this box will show hom much every possibility costs." & Environment.NewLine & "The format it uses is: total cost - race - profession")
    End Sub

    Private Sub CB_xls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_xls.Click
        ' CB_xls chooses between a faster approximate formula and a slower, more accurate one. The
        ' message describes only that trade-off.
        MsgBox("By default, the program uses a formula that is fast to calculate, but not 100% accurate." & Environment.NewLine & "By selecting this option, the program will give a more accurate result, but will have to calculate a little longer.")
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Dim s As String
        s = "This function will calculate the how high your skills have to be if you use mods." & Environment.NewLine & "Just enter the level you want to have with mods and the mods you will use." & Environment.NewLine & "This will not work for stats, only for skills." & Environment.NewLine & "e.g. when you want 490 modded shaman and will use +30 mods, just enter 490 as lvl, 30 for mods and run this function."
        ' Unlike every other handler, this one passes MsgBoxStyle.OkOnly and the title "Info".
        ' Because of that, this box shows a caption instead of MsgBox's default title.
        MsgBox(s, MsgBoxStyle.OkOnly, "Info")
    End Sub
End Class
