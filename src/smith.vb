''' <summary>
''' Backs a form with two independent calculators. The first, run by CalculateButton, snaps the
''' ingot count to allowed sizes and builds a total complexity from ingots, the selected metal and
''' dust. It then divides that complexity by creative stat and bonus factors to fill the
''' skill-minimum and trivial boxes, each rounded up by Rndup. The second, run by findcomp, builds a
''' complexity from an ingot count, a highest ingot value and four colour amounts grouped in steps
''' of five with RoundDown. Nine KeyPress handlers limit the input boxes to digits and backspace,
''' and reset and reset2 each clear one calculator.
''' </summary>
Public Class smith

    ''' <summary>
    ''' Rounds any positive value that has a fractional part up to the next whole number and leaves
    ''' whole numbers as they are: 3.94 gives 4 and 4 gives 4. Fix truncates toward zero, so a
    ''' negative input such as -2.5 gives -1. The result is an Object holding a Single, which the
    ''' callers assign straight to a TextBox.
    ''' </summary>
    Function Rndup(ByRef Amt As Single) As Object
        Dim Rnd5 As Single
        ' Only whether the fraction is zero matters here, and scaling by 1000 does not change that
        ' test because a nonzero fraction stays nonzero.
        Dim DSignificant As Single = (Amt - Fix(Amt)) * 1000
        If DSignificant = 0 Then
            Rnd5 = 0
        Else
            Rnd5 = 1
        End If

        Return Fix(Amt) + Rnd5
    End Function

    ''' <summary>
    ''' Reads every input box of the first calculator and writes the snapped ingot count back to its
    ''' box. It then shows the complexity and fills skill minimum and trivial level. Each click
    ''' recomputes everything from the current text, and Val turns an empty box into 0.
    ''' </summary>
    Private Sub CalculateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateButton.Click
        'This is the sword-making calculator

        '1 Ingot, 2 Dust, 3 Specialization, 4 CreativeStat,
        '5 TaskDifficulty, 6 MetalTokens, 7 Expert

        Dim Ingot As Long = CLng(Val(ingots.Text))
        Dim Dust As Long
        Dim Specialization As Long
        Dim CreativeStat As Long
        Dim TaskDifficulty As Long
        Dim MetalTokens As Long

        ' Without expertise the count snaps down to 64, 32, 16, 8, 4 or 1, so 40 becomes 32 and 3
        ' becomes 1. The bounds are strict, so exact sizes such as 64, 16 or 4 pass through
        ' unchanged, as do 0 and 1.
        If ExpertiseCheck.Checked = False And Val(ingots.Text) > 64 Then
            Ingot = 64
            ingots.Text = "64"
        ElseIf ExpertiseCheck.Checked = False And Val(ingots.Text) > 32 And Val(ingots.Text) < 64 Then
            Ingot = 32
            ingots.Text = "32"
        ElseIf ExpertiseCheck.Checked = False And Val(ingots.Text) > 16 And Val(ingots.Text) < 32 Then
            Ingot = 16
            ingots.Text = "16"
        ElseIf ExpertiseCheck.Checked = False And Val(ingots.Text) > 8 And Val(ingots.Text) < 16 Then
            Ingot = 8
            ingots.Text = "8"
        ElseIf ExpertiseCheck.Checked = False And Val(ingots.Text) > 4 And Val(ingots.Text) < 8 Then
            Ingot = 4
            ingots.Text = "4"
        ElseIf ExpertiseCheck.Checked = False And Val(ingots.Text) > 1 And Val(ingots.Text) < 4 Then
            Ingot = 1
            ingots.Text = "1"
        End If

        ' With expertise the allowed sizes are 32, 20 and 1, so 25 becomes 20 and 10 becomes 1.
        ' Only this block or the previous one can fire, because each tests the opposite state of
        ' ExpertiseCheck.
        If ExpertiseCheck.Checked = True And Val(ingots.Text) > 32 Then
            Ingot = 32
            ingots.Text = "32"
        ElseIf ExpertiseCheck.Checked = True And Val(ingots.Text) > 20 And Val(ingots.Text) < 32 Then
            Ingot = 20
            ingots.Text = "20"
        ElseIf ExpertiseCheck.Checked = True And Val(ingots.Text) > 1 And Val(ingots.Text) < 20 Then
            Ingot = 1
            ingots.Text = "1"
        End If

        Dust = CLng(Val(DustBox.Text)) 'Sets Dust to a value of Dust (duh)
        ' The shard check adds one to whatever dust was typed, so an empty dust box with shard
        ' checked counts as one dust.
        If shard.Checked = True Then
            Dust = CLng(Val(DustBox.Text) + 1)
        End If
        ' The first list entry maps to 1. With nothing selected, SelectedIndex is -1, MetalID is 0
        ' and the total complexity comes out 0.
        Dim MetalID As Long = Metal.SelectedIndex + 1 ' Finds Metal.SelectedIndex
        Dim TotalComplexity As Long
        ' Comparing a Long with Nothing tests for 0, so no dust gives just ingots times metal.
        If Dust = Nothing Then
            TotalComplexity = Ingot * MetalID
        Else
            ' This is ingots times metal times (1 + 0.2 per dust), rounded by CLng. For example,
            ' 16 ingots, metal 3 and 2 dust give 48 * 0.4 + 48 = 67.2, shown as 67.
            TotalComplexity = CLng((Ingot * MetalID * 0.2 * Dust) + (Ingot * MetalID)) ' Corrected formula if Dust was 0
        End If
        TotalDifficultyBox.Text = Str(TotalComplexity) ' Returns correct complexity numbers
        ' The three check boxes are tested in order, so the lowest checked one wins; with none
        ' checked, MetalTokens keeps its default of 0.
        If token1.Checked = True Then
            MetalTokens = 1
        Else
            If token2.Checked = True Then
                MetalTokens = 2
            Else
                If token3.Checked = True Then
                    MetalTokens = 3
                End If
            End If
        End If
        ' Expertise multiplies the typed creative stat by 20 before it enters any divisor.
        If ExpertiseCheck.Checked = True Then
            CreativeStat = CLng(Val(cstat.Text) * 20)
        Else
            CreativeStat = CLng(Val(cstat.Text))
        End If
        Specialization = CLng(Val(SpecLevelBox.Text))
        Dim SkillMinimum As Double
        ' This general formula uses 1.68 with a specialization bonus of 5% per level and a token
        ' bonus of 10% per token. The nested checks below overwrite it with a 1.7 formula whenever
        ' tokens or specialization is 0, so for a positive creative stat this result survives only
        ' when both are above 0.
        If CreativeStat <> 0 Then
            SkillMinimum = TotalComplexity / ((CreativeStat * 1.68) * (1 + (Specialization * 0.05)) * (1 + (MetalTokens * 0.1)))
            ' Str turns the Double into text and CSng parses it back, so Rndup receives a Single;
            ' its rounded-up result becomes the box text.
            skillmin.Text = Rndup(CSng(Str(SkillMinimum)))
        End If
        ' A zero creative stat, including an empty box, leaves the box blank instead of dividing
        ' by zero.
        If CreativeStat = Nothing Then
            skillmin.Text = ""
        Else
            ' For example, 67 complexity, creative stat 10 and no tokens or specialization give 67
            ' / 17 = 3.94, which Rndup makes 4. The next two branches add back only the bonus that
            ' is above 0.
            If MetalTokens = Nothing And Specialization = Nothing And CreativeStat > 0 Then
                SkillMinimum = TotalComplexity / (CreativeStat * 1.7)
                skillmin.Text = Rndup(CSng(Str(SkillMinimum)))

            Else
                If MetalTokens = Nothing And Specialization > 0 And CreativeStat > 0 Then
                    SkillMinimum = TotalComplexity / (CreativeStat * 1.7 * (1 + (Specialization * 0.05)))
                    skillmin.Text = Rndup(CSng(Str(SkillMinimum)))

                Else
                    If Specialization = Nothing And MetalTokens > 0 And CreativeStat > 0 Then
                        SkillMinimum = TotalComplexity / (CreativeStat * 1.7 * (1 + (MetalTokens * 0.1)))
                        skillmin.Text = Rndup(CSng(Str(SkillMinimum)))

                    End If
                End If
            End If
        End If
        Dim TrivialLevel As Double
        ' Trivial level follows the same branches as skill minimum, with 0.32 in place of 1.68 and
        ' 0.3 in place of 1.7, so it comes out over five times higher for the same inputs.
        If CreativeStat <> 0 Then
            TrivialLevel = TotalComplexity / ((CreativeStat * 0.32) * (1 + (Specialization * 0.05)) * (1 + (MetalTokens * 0.1)))
            trivial.Text = Rndup(CSng(Str(TrivialLevel)))
        End If
        If CreativeStat = Nothing Then
            trivial.Text = ""
        Else
            If MetalTokens = Nothing And Specialization = Nothing And CreativeStat > 0 Then
                ' E.g. complexity 34 and creative stat 10: 34 / 3 = 11.33, which Rndup makes 12.
                TrivialLevel = TotalComplexity / (CreativeStat * 0.3)
                trivial.Text = Rndup(CSng(Str(TrivialLevel)))

            Else
                If MetalTokens = Nothing And Specialization > 0 And CreativeStat > 0 Then
                    TrivialLevel = TotalComplexity / (CreativeStat * 0.3 * (1 + (Specialization * 0.05)))
                    trivial.Text = Rndup(CSng(Str(TrivialLevel)))

                Else
                    If Specialization = Nothing And MetalTokens > 0 And CreativeStat > 0 Then
                        TrivialLevel = TotalComplexity / (CreativeStat * 0.3 * (1 + (MetalTokens * 0.1)))
                        trivial.Text = Rndup(CSng(Str(TrivialLevel)))

                    End If
                End If
            End If
        End If
    End Sub

    Private Sub ingots_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ingots.KeyPress
        ' Rejects any key outside the characters '0' to '9', so minus signs and decimal points
        ' cannot be typed; each numeric box below repeats the same check.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        ' Backspace (character 8) was rejected by the digit test, so it is let through again here
        ' so the user can still delete.
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub DustBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DustBox.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub cstat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cstat.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub SpecLevelBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SpecLevelBox.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub ningot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ningot.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub HighestIngotValueInput_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HighestIngotValueInput.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub RedInput_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RedInput.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub white_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles white.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub green_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles green.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub black_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles black.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Clears the first calculator's boxes and unchecks its options, except that creative stat goes
    ''' back to 10 rather than blank.
    ''' </summary>
    Private Sub reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reset.Click
        Metal.SelectedIndex = -1
        ingots.Text = ""
        DustBox.Text = ""
        cstat.Text = "10"
        SpecLevelBox.Text = ""
        TotalDifficultyBox.Text = ""
        skillmin.Text = ""
        trivial.Text = ""
        shard.Checked = False
        ExpertiseCheck.Checked = False
        token1.Checked = False
        token2.Checked = False
        token3.Checked = False
    End Sub

    ''' <summary>
    ''' Truncates Value toward negative infinity at the given number of decimal places by scaling
    ''' up, taking Int and scaling back. For example, 3.49 with 1 place gives 34.9, then 34, then
    ''' 3.4. With 0 places it is just Int, which the colour buckets below use.
    ''' </summary>
    Function RoundDown(ByVal Value As Double, ByRef DecimalPlaces As Object) As Double
        Value = Value * (10 ^ DecimalPlaces)
        Return Int(Value) / (10 ^ DecimalPlaces)
    End Function

    Private Sub findcomp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles findcomp.Click
        Dim iNingot As Long = CLng(Val(ningot.Text))
        ' The highest ingot value is counted one higher, so an empty box still gives a factor of
        ' 1.
        Dim iingv As Long = CLng(Val(HighestIngotValueInput.Text) + 1)
        ' Each colour amount is grouped in steps of five plus one, so 0 to 4 give 1, 5 to 9 give 2
        ' and 12 gives 3. An empty box therefore gives a neutral factor of 1.
        Dim ired As Long = CLng(RoundDown(Val(RedInput.Text) / 5 + 1, 0))
        Dim iwhite As Long = CLng(RoundDown(Val(white.Text) / 5 + 1, 0))
        Dim igreen As Long = CLng(RoundDown(Val(green.Text) / 5 + 1, 0))
        Dim iblack As Long = CLng(RoundDown(Val(black.Text) / 5 + 1, 0))
        Dim totalc As Long

        ' This equals value times (ingots + 1) times the four colour factors. For example, 2
        ' ingots, highest value 4 and red 12 give (2 * 5 + 5) * 3 = 45, with the empty colours
        ' each multiplying by 1.
        totalc = ((iNingot * iingv) + iingv) * ired * iwhite * igreen * iblack
        ComplexityOutput.Text = Str(totalc)
    End Sub

    ''' <summary>
    ''' Clears only the second calculator's inputs and its output, leaving the first calculator as
    ''' it is.
    ''' </summary>
    Private Sub reset2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reset2.Click
        ningot.Text = ""
        HighestIngotValueInput.Text = ""
        RedInput.Text = ""
        white.Text = ""
        green.Text = ""
        black.Text = ""
        ComplexityOutput.Text = ""
    End Sub
End Class
