''' <summary>
''' Each test builds its own Form1 and sets combo boxes through SelectedItem or SelectedIndex, which
''' raises their SelectedIndexChanged handlers, and then compares label texts. The handlers read the
''' other weights back from labels, so the order of selections within a test matters.
''' </summary>
Public Class CalculatorTests

    <Fact>
    Public Sub MTabGivesClassFromSpeedAndTraffic()
        Using form As New WindowsApp2.Form1()
            form.vyber_1.SelectedItem = "Velmi vysoká"
            form.vyber_2.SelectedItem = "Vysoká"
            form.vyber_5.SelectedItem = "Střední"
            Assert.Equal({"≤ 3", "≥ 3"}, {form.Label34.Text, form.Label33.Text})
            Assert.Equal({"2", "1", "3"}, {form.Label1.Text, form.Label2.Text, form.Label3.Text})
            Assert.Equal("v ≥ 100 km/h", form.Label6.Text)
            Assert.Equal("> 65% max. kapacity", form.Label27.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CTabKeepsClassAtSix()
        Using form As New WindowsApp2.Form1()
            form.vyberc_1.SelectedItem = "Nízká"
            form.vyberc_2.SelectedItem = "Nízká"
            ' Both choices give their lowest weight of -1, which pushes 6 minus the sum above 6,
            ' so the clamp holds the class at 6.
            Assert.Equal({"-1", "-1", "6"}, {form.Label72.Text, form.Label71.Text, form.Label69.Text})
            Assert.Equal("v ≤ 40 km/h", form.Label70.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PTabGivesClassFromSpeedTrafficAndMix()
        Using form As New WindowsApp2.Form1()
            form.vyberp_1.SelectedItem = "Nízká"
            form.vyberp_2.SelectedItem = "Vysoká"
            form.vyberp_3.SelectedItem = "Chodci, cyklisté a motorová doprava"
            ' The expected class of 2 holds only if Label49, Label48 and Label47 start out summing
            ' to 0: 6 - (1 + 1 + 2 + 0) = 2.
            Assert.Equal({"1", "1", "2", "2"}, {form.Label80.Text, form.Label79.Text, form.Label50.Text, form.Label77.Text})
        End Using
    End Sub

    <Fact>
    Public Sub MTabKeepsClassAtOneWhenEveryWeightIsHighest()
        Using form As New WindowsApp2.Form1()
            For Each box In {form.vyber_1, form.vyber_2, form.vyber_3, form.vyber_4, form.vyber_5, form.vyber_6, form.vyber_7, form.vyber_8}
                ' Index 0 gives each list its first weight, and the test expects the clamp to hold
                ' the class at 1.
                box.SelectedIndex = 0
            Next
            Assert.Equal("1", form.Label3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PTabLowBrightnessClearsItsDescriptionAndClassStopsAtSix()
        Using form As New WindowsApp2.Form1()
            form.vyberp_5.SelectedItem = "Vysoká"
            form.vyberp_2.SelectedItem = "Nízká"
            ' Selecting vyberp_5 again overwrites Label48 and Label41. With two -1 weights the
            ' result exceeds 6 and is clamped.
            form.vyberp_5.SelectedItem = "Nízká"
            Assert.Equal(" ", form.Label41.Text)
            Assert.Equal({"-1", "6"}, {form.Label48.Text, form.Label77.Text})
        End Using
    End Sub

    <Fact>
    Public Sub ChoiceThatNoBranchTakesLeavesWeightAndClass()
        Using form As New WindowsApp2.Form1()
            form.vyber_1.SelectedItem = "Velmi vysoká"
            ' Index -1 still raises SelectedIndexChanged, but the expected values are those left
            ' by the earlier selection.
            form.vyber_1.SelectedIndex = -1
            Assert.Equal({"2", "4"}, {form.Label1.Text, form.Label3.Text})
        End Using
    End Sub
End Class
