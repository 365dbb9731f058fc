''' <summary>
''' The gamma calculator without shielding, typed and clicked on the form as the program builds it.
''' </summary>
Public Class GammaTests

    Private Shared Function DoseRate(ByVal form As frmRad, ByVal isotope As String, ByVal activity As String, ByVal distance As String) As String
        form.cboIsotopeSelect.SelectedItem = isotope
        TypeInto(form.txtEnterActivity, activity)
        TypeInto(form.txtEnterDistance, distance)
        Click(form.cmdCalculateAct_Exp)
        Return form.txtAnswer.Text
    End Function

    <Fact>
    Public Sub ActivityToExposureRate()
        Using form = OpenMainForm()
            Assert.InRange(CDbl(DoseRate(form, "Cs-137", "1", "100")), 0.31, 0.34)
            Assert.InRange(CDbl(DoseRate(form, "Co-60", "1", "100")), 1.26, 1.34)
            ' Ag-108m has three strong lines of 0.43 to 0.72 MeV.
            Assert.InRange(CDbl(DoseRate(form, "Ag-108m", "1", "100")), 0.7, 1.1)
            ' Co-57's 136 keV line adds about a seventh to its 122 keV line.
            Assert.InRange(CDbl(DoseRate(form, "Co-57", "1", "100")), 0.053, 0.058)
        End Using
    End Sub

    <Fact>
    Public Sub DoseRateBackToActivity()
        Using form = OpenMainForm()
            Dim rate = DoseRate(form, "Co-57", "2", "30")
            form.optGammaConvert1.Checked = True
            form.cboIsotopeSelect.SelectedItem = "Co-57"
            Assert.InRange(CDbl(DoseRate(form, "Co-57", rate, "30")), 1.999, 2.001)
        End Using
    End Sub

    <Fact>
    Public Sub OtherActivityAndDoseRateUnits()
        Using form = OpenMainForm()
            form.cboActivityUnits3.SelectedItem = "MBq"
            form.cboDoseRateUnits.SelectedItem = "mrem/hr"
            form.cboDistanceUnits.SelectedItem = "Meters"
            Dim rate = CDbl(DoseRate(form, "Cs-137", "37000", "1"))
            ' 37000 MBq is about 1 Ci: about 0.32 R/hr, shown as 877 mrem/hr per R/hr.
            Assert.InRange(rate, 250, 340)
        End Using
    End Sub

    <Fact>
    Public Sub MistakesAreReportedInTheAnswerBox()
        Using form = OpenMainForm()
            Assert.Equal("Distance <= 0", DoseRate(form, "Cs-137", "1", "0"))
            Assert.Equal("Incomplete Entry", DoseRate(form, "Cs-137", "", "10"))
        End Using
    End Sub

End Class
