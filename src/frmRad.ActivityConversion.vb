Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Converts the number in txtInputActivity from the unit in lstInputActivity to the unit in
    ''' lstOutputActivity and shows the result in txtOutputActivity. Every factor comes from two
    ''' values: 1 curie = 3.7E10 becquerels and 1 curie = 2.22E12 disintegrations per minute. The
    ''' prefixes step by powers of 1000: kilo 1E3, mega 1E6, giga 1E9, terra 1E12, milli 1E-3, micro
    ''' 1E-6, nano 1E-9, pico 1E-12. Because 2.22E12 / 3.7E10 = 60, a dps figure equals the
    ''' becquerel figure, and a dpm figure is 60 times larger.
    ''' </summary>
    Private Sub CalculateActivity()
        ' The label takes the raw text of the output selector, so whatever unit name the list
        ' shows, matched by a case below or not, appears beside the result box.
        lblActivityOutput.Text = lstOutputActivity.Text
        ' The handler is set up after the label update, so lblActivityOutput shows the chosen
        ' output unit even when the entry is blank or bad. Once a run-time error jumps to
        ' RadActivityBad, the rest of that case is skipped, including the result assignment and
        ' the Focus call.
        On Error GoTo RadActivityBad
        'converts all of the input activity options to various output options.
        Select Case lstInputActivity.Text
            ' Becquerels in: divide by 3.7E10 to reach curies, then apply the curie prefix. For
            ' dpm, multiply by 2.22E12. The becquerel multiples only divide by their prefix.
            Case "becquerels" 'this section does the Becquerels input
                ' The outer Select picks the section by input unit and this inner Select picks the
                ' factor chain by output unit. If either text matches none of the listed names, no
                ' branch runs and control reaches RadActivityBad with Err.Number 0. A non-blank
                ' input then leaves the previous result text unchanged.
                Select Case lstOutputActivity.Text
                    Case "becquerels"
                        ' CDbl turns the box text into a Double. If it cannot convert the text, it
                        ' raises a run-time error before the assignment completes, so dInput and
                        ' dOutput keep the values from the last successful conversion while
                        ' control jumps to RadActivityBad.
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Same unit in and out, so there is no arithmetic and the value is shown
                        ' exactly as CDbl read it.
                        dOutput = dInput
                        ' Each branch in this method hands dOutput to MyDisplay and puts whatever
                        ' it returns in the result box, so the shape of every result is decided in
                        ' that one function and not in the factor chains.
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        ' Focus goes back to the input box only after a successful conversion, so
                        ' the next value can be typed without clicking. The error path never
                        ' reaches this call.
                        txtInputActivity.Focus()
                    Case "curies"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 7.4E10 Bq / 3.7E10 = 2 Ci.
                        dOutput = dInput / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dpm"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Dividing by 3.7E10 and multiplying by 2.22E12 is a net factor of 60.
                        ' Example: 100 Bq gives 100 / 3.7E10 * 2.22E12 = 6000 dpm.
                        dOutput = dInput / 37000000000.0# * 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dps"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The chain /3.7E10 /60 *2.22E12 has a net factor of 1, so 100 Bq is shown
                        ' as 100 dps.
                        dOutput = dInput / 37000000000.0# / 60.0# * 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "gigabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Bq to GBq is a single division by the prefix. Example: 3.7E10 Bq / 1E9 =
                        ' 37 GBq, which is the one-curie point.
                        dOutput = dInput / 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilobecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37000 Bq / 1000 = 37 kBq, the same activity that the microcurie
                        ' branch below turns into 1 microcurie.
                        dOutput = dInput / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Both divisors apply: 3.7E13 Bq / 1000 / 3.7E10 = 1 kilocurie.
                        dOutput = dInput / 1000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "megabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 3.7E7 Bq / 1E6 = 37 MBq, which the millicurie branch would show
                        ' as 1 millicurie.
                        dOutput = dInput / 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "microcuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37000 Bq * 1E6 / 3.7E10 = 1 microcurie.
                        dOutput = dInput * 1000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "millicuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Multiplying by 1000 before dividing by 3.7E10 turns curies into
                        ' millicuries within one expression. Example: 3.7E7 Bq * 1000 / 3.7E10 = 1
                        ' millicurie.
                        dOutput = dInput * 1000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "nanocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37 Bq * 1E9 / 3.7E10 = 1 nanocurie, matching the 37 Bq per
                        ' nanocurie used in the nanocurie section.
                        dOutput = dInput * 1000000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "picocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 0.037 Bq * 1E12 / 3.7E10 = 1 picocurie.
                        dOutput = dInput * 1000000000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "terrabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 3.7E12 Bq / 1E12 = 3.7 TBq, which is 100 curies in the curie
                        ' section's terms.
                        dOutput = dInput / 1000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                End Select
            ' Curies in: multiply by 3.7E10 for becquerels or by 2.22E12 for dpm, then divide by
            ' the output prefix. The curie sub-multiples are plain powers of ten.
            Case "curies" 'this section does the curies input
                Select Case lstOutputActivity.Text
                    Case "becquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 0.5 Ci * 3.7E10 = 1.85E10 Bq.
                        dOutput = dInput * 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "curies"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        dOutput = dInput
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dpm"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' A single multiplication, because 2.22E12 is already the dpm count of one
                        ' curie. Example: 0.001 Ci * 2.22E12 = 2.22E9 dpm.
                        dOutput = dInput * 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dps"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1 Ci / 60 * 2.22E12 = 3.7E10 dps, the same number as the
                        ' becquerel result.
                        dOutput = dInput / 60.0# * 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "gigabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1 Ci * 3.7E10 / 1E9 = 37 GBq.
                        dOutput = dInput * 37000000000.0# / 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilobecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Curies go to becquerels first and the kilo prefix is divided out last.
                        ' Example: 1 Ci * 3.7E10 / 1000 = 3.7E7 kBq.
                        dOutput = dInput * 37000000000.0# / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Only the prefix changes here, so no activity constant appears. Example:
                        ' 2500 Ci / 1000 = 2.5 kCi.
                        dOutput = dInput / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "megabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 0.001 Ci * 3.7E10 / 1E6 = 37 MBq, the same figure as 1
                        ' millicurie in the millicurie section.
                        dOutput = dInput * 37000000000.0# / 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "microcuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Sub-multiples of the curie are plain powers of ten. Example: 0.25 Ci *
                        ' 1E6 = 250000 microcuries.
                        dOutput = dInput * 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "millicuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 0.05 Ci * 1000 = 50 millicuries.
                        dOutput = dInput * 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "nanocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 2E-9 Ci * 1E9 = 2 nanocuries.
                        dOutput = dInput * 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "picocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1E-12 Ci * 1E12 = 1 picocurie. Very large curie inputs grow by
                        ' twelve orders of magnitude here, the widest scale step in this section.
                        dOutput = dInput * 1000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "terrabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 100 Ci * 3.7E10 / 1E12 = 3.7 TBq.
                        dOutput = dInput * 37000000000.0# / 1000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                End Select
            ' Dpm in: divide by 2.22E12 to reach curies. The curie sub-multiples use constants
            ' that already contain the prefix: 2.22E6 dpm per microcurie, 2.22E9 per millicurie,
            ' 2220 per nanocurie and 2.22 per picocurie.
            Case "dpm" 'this section does the dpm input
                ' Because dpm counts are 60 times the becquerel figure, each branch here gives the
                ' same number as the becquerel section would for one sixtieth of the input. Each
                ' step in a chain rounds, so the last digits can differ slightly from that exact
                ' ratio.
                Select Case lstOutputActivity.Text
                    Case "becquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Dividing by 2.22E12 and multiplying by 3.7E10 is a net factor of 1/60.
                        ' Example: 600 dpm gives 10 Bq.
                        dOutput = dInput / 2220000000000.0# * 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "curies"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' 2.22E12 is the dpm count of one curie, so one division suffices.
                        ' Example: 4.44E12 dpm / 2.22E12 = 2 Ci.
                        dOutput = dInput / 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dpm"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        dOutput = dInput
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dps"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 120 dpm / 60 = 2 dps.
                        dOutput = dInput / 60.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "gigabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 2.22E12 dpm * 3.7E10 / 1E9 / 2.22E12 = 37 GBq, which is the 1
                        ' curie point.
                        dOutput = dInput * 37000000000.0# / 1000000000.0# / 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilobecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The chain has a net factor of 1/60000. Example: 60000 dpm * 3.7E10 =
                        ' 2.22E15, / 2.22E12 = 1000, / 1000 = 1 kBq.
                        dOutput = dInput * 37000000000.0# / 2220000000000.0# / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Dividing by 1000 and then by 2.22E12 is the same as dividing by 2.22E15,
                        ' the dpm count of one kilocurie. Example: 2.22E15 dpm gives 1 kCi.
                        dOutput = dInput / 1000.0# / 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "megabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Net factor 1/6E7. Example: 6E7 dpm * 3.7E10 = 2.22E18, / 1E6 = 2.22E12,
                        ' / 2.22E12 = 1 MBq.
                        dOutput = dInput * 37000000000.0# / 1000000.0# / 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "microcuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 2.22E6 dpm / 2.22E6 = 1 microcurie.
                        dOutput = dInput / 2220000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "millicuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' 2.22E9 is 2.22E12 / 1000, the dpm count of one millicurie. Example:
                        ' 2.22E9 dpm / 2.22E9 = 1 millicurie.
                        dOutput = dInput / 2220000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "nanocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' 2220 is the dpm count of one nanocurie. Example: 4440 dpm / 2220 = 2
                        ' nanocuries.
                        dOutput = dInput / 2220.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "picocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 444 dpm / 2.22 = 200 picocuries.
                        dOutput = dInput / 2.22
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "terrabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 2.22E14 dpm, which is 100 Ci, gives 2.22E14 * 3.7E10 / 2.22E12
                        ' / 1E12 = 3.7 TBq.
                        dOutput = dInput * 37000000000.0# / 2220000000000.0# / 1000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                End Select
            ' Dps in: multiply by 60 first to get dpm, then follow the same factors as the dpm
            ' section. Keeping the *60 at the front of each chain is what keeps that
            ' correspondence.
            Case "dps" 'this section does the dps input
                ' In these factors 1 dps equals 1 Bq. Every result in this section therefore has
                ' the same number that the becquerel section would give for the same input, up to
                ' rounding in the longer chains.
                Select Case lstOutputActivity.Text
                    Case "becquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The chain *60 /2.22E12 *3.7E10 has a net factor of 1, so 250 dps is
                        ' shown as 250 Bq.
                        dOutput = dInput * 60.0# / 2220000000000.0# * 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "curies"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 3.7E10 dps * 60 / 2.22E12 = 1 Ci.
                        dOutput = dInput * 60.0# / 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dpm"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 5 dps * 60 = 300 dpm.
                        dOutput = dInput * 60.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dps"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        dOutput = dInput
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "gigabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The net factor is 1E-9, as for becquerels to GBq. Example: 5E9 dps * 60
                        ' = 3E11, * 3.7E10 = 1.11E22, / 1E9 = 1.11E13, / 2.22E12 = 5 GBq. The
                        ' multiplications come first, so the intermediate value is far larger than
                        ' the input or the result.
                        dOutput = dInput * 60.0# * 37000000000.0# / 1000000000.0# / 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilobecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37000 dps * 60 * 3.7E10 / 2.22E12 / 1000 = 37 kBq.
                        dOutput = dInput * 60.0# * 37000000000.0# / 2220000000000.0# / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 3.7E13 dps * 60 = 2.22E15, / 1000 = 2.22E12, / 2.22E12 = 1 kCi.
                        dOutput = dInput * 60.0# / 1000.0# / 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "megabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Net factor 1E-6. Example: 2E6 dps * 60 * 3.7E10 / 1E6 / 2.22E12 = 2 MBq.
                        dOutput = dInput * 60.0# * 37000000000.0# / 1000000.0# / 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "microcuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37000 dps * 60 / 2.22E6 = 1 microcurie.
                        dOutput = dInput * 60.0# / 2220000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "millicuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' After the *60 step the divisor is the dpm count of one millicurie.
                        ' Example: 3.7E7 dps * 60 = 2.22E9, / 2.22E9 = 1 millicurie.
                        dOutput = dInput * 60.0# / 2220000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "nanocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37 dps * 60 = 2220, / 2220 = 1 nanocurie, matching 37 Bq per
                        ' nanocurie.
                        dOutput = dInput * 60.0# / 2220.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "picocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37 dps * 60 / 2.22 = 1000 picocuries.
                        dOutput = dInput * 60.0# / 2.22
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "terrabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Net factor 1E-12. Example: 3.7E12 dps * 60 * 3.7E10 / 2.22E12 / 1E12 =
                        ' 3.7 TBq.
                        dOutput = dInput * 60.0# * 37000000000.0# / 2220000000000.0# / 1000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                End Select
            ' Gigabecquerels in: multiply by 1E9 to get becquerels, then use the same factors as
            ' the becquerel section.
            Case "gigabecquerels" 'this section does the gigabecquerels input
                Select Case lstOutputActivity.Text
                    Case "becquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 0.5 GBq * 1E9 = 5E8 Bq.
                        dOutput = dInput * 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "curies"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1 GBq * 1E9 / 3.7E10 = 0.027027... Ci, about 27 millicuries.
                        dOutput = dInput * 1000000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dpm"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37 GBq * 1E9 / 3.7E10 * 2.22E12 = 2.22E12 dpm.
                        dOutput = dInput * 1000000000.0# / 37000000000.0# * 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dps"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The chain has a net factor of 1E9, since dps and becquerels share a
                        ' number. Example: 2 GBq * 1E9 = 2E9, / 3.7E10, / 60, * 2.22E12 = 2E9 dps.
                        dOutput = dInput * 1000000000.0# / 37000000000.0# / 60.0# * 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "gigabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        dOutput = dInput
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilobecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Multiplying by 1E9 and dividing by 1000 nets a factor of 1E6. Example:
                        ' 0.037 GBq gives 37000 kBq.
                        dOutput = dInput * 1000000000.0# / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37000 GBq * 1E9 = 3.7E13 Bq, / 1000 = 3.7E10, / 3.7E10 = 1 kCi.
                        dOutput = dInput * 1000000000.0# / 1000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "megabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Net factor 1000. Example: 0.037 GBq * 1E9 / 1E6 = 37 MBq, which is 1
                        ' millicurie.
                        dOutput = dInput * 1000000000.0# / 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "microcuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The two prefix factors combine to 1E15 before the division. Example:
                        ' 3.7E-5 GBq * 1E15 = 3.7E10, / 3.7E10 = 1 microcurie.
                        dOutput = dInput * 1000000000.0# * 1000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "millicuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 0.037 GBq * 1E9 * 1000 = 3.7E10, / 3.7E10 = 1 millicurie.
                        dOutput = dInput * 1000000000.0# * 1000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "nanocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The product dInput * 1E18 is formed before the division. Inputs above
                        ' about 1.8E290 therefore already reach Infinity at that step and do not
                        ' show the "Overflow" message.
                        dOutput = dInput * 1000000000.0# * 1000000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "picocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The intermediate product here is dInput * 1E21, so Infinity is reached
                        ' for inputs above about 1.8E287, well before the final value would leave
                        ' the Double range.
                        dOutput = dInput * 1000000000.0# * 1000000000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "terrabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 2500 GBq / 1000 = 2.5 TBq.
                        dOutput = dInput / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                End Select
            ' Kilobecquerels in: the factor of 1000 is folded into several constants. For
            ' kilocuries the two factors of 1000 cancel, leaving only / 3.7E10. Millicuries use
            ' 1E6, nanocuries 1E12 and picocuries 1E15, each over 3.7E10.
            Case "kilobecquerels" 'this section does the kilobecquerels input
                Select Case lstOutputActivity.Text
                    Case "becquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37 kBq * 1000 = 37000 Bq.
                        dOutput = dInput * 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "curies"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 3.7E7 kBq * 1000 / 3.7E10 = 1 Ci.
                        dOutput = dInput * 1000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dpm"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The net factor is 60000, because 1000 / 3.7E10 * 2.22E12 = 1000 * 60.
                        ' Example: 1 kBq gives 60000 dpm.
                        dOutput = dInput * 1000.0# / 37000000000.0# * 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dps"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37 kBq * 1000 / 3.7E10 / 60 * 2.22E12 = 37000 dps.
                        dOutput = dInput * 1000.0# / 37000000000.0# / 60.0# * 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "gigabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Net factor 1E-6. Example: 3.7E7 kBq * 1000 / 1E9 = 37 GBq.
                        dOutput = dInput * 1000.0# / 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilobecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        dOutput = dInput
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' 1 kCi = 3.7E13 Bq = 3.7E10 kBq, so dividing by 3.7E10 alone is the whole
                        ' conversion. Example: 7.4E10 kBq gives 2 kCi.
                        dOutput = dInput / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "megabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37000 kBq / 1000 = 37 MBq.
                        dOutput = dInput / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "microcuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37 kBq * 1000 * 1E6 / 3.7E10 = 1 microcurie.
                        dOutput = dInput * 1000.0# * 1000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "millicuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37000 kBq * 1E6 / 3.7E10 = 1 millicurie.
                        dOutput = dInput * 1000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "nanocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' 1E12 folds together the kilo factor of 1000 and the nano factor of 1E9.
                        ' Example: 0.037 kBq * 1E12 / 3.7E10 = 1 nanocurie, since 0.037 kBq is 37
                        ' Bq.
                        dOutput = dInput * 1000000000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "picocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 0.037 kBq * 1E15 / 3.7E10 = 1000 picocuries.
                        dOutput = dInput * 1000000000000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "terrabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 3.7E9 kBq / 1E9 = 3.7 TBq.
                        dOutput = dInput / 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                End Select
            ' Kilocuries in: multiply by 1000 to get curies, then use the same factors as the
            ' curie section. 1 kCi = 3.7E13 Bq = 2.22E15 dpm.
            Case "kilocuries" 'this section does the kilocuries input
                Select Case lstOutputActivity.Text
                    Case "becquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Kilocuries go to curies by *1000 and then to becquerels by *3.7E10.
                        ' Example: 0.002 kCi * 1000 * 3.7E10 = 7.4E10 Bq.
                        dOutput = dInput * 1000.0# * 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "curies"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 0.5 kCi * 1000 = 500 Ci.
                        dOutput = dInput * 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dpm"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 2 kCi * 1000 * 2.22E12 = 4.44E15 dpm.
                        dOutput = dInput * 1000.0# * 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dps"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1 kCi * 1000 / 60 * 2.22E12 = 3.7E13 dps, the same number as
                        ' the becquerel result.
                        dOutput = dInput * 1000.0# / 60.0# * 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "gigabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1 kCi * 1000 * 3.7E10 / 1E9 = 37000 GBq.
                        dOutput = dInput * 1000.0# * 37000000000.0# / 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilobecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The *1000 and /1000 cancel in value, but both are still applied in
                        ' order. Example: 1 kCi gives 3.7E10 kBq.
                        dOutput = dInput * 1000.0# * 37000000000.0# / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        dOutput = dInput
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "megabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1 kCi * 1000 * 3.7E10 / 1E6 = 3.7E7 MBq.
                        dOutput = dInput * 1000.0# * 37000000000.0# / 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "microcuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Together the two factors are 1E9. Example: 0.001 kCi, which is 1 Ci,
                        ' gives 1E6 microcuries.
                        dOutput = dInput * 1000.0# * 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "millicuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' 1E6 combines kilo to unit (1000) and unit to milli (1000). Example:
                        ' 0.002 kCi * 1E6 = 2000 millicuries.
                        dOutput = dInput * 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "nanocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1 kCi * 1E12 = 1E12 nanocuries, because nano is 1E-9 of a curie
                        ' and kilo is 1E3.
                        dOutput = dInput * 1000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "picocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' 1E15 combines the kilo factor 1E3 and the pico factor 1E12. Example:
                        ' 1E-15 kCi gives 1 picocurie.
                        dOutput = dInput * 1000000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "terrabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1 kCi * 1000 * 3.7E10 / 1E12 = 37 TBq.
                        dOutput = dInput * 1000.0# * 37000000000.0# / 1000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                End Select
            ' Megabecquerels in: multiply by 1E6 to get becquerels, then use the same factors as
            ' the becquerel section.
            Case "megabecquerels" 'this section does the megabecquerels input
                Select Case lstOutputActivity.Text
                    Case "becquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37 MBq * 1E6 = 3.7E7 Bq.
                        dOutput = dInput * 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "curies"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37 MBq * 1E6 / 3.7E10 = 0.001 Ci.
                        dOutput = dInput * 1000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dpm"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The net factor is 6E7. Example: 37 MBq * 1E6 = 3.7E7, / 3.7E10 = 0.001,
                        ' * 2.22E12 = 2.22E9 dpm, the dpm count of one millicurie.
                        dOutput = dInput * 1000000.0# / 37000000000.0# * 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dps"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Net factor 1E6, since a dps figure equals the becquerel figure. Example:
                        ' 37 MBq gives 3.7E7 dps.
                        dOutput = dInput * 1000000.0# / 37000000000.0# / 60.0# * 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "gigabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37000 MBq * 1E6 / 1E9 = 37 GBq.
                        dOutput = dInput * 1000000.0# / 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilobecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 0.037 MBq * 1E6 / 1000 = 37 kBq.
                        dOutput = dInput * 1000000.0# / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 3.7E7 MBq * 1E6 = 3.7E13, / 1000 = 3.7E10, / 3.7E10 = 1 kCi.
                        dOutput = dInput * 1000000.0# / 1000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "megabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        dOutput = dInput
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "microcuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The two 1E6 factors give 1E12 before the division. Example: 0.037 MBq *
                        ' 1E12 / 3.7E10 = 1 microcurie.
                        dOutput = dInput * 1000000.0# * 1000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "millicuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37 MBq * 1E6 * 1000 / 3.7E10 = 1 millicurie.
                        dOutput = dInput * 1000000.0# * 1000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "nanocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 3.7E-5 MBq, which is 37 Bq, * 1E15 / 3.7E10 = 1 nanocurie.
                        dOutput = dInput * 1000000.0# * 1000000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "picocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The intermediate product here is dInput * 1E18 before the division by
                        ' 3.7E10.
                        dOutput = dInput * 1000000.0# * 1000000000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "terrabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 500000 MBq / 1E6 = 0.5 TBq.
                        dOutput = dInput / 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                End Select
            ' Microcuries in: divide by 1E6 to get curies, then use the same factors as the curie
            ' section. 1 microcurie = 37000 Bq = 2.22E6 dpm = 37000 dps.
            Case "microcuries" 'this section does the microcuries input
                Select Case lstOutputActivity.Text
                    Case "becquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 5 microcuries / 1E6 * 3.7E10 = 185000 Bq.
                        dOutput = dInput / 1000000.0# * 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "curies"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 500000 microcuries / 1E6 = 0.5 Ci.
                        dOutput = dInput / 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dpm"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The dpm constant is applied before the micro prefix is divided out.
                        ' Example: 0.5 microcurie * 2.22E12 / 1E6 = 1.11E6 dpm.
                        dOutput = dInput * 2220000000000.0# / 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dps"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1 microcurie / 1E6 / 60 * 2.22E12 = 37000 dps.
                        dOutput = dInput / 1000000.0# / 60.0# * 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "gigabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1E6 microcuries * 3.7E10 = 3.7E16, / 1E9 = 3.7E7, / 1E6 = 37
                        ' GBq.
                        dOutput = dInput * 37000000000.0# / 1000000000.0# / 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilobecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1 microcurie * 3.7E10 / 1000 / 1E6 = 37 kBq.
                        dOutput = dInput * 37000000000.0# / 1000.0# / 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Both divisions together are /1E9. Example: 1E9 microcuries gives 1 kCi.
                        dOutput = dInput / 1000.0# / 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "megabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1 microcurie * 3.7E10 / 1E6 / 1E6 = 0.037 MBq.
                        dOutput = dInput * 37000000000.0# / 1000000.0# / 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "microcuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        dOutput = dInput
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "millicuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Net factor 1/1000. Example: 2500 microcuries * 1000 / 1E6 = 2.5
                        ' millicuries.
                        dOutput = dInput * 1000.0# / 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "nanocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Net factor 1000. Example: 1.5 microcuries gives 1500 nanocuries.
                        dOutput = dInput * 1000000000.0# / 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "picocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Net factor 1E6. Example: 1 microcurie gives 1E6 picocuries.
                        dOutput = dInput * 1000000000000.0# / 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "terrabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1E8 microcuries, which is 100 Ci, * 3.7E10 = 3.7E18, / 1E12 =
                        ' 3.7E6, / 1E6 = 3.7 TBq.
                        dOutput = dInput * 37000000000.0# / 1000000000000.0# / 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                End Select
            ' Millicuries in: divide by 1000 to get curies, then use the same factors as the curie
            ' section. 1 millicurie = 3.7E7 Bq = 37 MBq.
            Case "millicuries" 'this section does the millicuries input
                Select Case lstOutputActivity.Text
                    Case "becquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 2 millicuries / 1000 * 3.7E10 = 7.4E7 Bq.
                        dOutput = dInput / 1000.0# * 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "curies"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 250 millicuries / 1000 = 0.25 Ci.
                        dOutput = dInput / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dpm"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1 millicurie * 2.22E12 / 1000 = 2.22E9 dpm, the same constant
                        ' the dpm section divides by for millicuries.
                        dOutput = dInput * 2220000000000.0# / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dps"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1 millicurie / 60 * 2.22E12 / 1000 = 3.7E7 dps.
                        dOutput = dInput / 60.0# * 2220000000000.0# / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "gigabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1000 millicuries * 3.7E10 / 1E9 / 1000 = 37 GBq.
                        dOutput = dInput * 37000000000.0# / 1000000000.0# / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilobecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Both divisions together are /1E6. Example: 1 millicurie * 3.7E10 / 1E6 =
                        ' 37000 kBq.
                        dOutput = dInput * 37000000000.0# / 1000.0# / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Net factor 1E-6. Example: 1E6 millicuries gives 1 kCi.
                        dOutput = dInput / 1000.0# / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "megabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1 millicurie * 3.7E10 / 1E6 / 1000 = 37 MBq.
                        dOutput = dInput * 37000000000.0# / 1000000.0# / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "microcuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Net factor 1000. Example: 0.2 millicurie gives 200 microcuries.
                        dOutput = dInput * 1000000.0# / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "millicuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        dOutput = dInput
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "nanocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 0.5 millicurie * 1E6 = 500000 nanocuries.
                        dOutput = dInput * 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "picocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 2 millicuries * 1E9 = 2E9 picocuries.
                        dOutput = dInput * 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "terrabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1E5 millicuries, which is 100 Ci, * 3.7E10 = 3.7E15, / 1E12 =
                        ' 3700, / 1000 = 3.7 TBq.
                        dOutput = dInput * 37000000000.0# / 1000000000000.0# / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                End Select
            ' Nanocuries in: divide by 1E9 to get curies. 1 nanocurie = 37 Bq = 2220 dpm.
            Case "nanocuries" 'this section does the nanocuries input
                Select Case lstOutputActivity.Text
                    Case "becquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 10 nanocuries * 3.7E10 / 1E9 = 370 Bq.
                        dOutput = dInput * 37000000000.0# / 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "curies"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 5E8 nanocuries / 1E9 = 0.5 Ci.
                        dOutput = dInput / 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dpm"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1 nanocurie * 2.22E12 / 1E9 = 2220 dpm.
                        dOutput = dInput * 2220000000000.0# / 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dps"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' 2.22E12 / 60 / 1E9 = 37, so each nanocurie gives 37 dps. Example: 2
                        ' nanocuries gives 74 dps.
                        dOutput = dInput / 60.0# * 2220000000000.0# / 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "gigabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1E9 nanocuries * 3.7E10 / 1E9 / 1E9 = 37 GBq.
                        dOutput = dInput * 37000000000.0# / 1000000000.0# / 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilobecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1000 nanocuries * 3.7E10 / 1000 / 1E9 = 37 kBq.
                        dOutput = dInput * 37000000000.0# / 1000.0# / 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The kilo and nano prefixes together are 1E12 apart. Example: 1E12
                        ' nanocuries / 1000 / 1E9 = 1 kCi.
                        dOutput = dInput / 1000.0# / 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "megabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1E6 nanocuries * 3.7E10 = 3.7E16, / 1E6 = 3.7E10, / 1E9 = 37
                        ' MBq.
                        dOutput = dInput * 37000000000.0# / 1000000.0# / 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "microcuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Net factor 1/1000. Example: 4000 nanocuries gives 4 microcuries.
                        dOutput = dInput * 1000000.0# / 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "millicuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 2E6 nanocuries / 1E6 = 2 millicuries.
                        dOutput = dInput / 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "nanocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        dOutput = dInput
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "picocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 3 nanocuries * 1000 = 3000 picocuries.
                        dOutput = dInput * 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "terrabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1E11 nanocuries, which is 100 Ci, * 3.7E10 = 3.7E21, / 1E12 =
                        ' 3.7E9, / 1E9 = 3.7 TBq.
                        dOutput = dInput * 37000000000.0# / 1000000000000.0# / 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                End Select
            ' Picocuries in: divide by 1E12 to get curies. 1 picocurie = 0.037 Bq = 2.22 dpm.
            Case "picocuries" 'this section does the picocuries input
                Select Case lstOutputActivity.Text
                    Case "becquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1000 picocuries * 3.7E10 / 1E12 = 37 Bq.
                        dOutput = dInput * 37000000000.0# / 1000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "curies"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 3E12 picocuries / 1E12 = 3 Ci.
                        dOutput = dInput / 1000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dpm"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 100 picocuries * 2.22E12 / 1E12 = 222 dpm.
                        dOutput = dInput * 2220000000000.0# / 1000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dps"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1000 picocuries / 60 * 2.22E12 / 1E12 = 37 dps, the same number
                        ' as the becquerel branch gives.
                        dOutput = dInput / 60.0# * 2220000000000.0# / 1000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "gigabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1E12 picocuries, which is 1 Ci, * 3.7E10 / 1E9 / 1E12 = 37 GBq.
                        dOutput = dInput * 37000000000.0# / 1000000000.0# / 1000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilobecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1E6 picocuries * 3.7E10 = 3.7E16, / 1000 = 3.7E13, / 1E12 = 37
                        ' kBq.
                        dOutput = dInput * 37000000000.0# / 1000.0# / 1000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Dividing by 1000 and then by 1E12 is /1E15 in all. Example: 1E15
                        ' picocuries gives 1 kCi.
                        dOutput = dInput / 1000.0# / 1000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "megabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1E9 picocuries, which is 1 millicurie, * 3.7E10 / 1E6 / 1E12 =
                        ' 37 MBq.
                        dOutput = dInput * 37000000000.0# / 1000000.0# / 1000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "microcuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Net factor 1E-6. Example: 5E6 picocuries gives 5 microcuries.
                        dOutput = dInput * 1000000.0# / 1000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "millicuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1E9 picocuries / 1E9 = 1 millicurie.
                        dOutput = dInput / 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "nanocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 2500 picocuries / 1000 = 2.5 nanocuries.
                        dOutput = dInput / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "picocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        dOutput = dInput
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "terrabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The result is dInput * 3.7E-14, so very small inputs can underflow
                        ' toward zero instead of raising an error.
                        dOutput = dInput * 37000000000.0# / 1000000000000.0# / 1000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                End Select
            ' Terrabecquerels in: multiply by 1E12 to get becquerels, then use the same factors as
            ' the becquerel section.
            Case "terrabecquerels" 'this section does the terrabecquerels input
                Select Case lstOutputActivity.Text
                    Case "becquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 0.5 TBq * 1E12 = 5E11 Bq.
                        dOutput = dInput * 1000000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "curies"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 1 TBq * 1E12 / 3.7E10 = 27.027... Ci.
                        dOutput = dInput * 1000000000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dpm"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 3.7 TBq * 1E12 / 3.7E10 * 2.22E12 = 2.22E14 dpm.
                        dOutput = dInput * 1000000000000.0# / 37000000000.0# * 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "dps"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Net factor 1E12, because dps and becquerel figures match. Example: 3.7
                        ' TBq gives 3.7E12 dps.
                        dOutput = dInput * 1000000000000.0# / 37000000000.0# / 60.0# * 2220000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "gigabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Net factor 1000. Example: 0.037 TBq * 1E12 / 1E9 = 37 GBq.
                        dOutput = dInput * 1000000000000.0# / 1000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilobecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Net factor 1E9. Example: 3.7E-8 TBq * 1E12 / 1000 = 37 kBq.
                        dOutput = dInput * 1000000000000.0# / 1000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "kilocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 37 TBq * 1E12 = 3.7E13, / 1000 = 3.7E10, / 3.7E10 = 1 kCi.
                        dOutput = dInput * 1000000000000.0# / 1000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "megabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Net factor 1E6. Example: 3.7E-5 TBq gives 37 MBq.
                        dOutput = dInput * 1000000000000.0# / 1000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "microcuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The two factors form 1E18 before the division by 3.7E10. Example: 3.7E-8
                        ' TBq, which is 37000 Bq, gives 1 microcurie.
                        dOutput = dInput * 1000000000000.0# * 1000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "millicuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Example: 0.037 TBq * 1E12 * 1000 = 3.7E13, / 3.7E10 = 1000 millicuries,
                        ' the same as 1 Ci.
                        dOutput = dInput * 1000000000000.0# * 1000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "nanocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The intermediate product here is dInput * 1E21 before the division.
                        dOutput = dInput * 1000000000000.0# * 1000000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "picocuries"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' The intermediate product here is dInput * 1E24. Inputs above about
                        ' 1.8E284 reach Infinity at that step, and no error 6 is raised.
                        dOutput = dInput * 1000000000000.0# * 1000000000000.0# / 37000000000.0#
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                    Case "terrabecquerels"
                        dInput = CDbl(txtInputActivity.Text)
                        dInput = CDbl(txtInputActivity.Text)
                        ' Same unit in and out, so the value passes through without any scaling.
                        dOutput = dInput
                        txtOutputActivity.Text = MyDisplay(dOutput)
                        txtInputActivity.Focus()
                End Select
        End Select
