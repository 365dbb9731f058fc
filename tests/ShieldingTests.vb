''' <summary>
''' Shielded gamma and ALARA calculations, typed and clicked on the form as the program builds it.
''' </summary>
Public Class ShieldingTests

    ''' <summary>
    ''' Returns CDbl of the answer box, so an error message such as "Invalid Thickness" throws and
    ''' fails the caller. The method leaves shielding checked and does not touch buildup, the
    ''' coefficient option or units, so callers set those first.
    ''' </summary>
    Private Shared Function ShieldedRate(ByVal form As frmRad, ByVal material As String, ByVal thickness As String, Optional ByVal isotope As String = "Cs-137") As Double
        form.cboIsotopeSelect.SelectedItem = isotope
        TypeInto(form.txtEnterActivity, "1")
        TypeInto(form.txtEnterDistance, "100")
        form.chkAddShielding.Checked = True
        form.cboShieldMaterial.SelectedItem = material
        TypeInto(form.txtShieldThickness, thickness)
        Click(form.cmdCalculateAct_Exp)
        Return CDbl(form.txtAnswer.Text)
    End Function

    <Fact>
    Public Sub GammaThroughLeadWithAndWithoutBuildup()
        Using form = OpenMainForm()
            ' A near-zero layer gives the unshielded rate, because a thickness of 0 is rejected
            ' (see ZeroThicknessIsReported). The result uses whatever buildup setting the form
            ' loads with.
            Dim bare = ShieldedRate(form, "Lead", "0.000001")
            form.chkUseBuildup.Checked = False
            Dim attenuated = ShieldedRate(form, "Lead", "5")
            ' The bounds are exp(-6.5) ≈ 0.0015 and exp(-5.75) ≈ 0.0032. The narrow-beam lead
            ' coefficient at Cs-137 must therefore lie between 1.15 and 1.3 per cm.
            Assert.InRange(attenuated / bare, Math.Exp(-1.3 * 5), Math.Exp(-1.15 * 5))
            form.chkUseBuildup.Checked = True
            Dim builtUp = ShieldedRate(form, "Lead", "5")
            ' Buildup at 5 cm of lead must raise the attenuated rate by a factor of 1.5 to 4.
            Assert.InRange(builtUp / attenuated, 1.5, 4)
            ' Energy absorption takes the smaller coefficient: less shielding effect.
            form.chkUseBuildup.Checked = False
            form.optMassEnergy.Checked = True
            Assert.True(ShieldedRate(form, "Lead", "5") > 10 * attenuated)
            ' Na-24's 2.75 MeV line at about 8 mean free paths: more lead still passes less.
            form.optAttenuation.Checked = True
            form.chkUseBuildup.Checked = True
            ' Same activity, distance and buildup setting, so only thickness differs. A rate that
            ' rose with thickness would mean the buildup formula misbehaves at deep penetration.
            Assert.True(ShieldedRate(form, "Lead", "17", "Na-24") < ShieldedRate(form, "Lead", "14", "Na-24"))
            ' F-18's 0.511 MeV line at 32 and 36 mean free paths: more lead passes less here too.
            Assert.True(ShieldedRate(form, "Lead", "20", "F-18") < ShieldedRate(form, "Lead", "18", "F-18"))
            ' Ba-133's 0.36 and 0.38 MeV lines through a metre of concrete, about 23 mean free paths.
            Dim concreteBuiltUp = ShieldedRate(form, "Concrete", "100", "Ba-133")
            form.chkUseBuildup.Checked = False
            ' The ratio of built-up to narrow-beam rate is the buildup factor alone. It must land
            ' between 200 and 400 at this depth.
            Assert.InRange(concreteBuiltUp / ShieldedRate(form, "Concrete", "100", "Ba-133"), 200, 400)
        End Using
    End Sub

    <Fact>
    Public Sub LeadBlanketsAreLeadOfTheirEquivalentThickness()
        Using form = OpenMainForm()
            form.chkUseBuildup.Checked = False
            ' Buildup is off, so the comparison involves attenuation only. The thickness box still
            ' holds 1.27 from this call when the material switches to Lead Blanket.
            Dim lead = ShieldedRate(form, "Lead", "1.27")
            form.cboShieldMaterial.SelectedItem = "Lead Blanket"
            form.cboShieldThicknessUnits.SelectedItem = "2"
            Click(form.cmdCalculateAct_Exp)
            ' Two blankets must give the 1.27 cm lead answer to 6 decimal places.
            Assert.Equal(lead, CDbl(form.txtAnswer.Text), 6)
            ' Going back from many blankets to another material keeps a thickness unit.
            form.cboShieldThicknessUnits.SelectedItem = "9"
            form.cboShieldMaterial.SelectedItem = "Concrete"
            Assert.Equal("Centimeters", form.cboShieldThicknessUnits.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ShieldThicknessToReachATarget()
        Using form = OpenMainForm()
            ' Switches the job from rate to thickness. The activity and distance boxes are then
            ' read as the inputs of the thickness search.
            form.optShieldThickness.Checked = True
            form.chkUseBuildup.Checked = False
            form.cboIsotopeSelect.SelectedItem = "Cs-137"
            form.cboShieldMaterial.SelectedItem = "Lead"
            TypeInto(form.txtEnterActivity, "100")
            TypeInto(form.txtEnterDistance, "1")
            Click(form.cmdCalculateAct_Exp)
            ' ln(100) / 1.25 per cm, in steps of 0.1 cm.
            Assert.InRange(CDbl(form.txtAnswer.Text), 3.4, 4.1)
            ' A negative target can never be reached.
            TypeInto(form.txtEnterDistance, "-1")
            Click(form.cmdCalculateAct_Exp)
            Assert.Equal("Invalid Entry", form.txtAnswer.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AlaraWithAShield()
        Using form = OpenMainForm()
            TypeInto(form.txtAlaraKnownDoseRate, "10")
            TypeInto(form.txtAlaraKnownDistance, "1")
            TypeInto(form.txtAlaraInput1, "5")
            TypeInto(form.txtAlaraInput2, "2")
            Click(form.cmdCalculateAlara)
            ' The unshielded stay time in the form's default ALARA mode is the baseline for every
            ' ratio below.
            Dim bareStay = CDbl(form.txtAlaraAnswer.Text)
            form.optAlaraCalc1.Checked = True
            form.cboAlaraIsotopes.SelectedItem = "Cs-137"
            form.cboAlaraShieldMaterial.SelectedItem = "Lead"
            TypeInto(form.txtAlaraInput1, "5")
            TypeInto(form.txtAlaraInput2, "2")
            TypeInto(form.txtAlaraShieldThickness, "0")
            Click(form.cmdCalculateAlara)
            ' Unlike the gamma tab, the ALARA shield accepts a thickness of 0. That thickness must
            ' reproduce the unshielded stay within 1%.
            Assert.InRange(CDbl(form.txtAlaraAnswer.Text) / bareStay, 0.99, 1.01)
            TypeInto(form.txtAlaraShieldThickness, "1")
            Click(form.cmdCalculateAlara)
            ' 1 cm of lead transmits exp(-1.25) with some buildup.
            Assert.InRange(CDbl(form.txtAlaraAnswer.Text) / bareStay, 2.0, 3.6)

            form.optAlaraCalc3.Checked = True
            TypeInto(form.txtAlaraInput1, "5")
            TypeInto(form.txtAlaraInput2, "2")
            TypeInto(form.txtAlaraShieldThickness, "1")
            Click(form.cmdCalculateAlara)
            ' The bounds are 2/√3.6 ≈ 1.05 and 2/√2.0 ≈ 1.41. The answer must fall by the square
            ' root of the same shield factor, as an inverse-square distance does.
            Assert.InRange(CDbl(form.txtAlaraAnswer.Text), 2 / Math.Sqrt(3.6), 2 / Math.Sqrt(2.0))

            form.optAlaraCalc5.Checked = True
            TypeInto(form.txtAlaraInput1, "2")
            TypeInto(form.txtAlaraInput2, "2")
            TypeInto(form.txtAlaraShieldThickness, "1")
            Click(form.cmdCalculateAlara)
            ' The bounds are 5/3.6 ≈ 1.39 and 5/2.0 = 2.5. This answer divides by the shield
            ' factor directly.
            Assert.InRange(CDbl(form.txtAlaraAnswer.Text), 5 / 3.6, 5 / 2.0)
        End Using
    End Sub

    <Fact>
    Public Sub ZeroThicknessIsReported()
        Using form = OpenMainForm()
            ' A valid 1 cm iron run first; a non-numeric answer would throw here. After it, only
            ' the thickness changes to 0.
            ShieldedRate(form, "Iron", "1")
            TypeInto(form.txtShieldThickness, "0")
            Click(form.cmdCalculateAct_Exp)
            Assert.Equal("Invalid Thickness", form.txtAnswer.Text)
        End Using
    End Sub

End Class
