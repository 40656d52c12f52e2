' Recomputes two scores whenever a drop-down selection changes. Each vyberc_N handler writes a
' fixed weight (from -1 to 3) for the chosen index into its own label. It then sets Label69 to 6
' minus the sum of seven weight labels, clamped to 1..6. The vyberp_N handlers do the same for
' Label77 from six other labels. The labels' Text is the only shared state, and every handler
' rereads all the weights, so the score matches the latest choice in each box whatever order the
' boxes are changed in.
Partial Public Class Form1


    ''' <summary>
    ''' Holds the weight chosen in vyberc_2 (1, 0 or -1) as text, and each vyberc handler reads it
    ''' back into the Label69 sum.
    ''' </summary>
    Friend WithEvents Label71 As Label
    ''' <summary>
    ''' Holds the weight chosen in vyberc_1 (3, 2, 0 or -1) as text. It is the first term of the
    ''' Label69 sum.
    ''' </summary>
    Friend WithEvents Label72 As Label

    ''' <summary>
    ''' Declared WithEvents so the Handles clause below can attach vyberc_1_SelectedIndexChanged to
    ''' it.
    ''' </summary>
    Friend WithEvents vyberc_1 As ComboBox
    Friend WithEvents vyberc_2 As ComboBox


    ''' <summary>
    ''' Maps vyberc_1's index to a weight in Label72, recomputes Label69 and shows the matching
    ''' speed band in Label70. All seven weight labels must hold number text when this runs, since
    ''' CDbl parses each one. An index of -1 or above 3 matches no branch and changes nothing.
    ''' </summary>
    Private Sub vyberc_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyberc_1.SelectedIndexChanged

        If vyberc_1.SelectedIndex = 0 Then
            ' Example: with the other six weights at 0, Label69 = 6 - (3 + 0) = 3. With them at
            ' their highest (1, 2, 1, 1, 1, 2), the raw value is 6 - 11 = -5, which the check
            ' below lifts to 1.
            Label72.Text = "3"
            '    <!-- třída komunikace -->

            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))

            ' Label69.Text is a string, and with implicit conversion VB compares it as a Double,
            ' so "-5" < 1 is true and the score is raised to the floor of 1.
            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            ' The sum can drop to -3 when three boxes pick -1, giving 6 - (-3) = 9, which this
            ' cuts to 6.
            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If


            ' Label70 only shows the chosen band and takes no part in any sum.
            Label70.Text = "v ≥ 100 km/h"

        ElseIf vyberc_1.SelectedIndex = 1 Then

            ' Weight 2 is one less than index 0's, so before clamping the score comes out one
            ' higher than with index 0.
            Label72.Text = "2"
            '    <!-- třída komunikace -->
            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))

            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If

            Label70.Text = "70 < v < 100 km/h"

        ElseIf vyberc_1.SelectedIndex = 2 Then
            ' A weight of 0 leaves Label69 set by the other six boxes alone.
            Label72.Text = "0"
            '    <!-- třída komunikace -->
            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))

            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If

            Label70.Text = "40 < v ≤ 70 km/h"

        ElseIf vyberc_1.SelectedIndex = 3 Then
            ' A negative weight raises the score: with everything else at 0, 6 - (-1) = 7, which
            ' is clamped to 6 below.
            Label72.Text = "-1"
            '    <!-- třída komunikace -->
            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))

            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If

            Label70.Text = "v ≤ 40 km/h"
        End If

    End Sub

    ''' <summary>
    ''' Same pattern for vyberc_2, which writes Label71. Unlike vyberc_1, it leaves the speed text
    ''' in Label70 unchanged.
    ''' </summary>
    Private Sub vyberc_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyberc_2.SelectedIndexChanged

        If vyberc_2.SelectedIndex = 0 Then
            ' Index 0 adds 1 to the sum, so Label69 drops by one compared with index 1.
            Label71.Text = "1"
            '    <!-- třída komunikace -->
            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))


            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If


        ElseIf vyberc_2.SelectedIndex = 1 Then
            Label71.Text = "0"
            ' The sum has to run after Label71 is set, because it reads the new weight back from
            ' the label text and not from a variable.
            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))


            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If

        ElseIf vyberc_2.SelectedIndex = 2 Then
            ' With -1 here and the other weights at 0, 6 - (-1) = 7, which is clamped to 6.
            Label71.Text = "-1"
            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))


            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If



        End If

    End Sub

    ''' <summary>
    ''' vyberc_3 writes weights 2, 1 or 0 into Label61, then recomputes and clamps Label69 like the
    ''' other handlers.
    ''' </summary>
    Private Sub vyberc_3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyberc_3.SelectedIndexChanged
        If vyberc_3.SelectedIndex = 0 Then
            ' Weight 2 is the largest this box can add, lowering Label69 by two against index 2.
            Label61.Text = "2"
            '    <!-- třída komunikace -->
            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))


            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If

        ElseIf vyberc_3.SelectedIndex = 1 Then
            Label61.Text = "1"
            '    <!-- třída komunikace -->
            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))


            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If


        ElseIf vyberc_3.SelectedIndex = 2 Then
            Label61.Text = "0"
            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))


            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If


        End If

    End Sub

    ''' <summary>
    ''' vyberc_4 has only two choices, writing weight 1 or 0 into Label60.
    ''' </summary>
    Private Sub vyberc_4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyberc_4.SelectedIndexChanged
        If vyberc_4.SelectedIndex = 0 Then
            Label60.Text = "1"
            '    <!-- třída komunikace -->
            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))


            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If

        ElseIf vyberc_4.SelectedIndex = 1 Then
            Label60.Text = "0"
            '    <!-- třída komunikace -->
            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))


            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If

        End If

    End Sub

    ''' <summary>
    ''' vyberc_5 has only two choices, writing weight 1 or 0 into Label58.
    ''' </summary>
    Private Sub vyberc_5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyberc_5.SelectedIndexChanged
        If vyberc_5.SelectedIndex = 0 Then
            Label58.Text = "1"
            '    <!-- třída komunikace -->
            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))


            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If


        ElseIf vyberc_5.SelectedIndex = 1 Then
            Label58.Text = "0"
            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))


            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If


        End If

    End Sub

    ''' <summary>
    ''' Besides the weight in Label57 (1, 0 or -1), sets Label39 to a description of the chosen
    ''' case.
    ''' </summary>
    Private Sub vyberc_6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyberc_6.SelectedIndexChanged
        If vyberc_6.SelectedIndex = 0 Then
            Label57.Text = "1"
            Label39.Text = "Obchodní výlohy, reklamy, sportoviště, nádraží, skladiště"

            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))


            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If


        ElseIf vyberc_6.SelectedIndex = 1 Then
            Label57.Text = "0"
            Label39.Text = "Běžná situace"
            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))


            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If


        ElseIf vyberc_6.SelectedIndex = 2 Then
            Label57.Text = "-1"
            ' A single space is written here, so Label39 shows nothing for this choice.
            Label39.Text = " "

            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))


            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If


        End If

    End Sub

    ''' <summary>
    ''' vyberc_7 writes weights 2, 1 or 0 into Label56, the same range as vyberc_3.
    ''' </summary>
    Private Sub vyberc_7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyberc_7.SelectedIndexChanged
        If vyberc_7.SelectedIndex = 0 Then
            Label56.Text = "2"
            '    <!-- třída komunikace -->
            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))


            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If

        ElseIf vyberc_7.SelectedIndex = 1 Then
            Label56.Text = "1"
            '    <!-- třída komunikace -->
            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))


            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If


        ElseIf vyberc_7.SelectedIndex = 2 Then
            Label56.Text = "0"
            '    <!-- třída komunikace -->
            Label69.Text = 6 - (CDbl(Label72.Text) + CDbl(Label71.Text) + CDbl(Label61.Text) + CDbl(Label60.Text) + CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label56.Text))


            If Label69.Text < 1 Then
                Label69.Text = "1"
            End If

            If Label69.Text > 6 Then
                Label69.Text = "6"

            End If

        End If

    End Sub

    ''' <summary>
    ''' Second, independent score: Label77 = 6 minus the sum of Label80, Label79, Label50, Label49,
    ''' Label48 and Label47, clamped to 1..6. None of these labels is in the Label69 sum, so the two
    ''' groups of boxes never affect each other's score.
    ''' </summary>
    Private Sub vyberp_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyberp_1.SelectedIndexChanged

        If vyberp_1.SelectedIndex = 0 Then
            ' Example: with weight 1 here and the other five at 0, Label77 = 6 - 1 = 5.
            Label80.Text = "1" '---jízda
            '    <!-- třída komunikace -->
            Label77.Text = 6 - (CDbl(Label80.Text) + CDbl(Label79.Text) + CDbl(Label50.Text) + CDbl(Label49.Text) + CDbl(Label48.Text) + CDbl(Label47.Text))


            ' Same string-to-Double comparison as for Label69. Any sum above 5 gives a raw value
            ' below 1, which becomes 1.
            If Label77.Text < 1 Then
                Label77.Text = "1"
            End If

            If Label77.Text > 6 Then
                Label77.Text = "6"

            End If

            ' Label78 only describes the chosen option and is not part of the sum.
            Label78.Text = "v ≤ 40 km/h"

        ElseIf vyberp_1.SelectedIndex = 1 Then

            ' Weight 0 leaves Label77 set by the other five labels alone.
            Label80.Text = "0"
            '    <!-- třída komunikace -->
            Label77.Text = 6 - (CDbl(Label80.Text) + CDbl(Label79.Text) + CDbl(Label50.Text) + CDbl(Label49.Text) + CDbl(Label48.Text) + CDbl(Label47.Text))


            If Label77.Text < 1 Then
                Label77.Text = "1"
            End If

            If Label77.Text > 6 Then
                Label77.Text = "6"

            End If
            Label78.Text = "Velmi nízká, chůze"
        End If

    End Sub

    ''' <summary>
    ''' vyberp_2 writes weights 1, 0 or -1 into Label79 and, unlike vyberp_1, sets no descriptive
    ''' text.
    ''' </summary>
    Private Sub vyberp_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyberp_2.SelectedIndexChanged
        If vyberp_2.SelectedIndex = 0 Then
            Label79.Text = "1"
            '    <!-- třída komunikace -->
            Label77.Text = 6 - (CDbl(Label80.Text) + CDbl(Label79.Text) + CDbl(Label50.Text) + CDbl(Label49.Text) + CDbl(Label48.Text) + CDbl(Label47.Text))


            If Label77.Text < 1 Then
                Label77.Text = "1"
            End If

            If Label77.Text > 6 Then
                Label77.Text = "6"

            End If


        ElseIf vyberp_2.SelectedIndex = 1 Then
            Label79.Text = "0"
            '    <!-- třída komunikace -->
            Label77.Text = 6 - (CDbl(Label80.Text) + CDbl(Label79.Text) + CDbl(Label50.Text) + CDbl(Label49.Text) + CDbl(Label48.Text) + CDbl(Label47.Text))


            If Label77.Text < 1 Then
                Label77.Text = "1"
            End If

            If Label77.Text > 6 Then
                Label77.Text = "6"

            End If


        ElseIf vyberp_2.SelectedIndex = 2 Then
            ' With -1 here and the rest at 0, 6 - (-1) = 7, which the upper check cuts to 6.
            Label79.Text = "-1"
            '    <!-- třída komunikace -->
            Label77.Text = 6 - (CDbl(Label80.Text) + CDbl(Label79.Text) + CDbl(Label50.Text) + CDbl(Label49.Text) + CDbl(Label48.Text) + CDbl(Label47.Text))


            If Label77.Text < 1 Then
                Label77.Text = "1"
            End If

            If Label77.Text > 6 Then
                Label77.Text = "6"

            End If

        End If


    End Sub

End Class
