''' <summary>
''' Drives Form1's superelevation, transition, summit-curve and valley-curve tabs through their
''' calculate buttons and compares the rounded text in the answer boxes. Each test opens the form on
''' one tab with OpenOn and uses the values the boxes hold when it opens. It changes only what a
''' case needs and clicks again, so later cases see the earlier changes. Each tab also has a test
''' where a blank, unchosen or non-numeric input replaces the answer with a message.
''' </summary>
Public Class SuperelevationTabTests
    <Fact>
    Public Sub EachOfTheDesignStepsGivesItsAnswer()
        Using form = OpenOn(Function(f) f.TabPage3)
            ' Friction past 0.15: the allowable speed.
            form.CALCULATE_E_BUTTON.PerformClick()
            ' Superelevation at its 0.07 cap plus friction at its 0.15 cap gives the 0.22 in the
            ' help text's allowable-speed formula.
            Assert.Equal({"0.0700", "0.1500", "20.78"}, {form.TextBox6.Text, form.TextBox7.Text, form.VEL_E_ANS_TEXT.Text})

            ' Superelevation held at 0.07, friction within 0.15.
            form.VELOCITY_E_TEXT.Text = "65"
            form.CALCULATE_E_BUTTON.PerformClick()
            ' Within the friction cap, the speed box shows the design speed in metres per second:
            ' 65 / 3.6 = 18.055…, shown as 18.06.
            Assert.Equal({"0.0700", "0.0962", "18.06"}, {form.TextBox6.Text, form.TextBox7.Text, form.VEL_E_ANS_TEXT.Text})

            ' Superelevation below 0.07 kept.
            form.VELOCITY_E_TEXT.Text = "50"
            form.CALCULATE_E_BUTTON.PerformClick()
            ' Here 50 / 3.6 = 13.888… gives 13.89, and the superelevation needed stays under 0.07.
            Assert.Equal({"0.0553", "0.0430", "13.89"}, {form.TextBox6.Text, form.TextBox7.Text, form.VEL_E_ANS_TEXT.Text})
        End Using
    End Sub

    <Fact>
    Public Sub EmptyBoxShowsTheMessage()
        Using form = OpenOn(Function(f) f.TabPage3)
            form.RADIUS_E_TEXT.Text = ""
            form.CALCULATE_E_BUTTON.PerformClick()
            ' The message goes into the superelevation box, TextBox6, not into the speed box.
            Assert.Equal("ENTER VALID VALUES", form.TextBox6.Text)
        End Using
    End Sub
End Class

Public Class TransitionTabTests
    <Fact>
    Public Sub LengthIsTheLargestOfTheThreeAndWideningIsGiven()
        Using form = OpenOn(Function(f) f.TabPage4)
            ' Ls1, the centrifugal acceleration, governs.
            form.TERRAIN_TR_COMBO.SelectedIndex = 0
            form.Button4.PerformClick()
            ' TextBox12 holds the transition length and TextBox13 the widening, and each click
            ' recomputes both.
            Assert.Equal({"215.00", "0.95"}, {form.TextBox12.Text, form.TextBox13.Text})

            ' Ls3, the empirical formula for plain terrain, governs.
            form.VEL_TR_TEXT.Text = "50"
            form.RADIUS_TR_TEXT.Text = "50"
            form.Button4.PerformClick()
            Assert.Equal({"135.00", "1.56"}, {form.TextBox12.Text, form.TextBox13.Text})

            ' In hilly terrain Ls3 is smaller and Ls2, the superelevation, governs.
            form.TERRAIN_TR_COMBO.SelectedIndex = 2
            form.Button4.PerformClick()
            ' Only the terrain changed since the last case, so the drop from 135.00 comes from Ls3
            ' shrinking.
            Assert.Equal("89.92", form.TextBox12.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UnchosenTerrainShowsTheMessage()
        Using form = OpenOn(Function(f) f.TabPage4)
            form.Button4.PerformClick()
            ' The test chooses no terrain, so the form's starting selection is what triggers the
            ' message.
            Assert.Equal("SELECT THE TERRAIN", form.TextBox12.Text)
        End Using
    End Sub
End Class

Public Class SummitTabTests
    <Fact>
    Public Sub CurveLongerThanTheSightDistance()
        Using form = OpenOn(Function(f) f.TabPage5)
            form.Button5.PerformClick()
            Assert.Equal("426.42", form.LENGTH_SC_ANS_TEXT.Text)

            ' Only the chosen sight distance's box is read.
            form.OSD_BUTTON_SC.Checked = True
            form.SSD_SC_TEXT.Text = ""
            form.Button5.PerformClick()
            ' The SSD box is blank, yet a length still appears, so the OSD option must make the
            ' tab read only the OSD box.
            Assert.Equal("781.25", form.LENGTH_SC_ANS_TEXT.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CurveShorterThanTheSightDistance()
        Using form = OpenOn(Function(f) f.TabPage5)
            form.DA_SC_TEXT.Text = "0.01"
            form.Button5.PerformClick()
            ' A deviation angle of 0.01 makes the curve shorter than the sight distance, so the
            ' other length formula applies.
            Assert.Equal("60.29", form.LENGTH_SC_ANS_TEXT.Text)

            form.ISD__BUTTON_SC.Checked = True
            form.Button5.PerformClick()
            Assert.Equal("40.00", form.LENGTH_SC_ANS_TEXT.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyBoxShowsTheMessage()
        Using form = OpenOn(Function(f) f.TabPage5)
            form.SSD_SC_TEXT.Text = ""
            form.Button5.PerformClick()
            Assert.Equal("ENTER VALID VALUES", form.LENGTH_SC_ANS_TEXT.Text)
        End Using
    End Sub
End Class

Public Class ValleyTabTests
    <Fact>
    Public Sub ComfortConditionGivesTwoTransitions()
        Using form = OpenOn(Function(f) f.TabPage6)
            form.COMF_COND_BUTTON_VC.Checked = True
            form.Button6.PerformClick()
            ' Only the comfort option differs from the headlight case on the same starting values,
            ' and it gives 65.48 instead of 158.33.
            Assert.Equal("65.48", form.LENGTH_VC_ANS_TEXT.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HeadlightDistanceShorterAndLongerThanTheCurve()
        Using form = OpenOn(Function(f) f.TabPage6)
            form.Button6.PerformClick()
            Assert.Equal("158.33", form.LENGTH_VC_ANS_TEXT.Text)

            form.DA_VC_TEXT.Text = "0.08"
            form.Button6.PerformClick()
            Assert.Equal("487.80", form.LENGTH_VC_ANS_TEXT.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyBoxShowsTheMessage()
        Using form = OpenOn(Function(f) f.TabPage6)
            form.C_VC_TEXT.Text = "c"
            form.Button6.PerformClick()
            ' The box gets a letter rather than nothing, so text that is not a number also brings
            ' up the message.
            Assert.Equal("ENTER VALID VALUES", form.LENGTH_VC_ANS_TEXT.Text)
        End Using
    End Sub
End Class
