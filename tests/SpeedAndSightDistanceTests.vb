''' <summary>
''' Checks Form1's design-speed, stopping-sight-distance and overtaking-sight-distance tabs by
''' setting inputs, clicking each tab's button and comparing the rounded text written back. Each
''' test opens the form on its tab through OpenOn and relies on the starting box values, changing
''' only what a case needs. Later clicks in a test see the earlier changes. Unset lists or
''' non-numeric boxes replace the answer with a message.
''' </summary>
Public Class VelocityTabTests
    <Fact>
    Public Sub RuralSpeedIsRulingInLowRainfallAndMinimumInHeavy()
        Using form = OpenOn(Function(f) f.TabPage8)
            form.TYPE_R_COMBO.SelectedIndex = 1
            form.TERRAIN_R_COMBO.SelectedIndex = 1
            form.RAINFALL_R_COMBO.SelectedIndex = 1
            form.Button1.PerformClick()
            Assert.Equal("65.00", form.VELCALC_TEXT.Text)

            form.RAINFALL_R_COMBO.SelectedIndex = 0
            form.Button1.PerformClick()
            ' Only the rainfall changes, so the drop from 65.00 to 50.00 comes from that choice
            ' alone.
            Assert.Equal("50.00", form.VELCALC_TEXT.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UrbanSpeedFollowsTheClassOnly()
        Using form = OpenOn(Function(f) f.TabPage8)
            form.RadioButton2.Checked = True
            form.TYPE_U_COMBO.SelectedIndex = 1
            form.Button1.PerformClick()
            ' RadioButton2 selects urban roads, where the answer comes from the class list without
            ' setting terrain or rainfall.
            Assert.Equal("60.00", form.VELCALC_TEXT.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UnchosenListShowsTheMessage()
        Using form = OpenOn(Function(f) f.TabPage8)
            form.TYPE_R_COMBO.SelectedIndex = 0
            form.TERRAIN_R_COMBO.SelectedIndex = 0
            form.Button1.PerformClick()
            ' Rainfall is left unchosen, so setting the other two lists still gives the message.
            Assert.Equal("SELECT ALL OPTIONS", form.VELCALC_TEXT.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ConvertsBothWays()
        Using form = OpenOn(Function(f) f.TabPage8)
            form.mps_text.Text = "27.78"
            form.Button11.PerformClick()
            ' 27.78 × 3.6 = 100.008, shown as 100.01; the way back, 100 / 3.6 = 27.777…, gives
            ' 27.78, so the two buttons do not round-trip exactly.
            Assert.Equal("100.01", form.kmph_text.Text)

            form.kmph_text.Text = "100"
            form.Button12.PerformClick()
            Assert.Equal("27.78", form.mps_text.Text)
        End Using
    End Sub
End Class

Public Class SsdTabTests
    <Fact>
    Public Sub UndividedAddsTheOncomingVehicleAndDividedDoesNot()
        Using form = OpenOn(Function(f) f.TabPage1)
            form.Button2.PerformClick()
            Assert.Equal("250.90", form.SSD_ANS_TEXT.Text)

            form.DIVIDED_CARRIAGEWAY_BUTTON.Checked = True
            form.Button2.PerformClick()
            ' With these inputs the divided answer is exactly half: 125.45 × 2 = 250.90.
            Assert.Equal("125.45", form.SSD_ANS_TEXT.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GradeHelpsTheFirstVehicleAndHindersTheSecond()
        Using form = OpenOn(Function(f) f.TabPage1)
            form.GRADIENT_TEXT.Text = "3"
            form.VEL2_TEXT.Text = "16.67"
            form.Button2.PerformClick()
            Assert.Equal("204.67", form.SSD_ANS_TEXT.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BoxWithNoNumberShowsTheMessage()
        Using form = OpenOn(Function(f) f.TabPage1)
            form.FRICTION_TEXT.Text = "f"
            form.Button2.PerformClick()
            Assert.Equal("ENTER VALID VALUES", form.SSD_ANS_TEXT.Text)
        End Using
    End Sub
End Class

Public Class OsdTabTests
    <Fact>
    Public Sub UndividedCountsTheOncomingVehicle()
        Using form = OpenOn(Function(f) f.TabPage2)
            form.Button3.PerformClick()
            ' The minimum and maximum are three and five times the OSD: 450.70 × 3 = 1352.10 and
            ' 450.70 × 5 = 2253.50.
            Assert.Equal({"450.70", "1352.10", "2253.50"}, {form.OSD_ANS_TEXT.Text, form.MINOSD_TEXT_ANS.Text, form.MAX_OSD_ANS.Text})
        End Using
    End Sub

    <Fact>
    Public Sub DividedLeavesOutTheOncomingVehicleAndFourLanesNeedNoOsd()
        Using form = OpenOn(Function(f) f.TabPage2)
            form.RadioButton5.Checked = True
            form.LANESNO_TEXT.Text = "2"
            form.Button3.PerformClick()
            ' 217.16 × 3 would be 651.48, but 651.47 shows, so each box is rounded separately from
            ' an unrounded OSD.
            Assert.Equal({"217.16", "651.47", "1085.78"}, {form.OSD_ANS_TEXT.Text, form.MINOSD_TEXT_ANS.Text, form.MAX_OSD_ANS.Text})

            form.LANESNO_TEXT.Text = "4"
            form.Button3.PerformClick()
            Assert.Contains("SSD", form.OSD_ANS_TEXT.Text)
            ' With four lanes, the min and max boxes are cleared rather than left holding the
            ' previous click's values.
            Assert.Equal({"", ""}, {form.MINOSD_TEXT_ANS.Text, form.MAX_OSD_ANS.Text})
        End Using
    End Sub

    <Fact>
    Public Sub NoOvertakingWhenTheOvertakerIsNotFaster()
        Using form = OpenOn(Function(f) f.TabPage2)
            form.VEL1_OSD_TEXT.Text = "16.67"
            form.Button3.PerformClick()
            Assert.Equal("NO OVERTAKING AT THESE VELOCITIES", form.OSD_ANS_TEXT.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyBoxShowsTheMessage()
        Using form = OpenOn(Function(f) f.TabPage2)
            form.ACCN_OSD_TEXT.Text = ""
            form.Button3.PerformClick()
            Assert.Equal("ENTER VALID VALUES", form.OSD_ANS_TEXT.Text)
        End Using
    End Sub
End Class
