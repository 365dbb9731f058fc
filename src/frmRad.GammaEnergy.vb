Partial Friend Class frmRad
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Sets dblEnergy to the sum, over the gamma lines of the isotope named in cboIsotopeSelect, of
    ''' coefficient × InterpolateMuenAir(E) × Exp(-InterpolateMuenAir(E) × dblDistance × 0.00129) ×
    ''' dblSFn × dblBFn. It returns nothing and writes only dblEnergy. It reads dblDistance and the
    ''' dblSFn and dblBFn fields as they stand at call time, so those must already hold values for
    ''' the current isotope and distance.
    ''' </summary>
    Private Sub CalculateEnergy()
        ' Each Case assigns rather than adds, so this reset only matters when the name matches no
        ' Case. There is no Case Else, and without the reset an unknown or half-typed name would
        ' leave the previous isotope's result in place. With it, such a name yields 0.
        dblEnergy = 0 'initialize
        ' Under the default binary string comparison, the text must equal a label character for
        ' character. A different case, a missing hyphen or a trailing space falls through to 0.
        ' Labels are matched exactly as written, including "K-81m", so any label added to the
        ' combo box needs an identical Case here.
        Select Case cboIsotopeSelect.Text
            ' C-11 is one of several cases that model only the 0.511 line. Its coefficient is
            ' 1.022 × 0.999759 = 1.021753698, so with equal dblSF1, dblBF1 and dblDistance its
            ' result is 0.999759 of the N-13 result.
            Case "C-11"
                ' Every term has the same shape: a fixed coefficient, the air coefficient at the
                ' line energy, an air transmission factor, and the nth shielding and buildup
                ' factors. 0.00129 is the density of air in g/cm³, so the exponent is coefficient
                ' × distance × density. For example, a coefficient of 0.03 at a distance of 100
                ' gives 0.03 × 100 × 0.00129 = 0.00387 and a factor of Exp(-0.00387) ≈ 0.99614.
                dblEnergy = (1.021753698) * InterpolateMuenAir(0.511) * Math.Exp(-((InterpolateMuenAir(0.511) * dblDistance) * 0.00129)) * dblSF1 * dblBF1

            ' N-13 reads only dblSF1 and dblBF1. At dblDistance = 0 the Exp factor is Exp(0) = 1,
            ' so the result reduces to 1.022 × InterpolateMuenAir(0.511) × dblSF1 × dblBF1. Each
            ' added metre of distance, in whatever unit dblDistance holds, only shrinks that Exp
            ' factor.
            Case "N-13"
                ' 1.022 = 2 × 0.511 × 1.0: the 0.511 line is weighted as two photons per decay.
                ' The same InterpolateMuenAir value appears both as the absorption weight and
                ' inside the exponent.
                dblEnergy = 1.022 * InterpolateMuenAir(0.511) * Math.Exp(-((InterpolateMuenAir(0.511) * dblDistance) * 0.00129)) * dblSF1 * dblBF1

            ' The three coefficients sum to 0.0275 + 4.22832 + 0.35585 = 4.61167. The 6.128 term
            ' holds about 92% of that, so on coefficients alone SF2 and BF2 weigh most in the N-16
            ' result, before InterpolateMuenAir and the air factor reweight the terms.
            Case "N-16"
                ' Coefficients are energy × yield: 0.0275 = 2.75 × 0.01, 4.22832 = 6.128 × 0.69,
                ' 0.35585 = 7.117 × 0.05. The first, second and third terms use SF1/BF1, SF2/BF2
                ' and SF3/BF3 in the order written. Whatever fills those fields must use the same
                ' line order, or a line picks up another line's factors.
                dblEnergy = 0.0275 * InterpolateMuenAir(2.75) * Math.Exp(-((InterpolateMuenAir(2.75) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 4.22832 * InterpolateMuenAir(6.128) * Math.Exp(-((InterpolateMuenAir(6.128) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.35585 * InterpolateMuenAir(7.117) * Math.Exp(-((InterpolateMuenAir(7.117) * dblDistance) * 0.00129)) * dblSF3 * dblBF3

            ' O-15 is a single 0.511 term, like N-13 and F-18, and differs from them only in its
            ' coefficient. At equal factors and distance, the results of these cases scale
            ' directly with those coefficients.
            Case "O-15"
                ' 1.020978 = 1.022 × 0.999, so the 0.511 weight here is two photons at a yield of
                ' 0.999. The result is 0.999 times what N-13 gives under the same SF1, BF1 and
                ' distance.
                dblEnergy = 1.020978 * InterpolateMuenAir(0.511) * Math.Exp(-((InterpolateMuenAir(0.511) * dblDistance) * 0.00129)) * dblSF1 * dblBF1

            ' F-18 shares the energy and the SF1/BF1 pair with N-13. Switching between the two in
            ' the combo box therefore changes the result by the factor 0.9885806 / 1.022 = 0.9673
            ' and by nothing else.
            Case "F-18"
                ' 0.9885806 = 2 × 0.511 × 0.9673, the 0.511 weight scaled by 0.9673.
                dblEnergy = (0.9885806) * InterpolateMuenAir(0.511) * Math.Exp(-((InterpolateMuenAir(0.511) * dblDistance) * 0.00129)) * dblSF1 * dblBF1

            ' On coefficients alone, the 0.511 term is 0.91469 of a total of 2.188465, about 42%,
            ' and the 1.27454 line supplies the rest. InterpolateMuenAir, the air factor and each
            ' line's own SF/BF pair then reweight the two terms.
            Case "Na-22"
                ' 0.91469 = 2 × 0.511 × 0.895 and 1.273775276 = 1.27454 × 0.9994. The 0.511 term
                ' comes first, so the 0.511 line takes SF1/BF1 and the 1.27454 line takes SF2/BF2.
                dblEnergy = 0.91469 * InterpolateMuenAir(0.511) * Math.Exp(-((InterpolateMuenAir(0.511) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 1.273775276 * InterpolateMuenAir(1.27454) * Math.Exp(-((InterpolateMuenAir(1.27454) * dblDistance) * 0.00129)) * dblSF2 * dblBF2

            ' Both Na-24 lines lie above 1 MeV. The 2.7541 term's coefficient is about twice the
            ' 1.36855 term's: 2.74996885 / 1.36855 ≈ 2.009.
            Case "Na-24"
                ' The first coefficient equals its energy (weight 1.0). The second is 2.7541 ×
                ' 0.9985 = 2.74996885.
                dblEnergy = 1.36855 * InterpolateMuenAir(1.36855) * Math.Exp(-((InterpolateMuenAir(1.36855) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 2.74996885 * InterpolateMuenAir(2.7541) * Math.Exp(-((InterpolateMuenAir(2.7541) * dblDistance) * 0.00129)) * dblSF2 * dblBF2

            ' Ar-41 reads SF1/BF1 for the 1.2936 line and SF2/BF2 for the 1.66 line. The index
            ' goes by position in the sum, as in every two-line case here.
            Case "Ar-41"
                ' 1.2832512 = 1.2936 × 0.992 and 0.00083 = 1.66 × 0.0005. The second term is under
                ' a thousandth of the first, so its factors barely move the total.
                dblEnergy = 1.2832512 * InterpolateMuenAir(1.2936) * Math.Exp(-((InterpolateMuenAir(1.2936) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.00083 * InterpolateMuenAir(1.66) * Math.Exp(-((InterpolateMuenAir(1.66) * dblDistance) * 0.00129)) * dblSF2 * dblBF2

            ' 0.15630025 = 1.46075 × 0.107, a single term that reads SF1 and BF1 only.
            Case "K-40"
                dblEnergy = 0.15630025 * InterpolateMuenAir(1.46075) * Math.Exp(-((InterpolateMuenAir(1.46705) * dblDistance) * 0.00129)) * dblSF1 * dblBF1

            Case "K-42"
                ' 0.274446 = 1.5247 × 0.18. Only SF1/BF1 are read, so higher-numbered fields left
                ' over from an isotope with more lines do not affect this case.
                dblEnergy = 0.274446 * InterpolateMuenAir(1.5247) * Math.Exp(-((InterpolateMuenAir(1.5247) * dblDistance) * 0.00129)) * dblSF1 * dblBF1

            ' 0.031462881 = 0.32007 × 0.0983, a single term read through SF1/BF1.
            Case "Cr-51"
                dblEnergy = 0.031462881 * InterpolateMuenAir(0.32007) * Math.Exp(-((InterpolateMuenAir(0.32077) * dblDistance) * 0.00129)) * dblSF1 * dblBF1

            ' Mn-54 has one line near 0.835 with weight 0.9997. Its result is therefore close to
            ' 0.83481 × InterpolateMuenAir(0.83481) times the air factor, SF1 and BF1.
            Case "Mn-54"
                ' 0.834559557 = 0.83481 × 0.9997.
                dblEnergy = 0.834559557 * InterpolateMuenAir(0.83481) * Math.Exp(-((InterpolateMuenAir(0.83481) * dblDistance) * 0.00129)) * dblSF1 * dblBF1

            ' Each Fe-59 coefficient is its energy times a weight: 0.14265 × 0.0103 = 0.001469295,
            ' 0.19234 × 0.0311 = 0.005981774, 1.09922 × 0.565 = 0.6210593 and 1.4817 × 0.432 =
            ' 0.6400944. The two higher lines carry nearly all of the coefficient sum, so SF3/BF3
            ' and SF4/BF4 weigh most.
            Case "Fe-59"
                ' In the last two terms dblSF3 and dblSF4 appear earlier in the product than in
                ' the other terms. Multiplication order does not change the value, and each term
                ' still reads the SF/BF pair that matches its position.
                dblEnergy = 0.001469295 * InterpolateMuenAir(0.14265) * Math.Exp(-((InterpolateMuenAir(0.14265) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.005981774 * InterpolateMuenAir(0.19234) * Math.Exp(-((InterpolateMuenAir(0.19234) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.6210593 * InterpolateMuenAir(1.09922) * dblSF3 * Math.Exp(-((InterpolateMuenAir(1.0922) * dblDistance) * 0.00129)) * dblBF3 + 0.6400944 * dblSF4 * InterpolateMuenAir(1.4817) * dblBF4

            ' 0.10449192 = 0.12207 × 0.856 and 0.01446158 = 0.13643 × 0.106. The 0.12207 line, on
            ' SF1/BF1, carries about seven times the coefficient of the 0.13643 line on SF2/BF2.
            Case "Co-57"
                ' Each term calls InterpolateMuenAir twice with the same energy, once for the
                ' weight and once inside Exp. A two-line case like this one therefore makes four
                ' calls per run of CalculateEnergy.
                dblEnergy = 0.10449192 * InterpolateMuenAir(0.12207) * Math.Exp(-((InterpolateMuenAir(0.12207) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.01446158 * InterpolateMuenAir(0.13643) * Math.Exp(-((InterpolateMuenAir(0.13643) * dblDistance) * 0.00129)) * dblSF2 * dblBF2

            ' The second Co-58 coefficient is 0.810075 × 0.9945 = 0.8056195875. That is over five
            ' times the 0.511 coefficient of 0.1533.
            Case "Co-58"
                ' 0.1533 = 2 × 0.511 × 0.15. Here the 0.511 term is first, so SF1/BF1 belong to
                ' 0.511 and SF2/BF2 to 0.810075.
                dblEnergy = 0.1533 * InterpolateMuenAir(0.511) * Math.Exp(-((InterpolateMuenAir(0.511) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.8056195875 * InterpolateMuenAir(0.810075) * Math.Exp(-((InterpolateMuenAir(0.810075) * dblDistance) * 0.00129)) * dblSF2 * dblBF2

            ' The coefficients are in the ratio 1.332243498 / 1.171587478 ≈ 1.137, so the 1.33251
            ' line on SF2/BF2 starts slightly heavier. For scale, an InterpolateMuenAir value of
            ' 0.08 at dblDistance = 1000 gives an exponent of 0.08 × 1000 × 0.00129 = 0.1032 and
            ' an air factor of Exp(-0.1032) ≈ 0.902.
            Case "Co-60"
                ' 1.171587478 = 1.17323 × 0.9986 and 1.332243498 = 1.33251 × 0.9998. Both weights
                ' are near 1, so the sum is close to 2.5 × the coefficient-weighted factors.
                dblEnergy = 1.171587478 * InterpolateMuenAir(1.17323) * Math.Exp(-((InterpolateMuenAir(1.17323) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 1.332243498 * InterpolateMuenAir(1.33251) * Math.Exp(-((InterpolateMuenAir(1.33251) * dblDistance) * 0.00129)) * dblSF2 * dblBF2

            ' The second Cu-64 coefficient is 1.34584 × 0.00437 = 0.0058813208. That is about 3%
            ' of the 0.511 coefficient, so on coefficients alone the SF1/BF1 pair dominates.
            Case "Cu-64"
                ' 0.177828 = 2 × 0.511 × 0.174.
                dblEnergy = 0.177828 * InterpolateMuenAir(0.511) * Math.Exp(-((InterpolateMuenAir(0.511) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.0058813208 * InterpolateMuenAir(1.34584) * Math.Exp(-((InterpolateMuenAir(1.34584) * dblDistance) * 0.00129)) * dblSF2 * dblBF2

            ' The 0.511 term uses 1.022 × 0.01415 = 0.0144613. The second term multiplies a
            ' separate 0.5075 in alongside its coefficient, so its fixed weight is 1.11552 ×
            ' 0.5075 = 0.5661264.
            Case "Zn-65"
                dblEnergy = 0.0144613 * InterpolateMuenAir(0.511) * Math.Exp(-((InterpolateMuenAir(0.511) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 1.11552 * InterpolateMuenAir(1.11552) * Math.Exp(-((InterpolateMuenAir(1.1152) * dblDistance) * 0.00129)) * 0.5075 * dblSF2 * dblBF2

            ' Ga-67 has six lines, read through SF1/BF1 to SF6/BF6 in ascending energy. Examples
            ' are 0.09127 × 0.0316 = 0.002884132, 0.18458 × 0.212 = 0.03913096 and 0.30022 × 0.168
            ' = 0.05043696; the last is the largest coefficient of the six.
            Case "Ga-67"
                ' Six terms mean twelve InterpolateMuenAir calls per run for this isotope, two per
                ' energy.
                dblEnergy = 0.002884132 * InterpolateMuenAir(0.09127) * Math.Exp(-((InterpolateMuenAir(0.09127) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.00391902 * InterpolateMuenAir(0.09331) * Math.Exp(-((InterpolateMuenAir(0.09331) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.03913096 * InterpolateMuenAir(0.18458) * Math.Exp(-((InterpolateMuenAir(0.18458) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.0050148 * InterpolateMuenAir(0.20895) * Math.Exp(-((InterpolateMuenAir(0.20895) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.05043696 * InterpolateMuenAir(0.30022) * Math.Exp(-((InterpolateMuenAir(0.30022) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.018417204 * InterpolateMuenAir(0.39353) * Math.Exp(-((InterpolateMuenAir(0.39353) * dblDistance) * 0.00129)) * dblSF6 * dblBF6

            ' Se-75's five coefficients include 0.26465 × 0.586 = 0.1550849 and 0.136 × 0.5602 =
            ' 0.0761872. The 0.26465 line, read through SF3/BF3, has the largest; the trailing
            ' zeros in 0.076187200 do not change its value.
            Case "Se-75"
                dblEnergy = 0.019875792 * InterpolateMuenAir(0.12112) * Math.Exp(-((InterpolateMuenAir(0.12112) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.076187200 * InterpolateMuenAir(0.136) * Math.Exp(-((InterpolateMuenAir(0.136) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.1550849 * InterpolateMuenAir(0.26465) * Math.Exp(-((InterpolateMuenAir(0.26465) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.069127769 * InterpolateMuenAir(0.27953) * Math.Exp(-((InterpolateMuenAir(0.27953) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.044592345 * InterpolateMuenAir(0.40065) * Math.Exp(-((InterpolateMuenAir(0.40065) * dblDistance) * 0.00129)) * dblSF5 * dblBF5

            ' 0.1295128 = 0.19046 × 0.68. Rb-81 uses the same 0.19046 energy for its first term,
            ' at 0.19046 × 0.64, so the two cases differ on that line only by 0.68 against 0.64.
            Case "K-81m"
                dblEnergy = (0.1295128) * InterpolateMuenAir(0.19046) * Math.Exp(-((InterpolateMuenAir(0.19046) * dblDistance) * 0.00129)) * dblSF1 * dblBF1

            ' 0.002210114 = 0.51398 × 0.0043, a single low-weight term read through SF1/BF1.
            Case "Kr-85"
                dblEnergy = 0.002210114 * InterpolateMuenAir(0.51398) * Math.Exp(-((InterpolateMuenAir(0.5138) * dblDistance) * 0.00129)) * dblSF1 * dblBF1

            ' Kr-85m weights are 0.1151 × 0.755 = 0.0869005 and 0.30447 × 0.14 = 0.0426258, read
            ' through SF1/BF1 and SF2/BF2.
            Case "Kr-85m"
                dblEnergy = 0.0869005 * InterpolateMuenAir(0.1151) * Math.Exp(-((InterpolateMuenAir(0.1151) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.0426258 * InterpolateMuenAir(0.30447) * Math.Exp(-((InterpolateMuenAir(0.30477) * dblDistance) * 0.00129)) * dblSF2 * dblBF2

            ' The four Kr-87 lines are 0.4027 × 0.483, 0.8456 × 0.0725, 2.5545 × 0.0865 and 2.5577
            ' × 0.043. The last two energies differ by only 0.0032, yet they occupy separate
            ' pairs, SF3/BF3 and SF4/BF4, so whatever fills those fields must keep them distinct.
            Case "Kr-87"
                dblEnergy = 0.1945041 * InterpolateMuenAir(0.4027) * Math.Exp(-((InterpolateMuenAir(0.4027) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.061306 * InterpolateMuenAir(0.8456) * Math.Exp(-((InterpolateMuenAir(0.8456) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.22096425 * InterpolateMuenAir(2.5545) * Math.Exp(-((InterpolateMuenAir(2.5545) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.1099811 * InterpolateMuenAir(2.5577) * Math.Exp(-((InterpolateMuenAir(2.5577) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            ' Among the twelve Kr-88 terms, 2.19584 × 0.1318 = 0.289411712 is second only to the
            ' 2.3921 term's 0.8276666. Those two sit at SF10/BF10 and SF12/BF12.
            Case "Kr-88"
                ' Twelve lines, using SF1/BF1 through SF12/BF12 in the order written.
                ' 0.07565801999999999 is 2.2318 × 0.0339 = 0.07565802 to the last printed digit,
                ' and 0.8276666 = 2.3921 × 0.346.
                dblEnergy = 0.005146 * InterpolateMuenAir(0.166) * Math.Exp(-((InterpolateMuenAir(0.166) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.05101837 * InterpolateMuenAir(0.1963) * Math.Exp(-((InterpolateMuenAir(0.1963) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0081495 * InterpolateMuenAir(0.3622) * Math.Exp(-((InterpolateMuenAir(0.3622) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.10835704 * InterpolateMuenAir(0.8348) * Math.Exp(-((InterpolateMuenAir(0.8348) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.01890189 * InterpolateMuenAir(1.0001) * Math.Exp(-((InterpolateMuenAir(1.0001) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.0326456 * InterpolateMuenAir(1.5184) * Math.Exp(-((InterpolateMuenAir(1.5184) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.16720714 * InterpolateMuenAir(1.5298) * Math.Exp(-((InterpolateMuenAir(1.5298) * dblDistance) * 0.00129)) * dblSF7 * dblBF7 + 0.09194994 * InterpolateMuenAir(2.0298) * Math.Exp(-((InterpolateMuenAir(2.0298) * dblDistance) * 0.00129)) * dblSF8 * dblBF8 + 0.07612396 * InterpolateMuenAir(2.0354) * Math.Exp(-((InterpolateMuenAir(2.0354) * dblDistance) * 0.00129)) * dblSF9 * dblBF9 + 0.289411712 * InterpolateMuenAir(2.19584) * Math.Exp(-((InterpolateMuenAir(2.19584) * dblDistance) * 0.00129)) * dblSF10 * dblBF10 + 0.07565801999999999 * InterpolateMuenAir(2.2318) * Math.Exp(-((InterpolateMuenAir(2.2318) * dblDistance) * 0.00129)) * dblSF11 * dblBF11 + 0.8276666 * InterpolateMuenAir(2.3921) * Math.Exp(-((InterpolateMuenAir(2.3921) * dblDistance) * 0.00129)) * dblSF12 * dblBF12

            ' Kr-89 has eleven lines, SF1/BF1 to SF11/BF11, in ascending energy from 0.2209 to
            ' 1.6937. For instance, the fifth term is 0.5858 × 0.169 = 0.0990002.
            Case "Kr-89"
                dblEnergy = 0.0450636 * InterpolateMuenAir(0.2209) * Math.Exp(-((InterpolateMuenAir(0.2209) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.092539994 * InterpolateMuenAir(0.35606) * Math.Exp(-((InterpolateMuenAir(0.35606) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.03383 * InterpolateMuenAir(0.4975) * Math.Exp(-((InterpolateMuenAir(0.4975) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.033204048 * InterpolateMuenAir(0.57696) * Math.Exp(-((InterpolateMuenAir(0.57696) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.0990002 * InterpolateMuenAir(0.5858) * Math.Exp(-((InterpolateMuenAir(0.5858) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.0316473954 * InterpolateMuenAir(0.73839) * Math.Exp(-((InterpolateMuenAir(0.73839) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.0523803028 * InterpolateMuenAir(0.86708) * Math.Exp(-((InterpolateMuenAir(0.86708) * dblDistance) * 0.00129)) * dblSF7 * dblBF7 + 0.0662468202 * InterpolateMuenAir(0.90427) * Math.Exp(-((InterpolateMuenAir(0.90427) * dblDistance) * 0.00129)) * dblSF8 * dblBF8 + 0.103387752 * InterpolateMuenAir(1.47276) * Math.Exp(-((InterpolateMuenAir(1.47276) * dblDistance) * 0.00129)) * dblSF9 * dblBF9 + 0.0801194432 * InterpolateMuenAir(1.53368) * Math.Exp(-((InterpolateMuenAir(1.53368) * dblDistance) * 0.00129)) * dblSF10 * dblBF10 + 0.075691453 * InterpolateMuenAir(1.6937) * Math.Exp(-((InterpolateMuenAir(1.6937) * dblDistance) * 0.00129)) * dblSF11 * dblBF11

            ' Rb-81's ten terms include the 0.511 line in fifth place, at 1.022 × 0.277 =
            ' 0.283094, right after a separate 0.51031 line. The two read different pairs, SF4/BF4
            ' and SF5/BF5, although their energies are only 0.00069 apart.
            Case "Rb-81"
                dblEnergy = 0.1218944 * InterpolateMuenAir(0.19046) * Math.Exp(-((InterpolateMuenAir(0.19046) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.1035068 * InterpolateMuenAir(0.44615) * Math.Exp(-((InterpolateMuenAir(0.44615) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.013794152 * InterpolateMuenAir(0.45676) * Math.Exp(-((InterpolateMuenAir(0.45676) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.02704643 * InterpolateMuenAir(0.51031) * Math.Exp(-((InterpolateMuenAir(0.51031) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.283094 * InterpolateMuenAir(0.511) * Math.Exp(-((InterpolateMuenAir(0.511) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.0033110562 * InterpolateMuenAir(0.56891) * Math.Exp(-((InterpolateMuenAir(0.56891) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.0067780888 * InterpolateMuenAir(0.83474) * Math.Exp(-((InterpolateMuenAir(0.83474) * dblDistance) * 0.00129)) * dblSF7 * dblBF7 + 0.005511126 * InterpolateMuenAir(0.97715) * Math.Exp(-((InterpolateMuenAir(0.97715) * dblDistance) * 0.00129)) * dblSF8 * dblBF8 + 0.005518413 * InterpolateMuenAir(1.04121) * Math.Exp(-((InterpolateMuenAir(1.04121) * dblDistance) * 0.00129)) * dblSF9 * dblBF9 + 0.01176566 * InterpolateMuenAir(1.3681) * Math.Exp(-((InterpolateMuenAir(1.3681) * dblDistance) * 0.00129)) * dblSF10 * dblBF10

            ' The 0.77652 coefficient is 0.77652 × 0.13 = 0.1009476, about a tenth of the 0.511
            ' coefficient.
            Case "Rb-82"
                ' 0.9709 = 2 × 0.511 × 0.95, so the 0.511 term dominates this sum.
                dblEnergy = 0.9709 * InterpolateMuenAir(0.511) * Math.Exp(-((InterpolateMuenAir(0.511) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.1009476 * InterpolateMuenAir(0.77652) * Math.Exp(-((InterpolateMuenAir(0.77652) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0065711094 * InterpolateMuenAir(1.39514) * Math.Exp(-((InterpolateMuenAir(1.39514) * dblDistance) * 0.00129)) * dblSF3 * dblBF3

            ' Rb-83 has three closely spaced lines, read through SF1/BF1 to SF3/BF3: 0.52014 ×
            ' 0.459 = 0.23874426, 0.52964 × 0.30294 = 0.1604491416 and 0.55265 × 0.16386 =
            ' 0.090557229.
            Case "Rb-83"
                dblEnergy = 0.23874426 * InterpolateMuenAir(0.52014) * Math.Exp(-((InterpolateMuenAir(0.52014) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.1604491416 * InterpolateMuenAir(0.52964) * Math.Exp(-((InterpolateMuenAir(0.52964) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.090557229 * InterpolateMuenAir(0.55265) * Math.Exp(-((InterpolateMuenAir(0.55265) * dblDistance) * 0.00129)) * dblSF3 * dblBF3

            Case "Sr-89"
                ' 0.00086374 = 0.9092 × 0.00095. The weight is so small that this isotope's result
                ' stays near zero at any distance.
                dblEnergy = 0.00086374 * InterpolateMuenAir(0.9092) * Math.Exp(-((InterpolateMuenAir(0.9092) * dblDistance) * 0.00129)) * dblSF1 * dblBF1

            ' Sr-92's fifth term, 1.38393 × 0.9 = 1.245537, is more than thirty times any of the
            ' four before it. On coefficients, SF5/BF5 therefore govern nearly all of this result.
            Case "Sr-92"
                dblEnergy = 0.007053552 * InterpolateMuenAir(0.24156) * Math.Exp(-((InterpolateMuenAir(0.24156) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.0141200720 * InterpolateMuenAir(0.43049) * Math.Exp(-((InterpolateMuenAir(0.43049) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.033556512 * InterpolateMuenAir(0.95331) * Math.Exp(-((InterpolateMuenAir(0.95331) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.031871565 * InterpolateMuenAir(1.14235) * Math.Exp(-((InterpolateMuenAir(1.14235) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 1.245537 * InterpolateMuenAir(1.38393) * Math.Exp(-((InterpolateMuenAir(1.38393) * dblDistance) * 0.00129)) * dblSF5 * dblBF5

            Case "Y-88"
                ' 0.841465354 = 0.898042 × 0.937 and 1.84574496 = 1.86063 × 0.992. The last two
                ' terms are about a hundredth and a ten-thousandth of these.
                dblEnergy = 0.841465354 * InterpolateMuenAir(0.898042) * Math.Exp(-((InterpolateMuenAir(0.898042) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 1.84574496 * InterpolateMuenAir(1.86063) * Math.Exp(-((InterpolateMuenAir(1.86063) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0194120106 * InterpolateMuenAir(2.734086) * Math.Exp(-((InterpolateMuenAir(2.734086) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.0002252936 * InterpolateMuenAir(3.21848) * Math.Exp(-((InterpolateMuenAir(3.21848) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            Case "Zr-89"
                ' The first coefficient equals its energy (weight 1.0). The other three are each
                ' under 2% of it.
                dblEnergy = 0.90896 * InterpolateMuenAir(0.90896) * Math.Exp(-((InterpolateMuenAir(0.90896) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.0017732896 * InterpolateMuenAir(1.65728) * Math.Exp(-((InterpolateMuenAir(1.65728) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0130706478 * InterpolateMuenAir(1.71306) * Math.Exp(-((InterpolateMuenAir(1.71306) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.0022504308 * InterpolateMuenAir(1.74452) * Math.Exp(-((InterpolateMuenAir(1.74452) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            ' Zr-95 has two nearby lines with separate field pairs: 0.72418 × 0.442 = 0.32008756
            ' and 0.75672 × 0.548 = 0.41468256.
            Case "Zr-95"
                dblEnergy = 0.320087560 * InterpolateMuenAir(0.72418) * Math.Exp(-((InterpolateMuenAir(0.72418) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.41468256 * InterpolateMuenAir(0.75672) * Math.Exp(-((InterpolateMuenAir(0.75672) * dblDistance) * 0.00129)) * dblSF2 * dblBF2

            Case "Nb-94"
                ' Both coefficients equal their energies, so each line is weighted 1.0.
                dblEnergy = 0.7025 * InterpolateMuenAir(0.7025) * Math.Exp(-((InterpolateMuenAir(0.7025) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.8711 * InterpolateMuenAir(0.8711) * Math.Exp(-((InterpolateMuenAir(0.8711) * dblDistance) * 0.00129)) * dblSF2 * dblBF2

            ' 0.7581618 = 0.76582 × 0.99, a single term read through SF1/BF1.
            Case "Nb-95"
                dblEnergy = 0.75816180 * InterpolateMuenAir(0.76582) * Math.Exp(-((InterpolateMuenAir(0.76582) * dblDistance) * 0.00129)) * dblSF1 * dblBF1

            ' The 0.140511 coefficient is 0.140511 × 0.8943 = 0.1256589873, the largest of the
            ' six, and sits second, so SF2/BF2 carry it. Tc-99m uses nearly the same energy,
            ' 0.14051, weighted 0.893.
            Case "Mo-99"
                ' Six lines. The leading 0.0405845 term sits at the low-energy end, where
                ' InterpolateMuenAir varies fastest, so it is the most sensitive to the
                ' interpolation.
                dblEnergy = 0.000426137250 * InterpolateMuenAir(0.0405845) * Math.Exp(-((InterpolateMuenAir(0.0405845) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.1256589873 * InterpolateMuenAir(0.140511) * Math.Exp(-((InterpolateMuenAir(0.140511) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0108456737 * InterpolateMuenAir(0.181063) * Math.Exp(-((InterpolateMuenAir(0.181063) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.0043604099 * InterpolateMuenAir(0.366421) * Math.Exp(-((InterpolateMuenAir(0.366421) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.0897013500 * InterpolateMuenAir(0.7395) * Math.Exp(-((InterpolateMuenAir(0.7395) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.0331394346 * InterpolateMuenAir(0.777921) * Math.Exp(-((InterpolateMuenAir(0.777921) * dblDistance) * 0.00129)) * dblSF6 * dblBF6

            ' Tc-99m's two low terms are 0.01835 × 0.06 = 0.001101 and 0.0206 × 0.012 = 0.0002472.
            ' Together they come to under 1.1% of the 0.14051 coefficient.
            Case "Tc-99m"
                ' 0.12547543 = 0.14051 × 0.893. The two low-energy terms come first and take
                ' SF1/BF1 and SF2/BF2, so the 0.14051 line uses SF3/BF3.
                dblEnergy = 0.001101 * InterpolateMuenAir(0.01835) * Math.Exp(-((InterpolateMuenAir(0.01835) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.0002472 * InterpolateMuenAir(0.0206) * Math.Exp(-((InterpolateMuenAir(0.0206) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.12547543 * InterpolateMuenAir(0.14051) * Math.Exp(-((InterpolateMuenAir(0.14051) * dblDistance) * 0.00129)) * dblSF3 * dblBF3

            ' 0.42947712 = 0.49708 × 0.864, one term read through SF1/BF1. Pd-103 and Ag-108m also
            ' use the 0.49708 energy, with far smaller coefficients.
            Case "Ru-103"
                dblEnergy = 0.42947712 * InterpolateMuenAir(0.49708) * Math.Exp(-((InterpolateMuenAir(0.49708) * dblDistance) * 0.00129)) * dblSF1 * dblBF1

            ' The first Pd-103 coefficient is 0.0202 × 0.576 = 0.0116352. The two 10 ^ -5 terms
            ' that follow are each below one percent of it.
            Case "Pd-103"
                ' ^ binds tighter than *, so 8.00688 * 10 ^ -5 is 8.00688E-05 and the whole term
                ' is scaled by it. Writing (8.00688 * 10) ^ -5 would give a different number.
                dblEnergy = 0.0116352 * InterpolateMuenAir(0.0202) * Math.Exp(-((InterpolateMuenAir(0.0202) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.00265590 * InterpolateMuenAir(0.0227) * Math.Exp(-((InterpolateMuenAir(0.0227) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 8.00688 * 10 ^ -5 * InterpolateMuenAir(0.35745) * Math.Exp(-((InterpolateMuenAir(0.35745) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 2.0032324 * 10 ^ -5 * InterpolateMuenAir(0.49708) * Math.Exp(-((InterpolateMuenAir(0.49708) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            ' Ag-108m's three largest coefficients all use weight 0.9: 0.4337 × 0.9 = 0.39033,
            ' 0.61437 × 0.9 = 0.552933 and 0.72295 × 0.9 = 0.650655. Its third and fourth terms
            ' use the same energies as Pd-103's third and fourth, and its fourth has the same
            ' coefficient, 2.0032324 × 10 ^ -5.
            Case "Ag-108m"
                dblEnergy = 0.0112095 * InterpolateMuenAir(0.02115) * Math.Exp(-((InterpolateMuenAir(0.02115) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.000443 * InterpolateMuenAir(0.02215) * Math.Exp(-((InterpolateMuenAir(0.02215) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 7.949688 * 10 ^ -5 * InterpolateMuenAir(0.35745) * Math.Exp(-((InterpolateMuenAir(0.35745) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 2.0032324 * 10 ^ -5 * InterpolateMuenAir(0.49708) * Math.Exp(-((InterpolateMuenAir(0.49708) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.39033 * InterpolateMuenAir(0.4337) * Math.Exp(-((InterpolateMuenAir(0.4337) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.552933 * InterpolateMuenAir(0.61437) * Math.Exp(-((InterpolateMuenAir(0.61437) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.650655 * InterpolateMuenAir(0.72295) * Math.Exp(-((InterpolateMuenAir(0.72295) * dblDistance) * 0.00129)) * dblSF7 * dblBF7

            ' Ag-110m has seven lines. The largest coefficients are 0.65775 × 0.9474 = 0.62315235
            ' and 0.88467 × 0.7286 = 0.644570562, read through SF1/BF1 and SF4/BF4.
            Case "Ag-110m"
                dblEnergy = 0.62315235 * InterpolateMuenAir(0.65775) * Math.Exp(-((InterpolateMuenAir(0.65775) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.118296558 * InterpolateMuenAir(0.70667) * Math.Exp(-((InterpolateMuenAir(0.70677) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.170814748 * InterpolateMuenAir(0.76393) * Math.Exp(-((InterpolateMuenAir(0.76393) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.644570562 * InterpolateMuenAir(0.88467) * Math.Exp(-((InterpolateMuenAir(0.88467) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.321649388 * InterpolateMuenAir(0.93748) * Math.Exp(-((InterpolateMuenAir(0.93748) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.337069745 * InterpolateMuenAir(1.38427) * Math.Exp(-((InterpolateMuenAir(1.38427) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.1973055 * InterpolateMuenAir(1.505) * Math.Exp(-((InterpolateMuenAir(1.505) * dblDistance) * 0.00129)) * dblSF7 * dblBF7

            ' Cd-109's fourth term, 0.08804 × 0.0379 = 0.003336716, places dblSF4 before
            ' InterpolateMuenAir, which gives the same product. The three lines below 0.026 use
            ' SF1/BF1 to SF3/BF3.
            Case "Cd-109"
                dblEnergy = 0.0188513 * InterpolateMuenAir(0.0221) * Math.Exp(-((InterpolateMuenAir(0.0221) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.003570345 * InterpolateMuenAir(0.02494) * Math.Exp(-((InterpolateMuenAir(0.02494) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.000612 * InterpolateMuenAir(0.0255) * Math.Exp(-((InterpolateMuenAir(0.0255) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.003336716 * dblSF4 * InterpolateMuenAir(0.08804) * Math.Exp(-((InterpolateMuenAir(0.08804) * dblDistance) * 0.00129)) * dblBF4

            ' In-111's main lines are 0.17129 × 0.91 = 0.1558739 and 0.24535 × 0.94 = 0.230629,
            ' read through SF3/BF3 and SF4/BF4. The two low lines before them each have
            ' coefficients under 0.016.
            Case "In-111"
                dblEnergy = 0.015742 * InterpolateMuenAir(0.02315) * Math.Exp(-((InterpolateMuenAir(0.02315) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.003668 * InterpolateMuenAir(0.0262) * Math.Exp(-((InterpolateMuenAir(0.0262) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.1558739 * InterpolateMuenAir(0.17129) * Math.Exp(-((InterpolateMuenAir(0.17129) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.230629 * InterpolateMuenAir(0.24535) * Math.Exp(-((InterpolateMuenAir(0.24535) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            ' 0.4004968 = 0.56408 × 0.71 sits in second position, far above 0.00030048 and
            ' 0.027156192. On coefficients, SF2/BF2 therefore carry most of Sb-122.
            Case "Sb-122"
                dblEnergy = 0.00030048 * InterpolateMuenAir(0.02504) * Math.Exp(-((InterpolateMuenAir(0.02504) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.4004968 * InterpolateMuenAir(0.56408) * Math.Exp(-((InterpolateMuenAir(0.56408) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.027156192 * InterpolateMuenAir(0.69276) * Math.Exp(-((InterpolateMuenAir(0.69276) * dblDistance) * 0.00129)) * dblSF3 * dblBF3

            ' Sb-124's terms are not in energy order: 0.60271 comes before 0.35484, so SF1/BF1
            ' belong to 0.60271. Two of the weights are 0.60271 × 0.981 = 0.59125851 and 1.69104 ×
            ' 0.5 = 0.84552.
            Case "Sb-124"
                dblEnergy = 0.59125851 * InterpolateMuenAir(0.60271) * Math.Exp(-((InterpolateMuenAir(0.60271) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.025690416 * InterpolateMuenAir(0.35484) * Math.Exp(-((InterpolateMuenAir(0.35484) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.08528804 * InterpolateMuenAir(0.72278) * Math.Exp(-((InterpolateMuenAir(0.72278) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.84552 * InterpolateMuenAir(1.69104) * Math.Exp(-((InterpolateMuenAir(1.69104) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.12609936 * InterpolateMuenAir(2.0912) * Math.Exp(-((InterpolateMuenAir(2.0912) * dblDistance) * 0.00129)) * dblSF5 * dblBF5

            ' Sb-125's seven terms read SF1/BF1 to SF7/BF7 in ascending energy. Its coefficients
            ' include 0.427952 × 0.296 = 0.126673792 and 0.46351 × 0.1 = 0.046351.
            Case "Sb-125"
                dblEnergy = 0.00205668 * InterpolateMuenAir(0.03546) * Math.Exp(-((InterpolateMuenAir(0.03546) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.01110627 * InterpolateMuenAir(0.17629) * Math.Exp(-((InterpolateMuenAir(0.17629) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.126673792 * InterpolateMuenAir(0.427952) * Math.Exp(-((InterpolateMuenAir(0.427952) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.046351 * InterpolateMuenAir(0.46351) * Math.Exp(-((InterpolateMuenAir(0.46351) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.11054168 * InterpolateMuenAir(0.60077) * Math.Exp(-((InterpolateMuenAir(0.60077) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.03155464 * InterpolateMuenAir(0.60682) * Math.Exp(-((InterpolateMuenAir(0.60682) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.0712488 * InterpolateMuenAir(0.63615) * Math.Exp(-((InterpolateMuenAir(0.63615) * dblDistance) * 0.00129)) * dblSF7 * dblBF7

            ' Te-123m's fourth term, 0.159 × 0.835 = 0.132765, is far larger than those of the
            ' three lines below 0.032, and it reads SF4/BF4.
            Case "Te-123m"
                dblEnergy = 0.0037264 * InterpolateMuenAir(0.0272) * Math.Exp(-((InterpolateMuenAir(0.0272) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.00736196 * InterpolateMuenAir(0.02747) * Math.Exp(-((InterpolateMuenAir(0.02747) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0022320 * InterpolateMuenAir(0.031) * Math.Exp(-((InterpolateMuenAir(0.031) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.132765 * InterpolateMuenAir(0.159) * dblSF4 * dblBF4

            ' 4.864050 × 10 ^ -4 = 0.3603 × 0.00135 and 0.004149747 = 0.4179 × 0.00993. The Te-127
            ' result is therefore small next to most single-line cases.
            Case "Te-127"
                dblEnergy = 4.864050 * 10 ^ -4 * InterpolateMuenAir(0.3603) * Math.Exp(-((InterpolateMuenAir(0.3603) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.004149747 * InterpolateMuenAir(0.4179) * Math.Exp(-((InterpolateMuenAir(0.4179) * dblDistance) * 0.00129)) * dblSF2 * dblBF2

            ' 0.0328083 = 0.4595 × 0.0714 is the largest of the three Te-129 terms, and it uses
            ' SF2/BF2.
            Case "Te-129"
                dblEnergy = 0.00455428 * InterpolateMuenAir(0.02777) * Math.Exp(-((InterpolateMuenAir(0.02777) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.0328083 * InterpolateMuenAir(0.4595) * Math.Exp(-((InterpolateMuenAir(0.4595) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.00662864 * InterpolateMuenAir(0.4874) * Math.Exp(-((InterpolateMuenAir(0.4874) * dblDistance) * 0.00129)) * dblSF3 * dblBF3

            ' Te-132 puts 0.0285 × 0.54 = 0.01539 first and its main line, 0.22816 × 0.885 =
            ' 0.2019216, fourth on SF4/BF4.
            Case "Te-132"
                dblEnergy = 0.01539 * InterpolateMuenAir(0.0285) * Math.Exp(-((InterpolateMuenAir(0.0285) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.0038114 * InterpolateMuenAir(0.0323) * Math.Exp(-((InterpolateMuenAir(0.0323) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0072094 * InterpolateMuenAir(0.04972) * Math.Exp(-((InterpolateMuenAir(0.04972) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.2019216 * InterpolateMuenAir(0.22816) * Math.Exp(-((InterpolateMuenAir(0.22816) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            ' The second I-123 coefficient is 0.52896 × 0.0139 = 0.007352544, about 5.6% of the
            ' first.
            Case "I-123"
                ' 0.1319451 = 0.15897 × 0.83.
                dblEnergy = 0.1319451 * InterpolateMuenAir(0.15897) * Math.Exp(-((InterpolateMuenAir(0.15897) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.007352544 * InterpolateMuenAir(0.52896) * Math.Exp(-((InterpolateMuenAir(0.52896) * dblDistance) * 0.00129)) * dblSF2 * dblBF2

            ' The largest I-124 terms are 0.602729 × 0.63 = 0.37971927 on SF6/BF6 and 1.690983 ×
            ' 0.1088 = 0.1839789504 on SF11/BF11.
            Case "I-124"
                ' Eighteen lines, from SF1/BF1 to SF18/BF18. The first five are closely spaced
                ' low-energy lines. Their order here fixes which shielding and buildup field each
                ' line reads.
                dblEnergy = 0.004542734 * InterpolateMuenAir(0.027202) * Math.Exp(-((InterpolateMuenAir(0.027202) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.0085163200 * InterpolateMuenAir(0.027472) * Math.Exp(-((InterpolateMuenAir(0.027472) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.000866432 * InterpolateMuenAir(0.030944) * Math.Exp(-((InterpolateMuenAir(0.030944) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.00167373 * InterpolateMuenAir(0.030995) * Math.Exp(-((InterpolateMuenAir(0.030995) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.0004945824 * InterpolateMuenAir(0.031704) * Math.Exp(-((InterpolateMuenAir(0.031704) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.37971927 * InterpolateMuenAir(0.602729) * Math.Exp(-((InterpolateMuenAir(0.602729) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.074808351 * InterpolateMuenAir(0.722786) * Math.Exp(-((InterpolateMuenAir(0.722786) * dblDistance) * 0.00129)) * dblSF7 * dblBF7 + 0.02069124232 * InterpolateMuenAir(1.325512) * Math.Exp(-((InterpolateMuenAir(1.325512) * dblDistance) * 0.00129)) * dblSF8 * dblBF8 + 0.024067989 * InterpolateMuenAir(1.3761) * Math.Exp(-((InterpolateMuenAir(1.3761) * dblDistance) * 0.00129)) * dblSF9 * dblBF9 + 0.047246411 * InterpolateMuenAir(1.50947) * Math.Exp(-((InterpolateMuenAir(1.50947) * dblDistance) * 0.00129)) * dblSF10 * dblBF10 + 0.1839789504 * InterpolateMuenAir(1.690983) * Math.Exp(-((InterpolateMuenAir(1.690983) * dblDistance) * 0.00129)) * dblSF11 * dblBF11 + 0.0071745696 * InterpolateMuenAir(2.03823) * Math.Exp(-((InterpolateMuenAir(2.03823) * dblDistance) * 0.00129)) * dblSF12 * dblBF12 + 0.0074627843 * InterpolateMuenAir(2.07877) * Math.Exp(-((InterpolateMuenAir(2.07877) * dblDistance) * 0.00129)) * dblSF13 * dblBF13 + 0.01235748495 * InterpolateMuenAir(2.090945) * Math.Exp(-((InterpolateMuenAir(2.090945) * dblDistance) * 0.00129)) * dblSF14 * dblBF14 + 0.0131925384 * InterpolateMuenAir(2.23224) * Math.Exp(-((InterpolateMuenAir(2.23224) * dblDistance) * 0.00129)) * dblSF15 * dblBF15 + 0.015754287 * InterpolateMuenAir(2.28323) * Math.Exp(-((InterpolateMuenAir(2.28323) * dblDistance) * 0.00129)) * dblSF16 * dblBF16 + 0.0131303732 * InterpolateMuenAir(2.74694) * Math.Exp(-((InterpolateMuenAir(2.74694) * dblDistance) * 0.00129)) * dblSF17 * dblBF17 + 0.0002390112 * InterpolateMuenAir(2.98764) * Math.Exp(-((InterpolateMuenAir(2.98764) * dblDistance) * 0.00129)) * dblSF18 * dblBF18

            ' I-125's terms are not in ascending order: 0.035492 comes first, then 0.031, 0.027202
            ' and 0.027472. The two lines near 0.0272 read SF3/BF3 and SF4/BF4 here but SF1/BF1
            ' and SF2/BF2 in I-124. The first weight is 0.035492 × 0.0649 = 0.0023034308.
            Case "I-125"
                dblEnergy = 0.0023034308 * InterpolateMuenAir(0.035492) * Math.Exp(-((InterpolateMuenAir(0.035492) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.00787679 * InterpolateMuenAir(0.031) * Math.Exp(-((InterpolateMuenAir(0.031) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.01066944046 * InterpolateMuenAir(0.027202) * Math.Exp(-((InterpolateMuenAir(0.027202) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.02010840512 * InterpolateMuenAir(0.027472) * Math.Exp(-((InterpolateMuenAir(0.027472) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            ' I-129's first three energies, 0.02946, 0.02978 and 0.0336, recur in the same
            ' positions in Xe-131m, Xe-133m and Cs-131, and the first two in Xe-135m, each time
            ' with their own coefficients. Here 0.0107208 = 0.02978 × 0.36 and 0.00336 = 0.0336 ×
            ' 0.1.
            Case "I-129"
                dblEnergy = 0.0055974 * InterpolateMuenAir(0.02946) * Math.Exp(-((InterpolateMuenAir(0.02946) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.0107208 * InterpolateMuenAir(0.02978) * Math.Exp(-((InterpolateMuenAir(0.02978) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.00336 * InterpolateMuenAir(0.0336) * Math.Exp(-((InterpolateMuenAir(0.0336) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.0029685 * InterpolateMuenAir(0.03958) * Math.Exp(-((InterpolateMuenAir(0.03958) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            Case "I-131"
                ' 0.296103552 = 0.36448 × 0.8124, the largest of the three terms.
                dblEnergy = 0.0172222882 * InterpolateMuenAir(0.28429) * Math.Exp(-((InterpolateMuenAir(0.28429) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.296103552 * InterpolateMuenAir(0.36448) * Math.Exp(-((InterpolateMuenAir(0.36448) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0462949796 * InterpolateMuenAir(0.63697) * Math.Exp(-((InterpolateMuenAir(0.63697) * dblDistance) * 0.00129)) * dblSF3 * dblBF3

            ' Xe-131m's fourth line, 0.16393 × 0.0196 = 0.003213028, is the only one above 0.034,
            ' and it reads SF4/BF4.
            Case "Xe-131m"
                dblEnergy = 0.0045663 * InterpolateMuenAir(0.02946) * Math.Exp(-((InterpolateMuenAir(0.02946) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.00854686 * InterpolateMuenAir(0.02978) * Math.Exp(-((InterpolateMuenAir(0.02978) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.002856 * InterpolateMuenAir(0.0336) * Math.Exp(-((InterpolateMuenAir(0.0336) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.0032130280 * InterpolateMuenAir(0.16393) * Math.Exp(-((InterpolateMuenAir(0.16393) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            ' Xe-133's fourth term, 0.081 × 0.371 = 0.030051, is the largest of the four.
            Case "Xe-133"
                dblEnergy = 0.00407379 * InterpolateMuenAir(0.03063) * Math.Exp(-((InterpolateMuenAir(0.03063) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.00764959 * InterpolateMuenAir(0.03097) * Math.Exp(-((InterpolateMuenAir(0.03097) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0005907 * InterpolateMuenAir(0.0358) * Math.Exp(-((InterpolateMuenAir(0.0358) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.030051 * InterpolateMuenAir(0.081) * Math.Exp(-((InterpolateMuenAir(0.081) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            ' Xe-133m's largest coefficient is 0.2332 × 0.103 = 0.0240196, read through SF4/BF4.
            Case "Xe-133m"
                dblEnergy = 0.00468414 * InterpolateMuenAir(0.02946) * Math.Exp(-((InterpolateMuenAir(0.02946) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.00911268 * InterpolateMuenAir(0.02978) * Math.Exp(-((InterpolateMuenAir(0.02978) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0028896 * InterpolateMuenAir(0.0336) * Math.Exp(-((InterpolateMuenAir(0.0336) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.0240196 * InterpolateMuenAir(0.2332) * Math.Exp(-((InterpolateMuenAir(0.2332) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            ' Xe-135's first coefficient, 0.24979 × 0.903 = 0.22556037, is over twelve times the
            ' 0.60818 coefficient.
            Case "Xe-135"
                dblEnergy = 0.22556037 * InterpolateMuenAir(0.24979) * Math.Exp(-((InterpolateMuenAir(0.24979) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.0176858744 * InterpolateMuenAir(0.60818) * Math.Exp(-((InterpolateMuenAir(0.60818) * dblDistance) * 0.00129)) * dblSF2 * dblBF2

            ' Xe-135m's third term, 0.52681 × 0.8 = 0.421448, dwarfs the two low lines at
            ' 0.0011784 and 0.0023824.
            Case "Xe-135m"
                dblEnergy = 0.0011784 * InterpolateMuenAir(0.02946) * Math.Exp(-((InterpolateMuenAir(0.02946) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.0023824 * InterpolateMuenAir(0.02978) * Math.Exp(-((InterpolateMuenAir(0.02978) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.421448 * InterpolateMuenAir(0.52681) * Math.Exp(-((InterpolateMuenAir(0.52681) * dblDistance) * 0.00129)) * dblSF3 * dblBF3

            ' All four Cs-131 lines lie below 0.035. The largest, 0.02978 × 0.407 = 0.01212046,
            ' reads SF2/BF2.
            Case "Cs-131"
                dblEnergy = 0.00624552 * InterpolateMuenAir(0.02946) * Math.Exp(-((InterpolateMuenAir(0.02946) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.01212046 * InterpolateMuenAir(0.02978) * Math.Exp(-((InterpolateMuenAir(0.02978) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0034272 * InterpolateMuenAir(0.0336) * Math.Exp(-((InterpolateMuenAir(0.0336) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.0008256 * InterpolateMuenAir(0.0344) * Math.Exp(-((InterpolateMuenAir(0.0344) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            ' Cs-134's largest coefficients are 0.79576 × 0.854 = 0.67957904 on SF4/BF4 and
            ' 0.60466 × 0.976 = 0.59014816 on SF3/BF3.
            Case "Cs-134"
                dblEnergy = 0.047201188 * InterpolateMuenAir(0.56326) * Math.Exp(-((InterpolateMuenAir(0.56326) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.087841447 * InterpolateMuenAir(0.56929) * Math.Exp(-((InterpolateMuenAir(0.56929) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.59014816 * InterpolateMuenAir(0.60466) * Math.Exp(-((InterpolateMuenAir(0.60466) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.67957904 * InterpolateMuenAir(0.79576) * Math.Exp(-((InterpolateMuenAir(0.79576) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.070000632 * InterpolateMuenAir(0.80184) * Math.Exp(-((InterpolateMuenAir(0.80184) * dblDistance) * 0.00129)) * dblSF5 * dblBF5

            ' The main Cs-137 weight uses InterpolateMuenAir(0.66162), as Ba-137m does, with a
            ' coefficient 0.8462 / 0.9 ≈ 0.9402 of Ba-137m's. Here that line reads SF2/BF2, where
            ' Ba-137m reads SF1/BF1. The small first term is 0.03219 × 0.037 = 0.00119103.
            Case "Cs-137"
                ' The main coefficient is 0.66162 × 0.8462 = 0.559862844, and the 0.03219 term is
                ' about 0.2% of it.
                dblEnergy = 0.00119103 * InterpolateMuenAir(0.03219) * Math.Exp(-((InterpolateMuenAir(0.03219) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.559862844 * InterpolateMuenAir(0.66162) * Math.Exp(-((InterpolateMuenAir(0.66182) * dblDistance) * 0.00129)) * dblSF2 * dblBF2

            ' Ba-131's largest coefficient is 0.49628 × 0.4378 = 0.217271384, read through
            ' SF4/BF4.
            Case "Ba-131"
                dblEnergy = 0.0359639 * InterpolateMuenAir(0.1238) * Math.Exp(-((InterpolateMuenAir(0.1238) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.04300191 * InterpolateMuenAir(0.21609) * Math.Exp(-((InterpolateMuenAir(0.21609) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.049754225 * InterpolateMuenAir(0.37325) * Math.Exp(-((InterpolateMuenAir(0.37325) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.217271384 * InterpolateMuenAir(0.49628) * Math.Exp(-((InterpolateMuenAir(0.49628) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            ' Ba-133 puts 0.08101 × 0.3275 = 0.026530775 on SF1/BF1 and its largest, 0.35586 ×
            ' 0.6227 = 0.221594022, on SF4/BF4.
            Case "Ba-133"
                dblEnergy = 0.026530775 * InterpolateMuenAir(0.08101) * Math.Exp(-((InterpolateMuenAir(0.08101) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.02016917 * InterpolateMuenAir(0.27629) * Math.Exp(-((InterpolateMuenAir(0.27629) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.056364602 * InterpolateMuenAir(0.30271) * Math.Exp(-((InterpolateMuenAir(0.30271) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.221594022 * InterpolateMuenAir(0.35586) * Math.Exp(-((InterpolateMuenAir(0.35586) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.03391908 * InterpolateMuenAir(0.3837) * Math.Exp(-((InterpolateMuenAir(0.3837) * dblDistance) * 0.00129)) * dblSF5 * dblBF5

            Case "Ba-137m"
                ' 0.595458 = 0.66162 × 0.9, one line read through SF1/BF1.
                dblEnergy = 0.595458 * InterpolateMuenAir(0.66162) * Math.Exp(-((InterpolateMuenAir(0.66162) * dblDistance) * 0.00129)) * dblSF1 * dblBF1

            ' Ba-140's largest coefficient is 0.53738 × 0.199 = 0.10693862, in the fourth
            ' position.
            Case "Ba-140"
                dblEnergy = 0.008245848 * InterpolateMuenAir(0.16264) * Math.Exp(-((InterpolateMuenAir(0.16264) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.01112593 * InterpolateMuenAir(0.30482) * Math.Exp(-((InterpolateMuenAir(0.30482) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.011270154 * InterpolateMuenAir(0.42369) * Math.Exp(-((InterpolateMuenAir(0.42369) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.10693862 * InterpolateMuenAir(0.53738) * Math.Exp(-((InterpolateMuenAir(0.53738) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            ' La-140 has ten lines. The ninth, 1.59621 × 0.954 = 1.52278434, is nearly seven times
            ' any other coefficient, so SF9/BF9 weigh most.
            Case "La-140"
                dblEnergy = 0.066738686 * InterpolateMuenAir(0.328762) * Math.Exp(-((InterpolateMuenAir(0.328762) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.012542297 * InterpolateMuenAir(0.432493) * Math.Exp(-((InterpolateMuenAir(0.432493) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.221594555 * InterpolateMuenAir(0.487021) * Math.Exp(-((InterpolateMuenAir(0.487021) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.0325458821 * InterpolateMuenAir(0.751637) * Math.Exp(-((InterpolateMuenAir(0.751637) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.1899117216 * InterpolateMuenAir(0.815772) * Math.Exp(-((InterpolateMuenAir(0.815772) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.04773153 * InterpolateMuenAir(0.867846) * Math.Exp(-((InterpolateMuenAir(0.867846) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.02446003 * InterpolateMuenAir(0.91955) * Math.Exp(-((InterpolateMuenAir(0.91955) * dblDistance) * 0.00129)) * dblSF7 * dblBF7 + 0.063838041 * InterpolateMuenAir(0.925189) * Math.Exp(-((InterpolateMuenAir(0.925189) * dblDistance) * 0.00129)) * dblSF8 * dblBF8 + 1.52278434 * InterpolateMuenAir(1.59621) * Math.Exp(-((InterpolateMuenAir(1.59621) * dblDistance) * 0.00129)) * dblSF9 * dblBF9 + 0.08724044 * InterpolateMuenAir(2.5214) * Math.Exp(-((InterpolateMuenAir(2.5214) * dblDistance) * 0.00129)) * dblSF10 * dblBF10

            ' The first Ce-141 coefficient is 0.0355 × 0.0462 = 0.0016401.
            Case "Ce-141"
                ' The last coefficient is 0.06981599999999999, which equals 0.14545 × 0.48 =
                ' 0.069816 to the last printed digit.
                dblEnergy = 0.0016401 * InterpolateMuenAir(0.0355) * Math.Exp(-((InterpolateMuenAir(0.0355) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.003199464 * InterpolateMuenAir(0.03603) * Math.Exp(-((InterpolateMuenAir(0.03603) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0010459900 * InterpolateMuenAir(0.0407) * Math.Exp(-((InterpolateMuenAir(0.407) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.06981599999999999 * InterpolateMuenAir(0.14545) * Math.Exp(-((InterpolateMuenAir(0.14545) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            ' Ce-144 is led by 0.13353 × 0.108 = 0.01442124. Its first weight is 0.03357 × 0.025 =
            ' 8.39250 × 10 ^ -4.
            Case "Ce-144"
                dblEnergy = 8.39250 * 10 ^ -4 * InterpolateMuenAir(0.03357) * Math.Exp(-((InterpolateMuenAir(0.03357) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.00172944 * InterpolateMuenAir(0.03603) * Math.Exp(-((InterpolateMuenAir(0.03603) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.00128192 * InterpolateMuenAir(0.08012) * Math.Exp(-((InterpolateMuenAir(0.08012) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.01442124 * InterpolateMuenAir(0.13353) * Math.Exp(-((InterpolateMuenAir(0.13353) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            ' Beyond the products noted below, 0.32895 = 0.645 × 0.51 on SF10/BF10 and 0.2898 =
            ' 1.26 × 0.23 on SF12/BF12.
            Case "Pr-144"
                ' Fourteen lines, SF1/BF1 to SF14/BF14. 0.315 is 0.315 × 1.0, 0.028079999999999997
                ' is 0.078 × 0.36, and 0.46894999999999998 is 0.565 × 0.83, each to the last
                ' printed digit.
                dblEnergy = 0.0128975 * InterpolateMuenAir(0.03685) * Math.Exp(-((InterpolateMuenAir(0.03685) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.0254048 * InterpolateMuenAir(0.03736) * Math.Exp(-((InterpolateMuenAir(0.03736) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.008440000 * InterpolateMuenAir(0.0422) * Math.Exp(-((InterpolateMuenAir(0.0422) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.028079999999999997 * InterpolateMuenAir(0.078) * Math.Exp(-((InterpolateMuenAir(0.078) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.02413 * InterpolateMuenAir(0.127) * Math.Exp(-((InterpolateMuenAir(0.127) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.315 * InterpolateMuenAir(0.315) * Math.Exp(-((InterpolateMuenAir(0.315) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.0874 * InterpolateMuenAir(0.46) * Math.Exp(-((InterpolateMuenAir(0.46) * dblDistance) * 0.00129)) * dblSF7 * dblBF7 + 0.46894999999999998 * InterpolateMuenAir(0.565) * Math.Exp(-((InterpolateMuenAir(0.565) * dblDistance) * 0.00129)) * dblSF8 * dblBF8 + 0.1281 * InterpolateMuenAir(0.61) * Math.Exp(-((InterpolateMuenAir(0.61) * dblDistance) * 0.00129)) * dblSF9 * dblBF9 + 0.32895 * InterpolateMuenAir(0.645) * Math.Exp(-((InterpolateMuenAir(0.645) * dblDistance) * 0.00129)) * dblSF10 * dblBF10 + 0.0472 * InterpolateMuenAir(1.18) * Math.Exp(-((InterpolateMuenAir(1.18) * dblDistance) * 0.00129)) * dblSF11 * dblBF11 + 0.2898 * InterpolateMuenAir(1.26) * Math.Exp(-((InterpolateMuenAir(1.26) * dblDistance) * 0.00129)) * dblSF12 * dblBF12 + 0.0548 * InterpolateMuenAir(1.37) * Math.Exp(-((InterpolateMuenAir(1.37) * dblDistance) * 0.00129)) * dblSF13 * dblBF13 + 0.0906 * InterpolateMuenAir(1.51) * Math.Exp(-((InterpolateMuenAir(1.51) * dblDistance) * 0.00129)) * dblSF14 * dblBF14

            Case "Pm-147"
                ' 4.848 * 10 ^ -6 = 0.1212 × 0.00004, so the result is tiny relative to the other
                ' isotopes.
                dblEnergy = 4.848 * 10 ^ -6 * InterpolateMuenAir(0.1212) * Math.Exp(-((InterpolateMuenAir(0.1212) * dblDistance) * 0.00129)) * dblSF1 * dblBF1

            ' Eu-152's nine terms run in ascending energy. The first is 0.12178 × 0.2974 =
            ' 0.036217372, and the last and largest is 1.40808 × 0.2121 = 0.298653768.
            Case "Eu-152"
                dblEnergy = 0.036217372 * InterpolateMuenAir(0.12178) * Math.Exp(-((InterpolateMuenAir(0.12178) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.01863406720 * InterpolateMuenAir(0.24467) * Math.Exp(-((InterpolateMuenAir(0.24467) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.092961 * InterpolateMuenAir(0.3443) * Math.Exp(-((InterpolateMuenAir(0.3443) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.10117911 * InterpolateMuenAir(0.7789) * Math.Exp(-((InterpolateMuenAir(0.7789) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.03622220640 * InterpolateMuenAir(0.86739) * Math.Exp(-((InterpolateMuenAir(0.86739) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.1405512 * InterpolateMuenAir(0.964) * Math.Exp(-((InterpolateMuenAir(0.964) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.11172882 * InterpolateMuenAir(1.0858) * Math.Exp(-((InterpolateMuenAir(1.0858) * dblDistance) * 0.00129)) * dblSF7 * dblBF7 + 0.151019106 * InterpolateMuenAir(1.11207) * Math.Exp(-((InterpolateMuenAir(1.11207) * dblDistance) * 0.00129)) * dblSF8 * dblBF8 + 0.298653768 * InterpolateMuenAir(1.40808) * Math.Exp(-((InterpolateMuenAir(1.40808) * dblDistance) * 0.00129)) * dblSF9 * dblBF9

            ' Eu-154's largest coefficient is 1.2748 × 0.355 = 0.452554, eighth of ten, read
            ' through SF8/BF8.
            Case "Eu-154"
                dblEnergy = 0.04980626 * InterpolateMuenAir(0.1231) * Math.Exp(-((InterpolateMuenAir(0.1231) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.01637064 * InterpolateMuenAir(0.24804) * Math.Exp(-((InterpolateMuenAir(0.24804) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0272182 * InterpolateMuenAir(0.5917) * Math.Exp(-((InterpolateMuenAir(0.5917) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.1424901 * InterpolateMuenAir(0.7233) * Math.Exp(-((InterpolateMuenAir(0.7233) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.0961178 * InterpolateMuenAir(0.8506) * Math.Exp(-((InterpolateMuenAir(0.8506) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.1066041 * InterpolateMuenAir(0.9963) * Math.Exp(-((InterpolateMuenAir(0.9963) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.1768448 * InterpolateMuenAir(1.0048) * Math.Exp(-((InterpolateMuenAir(1.0048) * dblDistance) * 0.00129)) * dblSF7 * dblBF7 + 0.452554 * InterpolateMuenAir(1.2748) * Math.Exp(-((InterpolateMuenAir(1.2748) * dblDistance) * 0.00129)) * dblSF8 * dblBF8 + 0.0223648 * InterpolateMuenAir(1.3978) * Math.Exp(-((InterpolateMuenAir(1.3978) * dblDistance) * 0.00129)) * dblSF9 * dblBF9 + 0.0271541 * InterpolateMuenAir(1.5973) * Math.Exp(-((InterpolateMuenAir(1.5973) * dblDistance) * 0.00129)) * dblSF10 * dblBF10

            ' Eu-155's third term, 0.08645 × 0.3274 = 0.02830373, is the largest of four.
            Case "Eu-155"
                dblEnergy = 0.0029088125 * InterpolateMuenAir(0.04231) * Math.Exp(-((InterpolateMuenAir(0.04231) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.001897352 * InterpolateMuenAir(0.0487) * Math.Exp(-((InterpolateMuenAir(0.0487) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.02830373 * InterpolateMuenAir(0.08645) * Math.Exp(-((InterpolateMuenAir(0.08645) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.02295758 * InterpolateMuenAir(0.10531) * Math.Exp(-((InterpolateMuenAir(0.10531) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            Case "Sm-153"
                ' 0.03095399999999999 is 0.10318 × 0.3 = 0.030954 to the last printed digit.
                dblEnergy = 0.003378995 * InterpolateMuenAir(0.06967) * Math.Exp(-((InterpolateMuenAir(0.06967) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.03095399999999999 * InterpolateMuenAir(0.10318) * Math.Exp(-((InterpolateMuenAir(0.10318) * dblDistance) * 0.00129)) * dblSF2 * dblBF2

            ' Dy-165's five coefficients are all under 0.004; the first is 0.0947 × 0.0358 =
            ' 0.00339026.
            Case "Dy-165"
                dblEnergy = 0.00339026 * InterpolateMuenAir(0.0947) * Math.Exp(-((InterpolateMuenAir(0.0947) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.00139320480 * InterpolateMuenAir(0.27976) * Math.Exp(-((InterpolateMuenAir(0.27976) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.003038112 * InterpolateMuenAir(0.36168) * Math.Exp(-((InterpolateMuenAir(0.36138) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.0035978256 * InterpolateMuenAir(0.63342) * Math.Exp(-((InterpolateMuenAir(0.63342) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.0038198622 * InterpolateMuenAir(0.71533) * Math.Exp(-((InterpolateMuenAir(0.71533) * dblDistance) * 0.00129)) * dblSF5 * dblBF5

            Case "Ho-166"
                ' 0.012828419999999998 is 1.3794 × 0.0093 = 0.01282842 to the last printed digit.
                dblEnergy = 0.005406247 * InterpolateMuenAir(0.08057) * Math.Exp(-((InterpolateMuenAir(0.08057) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.012828419999999998 * InterpolateMuenAir(1.3794) * Math.Exp(-((InterpolateMuenAir(1.3794) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.00295813430 * InterpolateMuenAir(1.58189) * Math.Exp(-((InterpolateMuenAir(1.58189) * dblDistance) * 0.00129)) * dblSF3 * dblBF3

            ' Yb-169 has nine lines from 0.06312 to 0.30774. The largest, 0.19796 × 0.3538 =
            ' 0.070038248, is seventh and reads SF7/BF7.
            Case "Yb-169"
                dblEnergy = 0.02789904 * InterpolateMuenAir(0.06312) * Math.Exp(-((InterpolateMuenAir(0.06312) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.002443482 * InterpolateMuenAir(0.09362) * Math.Exp(-((InterpolateMuenAir(0.09362) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.019178566 * InterpolateMuenAir(0.10978) * Math.Exp(-((InterpolateMuenAir(0.10978) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.0022089711 * InterpolateMuenAir(0.11819) * Math.Exp(-((InterpolateMuenAir(0.11819) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.014761812 * InterpolateMuenAir(0.13052) * Math.Exp(-((InterpolateMuenAir(0.13052) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.039269736 * InterpolateMuenAir(0.17721) * Math.Exp(-((InterpolateMuenAir(0.17721) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.070038248 * InterpolateMuenAir(0.19796) * Math.Exp(-((InterpolateMuenAir(0.19796) * dblDistance) * 0.00129)) * dblSF7 * dblBF7 + 0.004477522 * InterpolateMuenAir(0.26108) * Math.Exp(-((InterpolateMuenAir(0.26108) * dblDistance) * 0.00129)) * dblSF8 * dblBF8 + 0.03092787 * InterpolateMuenAir(0.30774) * Math.Exp(-((InterpolateMuenAir(0.30774) * dblDistance) * 0.00129)) * dblSF9 * dblBF9

            ' Lu-177 weights are 0.11295 × 0.064 = 0.0072288 and 0.20837 × 0.11 = 0.0229207.
            Case "Lu-177"
                dblEnergy = 0.0072288 * InterpolateMuenAir(0.11295) * Math.Exp(-((InterpolateMuenAir(0.11295) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.0229207 * InterpolateMuenAir(0.20837) * Math.Exp(-((InterpolateMuenAir(0.20837) * dblDistance) * 0.00129)) * dblSF2 * dblBF2

            ' Re-188's first and largest weight is 0.15503 × 0.151 = 0.02340953, on SF1/BF1.
            Case "Re-188"
                dblEnergy = 0.02340953 * InterpolateMuenAir(0.15503) * Math.Exp(-((InterpolateMuenAir(0.15503) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.004875498 * InterpolateMuenAir(0.47799) * Math.Exp(-((InterpolateMuenAir(0.47799) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0080579627 * InterpolateMuenAir(0.63299) * Math.Exp(-((InterpolateMuenAir(0.63299) * dblDistance) * 0.00129)) * dblSF3 * dblBF3

            ' W-187 has eight lines; the largest, 0.68574 × 0.292 = 0.20023608, reads SF7/BF7. The
            ' literal 0.772910 in the eighth term equals 0.77291, so that term's weight and
            ' exponent use the same energy.
            Case "W-187"
                dblEnergy = 0.0079482 * InterpolateMuenAir(0.06114) * Math.Exp(-((InterpolateMuenAir(0.06114) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.008568 * InterpolateMuenAir(0.072) * Math.Exp(-((InterpolateMuenAir(0.072) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0126195 * InterpolateMuenAir(0.13425) * Math.Exp(-((InterpolateMuenAir(0.13425) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.11221938 * InterpolateMuenAir(0.47957) * Math.Exp(-((InterpolateMuenAir(0.47957) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.03005784 * InterpolateMuenAir(0.55152) * Math.Exp(-((InterpolateMuenAir(0.55152) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.04142476 * InterpolateMuenAir(0.61828) * Math.Exp(-((InterpolateMuenAir(0.61828) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.20023608 * InterpolateMuenAir(0.68574) * Math.Exp(-((InterpolateMuenAir(0.68574) * dblDistance) * 0.00129)) * dblSF7 * dblBF7 + 0.034085331 * InterpolateMuenAir(0.772910) * Math.Exp(-((InterpolateMuenAir(0.77291) * dblDistance) * 0.00129)) * dblSF8 * dblBF8

            ' Ir-192's nine terms include 0.31649 × 0.87042 = 0.2754792258 on SF4/BF4 and 0.46806
            ' × 0.5175 = 0.24222105 on SF5/BF5. The literal 0.316490 equals 0.31649.
            Case "Ir-192"
                dblEnergy = 0.007181722 * InterpolateMuenAir(0.20578) * Math.Exp(-((InterpolateMuenAir(0.20578) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.08925852 * InterpolateMuenAir(0.29595) * Math.Exp(-((InterpolateMuenAir(0.29595) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0979297 * InterpolateMuenAir(0.30844) * Math.Exp(-((InterpolateMuenAir(0.30844) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.2754792258 * InterpolateMuenAir(0.316490) * Math.Exp(-((InterpolateMuenAir(0.31649) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.24222105 * InterpolateMuenAir(0.46806) * Math.Exp(-((InterpolateMuenAir(0.46806) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.0162320900 * InterpolateMuenAir(0.48454) * Math.Exp(-((InterpolateMuenAir(0.48454) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.02707560 * InterpolateMuenAir(0.5886) * Math.Exp(-((InterpolateMuenAir(0.5886) * dblDistance) * 0.00129)) * dblSF7 * dblBF7 + 0.0537916 * InterpolateMuenAir(0.6044) * Math.Exp(-((InterpolateMuenAir(0.6044) * dblDistance) * 0.00129)) * dblSF8 * dblBF8 + 0.03552210 * InterpolateMuenAir(0.61245) * Math.Exp(-((InterpolateMuenAir(0.61245) * dblDistance) * 0.00129)) * dblSF9 * dblBF9

            ' Tl-201 weights are 0.16743 × 0.1 = 0.016743 and 0.13534 × 0.02565 = 0.003471471.
            Case "Tl-201"
                dblEnergy = 0.003471471 * InterpolateMuenAir(0.13534) * Math.Exp(-((InterpolateMuenAir(0.13534) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.016743 * InterpolateMuenAir(0.16743) * Math.Exp(-((InterpolateMuenAir(0.16743) * dblDistance) * 0.00129)) * dblSF2 * dblBF2

            ' 0.0018608 = 0.04652 × 0.04, one term read through SF1/BF1.
            Case "Pb-210"
                dblEnergy = 0.0018608 * InterpolateMuenAir(0.04652) * Math.Exp(-((InterpolateMuenAir(0.04652) * dblDistance) * 0.00129)) * dblSF1 * dblBF1

            ' Bi-210m weights include 0.2657 × 0.63 = 0.167391, 0.3048 × 0.34 = 0.103632 and
            ' 0.6498 × 0.035 = 0.022743.
            Case "Bi-210m"
                dblEnergy = 0.00604821 * InterpolateMuenAir(0.07287) * Math.Exp(-((InterpolateMuenAir(0.07287) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.167391 * InterpolateMuenAir(0.2657) * Math.Exp(-((InterpolateMuenAir(0.2657) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.103632 * InterpolateMuenAir(0.3048) * Math.Exp(-((InterpolateMuenAir(0.3048) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.022743 * InterpolateMuenAir(0.6498) * Math.Exp(-((InterpolateMuenAir(0.6498) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            ' Bi-213's second term, 0.44046 × 0.261 = 0.11496006, dominates the four coefficients.
            Case "Bi-213"
                dblEnergy = 0.001256112 * InterpolateMuenAir(0.2982) * Math.Exp(-((InterpolateMuenAir(0.2982) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.11496006 * InterpolateMuenAir(0.44046) * Math.Exp(-((InterpolateMuenAir(0.44046) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0023574912 * InterpolateMuenAir(0.80736) * Math.Exp(-((InterpolateMuenAir(0.80736) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.003190464 * InterpolateMuenAir(1.10016) * Math.Exp(-((InterpolateMuenAir(1.10016) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            Case "Ra-223"
                ' Nineteen terms that are not in energy order: 0.27123 is thirteenth and 0.072873
                ' is eighteenth. The SF/BF index follows position in this sum, not energy. In the
                ' eleventh term the Exp factor comes before InterpolateMuenAir, which does not
                ' change the product.
                dblEnergy = 0.01216035 * InterpolateMuenAir(0.081069) * Math.Exp(-((InterpolateMuenAir(0.081069) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.020695389 * InterpolateMuenAir(0.083787) * Math.Exp(-((InterpolateMuenAir(0.083787) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0028085606 * InterpolateMuenAir(0.094247) * Math.Exp(-((InterpolateMuenAir(0.094247) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.0053979892 * InterpolateMuenAir(0.094868) * Math.Exp(-((InterpolateMuenAir(0.094868) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.002087142 * InterpolateMuenAir(0.09753) * Math.Exp(-((InterpolateMuenAir(0.09753) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.00147883671 * InterpolateMuenAir(0.122319) * Math.Exp(-((InterpolateMuenAir(0.122319) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.0047164845 * InterpolateMuenAir(0.144235) * Math.Exp(-((InterpolateMuenAir(0.144235) * dblDistance) * 0.00129)) * dblSF7 * dblBF7 + 0.008789856 * InterpolateMuenAir(0.154208) * Math.Exp(-((InterpolateMuenAir(0.154208) * dblDistance) * 0.00129)) * dblSF8 * dblBF8 + 0.037455357 * InterpolateMuenAir(0.269463) * Math.Exp(-((InterpolateMuenAir(0.269463) * dblDistance) * 0.00129)) * dblSF9 * dblBF9 + 0.0129224529 * InterpolateMuenAir(0.323871) * Math.Exp(-((InterpolateMuenAir(0.323871) * dblDistance) * 0.00129)) * dblSF10 * dblBF10 + 0.0096072088 * Math.Exp(-((InterpolateMuenAir(0.338282) * dblDistance) * 0.00129)) * InterpolateMuenAir(0.338282) * dblSF11 * dblBF11 + 0.0058699257 * InterpolateMuenAir(0.455033) * Math.Exp(-((InterpolateMuenAir(0.455033) * dblDistance) * 0.00129)) * dblSF12 * dblBF12 + 0.02929284 * InterpolateMuenAir(0.27123) * Math.Exp(-((InterpolateMuenAir(0.27123) * dblDistance) * 0.00129)) * dblSF13 * dblBF13 + 0.02651946 * InterpolateMuenAir(0.40181) * Math.Exp(-((InterpolateMuenAir(0.40181) * dblDistance) * 0.00129)) * dblSF14 * dblBF14 + 0.0153034434 * InterpolateMuenAir(0.404853) * Math.Exp(-((InterpolateMuenAir(0.404853) * dblDistance) * 0.00129)) * dblSF15 * dblBF15 + 0.0075167488 * InterpolateMuenAir(0.427088) * Math.Exp(-((InterpolateMuenAir(0.427088) * dblDistance) * 0.00129)) * dblSF16 * dblBF16 + 0.029286752 * InterpolateMuenAir(0.83201) * Math.Exp(-((InterpolateMuenAir(0.83201) * dblDistance) * 0.00129)) * dblSF17 * dblBF17 + 0.0008963379 * InterpolateMuenAir(0.072873) * Math.Exp(-((InterpolateMuenAir(0.072873) * dblDistance) * 0.00129)) * dblSF18 * dblBF18 + 0.045356952 * InterpolateMuenAir(0.35106) * Math.Exp(-((InterpolateMuenAir(0.35106) * dblDistance) * 0.00129)) * dblSF19 * dblBF19

            ' Ra-224's third term, 0.241 × 0.039 = 0.009399 on SF3/BF3, is about a hundred times
            ' the first term's 0.08107 × 0.0012 = 9.7284 × 10 ^ -5.
            Case "Ra-224"
                dblEnergy = 9.7284 * 10 ^ -5 * InterpolateMuenAir(0.08107) * Math.Exp(-((InterpolateMuenAir(0.08107) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 1.75938 * 10 ^ -4 * InterpolateMuenAir(0.08378) * Math.Exp(-((InterpolateMuenAir(0.08378) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.009399 * InterpolateMuenAir(0.241) * Math.Exp(-((InterpolateMuenAir(0.241) * dblDistance) * 0.00129)) * dblSF3 * dblBF3

            Case "Ra-226"
                ' Twenty-nine terms, SF1/BF1 to SF29/BF29, by position rather than energy; the
                ' 0.0532 and 0.07711 lines come after 2.11854. 0.28211053 = 0.60931 × 0.463. In
                ' terms 12, 13 and 25 the factors are written in a different order, which does not
                ' change the product.
                dblEnergy = 1.37819 * 10 ^ -4 * InterpolateMuenAir(0.08107) * Math.Exp(-((InterpolateMuenAir(0.08107) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 2.59718 * 10 ^ -4 * InterpolateMuenAir(0.08378) * Math.Exp(-((InterpolateMuenAir(0.08378) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 1.0417 * 10 ^ -4 * InterpolateMuenAir(0.0947) * Math.Exp(-((InterpolateMuenAir(0.0947) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.006100472 * InterpolateMuenAir(0.18599) * Math.Exp(-((InterpolateMuenAir(0.18599) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.0015949 * InterpolateMuenAir(0.389) * Math.Exp(-((InterpolateMuenAir(0.389) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.28211053 * InterpolateMuenAir(0.60931) * Math.Exp(-((InterpolateMuenAir(0.60931) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.01038102 * InterpolateMuenAir(0.66545) * Math.Exp(-((InterpolateMuenAir(0.66545) * dblDistance) * 0.00129)) * dblSF7 * dblBF7 + 0.038725344 * InterpolateMuenAir(0.76836) * Math.Exp(-((InterpolateMuenAir(0.76836) * dblDistance) * 0.00129)) * dblSF8 * dblBF8 + 0.009915891 * InterpolateMuenAir(0.80617) * Math.Exp(-((InterpolateMuenAir(0.80617) * dblDistance) * 0.00129)) * dblSF9 * dblBF9 + 0.029983326 * InterpolateMuenAir(0.93406) * Math.Exp(-((InterpolateMuenAir(0.93406) * dblDistance) * 0.00129)) * dblSF10 * dblBF10 + 0.16916379 * InterpolateMuenAir(1.120290) * Math.Exp(-((InterpolateMuenAir(1.12029) * dblDistance) * 0.00129)) * dblSF11 * dblBF11 + 0.019522711 * Math.Exp(-((InterpolateMuenAir(1.15519) * dblDistance) * 0.00129)) * InterpolateMuenAir(1.15519) * dblSF12 * dblBF12 + 0.073543734 * dblSF13 * InterpolateMuenAir(1.23811) * Math.Exp(-((InterpolateMuenAir(1.23811) * dblDistance) * 0.00129)) * dblBF13 + 0.018830112 * InterpolateMuenAir(1.28096) * Math.Exp(-((InterpolateMuenAir(1.28096) * dblDistance) * 0.00129)) * dblSF14 * dblBF14 + 0.056622237 * InterpolateMuenAir(1.37767) * Math.Exp(-((InterpolateMuenAir(1.37767) * dblDistance) * 0.00129)) * dblSF15 * dblBF15 + 0.01948085 * InterpolateMuenAir(1.4015) * Math.Exp(-((InterpolateMuenAir(1.4015) * dblDistance) * 0.00129)) * dblSF16 * dblBF16 + 0.034917904 * InterpolateMuenAir(1.40798) * Math.Exp(-((InterpolateMuenAir(1.40798) * dblDistance) * 0.00129)) * dblSF17 * dblBF17 + 0.033051261 * InterpolateMuenAir(1.50919) * Math.Exp(-((InterpolateMuenAir(1.50919) * dblDistance) * 0.00129)) * dblSF18 * dblBF18 + 0.00630785 * InterpolateMuenAir(1.5385) * Math.Exp(-((InterpolateMuenAir(1.5385) * dblDistance) * 0.00129)) * dblSF19 * dblBF19 + 0.01910472 * InterpolateMuenAir(1.66128) * Math.Exp(-((InterpolateMuenAir(1.66128) * dblDistance) * 0.00129)) * dblSF20 * dblBF20 + 0.27878942 * InterpolateMuenAir(1.76449) * Math.Exp(-((InterpolateMuenAir(1.76449) * dblDistance) * 0.00129)) * dblSF21 * dblBF21 + 0.039165728 * InterpolateMuenAir(1.84744) * Math.Exp(-((InterpolateMuenAir(1.84744) * dblDistance) * 0.00129)) * dblSF22 * dblBF22 + 0.025634334 * InterpolateMuenAir(2.11854) * Math.Exp(-((InterpolateMuenAir(2.11854) * dblDistance) * 0.00129)) * dblSF23 * dblBF23 + 0.0005852 * InterpolateMuenAir(0.0532) * Math.Exp(-((InterpolateMuenAir(0.0532) * dblDistance) * 0.00129)) * dblSF24 * dblBF24 + 0.00825077 * dblSF25 * InterpolateMuenAir(0.07711) * Math.Exp(-((InterpolateMuenAir(0.07711) * dblDistance) * 0.00129)) * dblBF25 + 0.018124302 * InterpolateMuenAir(0.24198) * Math.Exp(-((InterpolateMuenAir(0.24198) * dblDistance) * 0.00129)) * dblSF26 * dblBF26 + 0.05668032 * InterpolateMuenAir(0.29521) * Math.Exp(-((InterpolateMuenAir(0.29521) * dblDistance) * 0.00129)) * dblSF27 * dblBF27 + 0.13091424 * InterpolateMuenAir(0.35192) * Math.Exp(-((InterpolateMuenAir(0.35192) * dblDistance) * 0.00129)) * dblSF28 * dblBF28 + 0.00864501 * InterpolateMuenAir(0.78591) * Math.Exp(-((InterpolateMuenAir(0.78591) * dblDistance) * 0.00129)) * dblSF29 * dblBF29

            ' The two middle Th-228 weights are 0.13162 × 0.00112 = 1.474144 × 10 ^ -4 and 0.16637
            ' × 0.000805 = 1.3392785 × 10 ^ -4.
            Case "Th-228"
                ' The four coefficients are energy × weight: 0.00100436 = 0.0844 × 0.0119 and
                ' 5.89407 * 10 ^ -4 = 0.2159 × 0.00273. ^ is applied before *, as in every term of
                ' this form.
                dblEnergy = 0.00100436 * InterpolateMuenAir(0.0844) * Math.Exp(-((InterpolateMuenAir(0.0844) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 1.474144 * 10 ^ -4 * InterpolateMuenAir(0.13162) * Math.Exp(-((InterpolateMuenAir(0.13162) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 1.3392785 * 10 ^ -4 * InterpolateMuenAir(0.16637) * Math.Exp(-((InterpolateMuenAir(0.16637) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 5.89407 * 10 ^ -4 * InterpolateMuenAir(0.2159) * Math.Exp(-((InterpolateMuenAir(0.2159) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            ' Th-230's largest weight is 0.06773 × 0.0038 = 2.57374 × 10 ^ -4. The other two are
            ' 0.1436 × 0.00045 and 0.2535 × 0.000108.
            Case "Th-230"
                dblEnergy = 2.57374 * 10 ^ -4 * InterpolateMuenAir(0.06773) * Math.Exp(-((InterpolateMuenAir(0.06773) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 6.462 * 10 ^ -5 * InterpolateMuenAir(0.1436) * Math.Exp(-((InterpolateMuenAir(0.1436) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 2.7378 * 10 ^ -5 * InterpolateMuenAir(0.2535) * Math.Exp(-((InterpolateMuenAir(0.2535) * dblDistance) * 0.00129)) * dblSF3 * dblBF3

            Case "Th-232"
                ' 1.121 * 10 ^ -4 = 0.059 × 0.0019.
                dblEnergy = 1.121 * 10 ^ -4 * InterpolateMuenAir(0.059) * Math.Exp(-((InterpolateMuenAir(0.059) * dblDistance) * 0.00129)) * dblSF1 * dblBF1

            ' Pa-233 has twelve lines. The ninth, 0.31217 × 0.386 = 0.12049762, is the largest and
            ' reads SF9/BF9.
            Case "Pa-233"
                dblEnergy = 0.0010474206 * InterpolateMuenAir(0.075354) * Math.Exp(-((InterpolateMuenAir(0.075354) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.0017102358 * InterpolateMuenAir(0.086814) * Math.Exp(-((InterpolateMuenAir(0.086814) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0102794244 * InterpolateMuenAir(0.094654) * Math.Exp(-((InterpolateMuenAir(0.094654) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.017324384 * InterpolateMuenAir(0.098434) * Math.Exp(-((InterpolateMuenAir(0.098434) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.0023850936 * InterpolateMuenAir(0.110421) * Math.Exp(-((InterpolateMuenAir(0.110421) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.0045743478 * InterpolateMuenAir(0.111298) * Math.Exp(-((InterpolateMuenAir(0.111298) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.0059396955 * InterpolateMuenAir(0.114445) * Math.Exp(-((InterpolateMuenAir(0.114445) * dblDistance) * 0.00129)) * dblSF7 * dblBF7 + 0.019882508 * InterpolateMuenAir(0.30034) * Math.Exp(-((InterpolateMuenAir(0.30034) * dblDistance) * 0.00129)) * dblSF8 * dblBF8 + 0.12049762 * InterpolateMuenAir(0.31217) * Math.Exp(-((InterpolateMuenAir(0.31217) * dblDistance) * 0.00129)) * dblSF9 * dblBF9 + 0.015234207 * InterpolateMuenAir(0.34081) * Math.Exp(-((InterpolateMuenAir(0.34081) * dblDistance) * 0.00129)) * dblSF10 * dblBF10 + 0.0055408180 * InterpolateMuenAir(0.39862) * Math.Exp(-((InterpolateMuenAir(0.398623) * dblDistance) * 0.00129)) * dblSF11 * dblBF11 + 0.007255012 * InterpolateMuenAir(0.41576) * Math.Exp(-((InterpolateMuenAir(0.41576) * dblDistance) * 0.00129)) * dblSF12 * dblBF12

            Case "U-232"
                ' The first four terms are identical, term for term, to the Th-228 case and read
                ' the same SF1–SF4/BF1–BF4. The two added lines use SF5/BF5 and SF6/BF6, so
                ' editing one case's shared terms does not carry over to the other.
                dblEnergy = 0.00100436 * InterpolateMuenAir(0.0844) * Math.Exp(-((InterpolateMuenAir(0.0844) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 1.474144 * 10 ^ -4 * InterpolateMuenAir(0.13162) * Math.Exp(-((InterpolateMuenAir(0.13162) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 1.3392785 * 10 ^ -4 * InterpolateMuenAir(0.16637) * Math.Exp(-((InterpolateMuenAir(0.16637) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 5.89407 * 10 ^ -4 * InterpolateMuenAir(0.2159) * Math.Exp(-((InterpolateMuenAir(0.2159) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 1.2117 * 10 ^ -4 * InterpolateMuenAir(0.0577) * Math.Exp(-((InterpolateMuenAir(0.0577) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.010222 * InterpolateMuenAir(0.269) * Math.Exp(-((InterpolateMuenAir(0.269) * dblDistance) * 0.00129)) * dblSF6 * dblBF6

            ' U-235's largest weight is 0.18572 × 0.54 = 0.1002888, read through SF3/BF3.
            Case "U-235"
                dblEnergy = 0.0150948 * InterpolateMuenAir(0.14376) * Math.Exp(-((InterpolateMuenAir(0.14376) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.00767745 * InterpolateMuenAir(0.16335) * Math.Exp(-((InterpolateMuenAir(0.16335) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.1002888 * InterpolateMuenAir(0.18572) * Math.Exp(-((InterpolateMuenAir(0.18572) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.00964957 * InterpolateMuenAir(0.20531) * Math.Exp(-((InterpolateMuenAir(0.20531) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            Case "U-236"
                ' 2.14225 * 10 ^ -5 = 0.11275 × 0.00019.
                dblEnergy = 2.14225 * 10 ^ -5 * InterpolateMuenAir(0.11275) * Math.Exp(-((InterpolateMuenAir(0.11275) * dblDistance) * 0.00129)) * dblSF1 * dblBF1

            Case "U-238"
                ' Thirty-three terms, SF1/BF1 to SF33/BF33. The order is not by energy (0.9985 is
                ' sixth and 0.1313 seventh), so the field numbering must follow this order
                ' exactly. In the eleventh term the Exp factor comes first, which does not change
                ' the product.
                dblEnergy = 0.001953 * InterpolateMuenAir(0.063) * Math.Exp(-((InterpolateMuenAir(0.063) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.01467385 * InterpolateMuenAir(0.09467) * Math.Exp(-((InterpolateMuenAir(0.09467) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.02470844 * InterpolateMuenAir(0.09844) * Math.Exp(-((InterpolateMuenAir(0.09844) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.0094905 * InterpolateMuenAir(0.111) * Math.Exp(-((InterpolateMuenAir(0.111) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.003591 * InterpolateMuenAir(0.114) * Math.Exp(-((InterpolateMuenAir(0.114) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.031952 * InterpolateMuenAir(0.9985) * Math.Exp(-((InterpolateMuenAir(0.9985) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.0236340 * InterpolateMuenAir(0.1313) * Math.Exp(-((InterpolateMuenAir(0.1313) * dblDistance) * 0.00129)) * dblSF7 * dblBF7 + 0.0045816 * InterpolateMuenAir(0.15272) * Math.Exp(-((InterpolateMuenAir(0.15272) * dblDistance) * 0.00129)) * dblSF8 * dblBF8 + 0.01318050 * InterpolateMuenAir(0.22725) * Math.Exp(-((InterpolateMuenAir(0.22725) * dblDistance) * 0.00129)) * dblSF9 * dblBF9 + 0.0062305 * InterpolateMuenAir(0.24922) * Math.Exp(-((InterpolateMuenAir(0.24922) * dblDistance) * 0.00129)) * dblSF10 * dblBF10 + 0.008784321 * Math.Exp(-((InterpolateMuenAir(0.29379) * dblDistance) * 0.00129)) * InterpolateMuenAir(0.29379) * dblSF11 * dblBF11 + 0.00912665 * InterpolateMuenAir(0.3695) * Math.Exp(-((InterpolateMuenAir(0.3695) * dblDistance) * 0.00129)) * dblSF12 * dblBF12 + 0.067201 * InterpolateMuenAir(0.5695) * Math.Exp(-((InterpolateMuenAir(0.5695) * dblDistance) * 0.00129)) * dblSF13 * dblBF13 + 0.02516508 * InterpolateMuenAir(0.69903) * Math.Exp(-((InterpolateMuenAir(0.69903) * dblDistance) * 0.00129)) * dblSF14 * dblBF14 + 0.01602393 * InterpolateMuenAir(0.7059) * Math.Exp(-((InterpolateMuenAir(0.7059) * dblDistance) * 0.00129)) * dblSF15 * dblBF15 + 0.05060391 * InterpolateMuenAir(0.73339) * Math.Exp(-((InterpolateMuenAir(0.73339) * dblDistance) * 0.00129)) * dblSF16 * dblBF16 + 0.015301886 * InterpolateMuenAir(0.74281) * Math.Exp(-((InterpolateMuenAir(0.74281) * dblDistance) * 0.00129)) * dblSF17 * dblBF17 + 0.009356613 * InterpolateMuenAir(0.78627) * Math.Exp(-((InterpolateMuenAir(0.78627) * dblDistance) * 0.00129)) * dblSF18 * dblBF18 + 0.02053938 * InterpolateMuenAir(0.7961) * Math.Exp(-((InterpolateMuenAir(0.7961) * dblDistance) * 0.00129)) * dblSF19 * dblBF19 + 0.02030616 * InterpolateMuenAir(0.8058) * Math.Exp(-((InterpolateMuenAir(0.8058) * dblDistance) * 0.00129)) * dblSF20 * dblBF20 + 0.0342578 * InterpolateMuenAir(0.8315) * Math.Exp(-((InterpolateMuenAir(0.8315) * dblDistance) * 0.00129)) * dblSF21 * dblBF21 + 0.17488152 * InterpolateMuenAir(0.88324) * Math.Exp(-((InterpolateMuenAir(0.88324) * dblDistance) * 0.00129)) * dblSF22 * dblBF22 + 0.029116908 * InterpolateMuenAir(0.89867) * Math.Exp(-((InterpolateMuenAir(0.89867) * dblDistance) * 0.00129)) * dblSF23 * dblBF23 + 0.1554 * InterpolateMuenAir(0.925) * Math.Exp(-((InterpolateMuenAir(0.925) * dblDistance) * 0.00129)) * dblSF24 * dblBF24 + 0.1419 * InterpolateMuenAir(0.946) * Math.Exp(-((InterpolateMuenAir(0.946) * dblDistance) * 0.00129)) * dblSF25 * dblBF25 + 0.0441135 * InterpolateMuenAir(0.9803) * Math.Exp(-((InterpolateMuenAir(0.9803) * dblDistance) * 0.00129)) * dblSF26 * dblBF26 + 0.0034814 * InterpolateMuenAir(0.1339) * Math.Exp(-((InterpolateMuenAir(0.1339) * dblDistance) * 0.00129)) * dblSF27 * dblBF27 + 0.001285898 * InterpolateMuenAir(1.7377) * Math.Exp(-((InterpolateMuenAir(1.7377) * dblDistance) * 0.00129)) * dblSF28 * dblBF28 + 0.00225315720 * InterpolateMuenAir(0.76638) * Math.Exp(-((InterpolateMuenAir(0.76638) * dblDistance) * 0.00129)) * dblSF29 * dblBF29 + 0.0083786211 * InterpolateMuenAir(1.00103) * Math.Exp(-((InterpolateMuenAir(1.00103) * dblDistance) * 0.00129)) * dblSF30 * dblBF30 + 1.888125 * 10 ^ -4 * InterpolateMuenAir(1.5105) * Math.Exp(-((InterpolateMuenAir(1.5105) * dblDistance) * 0.00129)) * dblSF31 * dblBF31 + 0.0003648393 * InterpolateMuenAir(1.73733) * Math.Exp(-((InterpolateMuenAir(1.73733) * dblDistance) * 0.00129)) * dblSF32 * dblBF32 + 0.00031501800 * InterpolateMuenAir(1.8315) * Math.Exp(-((InterpolateMuenAir(1.8315) * dblDistance) * 0.00129)) * dblSF33 * dblBF33

            Case "Np-237"
                ' Four lines between 0.08649 and 0.108, all at low energy, where air transmission
                ' and the InterpolateMuenAir weight change fastest.
                dblEnergy = 0.01133019 * InterpolateMuenAir(0.08649) * Math.Exp(-((InterpolateMuenAir(0.08649) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.001679678 * InterpolateMuenAir(0.09229) * Math.Exp(-((InterpolateMuenAir(0.09229) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.002837752 * InterpolateMuenAir(0.09587) * Math.Exp(-((InterpolateMuenAir(0.09587) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.0011016 * InterpolateMuenAir(0.108) * Math.Exp(-((InterpolateMuenAir(0.108) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            Case "Pu-239"
                ' All four weights are of order 10^-5 or 10^-6, so this sum stays orders of
                ' magnitude below the single-line isotopes above.
                dblEnergy = 1.073696 * 10 ^ -5 * InterpolateMuenAir(0.05162) * Math.Exp(-((InterpolateMuenAir(0.05162) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 8.01536 * 10 ^ -6 * InterpolateMuenAir(0.12928) * Math.Exp(-((InterpolateMuenAir(0.12928) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 5.925316 * 10 ^ -6 * InterpolateMuenAir(0.37502) * Math.Exp(-((InterpolateMuenAir(0.37502) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 6.246719 * 10 ^ -6 * InterpolateMuenAir(0.41369) * Math.Exp(-((InterpolateMuenAir(0.41369) * dblDistance) * 0.00129)) * dblSF4 * dblBF4

            Case "Am-241"
                ' 6.59 * 10 ^ -4 = 0.02636 × 0.025 and 0.02161302 = 0.05954 × 0.363. The 0.05954
                ' term is about thirty times the first.
                dblEnergy = 6.59 * 10 ^ -4 * InterpolateMuenAir(0.02636) * Math.Exp(-((InterpolateMuenAir(0.02636) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.02161302 * InterpolateMuenAir(0.05954) * Math.Exp(-((InterpolateMuenAir(0.05954) * dblDistance) * 0.00129)) * dblSF2 * dblBF2

            ' Cm-243's eight lines run in ascending energy. The last, 0.277599 × 0.14 =
            ' 0.03886386, is the largest and reads SF8/BF8.
            Case "Cm-243"
                dblEnergy = 0.0143316 * InterpolateMuenAir(0.099525) * Math.Exp(-((InterpolateMuenAir(0.099525) * dblDistance) * 0.00129)) * dblSF1 * dblBF1 + 0.02385882 * InterpolateMuenAir(0.103734) * Math.Exp(-((InterpolateMuenAir(0.103734) * dblDistance) * 0.00129)) * dblSF2 * dblBF2 + 0.0031850856 * InterpolateMuenAir(0.116244) * Math.Exp(-((InterpolateMuenAir(0.116244) * dblDistance) * 0.00129)) * dblSF3 * dblBF3 + 0.0063185892 * InterpolateMuenAir(0.117228) * Math.Exp(-((InterpolateMuenAir(0.117228) * dblDistance) * 0.00129)) * dblSF4 * dblBF4 + 0.002531319 * InterpolateMuenAir(0.120539) * Math.Exp(-((InterpolateMuenAir(0.120539) * dblDistance) * 0.00129)) * dblSF5 * dblBF5 + 0.0069008737 * InterpolateMuenAir(0.209753) * Math.Exp(-((InterpolateMuenAir(0.209753) * dblDistance) * 0.00129)) * dblSF6 * dblBF6 + 0.024187398 * InterpolateMuenAir(0.228183) * Math.Exp(-((InterpolateMuenAir(0.228183) * dblDistance) * 0.00129)) * dblSF7 * dblBF7 + 0.03886386 * InterpolateMuenAir(0.277599) * Math.Exp(-((InterpolateMuenAir(0.277599) * dblDistance) * 0.00129)) * dblSF8 * dblBF8
        End Select
    End Sub
End Class
