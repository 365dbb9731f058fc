''' <summary>
''' The beta calculator, typed and clicked on the form as the program builds it.
''' </summary>
Public Class BetaTests

    ''' <summary>
    ''' Fills in only activity and distance and clicks Calculate; isotope, units, geometry and
    ''' direction keep whatever the test last set, so later calls in the same test inherit them.
    ''' </summary>
    Private Shared Function BetaAnswer(ByVal form As frmRad, ByVal entry As String, ByVal distance As String) As String
        TypeInto(form.txtEnterBetaActivity, entry)
        TypeInto(form.txtEnterBetaDistance, distance)
        Click(form.cmdBetaCalculate)
        Return form.txtBetaAnswer.Text
    End Function

    <Fact>
    Public Sub PointSourceActivityToDoseRateAndBack()
        Using form = OpenMainForm()
            ShowPageOf(form.cboBetaIsotopes)
            form.cboBetaIsotopes.SelectedItem = "P-32"
            form.cboBetaDoseRateUnits.SelectedItem = "rad/hr"
            Dim rate = BetaAnswer(form, "1", "30")
            ' The fluence-rate formula gives about 740 rad/hr for 1 Ci at 30 cm.
            Assert.InRange(CDbl(rate), 600, 900)
            ' Doubling the distance from 30 to 60 cm must cut the rate by more than the
            ' inverse-square factor of 4.
            Assert.True(CDbl(BetaAnswer(form, "1", "60")) < CDbl(rate) / 4)
            form.optBetaCalcDirection1.Checked = True
            ' With the direction reversed, the first box takes a dose rate and the answer is an
            ' activity, so feeding back the rate shown for 1 Ci at 30 cm must give 1 Ci within
            ' 0.1%.
            Assert.InRange(CDbl(BetaAnswer(form, rate, "30")), 0.999, 1.001)
        End Using
    End Sub

    <Fact>
    Public Sub PlaneSourceWithBackscatter()
        Using form = OpenMainForm()
            ShowPageOf(form.cboBetaIsotopes)
            form.optBetaGeometry1.Checked = True
            Assert.True(form.cboBetaSurfaceMaterial.Visible)
            form.cboBetaIsotopes.SelectedItem = "P-32"
            Dim bare = CDbl(BetaAnswer(form, "1", "10"))
            ' A plane falls off more slowly than the inverse square.
            Assert.True(CDbl(BetaAnswer(form, "1", "20")) > bare / 4)
            form.cboBetaSurfaceMaterial.SelectedItem = "Iron"
            ' Iron as the surface must raise the plane-source rate to 1.2 times the bare value,
            ' within ±0.001.
            Assert.InRange(CDbl(BetaAnswer(form, "1", "10")) / bare, 1.199, 1.201)
        End Using
    End Sub

    <Fact>
    Public Sub MistakesAreReportedInTheAnswerBox()
        Using form = OpenMainForm()
            ShowPageOf(form.cboBetaIsotopes)
            form.cboBetaIsotopes.SelectedItem = "H-3"
            Assert.Equal("Too Close", BetaAnswer(form, "1", "0.001"))
            Assert.Equal("Distance <= 0", BetaAnswer(form, "1", "0"))
            form.cboBetaIsotopes.SelectedItem = "Sr-90"
            ' Choosing another isotope empties the answer box instead of recalculating.
            Assert.Equal("", form.txtBetaAnswer.Text)
        End Using
    End Sub

End Class
