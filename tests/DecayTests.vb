''' <summary>
''' Decay and timed decay, typed and clicked on the form as the program builds it.
''' </summary>
Public Class DecayTests

    ''' <summary>
    ''' Writes both dates straight into their Value properties instead of typing them.
    ''' </summary>
    Private Shared Sub SetDates(ByVal form As frmRad, ByVal original As Date, ByVal calculation As Date)
        form.txtOrigDate.Value = original
        form.txtCalcDate.Value = calculation
    End Sub

    <Fact>
    Public Sub ListedIsotopeDecaysBetweenTwoDates()
        Using form = OpenMainForm()
            ShowPageOf(form.cboElement)
            form.cboElement.SelectedItem = "Cobalt (Co)"
            form.cboIsotopes.SelectedItem = "Co-60"
            Assert.Equal("Years", form.lblHLifeUnits.Text)
            Dim halfLife = CDbl(form.txtHLife.Text)
            Assert.InRange(halfLife, 5.26, 5.28)
            TypeInto(form.txtOrigAct, "100")
            SetDates(form, #1/1/2020#, #1/1/2025#)
            Click(form.cmdCalc)
            ' From 1/1/2020 to 1/1/2025 is 1827 days, two of the years being leap years; the
            ' half-life in years times 365.25 gives days, so at about 5.27 years roughly 0.95
            ' half-lives pass and about 51.8 of the 100 remain.
            AssertClose(100 * Math.Exp(-1827 * Math.Log(2) / (halfLife * 365.25)), form.txtNewActivity.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EnteredIsotopeAndHalfLife()
        Using form = OpenMainForm()
            Click(form.cmdEnterIsotope)
            TypeInto(form.txtIsotope, "Xx-1")
            form._Option1_1.Checked = True
            TypeInto(form.txtHLife, "10")
            TypeInto(form.txtOrigAct, "100")
            SetDates(form, #3/1/2024#, #3/11/2024#)
            Click(form.cmdCalc)
            ' The ten days from 3/1 to 3/11/2024 are exactly one half-life of 10, giving 50, which
            ' holds only if _Option1_1 makes the half-life a number of days.
            AssertClose(50, form.txtNewActivity.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HalfLifeFromTwoActivitiesInHours()
        Using form = OpenMainForm()
            Click(form.cmdCompHLife)
            form._Option1_2.Checked = True
            Assert.Equal("Hours", form.lblOutputUnits.Text)
            TypeInto(form.txtOrigAct, "100")
            TypeInto(form.txtHLife, "25")
            SetDates(form, #3/1/2024#, #3/21/2024#)
            Click(form.cmdCalc)
            ' In this mode txtHLife takes the later activity: 100 falling to 25 is two halvings
            ' over 20 days, or 480 hours, so the half-life is 240 hours.
            AssertClose(240, form.txtNewActivity.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TimedDecayGivesTimeAndDate()
        Using form = OpenMainForm()
            ShowPageOf(form.cboElementTD)
            form.cboElementTD.SelectedItem = "Cesium (Cs)"
            form.cboIsotopesTD.SelectedItem = "Cs-137"
            Assert.Equal("Years", form.lblHLifeTD.Text)
            TypeInto(form.txtOrigActTD, "100")
            TypeInto(form.txtDesActTD, "25")
            form.cboOutputUnitsTD.SelectedItem = "Years"
            Click(form.cmdCalculateTD)
            ' Going from 100 to 25 takes two half-lives of Cs-137's 30.08 years, and the date
            ' answer is today plus that span at 365.25 days a year.
            AssertClose(2 * 30.08, form.txtAnswerTD.Text)
            Assert.Equal(Today.AddDays(2 * 30.08 * 365.25).Date, CDate(form.txtDateAnswerTD.Text).Date)
            ' A half-life typed for an unlisted isotope is read in the unit chosen for it.
            form.chkOtherTD.Checked = True
            form.optTimeTD3.Checked = True
            Assert.Equal("Hours", form.lblHLifeTD.Text)
            TypeInto(form.txtHLifeTD, "6")
            form.cboOutputUnitsTD.SelectedItem = "Hours"
            ' No click here, because changing the output unit recalculates; a 6-hour half-life
            ' makes two halvings take 12 hours.
            AssertClose(12, form.txtAnswerTD.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MistakesAreReported()
        Using form = OpenMainForm()
            form.cboElement.SelectedItem = "Cobalt (Co)"
            form.cboIsotopes.SelectedItem = "Co-60"
            TypeInto(form.txtOrigAct, "1e")
            Click(form.cmdCalc)
            ' The text 1e does not parse as a number, so the decay answer shows Invalid Entry.
            Assert.Equal("Invalid Entry", form.txtNewActivity.Text)
            ' Timed decay says nothing while the desired activity is empty.
            TypeInto(form.txtOrigActTD, "100")
            TypeInto(form.txtHLifeTD, "5")
            form.cboOutputUnitsTD.SelectedItem = "Hours"
            Assert.Equal("", form.txtAnswerTD.Text)
        End Using
    End Sub

End Class
