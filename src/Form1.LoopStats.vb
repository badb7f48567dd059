' Picks a starting stat split for the given race and profession and returns calculateBuild's
' result array for it. When calc_initialStats is unchecked, the four text-box values go straight
' to calculateBuild; otherwise nested loops try splits of 40 points and keep the result whose
' first element, read as an integer, is smallest.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Function loopStats(race() As Integer, profession() As Integer) As String()
        ' The total starting points that every split shares out.
        Const startPoints As Integer = 40
        Dim Con_Stat As Integer
        Dim Dex_Stat As Integer
        Dim Int_Stat As Integer
        Dim goal(8) As String
        Dim Str_Stat As Integer

        If Not calc_initialStats.Checked Then
            ' Take loaded stats
            Str_Stat = Strength_init.Text
            Int_Stat = Intelligence_init.Text
            Dex_Stat = Dexterity_init.Text
            Con_Stat = Constitution_init.Text

            Return calculateBuild(race, profession, Str_Stat, Int_Stat, Dex_Stat, Con_Stat)

        Else
            ' Loop through stats
            goal(0) = 999999
            Dim Compare As String() = New String(7) {}
            Str_Stat = startPoints
            ' Each loop steps by 2 above 20 and by 1 at or below, so 40 runs 40, 38 … 22, 20, 19 …
            ' 0 and odd values above 20 are skipped.
            Do While Str_Stat >= 0
                Int_Stat = startPoints - Str_Stat
                Do While Int_Stat >= 0
                    Dex_Stat = startPoints - Str_Stat - Int_Stat
                    Do While Dex_Stat >= 0
                        ' Constitution takes the remainder, so every split tried sums to 40.
                        Con_Stat = startPoints - Str_Stat - Int_Stat - Dex_Stat
                        Compare = calculateBuild(race, profession, Str_Stat, Int_Stat, Dex_Stat, Con_Stat)
                        ' Strict less-than keeps the earliest split on ties; the 999999 seed is
                        ' replaced by any first result below it.
                        If CInt(Compare(0)) < CInt(goal(0)) Then
                            goal = Compare
                        End If
                        If Dex_Stat > 20 Then
                            Dex_Stat = Dex_Stat - 2
                        Else
                            Dex_Stat = Dex_Stat - 1
                        End If
                    Loop
                    If Int_Stat > 20 Then
                        Int_Stat = Int_Stat - 2
                    Else
                        Int_Stat = Int_Stat - 1
                    End If

                Loop
                If Str_Stat > 20 Then
                    Str_Stat = Str_Stat - 2
                Else
                    Str_Stat = Str_Stat - 1
                End If

            Loop

            Return goal
        End If
    End Function
End Class
