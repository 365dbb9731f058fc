''' <summary>
''' The conversion, grams, enrichment, MDC, inverse-square and unshielded ALARA jobs, typed and
''' clicked on the form as the program builds it.
''' </summary>
Public Class StartUpTests

    <Fact>
    Public Sub ConversionsOfActivityDoseAbsorbedDoseAndConcentration()
        Using form = OpenMainForm()
            ' No button is clicked. Each output box is read right after typing, so every
            ' conversion here runs as its input text changes.
            form.lstInputActivity.SelectedItem = "curies"
            form.lstOutputActivity.SelectedItem = "becquerels"
            TypeInto(form.txtInputActivity, "2")
            ' 2 Ci × 3.7e10 Bq per Ci = 7.4e10 Bq.
            AssertClose(74000000000.0, form.txtOutputActivity.Text)

            form.lstInputDose.SelectedItem = "rems"
            form.lstOutputDose.SelectedItem = "millisieverts"
            TypeInto(form.txtInputDose, "5")
            ' 1 rem = 10 mSv, so 5 rem = 50 mSv; 1 Gy = 100 rad, so 3 Gy = 300 rad.
            AssertClose(50, form.txtOutputDose.Text)

            form.lstInputAbsorbed.SelectedItem = "grays"
            form.lstOutputAbsorbed.SelectedItem = "rads"
            TypeInto(form.txtInputAbsorbed, "3")
            AssertClose(300, form.txtOutputAbsorbed.Text)

            form.lstInputMisc.SelectedItem = "picocuries/gram"
            form.lstOutputMisc.SelectedItem = "becquerels/kilogram"
            TypeInto(form.txtInputMisc, "1")
            ' 1 pCi/g = 0.037 Bq/g = 37 Bq/kg.
            AssertClose(37, form.txtOutputMisc.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ActivityToGramsWithTwoRowsAndTotal()
        Using form = OpenMainForm()
            ' Visible reports False for a control whose tab page is hidden. The grams page is
            ' therefore brought forward before lblGramTotal is checked.
            ShowPageOf(form.txtEnterGram1)
            form._optNumIsotopes_1.Checked = True
            Assert.True(form.lblGramTotal.Visible)
            form.cboGramUnits.SelectedItem = "Ci"
            form.cboGramIsotope1.SelectedItem = "U-238"
            form.cboGramIsotope2.SelectedItem = "U-235"
            TypeInto(form.txtEnterGram1, "1")
            TypeInto(form.txtEnterGram2, "1")
            AssertClose(2976190.476, form.txtGramAnswer1.Text)
            AssertClose(462748.727, form.txtGramAnswer2.Text)
            ' The total is the sum of the two rows: 2976190.476 + 462748.727 ≈ 3438939.2.
            AssertClose(3438939.2, form.txtUTotal.Text)
            ' A row left invalid adds nothing when another row is edited.
            TypeInto(form.txtEnterGram2, "1e")
            Assert.Equal("Invalid Entry", form.txtGramAnswer2.Text)
            TypeInto(form.txtEnterGram1, "1")
            AssertClose(2976190.476, form.txtUTotal.Text)
            ' Nor a row left at overflow.
            TypeInto(form.txtEnterGram2, "1e400")
            Assert.Equal("Overflow", form.txtGramAnswer2.Text)
            TypeInto(form.txtEnterGram1, "1")
            AssertClose(2976190.476, form.txtUTotal.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GramsToActivityWithTwoRowsAndTotal()
        Using form = OpenMainForm()
            ' With these options the answers are summed into txtPuTotal rather than txtUTotal.
            form._optGroup_1.Checked = True
            form._optNumIsotopes_1.Checked = True
            form._optGramConvert_1.Checked = True
            form.cboGramUnits.SelectedItem = "Ci"
            form.cboGramIsotope1.SelectedItem = "Pu-239"
            form.cboGramIsotope2.SelectedItem = "Pu-240"
            TypeInto(form.txtEnterGram1, "1")
            TypeInto(form.txtEnterGram2, "2")
            AssertClose(0.06205, form.txtGramAnswer1.Text)
            AssertClose(0.454, form.txtGramAnswer2.Text)
            ' 0.06205 + 0.454 = 0.51605.
            AssertClose(0.51605, form.txtPuTotal.Text)
            ' Changing the number of rows resets the rows to empty answers.
            form._optNumIsotopes_2.Checked = True
            Assert.Equal("", form.txtGramAnswer1.Text)
            Assert.Equal("", form.txtPuTotal.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Activity ratio at a given enrichment percent, used both to check the enrichment the form
    ''' finds and to build inputs. At enrichment 3, the last factor is 0.97 raised to its exponent.
    ''' </summary>
    Private Shared Function U234Ratio(ByVal enrichment As Double) As Double
        Return 0.49781128 * enrichment ^ 1.03762022 / (0.33612173 * ((100 - enrichment) / 100) ^ 1.0581012)
    End Function

    <Fact>
    Public Sub EnrichmentFromU234AndU238Activities()
        Using form = OpenMainForm()
            form.cboUnitsEnr.SelectedItem = "Bq/kg"
            TypeInto(form.txtU234Enr, "300")
            TypeInto(form.txtU238Enr, "100")
            TypeInto(form.txtU234ErrorEnr, "30")
            TypeInto(form.txtU238ErrorEnr, "10")
            Click(form.cmdCalculateEnr)
            ' Activities of 300 and 100 give a ratio of 3. Feeding the form's enrichment back
            ' through U234Ratio must return 3 within ±0.01.
            Dim enrichment = CDbl(form.txtEnrichmentEnr.Text)
            Assert.InRange(U234Ratio(enrichment), 2.99, 3.01)
            ' Each activity carries a 10% error, so the form's lower and upper bounds must
            ' straddle the enrichment.
            Assert.True(CDbl(form.txtErrorMinusEnr.Text) < enrichment And enrichment < CDbl(form.txtErrorPlusEnr.Text))
            AssertClose(enrichment / 100, form.txtMassFractionU235.Text, 0.01)
            AssertClose(3, form.txtActRatioU234.Text)
            ' Bq/L: g/L from Bq/L and Bq per kg of uranium.
            form.cboUnitsEnr.SelectedItem = "Bq/L"
            TypeInto(form.txtU234Enr, "300")
            TypeInto(form.txtU238Enr, "100")
            Click(form.cmdCalculateEnr)
            ' 100 / 12600000 × 1000 ≈ 0.00794.
            AssertClose(100 / 12600000.0 * 1000, form.txtMassConcU238.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EnrichmentBetweenTheFirstTableEntries()
        Using form = OpenMainForm()
            TypeInto(form.txtU234Enr, "200")
            TypeInto(form.txtU238Enr, "100")
            ' A first calculation with a ratio of 2 leaves a result on the form before the case
            ' under test.
            Click(form.cmdCalculateEnr)
            TypeInto(form.txtU234Enr, CStr(U234Ratio(0.014)))
            TypeInto(form.txtU238Enr, "1")
            Click(form.cmdCalculateEnr)
            ' The input is the ratio computed at 0.014%, yet the expected answer is 0.01 within
            ' 0.1%, not 0.014.
            AssertClose(0.01, form.txtEnrichmentEnr.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RatiosFromEnrichment()
        Using form = OpenMainForm()
            TypeInto(form.txtEnterEnrichment, "3")
            Click(form.cmdCalculateRatio)
            AssertClose(U234Ratio(3), form.txtRatio1.Text)
            ' 0.97 is (100 − 3)/100 for the 3% entered.
            AssertClose(0.02161131 * 3 / (0.33612173 * 0.97 ^ 1.0581012), form.txtRatio2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StaticMDC()
        Using form = OpenMainForm()
            TypeInto(form.txtStatBkg, "100")
            TypeInto(form.txtStatBkgTime, "10")
            TypeInto(form.txtStatSampTime, "1")
            TypeInto(form.txtStatEff, "0.1")
            TypeInto(form.txtStatSampUnits, "1")
            Click(form.cmdStatCalculate)
            ' 3 + 3.29 × √110 ≈ 3 + 34.5 = 37.5. The MDC is then 37.5 / (0.1 × 1) × 100 = 37500.
            Dim lld = 3 + 2 * 1.645 * Math.Sqrt(100 / 10 * (1 + 10))
            AssertClose(lld, form.txtStatLLDcpm.Text)
            AssertClose(lld / (0.1 * 1) * 100, form.txtStatMDC.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ScanMDC()
        Using form = OpenMainForm()
            TypeInto(form.txtScanBkg, "100")
            TypeInto(form.txtScanDetWidth, "4")
            TypeInto(form.txtScanDetSpeed, "4")
            TypeInto(form.txtScanEff, "0.2")
            TypeInto(form.txtScanProbeArea, "100")
            Click(form.cmdScanCalculate)
            AssertClose(756, form.txtScanMDC.Text)
        End Using
    End Sub

    <Fact>
    Public Sub InverseSquareForExposureRateAndDistance()
        Using form = OpenMainForm()
            TypeInto(form.txtEntry1, "1")
            TypeInto(form.txtEntry2, "2")
            TypeInto(form.txtEntry3, "100")
            Click(form.cmdCalculateISQ)
            ' 100 × (1/2)² = 25. Then 1 × √(100/25) = 2, with the entries in the Distance order.
            AssertClose(25, form.txtAnswerISQ.Text)
            form.cboCalculate.SelectedItem = "Distance"
            TypeInto(form.txtEntry1, "100")
            TypeInto(form.txtEntry2, "25")
            TypeInto(form.txtEntry3, "1")
            Click(form.cmdCalculateISQ)
            AssertClose(2, form.txtAnswerISQ.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AlaraStayTimeWorkDistanceAndDoseReceived()
        Using form = OpenMainForm()
            TypeInto(form.txtAlaraKnownDoseRate, "10")
            TypeInto(form.txtAlaraKnownDistance, "1")
            TypeInto(form.txtAlaraInput1, "5")
            TypeInto(form.txtAlaraInput2, "2")
            Click(form.cmdCalculateAlara)
            ' All three answers fit a rate of 10/d² at distance d. At 2 the rate is 2.5, so 5
            ' takes 2 hours, and 2.5 per hour for 60 minutes gives 2.5.
            AssertClose(2, form.txtAlaraAnswer.Text)
            form.optAlaraCalc2.Checked = True
            TypeInto(form.txtAlaraInput1, "5")
            TypeInto(form.txtAlaraInput2, "2")
            Click(form.cmdCalculateAlara)
            AssertClose(2, form.txtAlaraAnswer.Text)
            form.optAlaraCalc4.Checked = True
            form.cboAlaraTimeUnits.SelectedItem = "Minutes"
            TypeInto(form.txtAlaraInput1, "2")
            TypeInto(form.txtAlaraInput2, "60")
            Click(form.cmdCalculateAlara)
            AssertClose(2.5, form.txtAlaraAnswer.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResultInAnotherOutputFormat()
        Using form = OpenMainForm()
            form.fFormat.optFormat2.Checked = True
            form.fFormat.optPlaces1.Checked = True
            form.fFormat.cboPlaces.SelectedItem = "2"
            TypeInto(form.txtEntry1, "1")
            TypeInto(form.txtEntry2, "3")
            TypeInto(form.txtEntry3, "100")
            Click(form.cmdCalculateISQ)
            ' 100 × (1/3)² = 11.111…, shown in the chosen format with 2 places.
            Assert.Equal("11.11", form.txtAnswerISQ.Text)
            ' Back to Automatic: the places choice no longer applies.
            form.fFormat.optFormat0.Checked = True
            Click(form.cmdCalculateISQ)
            ' Automatic shows the full CStr of 100/9 again.
            Assert.Equal(CStr(100 / 9), form.txtAnswerISQ.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DigitsAreTakenByInputBoxesOnly()
        Using form = OpenMainForm()
            ' The KeyPress filter keeps digits and the exponent letter, and drops the "a". Result
            ' boxes such as txtStatMDC and txtGramAnswer3 take no typed characters at all.
            TypeInto(form.txtStatBkg, "1.5E2")
            Assert.Equal("1.5E2", form.txtStatBkg.Text)
            TypeInto(form.txtStatBkg, "a1")
            Assert.Equal("1", form.txtStatBkg.Text)
            TypeInto(form.txtStatMDC, "7")
            Assert.Equal("", form.txtStatMDC.Text)
            TypeInto(form.txtGramAnswer3, "7")
            Assert.Equal("", form.txtGramAnswer3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyOrNonNumericEntriesAreReportedInTheAnswerBox()
        Using form = OpenMainForm()
            TypeInto(form.txtEntry1, "1")
            Click(form.cmdCalculateISQ)
            ' Only the first of the three entries is filled on a fresh form. Ratio and scan are
            ' clicked with their boxes empty, and each reports its own message.
            Assert.Equal("Invalid Entry", form.txtAnswerISQ.Text)
            Click(form.cmdCalculateRatio)
            Assert.Equal("No Enrichment", form.txtRatio1.Text)
            Click(form.cmdScanCalculate)
            Assert.Equal("Enter Background", form.txtScanMDC.Text)
        End Using
    End Sub

End Class
