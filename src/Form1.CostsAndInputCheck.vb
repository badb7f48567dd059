' Computes level-based point totals and checks text-box input for the form. The two skill and stat
' functions add growing per-level increments by a fixed tier pattern, and DPTotalCost adds a
' square-root-scaled cost per level. CheckInput scans the active form's nested text boxes, blanks
' becoming "0".
Partial Public Class Form1
    Inherits Form

#Region "Calculate Skills"
    ''' <summary>
    ''' Tier k (k=1,2,…) lasts k levels and adds about 5k points each, scaled up by procentM percent
    ''' from the second tier on; with procentM 0, lvl 3 gives 5+10+10 = 25.
    ''' </summary>
    Private Function calculateSkill(ByVal lvl As Integer, ByVal procentM As Integer)
        Dim sub_level As Integer = 5
        Dim added_points As Integer
        Dim skill_point As Integer = 0
        Dim current_res As Integer = 5
        added_points = 5
        Dim current_level As Integer
        For current_level = 1 To lvl Step 1
            If current_res = sub_level Then
                skill_point += added_points
                sub_level += 5
                added_points = sub_level + (sub_level * procentM / 100)
                current_res = 5
            Else
                skill_point += added_points
                current_res += 5
            End If
        Next
        Return skill_point
    End Function

    ''' <summary>
    ''' Same tiering with steps of 20: tier k lasts k levels at 20k each, so lvl 3 gives 20+40+40 =
    ''' 100.
    ''' </summary>
    Private Function calculateStat(ByVal lvl As Integer)
        Dim sub_level As Integer = 20
        Dim skill_point As Integer = 0
        Dim current_res As Integer = 20
        Dim current_level As Integer
        For current_level = 1 To lvl Step 1
            If current_res = sub_level Then
                skill_point += sub_level
                sub_level += 20
                current_res = 20
            Else
                skill_point += sub_level
                current_res += 20
            End If
        Next
        Return skill_point
    End Function
#End Region
#Region "DarkProphecy"
    Public Function DPTotalCost(ByVal SkillLevel, ByVal Base, ByVal Modifier)
        Dim i As Integer
        Dim TotalCost As Object = 0
        For i = 1 To SkillLevel
            ' Per-level cost is round(sqrt(2i)) × Base × (1 + Modifier/100); with Base 10 and
            ' Modifier 0, levels 1–3 cost 10, 20, 20, totalling 50.
            TotalCost += Math.Round((Math.Round(Math.Sqrt(2 * (i)), 0)) * (Base) * (1 + (Modifier / 100)), 0)
        Next
        Return TotalCost
    End Function
#End Region
#Region "Dark Souls"
    Private Function CheckInput() As Boolean
        Dim allNumbers As Boolean = True
        ' Only controls inside the active form's top-level containers are examined, not the
        ' top-level controls themselves.
        For Each Ctrls In Form.ActiveForm.Controls
            For Each txt In Ctrls.Controls
                If txt.ToString.IndexOf("TextBox") > 0 Then
                    ' Empty boxes are overwritten with "0" and count as valid; any text Int32
                    ' cannot hold makes the result False.
                    If txt.text = "" Then
                        txt.text = "0"
                    Else
                        Try
                            Convert.ToInt32(txt.text)
                        Catch e As FormatException
                            allNumbers = False
                        Catch e As OverflowException
                            allNumbers = False
                        End Try
                    End If
                End If
            Next
        Next
        Return allNumbers
    End Function
#End Region
End Class
