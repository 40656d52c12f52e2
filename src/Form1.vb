' Turns eight drop-down choices into one score from 1 to 6, shown in Label3. Each vyber_N handler
' maps its selected index to an integer weight and writes it as text into its own label (Label1,
' Label2, Label9 and Label14 to Label18). It then recomputes 6 minus the sum of all eight weights
' and clamps the result into 1..6. The labels are the only shared state. Every handler reads the
' other seven weights back from label text, so the score always reflects the latest choice in each
' box, whatever order they were changed in. Some handlers also refresh descriptive labels beside
' their box.
Partial Public Class Form1

    ''' <summary>
    ''' Labels 1, 2, 9 and 14 to 18 serve as storage for the weights and Label3 holds the score.
    ''' Label6, 27, 28, 33, 34 and 35 only display text that the handlers choose.
    ''' </summary>
    Friend WithEvents Label35 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label9 As Label
    ''' <summary>
    ''' Only the SelectedIndex of each combo box is read, never its item text, so reordering a box's
    ''' items changes which weight each choice receives.
    ''' </summary>
    Friend WithEvents vyber_8 As ComboBox
    Friend WithEvents vyber_7 As ComboBox
    Friend WithEvents vyber_6 As ComboBox
    Friend WithEvents vyber_5 As ComboBox
    Friend WithEvents vyber_4 As ComboBox
    Friend WithEvents vyber_3 As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents vyber_1 As ComboBox
    Friend WithEvents vyber_2 As ComboBox

    ''' <summary>
    ''' Indices 0 to 3 give weights 2, 1, -1 and -2 and set a matching speed range in Label6. Any
    ''' other index, such as -1 after the selection is cleared, leaves every label unchanged.
    ''' </summary>
    Private Sub vyber_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyber_1.SelectedIndexChanged
        If vyber_1.SelectedIndex = 0 Then
            Label1.Text = "2"
            ' The result is stored as text. Every weight label must hold text that CDbl can parse
            ' in the current culture, or an InvalidCastException is thrown. For example, weights
            ' 1, 0, 0, 0, 0, 0, 0, 0 give 6 - 1 = 5.
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            ' Label3.Text is compared with a number by converting the string back to Double, so
            ' the clamp acts on the value just computed. The largest possible sum, 2+1+2+1+1+1+1+2
            ' = 11, gives 6 - 11 = -5, which becomes 1.
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            ' The smallest possible sum, -2-1+0+0+0+0-1+0 = -4, gives 6 + 4 = 10, which becomes 6.
            ' When every weight is 0 the score is exactly 6 and neither branch fires.
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
            ' Label6 is written after the score and is not part of the sum, so its position in the
            ' branch does not affect the result.
            Label6.Text = "v ≥ 100 km/h"

        ElseIf vyber_1.SelectedIndex = 1 Then
            Label1.Text = "1"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
            Label6.Text = "70 < v < 100 km/h"
        ElseIf vyber_1.SelectedIndex = 2 Then
            Label1.Text = "-1"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
            Label6.Text = "40 < v ≤ 70 km/h"
        ElseIf vyber_1.SelectedIndex = 3 Then
            Label1.Text = "-2"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
            Label6.Text = "v ≤ 40 km/h"
        End If

    End Sub
    ''' <summary>
    ''' Indices 0 to 2 give weights 1, 0 and -1. Label27 and Label28 are set together in each
    ''' branch, so the two ranges always describe the same choice.
    ''' </summary>
    Private Sub vyber_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyber_2.SelectedIndexChanged
        If vyber_2.SelectedIndex = 0 Then
            Label2.Text = "1"
            Label27.Text = "> 65% max. kapacity"
            Label28.Text = "> 45% max. kapacity"
            ' The recalculation runs after Label2 is written, so the sum already includes this
            ' box's new weight. Moving it above the assignment would use the previous weight and
            ' show a stale score.
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
        ElseIf vyber_2.SelectedIndex = 1 Then
            Label2.Text = "0"
            Label27.Text = "35–65% max. kapacity"
            Label28.Text = "15–45% max. kapacity"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
        ElseIf vyber_2.SelectedIndex = 2 Then
            Label2.Text = "-1"
            Label27.Text = "< 35% max. kapacity"
            Label28.Text = "< 15% max. kapacity"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Indices 0 to 2 give weights 2, 1 and 0, none of them negative, so this box can only lower
    ''' the score or leave it unchanged. For example, with all other weights 0, index 0 gives 6 - 2
    ''' = 4.
    ''' </summary>
    Private Sub vyber_3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyber_3.SelectedIndexChanged
        If vyber_3.SelectedIndex = 0 Then
            Label9.Text = "2"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
        ElseIf vyber_3.SelectedIndex = 1 Then
            Label9.Text = "1"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
        ElseIf vyber_3.SelectedIndex = 2 Then
            Label9.Text = "0"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
        End If
    End Sub
    ''' <summary>
    ''' This box has two choices, with weights 1 and 0. Index 0 lowers the score by one unless the
    ''' unclamped value is already 1 or below.
    ''' </summary>
    Private Sub vyber_4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyber_4.SelectedIndexChanged
        If vyber_4.SelectedIndex = 0 Then
            Label14.Text = "1"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
        ElseIf vyber_4.SelectedIndex = 1 Then
            Label14.Text = "0"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Weights are 1 and 0. Label34 and Label33 receive opposite comparisons against 3: "&gt; 3"
    ''' with "&lt; 3" for index 0, and "≤ 3" with "≥ 3" for index 1.
    ''' </summary>
    Private Sub vyber_5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyber_5.SelectedIndexChanged
        If vyber_5.SelectedIndex = 0 Then
            Label15.Text = "1"
            Label34.Text = "> 3"
            Label33.Text = "< 3"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
        ElseIf vyber_5.SelectedIndex = 1 Then
            Label15.Text = "0"
            Label34.Text = "≤ 3"
            Label33.Text = "≥ 3"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If

        End If
    End Sub
    ''' <summary>
    ''' This handler works like the vyber_4 handler but writes Label16, and it changes no
    ''' descriptive label.
    ''' </summary>
    Private Sub vyber_6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyber_6.SelectedIndexChanged
        If vyber_6.SelectedIndex = 0 Then
            Label16.Text = "1"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
        ElseIf vyber_6.SelectedIndex = 1 Then
            Label16.Text = "0"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Weights are 1, 0 and -1. Label35 gets a description for the first two choices. Index 2
    ''' writes a single space, which leaves the label visually blank rather than showing the old
    ''' text.
    ''' </summary>
    Private Sub vyber_7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyber_7.SelectedIndexChanged
        If vyber_7.SelectedIndex = 0 Then
            Label17.Text = "1"
            Label35.Text = "Obchodní výlohy, reklamy, sportoviště, nádraží, skladiště"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
        ElseIf vyber_7.SelectedIndex = 1 Then
            Label17.Text = "0"
            Label35.Text = "Běžná situace"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
        ElseIf vyber_7.SelectedIndex = 2 Then
            Label17.Text = "-1"
            Label35.Text = " "
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Weights are 2, 1 and 0, the same as vyber_3. For example, vyber_1 and vyber_8 both at index
    ''' 0 (weight 2 each), with every other weight 0, give 6 - 4 = 2.
    ''' </summary>
    Private Sub vyber_8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyber_8.SelectedIndexChanged
        If vyber_8.SelectedIndex = 0 Then
            Label18.Text = "2"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
        ElseIf vyber_8.SelectedIndex = 1 Then
            Label18.Text = "1"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
        ElseIf vyber_8.SelectedIndex = 2 Then
            Label18.Text = "0"
            Label3.Text = 6 - (CDbl(Label1.Text) + CDbl(Label2.Text) + CDbl(Label9.Text) + CDbl(Label14.Text) + CDbl(Label15.Text) + CDbl(Label16.Text) + CDbl(Label17.Text) + CDbl(Label18.Text))
            If Label3.Text < 1 Then
                Label3.Text = "1"
            End If
            If Label3.Text > 6 Then
                Label3.Text = "6"
            End If
        End If
    End Sub
    ''' <summary>
    ''' The address is passed to Process.Start. Neither the event arguments nor the clicked link are
    ''' inspected, so any click on the control opens the same address.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://www.lamp-vendor.example")
    End Sub

End Class