' Successful conversions also run into this label, because no Exit Sub comes before it. On that
' path Err.Number is 0 and the box is not blank, so none of the branches below runs and the result
' from the matched case stays.
RadActivityBad:
        ' The blank test must come before the error-number tests. CDbl on an empty string raises
        ' error 13, so testing the number first would show "Invalid Entry" for an empty box
        ' instead of clearing the result.
        If txtInputActivity.Text = "" Then 'do this if the input text is blank
            ' For a blank box the result box is emptied, not given an error message. Any figure
            ' from an earlier conversion is cleared, so a result never stands beside an empty
            ' entry.
            txtOutputActivity.Text = ""
        ElseIf Err.Number = 13 Then ' types in number can't be converted
            ' Only the result box changes here. dInput and dOutput keep their earlier values
            ' because CDbl raised the error before either assignment finished, so code that reads
            ' those fields after a failed entry sees the previous conversion.
            txtOutputActivity.Text = "Invalid Entry"
        ElseIf Err.Number = 6 Then ' number to large ( Overflow)
            ' An error whose number is neither 13 nor 6 matches no branch, so the result box keeps
            ' whatever text it had when the failing step ran. That may be the new result if the
            ' error came after the result assignment in a case.
            txtOutputActivity.Text = "Overflow"
        End If
    End Sub

End Class
