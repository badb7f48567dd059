' Builds a character summary from the form's inputs when Calculate is pressed. If CheckInput
' passes, loopClasses gives a result array for the chosen race, or for every race with the lowest
' first element kept. The array supplies the race, the profession, the DP spent, the stats written
' back to the initial fields, and the value that splits HP and MP per level. Final stats are
' loopSpells values plus the level and mod fields, with a floor of 15. These feed encumbrance, HP
' and MP, and then sortBuilds runs and Calculate_chance is enabled; the help handler only shows
' Form2's default instance.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub help_Click(sender As Object, e As EventArgs) Handles help.Click, HelpToolStripMenuItem.Click
        Form2.Show()
    End Sub




    Private Sub calculate_Click(sender As Object, e As EventArgs) Handles calculate.Click, CalculateToolStripMenuItem.Click
        ' Clears earlier results so repeated runs don't pile up entries.
        all_results.Items.Clear()

        ' Slots used below: 0 is DP spent, 1 the race name, 2 the profession, 3 to 6 the initial
        ' stats, and 7 the HP share per level.
        Dim resultStr(8), resultStr_MoD(8) As String
        Dim str, dex, con, HP, HP_start As Integer
        Dim int_lvl, int, MP, MP_start, armor_total, enc_max As Integer
        Dim returned As Integer()


        ' Resets the colours, because a red warning from an earlier run would otherwise stay.
        r_dpleft.ForeColor = Color.Black
        r_statpoints_left.ForeColor = Color.Black

        If CheckInput() = True Then


            Select Case select_race.Text
                Case "Dwarf"
                    resultStr = loopClasses(Dwarf, "Dwarf")
                    ' The race name is written into slot 1 after loopClasses returns, so the label
                    ' shows the race that was actually evaluated.
                    resultStr(1) = "Dwarf"
                Case "Elf"
                    resultStr = loopClasses(Elf, "Elf")
                    resultStr(1) = "Elf"
                Case "Gnome"
                    resultStr = loopClasses(Gnome, "Gnome")
                    resultStr(1) = "Gnome"
                Case "Human"
                    resultStr = loopClasses(Human, "Human")
                    resultStr(1) = "Human"
                Case "Leshy"
                    resultStr = loopClasses(Leshy, "Leshy")
                    resultStr(1) = "Leshy"
                Case "Ogre"
                    resultStr = loopClasses(Ogre, "Ogre")
                    resultStr(1) = "Ogre"
                Case "Orc"
                    resultStr = loopClasses(Orc, "Orc")
                    resultStr(1) = "Orc"
                ' Any race text not listed above tries all seven races in turn. Because the test
                ' is a strict less-than, a tie keeps the earlier race: if Dwarf and Elf both spend
                ' 30, Dwarf stays.
                Case Else
                    resultStr = loopClasses(Dwarf, "Dwarf")
                    resultStr(1) = "Dwarf"
                    resultStr_MoD = loopClasses(Elf, "Elf")
                    If CInt(resultStr_MoD(0)) < CInt(resultStr(0)) Then
                        resultStr = resultStr_MoD
                        resultStr(1) = "Elf"
                    End If
                    resultStr_MoD = loopClasses(Gnome, "Gnome")
                    If CInt(resultStr_MoD(0)) < CInt(resultStr(0)) Then
                        resultStr = resultStr_MoD
                        resultStr(1) = "Gnome"
                    End If
                    resultStr_MoD = loopClasses(Human, "Human")
                    If CInt(resultStr_MoD(0)) < CInt(resultStr(0)) Then
                        resultStr = resultStr_MoD
                        resultStr(1) = "Human"
                    End If
                    resultStr_MoD = loopClasses(Leshy, "Leshy")
                    If CInt(resultStr_MoD(0)) < CInt(resultStr(0)) Then
                        resultStr = resultStr_MoD
                        resultStr(1) = "Leshy"
                    End If
                    resultStr_MoD = loopClasses(Ogre, "Ogre")
                    If CInt(resultStr_MoD(0)) < CInt(resultStr(0)) Then
                        resultStr = resultStr_MoD
                        resultStr(1) = "Ogre"
                    End If
                    resultStr_MoD = loopClasses(Orc, "Orc")
                    If CInt(resultStr_MoD(0)) < CInt(resultStr(0)) Then
                        resultStr = resultStr_MoD
                        resultStr(1) = "Orc"
                    End If
            End Select

            


            r_Race.Text = resultStr(1)
            r_Profession.Text = resultStr(2)

            r_dpspend.Text = resultStr(0)

            ' Levels above 51 are capped, so lvlDP is never looked up past 51.
            int_lvl = select_lvl.Text
            If int_lvl > 51 Then
                int_lvl = 51
            End If

            ' A negative result means the build spends more than the level allows. For example,
            ' 120 available and 130 spent shows -10 in red.
            Dim dp_left As Integer = lvlDP(int_lvl) - resultStr(0)
            r_dpleft.Text = dp_left
            If dp_left < 0 Then
                r_dpleft.ForeColor = Color.Red
            End If

            ' Counts down from a 40-point budget. This has to run before the initial fields are
            ' overwritten with the build's stats below; otherwise it would count the build's
            ' values instead of the user's.
            Dim statpoints As Integer = 40
            statpoints = statpoints - Strength_init.Text
            statpoints = statpoints - Intelligence_init.Text
            statpoints = statpoints - Dexterity_init.Text
            statpoints = statpoints - Constitution_init.Text

            r_statpoints_left.Text = statpoints
            If statpoints < 0 Then
                r_statpoints_left.ForeColor = Color.Red
            End If

            '                                                      '
            '    BEREKENING VAN MAX STATS EN HUN MODS              '
            '                                                      '

            Strength_init.Text = resultStr(3)
            Intelligence_init.Text = resultStr(4)
            Dexterity_init.Text = resultStr(5)
            Constitution_init.Text = resultStr(6)

            ' Elements 0 to 3 of the returned array are the base strength, intelligence, dexterity
            ' and constitution.
            returned = loopSpells()

            str = returned(0)
            str = str + Strength_lvl.Text
            str = str + Strength_mod.Text
            ' A total below 15 is raised to 15, so a base of 10 with +2 level and -1 mod shows 15
            ' rather than 11.
            If str < 15 Then
                str = 15
            End If
            r_Strength.Text = str

            int = returned(1)
            int = int + Intelligence_lvl.Text
            int = int + Intelligence_mod.Text
            If int < 15 Then
                int = 15
            End If
            r_Intelligence.Text = int

            dex = returned(2)
            dex = dex + Dexterity_lvl.Text
            dex = dex + Dexterity_mod.Text
            If dex < 15 Then
                dex = 15
            End If
            r_Dexterity.Text = dex

            con = returned(3)
            con = con + Constitution_lvl.Text
            con = con + Constitution_mod.Text
            If con < 15 Then
                con = 15
            End If
            r_Constitution.Text = con

            '                                                      '
            '      BEREKENING VAN DE DRAGLAST                      '
            '                                                      '


            armor_total = Armor_lvl.Text
            armor_total = armor_total + armor_mod.Text

            ' Math.Round sends exact halves to the even number. Armor 2 with strength 16 gives 1.5
            ' + 8 = 9.5, which becomes 10; armor 20 with strength 40 gives 35.
            enc_max = Math.Round((0.75 * armor_total) + (0.5 * str))

            r_enc.Text = enc_max

            '                                                      '
            '      BEREKENING VAN de HP en MP                      '
            '                                                      '

            HP_start = (resultStr(7) * select_lvl.Text) + con

            ' The second HP figure is two-thirds of the first. Slot 7 = 6, level 10 and
            ' constitution 50 give 110, then 73.
            HP = Math.Round(HP_start * 2 / 3)

            ' MP uses 10 minus the HP share, so HP and MP per level always add up to 10. Share 6,
            ' level 10 and intelligence 40 give 80, then 53.
            MP_start = ((10 - resultStr(7)) * select_lvl.Text) + int

            MP = Math.Round(MP_start * 2 / 3)

            r_HP.Text = HP_start & "/" & HP
            r_MP.Text = MP_start & "/" & MP

            '                                                      '
            '      SORTEREN VAN MOGELIJKHEDEN                      '
            '                                                      '

            sortBuilds()
            ' Calculate_chance is only enabled here, after a calculation with valid input.
            Calculate_chance.Enabled = True
        Else : MsgBox("Please check if all values you entered in the fiels are numbers." & Environment.NewLine & "The program will not calculate your build.", , "error")
        End If
    End Sub

End Class
