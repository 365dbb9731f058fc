Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmRad

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets dblAlaraShieldFactor for the isotope named in cboAlaraIsotopes. The result is the sum,
    ''' over that isotope's lines, of weight / total × exp(−InterpolateMuenAir(E) × dblWorkDistance
    ''' × 0.00129) × dblSFn × dblBFn. Each weight is divided by the total of its own case, so the
    ''' fractions add to 1 and the result is a weighted average of the per-line products.
    ''' dblWorkDistance and the dblSFn / dblBFn fields are only read here, so they must hold current
    ''' values before the call.
    ''' </summary>
    Private Sub CalculateAlaraSF()
        ' There is no Case Else, so this 0 is the result whenever the combo text matches none of
        ' the Case strings below.
        dblAlaraShieldFactor = 0
        ' All weights are reset to 1 before the Select. A weight the chosen case does not assign
        ' therefore reads as 1 afterwards instead of keeping the value from an earlier isotope.
        ' Only the weights a case assigns enter that case's formula.
        dblDRF1 = 1
        ' After the call, every slot above the chosen case's count still reads 1. After N-16, for
        ' example, dblDRF4 to dblDRF34 are all 1, and none of those values is a weight of N-16.
        dblDRF2 = 1
        dblDRF3 = 1
        dblDRF4 = 1
        dblDRF5 = 1
        dblDRF6 = 1
        dblDRF7 = 1
        dblDRF8 = 1
        dblDRF9 = 1
        ' Only the dblDRF fields are reset here. dblSFn, dblBFn and dblWorkDistance are never
        ' written by this method, so any slot the chosen case reads uses whatever value it held
        ' when the call began, even if that value was left over from an earlier isotope.
        dblDRF10 = 1
        dblDRF11 = 1
        dblDRF12 = 1
        dblDRF13 = 1
        dblDRF14 = 1
        dblDRF15 = 1
        dblDRF16 = 1
        dblDRF17 = 1
        dblDRF18 = 1
        dblDRF19 = 1
        ' Slots 19 to 29 are assigned only by Ra-226 and U-238, and slots 30 to 33 only by U-238.
        ' For every other case, these resets are the values those fields hold when the method
        ' returns.
        dblDRF20 = 1
        dblDRF21 = 1
        dblDRF22 = 1
        dblDRF23 = 1
        dblDRF24 = 1
        dblDRF25 = 1
        dblDRF26 = 1
        dblDRF27 = 1
        dblDRF28 = 1
        dblDRF29 = 1
        dblDRF30 = 1
        dblDRF31 = 1
        dblDRF32 = 1
        ' dblDRF33 is the highest slot any case assigns, and only U-238 assigns it.
        dblDRF33 = 1
        ' dblDRF34 is reset with the rest, but no case assigns it. The longest case, U-238, uses
        ' weights 1 to 33.
        dblDRF34 = 1
        ' Left at 1 only when no case matches. Every matching case replaces it with the sum of its
        ' own weights before any division. All weights are positive literals, so the divisor is
        ' never 0.
        dblDRFSum = 1
        ' Matching is on the combo's displayed text, so each list entry must equal one of these
        ' Case strings ("K-81m", "Ag-108m", "Ba-137m" and so on). Any other text leaves the result
        ' at 0.
        Select Case cboAlaraIsotopes.Text
            ' C-11, N-13, O-15 and F-18 each use one term at 0.511. Given the same dblSF1 and
            ' dblBF1 they therefore return identical results, even though their weights differ.
            Case "C-11"
                ' In every single-line case this value cancels in dblDRF1 / dblDRFSum. Changing it
                ' alters nothing unless it becomes 0, which would divide 0 by 0.
                dblDRF1 = 1.021753698
                ' In every case the total is set after the weights and before the formula. If the
                ' formula ran first, it would divide by the reset value 1, so each fraction would
                ' become the raw weight. C-11 would then return 1.021753698 times the transmission
                ' times dblSF1 × dblBF1, instead of exactly the transmission times those two.
                dblDRFSum = dblDRF1
                ' Reading a term from left to right: weight fraction, air transmission, then
                ' dblSF1 and dblBF1. In a single-line case dblDRF1 / dblDRFSum divides a value by
                ' itself and gives exactly 1, so the weight's size has no effect. Example: if
                ' InterpolateMuenAir(0.511) × dblWorkDistance is 100, the exponent is −0.129 and
                ' the transmission is about 0.879. At dblWorkDistance = 0 the transmission is 1
                ' and the result is just dblSF1 × dblBF1.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.511) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1
            ' Same form as C-11: one term at 0.511. Example: with dblWorkDistance 0, dblSF1 = 0.4
            ' and dblBF1 = 1.5, the result is 1 × 1 × 0.4 × 1.5 = 0.6.
            Case "N-13"
                dblDRF1 = 1.022
                dblDRFSum = dblDRF1
                ' This method keeps no result of InterpolateMuenAir. Each 0.511 case passes 0.511
                ' again on every call, and so does each 0.511 term inside a multi-line case.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.511) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1
            Case "N-16"
                ' Weights sum to 4.61167, giving fractions of about 0.006, 0.917 and 0.077, so the
                ' 6.128 line sets most of the result. Its 7.117 term is the highest energy passed
                ' to InterpolateMuenAir in this method.
                dblDRF1 = 0.0275
                ' The formula reads dblDRF2 in the 6.128 term. Swapping the dblDRF2 and dblDRF3
                ' values would raise no error, but it would move about 0.84 of the weight from the
                ' 6.128 line to the 7.117 line.
                dblDRF2 = 4.22832
                ' The three fractions work out to about 0.00596, 0.91687 and 0.07716, which add to
                ' 1 within rounding.
                dblDRF3 = 0.35585
                ' Adding a line to any case takes three matching edits: a dblDRFn assignment, its
                ' addition to dblDRFSum, and a new term using the same n for DRF, SF and BF. A
                ' weight left out of the total while its term stays would push the fractions above
                ' 1 in sum.
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3
                ' The n-th term pairs dblDRFn with dblSFn and dblBFn by position, not by energy
                ' rank. Several cases do not list energies in ascending order (Sb-124, Ce-141,
                ' I-125, Ra-226, U-238), so shielding and buildup values have to be prepared in
                ' the same position order as the terms written here. For dblWorkDistance ≥ 0, and
                ' a non-negative value from InterpolateMuenAir, each exp factor is at most 1, so
                ' with all SF and BF at 1 the result lies in (0, 1].
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.75) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(6.128) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(7.117) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3
            ' Like C-11 and N-13, the result reduces to the 0.511 transmission times dblSF1 ×
            ' dblBF1. Any non-zero value written here leaves the result unchanged.
            Case "O-15"
                dblDRF1 = 1.020978
                dblDRFSum = dblDRF1
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.511) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1
            ' The F-18 weight is below 1, unlike the other three 0.511 single-line cases. Because
            ' it cancels against itself, that difference never reaches the result.
            Case "F-18"
                dblDRF1 = 0.9885806
                dblDRFSum = dblDRF1
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.511) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1

            Case "Na-22"
                ' Sum 2.188465276, giving about 0.418 at 0.511 and 0.582 at 1.27454. With
                ' dblWorkDistance 0 and all SF and BF at 1, the result is 0.418 + 0.582 = 1.
                dblDRF1 = 0.91469
                dblDRF2 = 1.2737752759999998
                dblDRFSum = dblDRF1 + dblDRF2
                ' Worked example: with dblWorkDistance 0, all BF at 1, dblSF1 = 0.5 and dblSF2 =
                ' 0.8, the result is about 0.41796 × 0.5 + 0.58204 × 0.8 = 0.20898 + 0.46563 ≈
                ' 0.675.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.511) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.27454) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            Case "Na-24"
                ' Sum 4.11851885, giving fractions of about 0.332 at 1.36855 and 0.668 at 2.7541.
                dblDRF1 = 1.36855
                dblDRF2 = 2.7499688500000006
                dblDRFSum = dblDRF1 + dblDRF2
                ' The 2.7541 term has about twice the share of the 1.36855 term (0.668 against
                ' 0.332). A change in dblSF2 therefore moves the result about twice as much as the
                ' same change in dblSF1.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.36855) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.7541) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            Case "Ar-41"
                ' The 1.66 line carries about 0.065 % of the weight (0.00083 of 1.2840812), so
                ' dblSF2 and dblBF2 barely move this result.
                dblDRF1 = 1.2832512
                dblDRF2 = 0.00083
                dblDRFSum = dblDRF1 + dblDRF2
                ' Worked example at dblWorkDistance 0 with all BF at 1: dblSF1 = 0.5 and dblSF2 =
                ' 0 give 0.999354 × 0.5 ≈ 0.4997, while dblSF2 = 1 gives only about 0.5003.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.2936) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.66) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            Case "K-40"
                ' K-40, K-42, Cr-51 and Mn-54 each reduce to exp(−InterpolateMuenAir(E) ×
                ' dblWorkDistance × 0.00129) × dblSF1 × dblBF1 at their single energy.
                dblDRF1 = 0.15697434999999998
                ' Here dblDRFSum equals dblDRF1, so the quotient is exactly 1 for any non-zero
                ' weight. A weight of 0 would give 0/0, which is NaN in Double arithmetic, and
                ' that NaN would carry through to dblAlaraShieldFactor.
                dblDRFSum = dblDRF1
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.46705) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1
            ' One term at 1.5247, in the same shape as K-40. Only the transmission at that energy,
            ' dblSF1 and dblBF1 decide the result.
            Case "K-42"
                dblDRF1 = 0.27444599999999997
                dblDRFSum = dblDRF1
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.5247) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1
            ' Every single-line case uses slot 1. When Cr-51 is selected, dblSF1 and dblBF1 must
            ' therefore already hold values meant for the 0.32077 line.
            Case "Cr-51"
                dblDRF1 = 0.031531691
                dblDRFSum = dblDRF1
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.32077) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1
            ' One term at 0.83481. Rb-81's seventh term uses the close energy 0.83474, but as a
            ' separate argument to InterpolateMuenAir.
            Case "Mn-54"
                dblDRF1 = 0.8345595570000001
                dblDRFSum = dblDRF1
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.83481) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1
            ' Sum 1.259088985. The 1.0922 and 1.4817 lines carry about 0.490 and 0.508. The two
            ' low-energy lines together hold about 0.0015, so slots 1 and 2 barely affect the
            ' result.
            Case "Fe-59"
                dblDRF1 = 0.001469295
                dblDRF2 = 0.00043228999999999994
                dblDRF3 = 0.617093
                dblDRF4 = 0.6400944
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' Worked example at dblWorkDistance 0 with all BF at 1: setting dblSF3 = dblSF4 =
                ' 0.5 and leaving dblSF1 and dblSF2 at 1 gives about 0.0015 + 0.9985 × 0.5 ≈
                ' 0.501.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.14265) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.19234) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.0922) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.4817) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            ' Sum 0.10596532. The 0.12207 line carries about 0.986 and the 0.13643 line about
            ' 0.014, so dblSF1 and dblBF1 set nearly the whole result.
            Case "Co-57"
                dblDRF1 = 0.10449192
                dblDRF2 = 0.0014734
                dblDRFSum = dblDRF1 + dblDRF2
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.12207) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.13643) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            Case "Co-58"
                ' Sum 0.9589195875, giving about 0.160 at 0.511 and 0.840 at 0.810075.
                dblDRF1 = 0.1533
                dblDRF2 = 0.8056195875000001
                dblDRFSum = dblDRF1 + dblDRF2
                ' The energy 0.511 is also passed by C-11, N-13, O-15, F-18, Na-22, Cu-64, Zn-65,
                ' Rb-81 (fifth term) and Rb-82. Any change in what InterpolateMuenAir returns for
                ' 0.511 shifts all of these cases together.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.511) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.810075) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            Case "Co-60"
                ' Sum 2.503830976, giving fractions of about 0.468 and 0.532. The two SF/BF pairs
                ' therefore count almost equally.
                dblDRF1 = 1.171587478
                dblDRF2 = 1.3322434980000002
                dblDRFSum = dblDRF1 + dblDRF2
                ' Worked example at dblWorkDistance 0 with all BF at 1: dblSF1 = 0.5 and dblSF2 =
                ' 0.6 give about 0.46791 × 0.5 + 0.53209 × 0.6 = 0.23396 + 0.31925 ≈ 0.553.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.17323) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.33251) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            Case "Cu-64"
                ' Sum 0.1837093208. The 0.511 term is about 0.968 of the weight and the 1.34584
                ' term about 0.032.
                dblDRF1 = 0.17782799999999999
                dblDRF2 = 0.005881320799999999
                dblDRFSum = dblDRF1 + dblDRF2
                ' Worked example at dblWorkDistance 0 with all BF at 1: dblSF1 = 0.2 and dblSF2 =
                ' 1 give about 0.96799 × 0.2 + 0.03201 ≈ 0.226. The 1.34584 term barely lifts the
                ' result.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.511) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.34584) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            ' Sum 0.5804253. The 1.1152 line carries about 0.975 and the 0.511 line about 0.025.
            ' Here the 0.511 term is the minor one, the reverse of Cu-64.
            Case "Zn-65"
                dblDRF1 = 0.0144613
                dblDRF2 = 0.5659639999999999
                dblDRFSum = dblDRF1 + dblDRF2
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.511) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.1152) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            Case "Ga-67"
                ' Six lines summing to 0.119803076. The 0.30022 line is about 0.421 of the weight
                ' and the 0.18458 line about 0.327.
                dblDRF1 = 0.002884132
                dblDRF2 = 0.0039190200000000005
                dblDRF3 = 0.03913096
                dblDRF4 = 0.0050148
                dblDRF5 = 0.05043696
                dblDRF6 = 0.018417204
                ' The two lowest lines, 0.09127 and 0.09331, together carry about 0.057. The
                ' 0.20895 line carries about 0.042.
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6
                ' Energies rise from slot 1 to slot 6, so dblSF1 to dblSF6 follow ascending
                ' energy. The 0.39353 line in slot 6 carries about 0.154.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.09127) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.09331) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.18458) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.20895) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.30022) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.39353) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6
            Case "Se-75"
                ' Five lines summing to about 0.364868. The 0.26465 line is about 0.425 of the
                ' weight.
                dblDRF1 = 0.019875792
                dblDRF2 = 0.07618720000000001
                dblDRF3 = 0.1550849
                dblDRF4 = 0.06912776899999999
                dblDRF5 = 0.044592345
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5
                ' The other four shares are about 0.054 at 0.12112, 0.209 at 0.136, 0.189 at
                ' 0.27953 and 0.122 at 0.40065. Apart from slot 3, no single SF/BF pair dominates.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.12112) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.136) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.26465) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.27953) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.40065) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5
            Case "K-81m"
                ' Uses the same 0.19046 energy as the first Rb-81 line, so both call
                ' InterpolateMuenAir with an identical argument.
                dblDRF1 = 0.1295128
                dblDRFSum = dblDRF1
                ' Because the weight cancels, the result is the transmission at 0.19046 times
                ' dblSF1 × dblBF1. That is the same product as Rb-81's first term, except that
                ' Rb-81 scales it by its share of about 0.209.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.19046) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1
            Case "Kr-85"
                ' Single line. The small weight cancels, so the result depends only on the 0.5138
                ' transmission, dblSF1 and dblBF1.
                dblDRF1 = 0.00220934
                dblDRFSum = dblDRF1
                ' Kr-85's 0.5138 energy lies close to the 0.511 used by several other cases, but
                ' it is passed as its own argument to InterpolateMuenAir.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.5138) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1
            ' Two terms in ascending energy: dblSF1 and dblBF1 go with 0.1151, and dblSF2 and
            ' dblBF2 with 0.30477.
            Case "Kr-85m"
                dblDRF1 = 0.08690049999999999
                ' Sum 0.1295683, giving about 0.671 at 0.1151 and 0.329 at 0.30477.
                dblDRF2 = 0.0426678
                dblDRFSum = dblDRF1 + dblDRF2
                ' Worked example at dblWorkDistance 0 with all BF at 1: dblSF1 = 0.3 and dblSF2 =
                ' 0.9 give about 0.67069 × 0.3 + 0.32931 × 0.9 = 0.20121 + 0.29638 ≈ 0.498.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.1151) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.30477) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            Case "Kr-87"
                ' Sum 0.58675545. The 2.5545 line is about 0.377 of the weight and the 0.4027 line
                ' about 0.331. The 2.5545 and 2.5577 terms get nearly the same transmission but
                ' keep separate SF/BF pairs.
                dblDRF1 = 0.19450409999999999
                dblDRF2 = 0.061306
                dblDRF3 = 0.22096424999999997
                dblDRF4 = 0.1099811
                ' The remaining line, 0.8456 in slot 2, carries about 0.104 of the total.
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' Example of one transmission factor: if InterpolateMuenAir(0.4027) returned 0.1
                ' and dblWorkDistance were 200, the exponent would be −0.1 × 200 × 0.00129 =
                ' −0.0258, and that term's factor would be about 0.9745.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.4027) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.8456) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.5545) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.5577) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "Kr-88"
                ' Twelve lines summing to about 1.752236. The 2.3921 line alone is about 0.472 of
                ' the weight and the 2.19584 line about 0.165.
                dblDRF1 = 0.005146
                dblDRF2 = 0.05101837000000001
                dblDRF3 = 0.0081495
                dblDRF4 = 0.10835704
                dblDRF5 = 0.01890189
                dblDRF6 = 0.0326456
                dblDRF7 = 0.16720714
                dblDRF8 = 0.09194994
                dblDRF9 = 0.07612396
                dblDRF10 = 0.289411712
                dblDRF11 = 0.07565801999999999
                dblDRF12 = 0.8276666
                ' Each weight read in the formula must appear in this total exactly once. Adding
                ' one twice would lower every fraction, so the shares would sum to less than 1.
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6 + dblDRF7 + dblDRF8 + dblDRF9 + dblDRF10 + dblDRF11 + dblDRF12
                ' After the 2.3921 and 2.19584 lines, the next largest shares are about 0.095 at
                ' 1.5298 and 0.062 at 0.8348. The 0.166 line in slot 1 carries only about 0.003.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.166) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.1963) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.3622) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.8348) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.0001) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.5184) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6 +
                    dblDRF7 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.5298) * dblWorkDistance * 0.00129)) * dblSF7 * dblBF7 +
                    dblDRF8 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.0298) * dblWorkDistance * 0.00129)) * dblSF8 * dblBF8 +
                    dblDRF9 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.0354) * dblWorkDistance * 0.00129)) * dblSF9 * dblBF9 +
                    dblDRF10 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.19584) * dblWorkDistance * 0.00129)) * dblSF10 * dblBF10 +
                    dblDRF11 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.2318) * dblWorkDistance * 0.00129)) * dblSF11 * dblBF11 +
                    dblDRF12 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.3921) * dblWorkDistance * 0.00129)) * dblSF12 * dblBF12
            Case "Kr-89"
                ' Eleven lines summing to about 0.713111. No line dominates; the largest, at
                ' 1.47276, is about 0.145.
                dblDRF1 = 0.0450636
                dblDRF2 = 0.092539994
                dblDRF3 = 0.03383
                dblDRF4 = 0.033204048
                dblDRF5 = 0.09900020000000001
                dblDRF6 = 0.0316473954
                dblDRF7 = 0.05238030279999999
                dblDRF8 = 0.0662468202
                dblDRF9 = 0.103387752
                dblDRF10 = 0.0801194432
                dblDRF11 = 0.075691453
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6 + dblDRF7 + dblDRF8 + dblDRF9 + dblDRF10 + dblDRF11
                ' After the 1.47276 line, the next largest shares are about 0.139 at 0.5858 and
                ' 0.130 at 0.35606. The other eight lines each hold between about 0.04 and 0.11.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.2209) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.35606) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.4975) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.57696) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.5858) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.73839) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6 +
                    dblDRF7 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.86708) * dblWorkDistance * 0.00129)) * dblSF7 * dblBF7 +
                    dblDRF8 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.90427) * dblWorkDistance * 0.00129)) * dblSF8 * dblBF8 +
                    dblDRF9 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.47276) * dblWorkDistance * 0.00129)) * dblSF9 * dblBF9 +
                    dblDRF10 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.53368) * dblWorkDistance * 0.00129)) * dblSF10 * dblBF10 +
                    dblDRF11 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.6937) * dblWorkDistance * 0.00129)) * dblSF11 * dblBF11
            Case "Rb-81"
                ' Ten lines summing to about 0.582220. The fifth term, at 0.511, is about 0.486 of
                ' the weight, and its SF/BF pair is dblSF5 / dblBF5, not dblSF1 / dblBF1.
                dblDRF1 = 0.1218944
                dblDRF2 = 0.10350680000000001
                dblDRF3 = 0.013794152
                dblDRF4 = 0.02704643
                dblDRF5 = 0.283094
                dblDRF6 = 0.0033110562
                dblDRF7 = 0.006778088800000001
                dblDRF8 = 0.005511126
                dblDRF9 = 0.005518413
                dblDRF10 = 0.01176566
                ' Verified sum about 0.582220. The 0.19046 line in slot 1 carries about 0.209 and
                ' the 0.44615 line about 0.178.
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6 + dblDRF7 + dblDRF8 + dblDRF9 + dblDRF10
                ' The 0.51031 and 0.511 terms sit next to each other at nearly the same energy,
                ' yet they use separate slots 4 and 5 with their own SF/BF pairs. Together they
                ' carry about 0.533.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.19046) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.44615) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.45676) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.51031) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.511) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.56891) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6 +
                    dblDRF7 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.83474) * dblWorkDistance * 0.00129)) * dblSF7 * dblBF7 +
                    dblDRF8 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.97715) * dblWorkDistance * 0.00129)) * dblSF8 * dblBF8 +
                    dblDRF9 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.04121) * dblWorkDistance * 0.00129)) * dblSF9 * dblBF9 +
                    dblDRF10 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.3681) * dblWorkDistance * 0.00129)) * dblSF10 * dblBF10
            Case "Rb-82"
                ' Sum 1.0784187094. The 0.511 line is about 0.900 of the weight.
                dblDRF1 = 0.9709
                dblDRF2 = 0.1009476
                dblDRF3 = 0.0065711094
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3
                ' The 0.77652 line carries about 0.094 and the 1.39514 line about 0.006. At
                ' dblWorkDistance 0, lowering dblSF3 from 1 to 0 reduces the result by at most
                ' about 0.006.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.511) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.77652) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.39514) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3
            Case "Rb-83"
                ' Sum about 0.489751, giving about 0.488, 0.328 and 0.185. All three energies lie
                ' between 0.52 and 0.553, so their transmissions differ little.
                dblDRF1 = 0.23874426000000004
                dblDRF2 = 0.16044914159999998
                dblDRF3 = 0.090557229
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3
                ' Worked example at dblWorkDistance 0 with all BF at 1: dblSF1 to dblSF3 of 0.7,
                ' 0.6 and 0.5 give about 0.48748 × 0.7 + 0.32761 × 0.6 + 0.18490 × 0.5 = 0.34124 +
                ' 0.19657 + 0.09245 ≈ 0.630.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.52014) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.52964) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.55265) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3
            Case "Sr-89"
                ' Single line at 0.9092. The weight cancels.
                dblDRF1 = 0.00086374
                dblDRFSum = dblDRF1
                ' The transmission at 0.9092 times dblSF1 × dblBF1 is the whole result.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.9092) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1
            Case "Sr-92"
                ' Sum 1.332138701. The fifth line, at 1.38393, is about 0.935 of the weight.
                dblDRF1 = 0.007053552
                dblDRF2 = 0.014120072000000001
                dblDRF3 = 0.033556512000000004
                dblDRF4 = 0.031871565
                dblDRF5 = 1.2455370000000001
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5
                ' The other four lines together hold about 0.065. In term order their shares are
                ' about 0.005, 0.011, 0.025 and 0.024.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.24156) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.43049) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.95331) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.14235) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.38393) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5
            Case "Y-88"
                ' Sum about 2.706848, giving about 0.311 at 0.898042 and 0.682 at 1.86063. The
                ' last two lines together are under 0.008.
                dblDRF1 = 0.8414653540000001
                dblDRF2 = 1.84574496
                dblDRF3 = 0.0194120106
                dblDRF4 = 0.0002252936
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' dblSF3/dblBF3 and dblSF4/dblBF4 go with 2.734086 and 3.21848, whose shares are
                ' about 0.0072 and 0.00008. At dblWorkDistance 0, even setting both of those SF
                ' values to 0 lowers the result by less than 0.008.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.898042) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.86063) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.734086) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(3.21848) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "Zr-89"
                ' Sum about 0.926054. The 0.90896 line is about 0.982 of the weight, so dblSF1 and
                ' dblBF1 decide nearly the whole result.
                dblDRF1 = 0.90896
                dblDRF2 = 0.0017732896000000001
                dblDRF3 = 0.0130706478
                dblDRF4 = 0.0022504308
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' Worked example at dblWorkDistance 0 with all BF at 1: dblSF1 = 0.5 and the other
                ' SF at 1 give about 0.98154 × 0.5 + 0.01846 ≈ 0.509.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.90896) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.65728) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.71306) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.74452) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "Zr-95"
                ' Sum 0.73477012, giving about 0.436 at 0.72418 and 0.564 at 0.75672.
                dblDRF1 = 0.32008756000000005
                dblDRF2 = 0.41468256
                dblDRFSum = dblDRF1 + dblDRF2
                ' Worked example at dblWorkDistance 0 with all BF at 1: dblSF1 = 0.9 and dblSF2 =
                ' 0.8 give about 0.43563 × 0.9 + 0.56437 × 0.8 = 0.39207 + 0.45150 ≈ 0.844.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.72418) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.75672) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            Case "Nb-94"
                ' Sum 1.5736, giving about 0.446 at 0.7025 and 0.554 at 0.8711.
                dblDRF1 = 0.7025
                dblDRF2 = 0.8711
                dblDRFSum = dblDRF1 + dblDRF2
                ' The two weights have the same digits as the two energies, so each fraction here
                ' equals that energy divided by 1.5736.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.7025) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.8711) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            Case "Nb-95"
                ' Single line at 0.76582. The weight cancels.
                dblDRF1 = 0.7581617999999999
                dblDRFSum = dblDRF1
                ' The transmission at 0.76582 times dblSF1 × dblBF1 is the whole result.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.76582) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1
            Case "Mo-99"
                ' Six lines summing to about 0.266770. The 0.140511 line is about 0.471 of the
                ' weight and the 0.7395 line about 0.336.
                dblDRF1 = 0.0004261372500000001
                dblDRF2 = 0.1256589873
                dblDRF3 = 0.0108456737
                dblDRF4 = 0.0069986410999999995
                dblDRF5 = 0.08970135000000001
                dblDRF6 = 0.033139434599999996
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6
                ' The 0.777921 line carries about 0.124, the 0.181063 line about 0.041 and the
                ' 0.366421 line about 0.026. The 0.0405845 line, the lowest energy here, carries
                ' only about 0.0016.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0405845) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.140511) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.181063) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.366421) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.7395) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.777921) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6
            Case "Tc-99m"
                ' Sum 0.12682363. The 0.14051 line is about 0.989 of the weight, so dblSF3 and
                ' dblBF3 set almost the whole result.
                dblDRF1 = 0.001101
                dblDRF2 = 0.0002472
                dblDRF3 = 0.12547543
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3
                ' Worked example at dblWorkDistance 0 with all BF at 1: dblSF3 = 0.1 and the other
                ' SF at 1 give about 0.0106 + 0.98937 × 0.1 ≈ 0.110.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.01835) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0206) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.14051) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3
            Case "Ru-103"
                ' Single line at 0.49708. The same energy is also the fourth Pd-103 term.
                dblDRF1 = 0.42947712
                dblDRFSum = dblDRF1
                ' The transmission at 0.49708 times dblSF1 × dblBF1 is the whole result.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.49708) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1
            Case "Pd-103"
                ' Sum about 0.0143884. The 0.0202 line is about 0.809 of the weight.
                dblDRF1 = 0.011635199999999998
                dblDRF2 = 0.0026559000000000005
                dblDRF3 = 7.727999999999999E-05
                dblDRF4 = 2.0032324E-05
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' The 0.0227 line carries about 0.185, so the two lowest lines together hold about
                ' 0.993. The 0.345 and 0.49708 lines hold about 0.005 and 0.001.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0202) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0227) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.345) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.49708) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4

            Case "Ag-108m"
                ' Seven lines summing to 1.613446. The three highest energies carry about 0.242,
                ' 0.343 and 0.403. The four low-energy lines together are about 0.012.
                dblDRF1 = 0.0112095
                dblDRF2 = 0.000443
                dblDRF3 = 0.00239
                dblDRF4 = 0.005485500000000001
                dblDRF5 = 0.39033
                dblDRF6 = 0.552933
                dblDRF7 = 0.650655
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6 + dblDRF7
                ' The four low-energy lines fill slots 1 to 4 and the three main lines fill slots
                ' 5, 6 and 7. Those last three SF/BF pairs decide about 0.988 of the result.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.02115) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.02215) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0239) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0795) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.4337) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.61437) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6 +
                    dblDRF7 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.72295) * dblWorkDistance * 0.00129)) * dblSF7 * dblBF7
            Case "Ag-110m"
                ' Seven lines summing to about 2.412876. The 0.88467 and 0.65775 lines carry about
                ' 0.267 and 0.258.
                dblDRF1 = 0.6231523499999999
                dblDRF2 = 0.118313298
                dblDRF3 = 0.170814748
                dblDRF4 = 0.644570562
                dblDRF5 = 0.321649388
                dblDRF6 = 0.337069745
                dblDRF7 = 0.19730549999999997
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6 + dblDRF7
                ' Besides the two largest lines, the shares are about 0.140 at 1.38427, 0.133 at
                ' 0.93748, 0.082 at 1.505, 0.071 at 0.76393 and 0.049 at 0.70677.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.65775) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.70677) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.76393) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.88467) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.93748) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.38427) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6 +
                    dblDRF7 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.505) * dblWorkDistance * 0.00129)) * dblSF7 * dblBF7
            Case "Cd-109"
                ' Sum 0.026549236. The 0.0221 line is about 0.710 of the weight.
                dblDRF1 = 0.0188513
                dblDRF2 = 0.00374922
                dblDRF3 = 0.000612
                dblDRF4 = 0.003336716
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' The 0.02494 line carries about 0.141 and the 0.0255 line about 0.023. The
                ' 0.08804 line, the only one above 0.03, carries about 0.126.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0221) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.02494) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0255) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.08804) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "In-111"
                ' Sum 0.4059129, giving about 0.568 at 0.24535 and 0.384 at 0.17129.
                dblDRF1 = 0.015742000000000003
                dblDRF2 = 0.0036680000000000007
                dblDRF3 = 0.1558739
                dblDRF4 = 0.230629
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' The two lines below 0.03 fill slots 1 and 2 and together hold about 0.048. The
                ' main lines fill slots 3 and 4.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.02315) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0262) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.17129) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.24535) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "Sb-122"
                ' Sum 0.427953472. The 0.56408 line is about 0.936 of the weight.
                dblDRF1 = 0.00030048
                dblDRF2 = 0.4004968
                dblDRF3 = 0.027156192
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3
                ' The 0.69276 line carries about 0.063. The 0.02504 line carries under 0.001, so
                ' dblSF1 and dblBF1 hardly matter for this isotope.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.02504) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.56408) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.69276) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3
            Case "Sb-124"
                ' Sum about 1.673856, with 1.69104 at about 0.505 and 0.60271 at about 0.353. The
                ' second term (0.35484) is lower in energy than the first, so dblSF2 / dblBF2
                ' belong to the 0.35484 line.
                dblDRF1 = 0.59125851
                dblDRF2 = 0.025690416
                dblDRF3 = 0.08528804
                dblDRF4 = 0.84552
                dblDRF5 = 0.12609936000000002
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5
                ' Remaining shares: about 0.015 at 0.35484, 0.051 at 0.72278 and 0.075 at 2.0912.
                ' Slot 4 holds the largest line even though it comes fourth in the list.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.60271) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.35484) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.72278) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.69104) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.0912) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5
            Case "Sb-125"
                ' Seven lines summing to about 0.399533. The 0.427952 line is about 0.317 of the
                ' weight and the 0.60077 line about 0.277.
                dblDRF1 = 0.00205668
                dblDRF2 = 0.01110627
                dblDRF3 = 0.126673792
                dblDRF4 = 0.046351
                dblDRF5 = 0.11054168
                dblDRF6 = 0.03155464
                dblDRF7 = 0.0712488
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6 + dblDRF7
                ' Other shares: about 0.178 at 0.63615, 0.116 at 0.46351, 0.079 at 0.60682, 0.028
                ' at 0.17629 and 0.005 at 0.03546.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.03546) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.17629) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.427952) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.46351) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.60077) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.60682) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6 +
                    dblDRF7 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.63615) * dblWorkDistance * 0.00129)) * dblSF7 * dblBF7
            Case "Te-123m"
                ' Sum 0.14608536. The 0.159 line is about 0.909 of the weight.
                dblDRF1 = 0.0037264
                dblDRF2 = 0.007361960000000001
                dblDRF3 = 0.0022319999999999996
                dblDRF4 = 0.132765
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' The three lines below 0.032 together hold about 0.091. The largest of them is
                ' 0.02747, at about 0.050.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0272) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.02747) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.031) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.159) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "Te-127"
                ' Sum 0.004636152, giving about 0.105 at 0.3603 and 0.895 at 0.4179.
                dblDRF1 = 0.00048640500000000003
                dblDRF2 = 0.004149747
                dblDRFSum = dblDRF1 + dblDRF2
                ' Worked example at dblWorkDistance 0 with all BF at 1: dblSF1 = 1 and dblSF2 =
                ' 0.5 give about 0.10492 + 0.89508 × 0.5 ≈ 0.552.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.3603) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.4179) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            Case "Te-129"
                ' Sum 0.04399122. The 0.4595 line is about 0.746 of the weight.
                dblDRF1 = 0.00455428
                dblDRF2 = 0.032808300000000006
                dblDRF3 = 0.00662864
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3
                ' The 0.4874 line carries about 0.151 and the 0.02777 line about 0.104.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.02777) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.4595) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.4874) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3
            Case "Te-132"
                ' Sum 0.2283324. The 0.22816 line is about 0.884 of the weight.
                dblDRF1 = 0.015390000000000001
                dblDRF2 = 0.0038114
                dblDRF3 = 0.0072093999999999995
                dblDRF4 = 0.2019216
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' The three low lines together hold about 0.116. The 0.0285 line leads them at
                ' about 0.067, followed by 0.04972 at about 0.032 and 0.0323 at about 0.017.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0285) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0323) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.04972) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.22816) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            ' Sum 0.134528544. The 0.15897 line carries about 0.945 and the 0.52896 line about
            ' 0.055.
            Case "I-123"
                dblDRF1 = 0.127176
                dblDRF2 = 0.007352543999999999
                dblDRFSum = dblDRF1 + dblDRF2
                ' Worked example at dblWorkDistance 0 with all BF at 1: dblSF1 = 0.2 and dblSF2 =
                ' 0.9 give about 0.9453 × 0.2 + 0.0547 × 0.9 = 0.1891 + 0.0492 ≈ 0.238.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.15897) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.52896) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            Case "I-124"
                ' Eighteen lines summing to about 0.815917. The 0.602729 line is about 0.465 of
                ' the weight and the 1.690983 line about 0.225. The first five low-energy lines
                ' together are under 0.02.
                dblDRF1 = 0.0045427340000000005
                dblDRF2 = 0.008516319999999999
                dblDRF3 = 0.000866432
                dblDRF4 = 0.00167373
                dblDRF5 = 0.0004945824000000001
                dblDRF6 = 0.37971927
                dblDRF7 = 0.074808351
                dblDRF8 = 0.02069124232
                dblDRF9 = 0.024067989
                dblDRF10 = 0.047246411
                dblDRF11 = 0.18397895039999998
                dblDRF12 = 0.007174569600000001
                dblDRF13 = 0.0074627843
                dblDRF14 = 0.01235748495
                dblDRF15 = 0.0131925384
                dblDRF16 = 0.015754287
                dblDRF17 = 0.0131303732
                dblDRF18 = 0.0002390112
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6 + dblDRF7 + dblDRF8 + dblDRF9 + dblDRF10 + dblDRF11 +
                    dblDRF12 + dblDRF13 + dblDRF14 + dblDRF15 + dblDRF16 + dblDRF17 + dblDRF18
                ' After the 0.602729 and 1.690983 lines, the next largest shares are about 0.092
                ' at 0.722786 and 0.058 at 1.50947. The seven lines from 2.03823 upward together
                ' hold about 0.085.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.027202) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.027472) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.030944) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.030995) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.031704) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.602729) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6 +
                    dblDRF7 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.722786) * dblWorkDistance * 0.00129)) * dblSF7 * dblBF7 +
                    dblDRF8 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.325512) * dblWorkDistance * 0.00129)) * dblSF8 * dblBF8 +
                    dblDRF9 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.3761) * dblWorkDistance * 0.00129)) * dblSF9 * dblBF9 +
                    dblDRF10 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.50947) * dblWorkDistance * 0.00129)) * dblSF10 * dblBF10 +
                    dblDRF11 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.690983) * dblWorkDistance * 0.00129)) * dblSF11 * dblBF11 +
                    dblDRF12 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.03823) * dblWorkDistance * 0.00129)) * dblSF12 * dblBF12 +
                    dblDRF13 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.07877) * dblWorkDistance * 0.00129)) * dblSF13 * dblBF13 +
                    dblDRF14 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.090945) * dblWorkDistance * 0.00129)) * dblSF14 * dblBF14 +
                    dblDRF15 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.23224) * dblWorkDistance * 0.00129)) * dblSF15 * dblBF15 +
                    dblDRF16 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.28323) * dblWorkDistance * 0.00129)) * dblSF16 * dblBF16 +
                    dblDRF17 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.74694) * dblWorkDistance * 0.00129)) * dblSF17 * dblBF17 +
                    dblDRF18 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.98764) * dblWorkDistance * 0.00129)) * dblSF18 * dblBF18
            Case "I-125"
                ' Sum about 0.0409581. Energies here are listed highest first (0.035492 down to
                ' 0.027472), so dblSF1 / dblBF1 go with the highest-energy line. The 0.027472 line
                ' carries about 0.491.
                dblDRF1 = 0.0023034308000000002
                dblDRF2 = 0.00787679
                dblDRF3 = 0.01066944046
                dblDRF4 = 0.020108405120000002
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' In term order the remaining shares are about 0.056, 0.192 and 0.260. The
                ' energies 0.027202 and 0.027472 are also I-124's first two terms, but there they
                ' appear in ascending order, so the slot numbers differ between the two cases.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.035492) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.031) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.027202) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.027472) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "I-129"
                ' Sum 0.0226467. The 0.02978 line carries about 0.473. The energies 0.02946,
                ' 0.02978 and 0.0336 recur in Xe-131m, Xe-133m and Cs-131, and the first two in
                ' Xe-135m.
                dblDRF1 = 0.0055974
                dblDRF2 = 0.010720799999999999
                dblDRF3 = 0.00336
                dblDRF4 = 0.0029685
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' The other shares are about 0.247 at 0.02946, 0.148 at 0.0336 and 0.131 at
                ' 0.03958. 0.03958 is the only energy in this case not repeated in Xe-131m,
                ' Xe-133m, Xe-135m or Cs-131.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.02946) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.02978) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0336) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.03958) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "I-131"
                ' Sum about 0.359643. The 0.36448 line is about 0.823 of the weight.
                dblDRF1 = 0.0172222882
                dblDRF2 = 0.2961254208
                dblDRF3 = 0.0462949796
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3
                ' The 0.28429 line carries about 0.048 and the 0.63697 line about 0.129. Worked
                ' example at dblWorkDistance 0 with all BF at 1: dblSF2 = 0.5 and the other SF at
                ' 1 give about 0.17662 + 0.82338 × 0.5 ≈ 0.588.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.28429) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.36448) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.63697) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3
            Case "Xe-131m"
                ' Sum 0.019182188. The 0.02978 line carries about 0.446.
                dblDRF1 = 0.0045663
                dblDRF2 = 0.00854686
                dblDRF3 = 0.002856
                dblDRF4 = 0.0032130279999999997
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' Slots 1 to 3 hold the same energies as in I-129, with different weights, and
                ' have shares of about 0.238, 0.446 and 0.149. Only slot 4 differs: here it is
                ' 0.16393, at about 0.168.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.02946) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.02978) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0336) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.16393) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "Xe-133"
                ' Sum 0.04236508. The 0.081 line is about 0.709 of the weight.
                dblDRF1 = 0.004073790000000001
                dblDRF2 = 0.00764959
                dblDRF3 = 0.0005907
                dblDRF4 = 0.030051
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' The three lines near 0.03 to 0.036 together hold about 0.291, split as about
                ' 0.096, 0.181 and 0.014.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.03063) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.03097) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0358) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.081) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "Xe-133m"
                ' Sum 0.04070602. The 0.2332 line is about 0.590 of the weight.
                dblDRF1 = 0.00468414
                dblDRF2 = 0.00911268
                dblDRF3 = 0.0028895999999999995
                dblDRF4 = 0.0240196
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' Slots 1 to 3 repeat the I-129 and Xe-131m energies and together hold about 0.410
                ' here, split as about 0.115, 0.224 and 0.071.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.02946) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.02978) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0336) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.2332) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "Xe-135"
                ' Sum about 0.243246. The 0.24979 line is about 0.927 of the weight.
                dblDRF1 = 0.22556037
                dblDRF2 = 0.017685874400000003
                dblDRFSum = dblDRF1 + dblDRF2
                ' The 0.60818 line carries about 0.073. Worked example at dblWorkDistance 0 with
                ' all BF at 1: dblSF1 = 0.6 and dblSF2 = 1 give about 0.92729 × 0.6 + 0.07271 ≈
                ' 0.629.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.24979) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.60818) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            Case "Xe-135m"
                ' Sum 0.4250088. The 0.52681 line is about 0.992 of the weight.
                dblDRF1 = 0.0011784
                dblDRF2 = 0.0023824000000000002
                dblDRF3 = 0.42144800000000004
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3
                ' Slots 1 and 2 reuse I-129's 0.02946 and 0.02978 energies but carry only about
                ' 0.003 and 0.006 here.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.02946) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.02978) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.52681) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3
            Case "Cs-131"
                ' Sum 0.0226188. The 0.02978 line carries about 0.536.
                dblDRF1 = 0.00624552
                dblDRF2 = 0.01212046
                dblDRF3 = 0.0034271999999999996
                dblDRF4 = 0.0008256
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' Slot 4 here is 0.0344, not the 0.03958 or 0.16393 of the other cases that share
                ' slots 1 to 3, and it carries about 0.037. Slots 1 and 3 hold about 0.276 and
                ' 0.152.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.02946) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.02978) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0336) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0344) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "Cs-134"
                ' Five lines summing to about 1.474770. The 0.79576 line carries about 0.461 and
                ' the 0.60466 line about 0.400.
                dblDRF1 = 0.047201188
                dblDRF2 = 0.08784144699999999
                dblDRF3 = 0.5901481599999999
                dblDRF4 = 0.67957904
                dblDRF5 = 0.07000063200000001
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5
                ' The other three lines carry about 0.032 at 0.56326, 0.060 at 0.56929 and 0.047
                ' at 0.80184. Slots 3 and 4 together hold about 0.861.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.56326) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.56929) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.60466) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.79576) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.80184) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5
            Case "Cs-137"
                ' Single line at 0.66182. The weight cancels.
                dblDRF1 = 0.5600320839999999
                dblDRFSum = dblDRF1
                ' The transmission at 0.66182 times dblSF1 × dblBF1 is the whole result.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.66182) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1
            ' Sum 0.345991419. The 0.49628 line carries about 0.628; the others hold about 0.104
            ' at 0.1238, 0.124 at 0.21609 and 0.144 at 0.37325.
            Case "Ba-131"
                dblDRF1 = 0.0359639
                dblDRF2 = 0.04300191
                dblDRF3 = 0.049754225
                dblDRF4 = 0.217271384
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' Worked example at dblWorkDistance 0 with all BF at 1: dblSF4 = 0.5 and the other
                ' SF at 1 give about 0.372 + 0.628 × 0.5 ≈ 0.686.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.1238) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.21609) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.37325) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.49628) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "Ba-133"
                ' Sum about 0.358578. The 0.35586 line is about 0.618 of the weight.
                dblDRF1 = 0.026530775
                dblDRF2 = 0.020169169999999997
                dblDRF3 = 0.056364602
                dblDRF4 = 0.22159402200000003
                dblDRF5 = 0.033919080000000004
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5
                ' Besides the 0.35586 line, the shares are about 0.074 at 0.08101, 0.056 at
                ' 0.27629, 0.157 at 0.30271 and 0.095 at 0.3837.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.08101) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.27629) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.30271) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.35586) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.3837) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5
            ' Ba-137m uses the same weight value as Cs-137. Since a single-line weight cancels,
            ' the two results differ only through their energies, 0.66162 here and 0.66182 there.
            Case "Ba-137m"
                dblDRF1 = 0.5600320839999999
                dblDRFSum = dblDRF1
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.66162) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1
            Case "Ba-140"
                ' Sum 0.137580552. The 0.53738 line is about 0.777 of the weight.
                dblDRF1 = 0.008245848
                dblDRF2 = 0.01112593
                dblDRF3 = 0.011270154
                dblDRF4 = 0.10693862
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' The three lower lines carry about 0.060 at 0.16264, 0.081 at 0.30482 and 0.082
                ' at 0.42369.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.16264) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.30482) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.42369) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.53738) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "La-140"
                ' Ten lines summing to about 2.269388. The 1.59621 line alone is about 0.671 of
                ' the weight.
                dblDRF1 = 0.066738686
                dblDRF2 = 0.012542297
                dblDRF3 = 0.221594555
                dblDRF4 = 0.0325458821
                dblDRF5 = 0.18991172160000003
                dblDRF6 = 0.04773153
                dblDRF7 = 0.024460029999999997
                dblDRF8 = 0.06383804100000001
                dblDRF9 = 1.5227843399999998
                dblDRF10 = 0.08724043999999999
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6 + dblDRF7 + dblDRF8 + dblDRF9 + dblDRF10
                ' After the 1.59621 line, the next largest shares are about 0.098 at 0.487021,
                ' 0.084 at 0.815772, 0.038 at 2.5214 and 0.029 at 0.328762.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.328762) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.432493) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.487021) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.751637) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.815772) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.867846) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6 +
                    dblDRF7 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.91955) * dblWorkDistance * 0.00129)) * dblSF7 * dblBF7 +
                    dblDRF8 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.925189) * dblWorkDistance * 0.00129)) * dblSF8 * dblBF8 +
                    dblDRF9 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.59621) * dblWorkDistance * 0.00129)) * dblSF9 * dblBF9 +
                    dblDRF10 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.5214) * dblWorkDistance * 0.00129)) * dblSF10 * dblBF10
            Case "Ce-141"
                ' Sum 0.085115464. The fourth term (0.14545) carries about 0.820 and is listed
                ' after the higher 0.407 line, so dblSF4 / dblBF4 belong to 0.14545.
                dblDRF1 = 0.0016400999999999998
                dblDRF2 = 0.003199464
                dblDRF3 = 0.0104599
                dblDRF4 = 0.06981599999999999
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' The 0.407 line in slot 3 carries about 0.123. The two lines near 0.036 together
                ' hold about 0.057.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0355) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.03603) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.407) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.14545) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "Ce-144"
                ' Sum 0.01827185. The 0.13353 line is about 0.789 of the weight.
                dblDRF1 = 0.0008392500000000002
                dblDRF2 = 0.00172944
                dblDRF3 = 0.00128192
                dblDRF4 = 0.01442124
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' The other shares are about 0.046 at 0.03357, 0.095 at 0.03603 and 0.070 at
                ' 0.08012. 0.03603 is also the second energy of Ce-141.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.03357) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.03603) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.08012) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.13353) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "Pr-144"
                ' Fourteen lines summing to about 1.900442. The largest shares are 0.565 at about
                ' 0.247, 0.645 at about 0.173 and 0.315 at about 0.166.
                dblDRF1 = 0.0128975
                dblDRF2 = 0.0254048
                dblDRF3 = 0.008440000000000001
                dblDRF4 = 0.028079999999999997
                dblDRF5 = 0.01482
                dblDRF6 = 0.315
                dblDRF7 = 0.0874
                dblDRF8 = 0.4689499999999999
                dblDRF9 = 0.1281
                dblDRF10 = 0.32895
                dblDRF11 = 0.0472
                dblDRF12 = 0.2898
                dblDRF13 = 0.05480000000000001
                dblDRF14 = 0.0906
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6 + dblDRF7 + dblDRF8 + dblDRF9 + dblDRF10 + dblDRF11 +
                    dblDRF12 + dblDRF13 + dblDRF14
                ' Next after the three largest lines comes 1.26 at about 0.152. The five lines
                ' below 0.13 together hold about 0.047.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.03685) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.03736) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0422) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.078) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.127) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.315) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6 +
                    dblDRF7 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.46) * dblWorkDistance * 0.00129)) * dblSF7 * dblBF7 +
                    dblDRF8 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.565) * dblWorkDistance * 0.00129)) * dblSF8 * dblBF8 +
                    dblDRF9 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.61) * dblWorkDistance * 0.00129)) * dblSF9 * dblBF9 +
                    dblDRF10 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.645) * dblWorkDistance * 0.00129)) * dblSF10 * dblBF10 +
                    dblDRF11 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.18) * dblWorkDistance * 0.00129)) * dblSF11 * dblBF11 +
                    dblDRF12 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.26) * dblWorkDistance * 0.00129)) * dblSF12 * dblBF12 +
                    dblDRF13 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.37) * dblWorkDistance * 0.00129)) * dblSF13 * dblBF13 +
                    dblDRF14 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.51) * dblWorkDistance * 0.00129)) * dblSF14 * dblBF14
            Case "Pm-147"
                ' Single line. The very small weight cancels all the same, so the result depends
                ' only on the 0.1212 transmission, dblSF1 and dblBF1.
                dblDRF1 = 4.848000000000001E-06
                dblDRFSum = dblDRF1
                ' The transmission at 0.1212 times dblSF1 × dblBF1 is the whole result.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.1212) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1
            Case "Eu-152"
                ' Nine lines summing to about 0.987167. The 1.40808 line carries about 0.303.
                dblDRF1 = 0.036217372
                dblDRF2 = 0.0186340672
                dblDRF3 = 0.092961
                dblDRF4 = 0.10117910999999999
                dblDRF5 = 0.0362222064
                dblDRF6 = 0.14055120000000002
                dblDRF7 = 0.11172882000000002
                dblDRF8 = 0.151019106
                dblDRF9 = 0.29865376800000004
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6 + dblDRF7 + dblDRF8 + dblDRF9
                ' After the 1.40808 line, the shares are about 0.153 at 1.11207, 0.142 at 0.964,
                ' 0.113 at 1.0858, 0.102 at 0.7789 and 0.094 at 0.3443. The three remaining lines
                ' each hold under 0.04.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.12178) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.24467) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.3443) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.7789) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.86739) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.964) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6 +
                    dblDRF7 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.0858) * dblWorkDistance * 0.00129)) * dblSF7 * dblBF7 +
                    dblDRF8 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.11207) * dblWorkDistance * 0.00129)) * dblSF8 * dblBF8 +
                    dblDRF9 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.40808) * dblWorkDistance * 0.00129)) * dblSF9 * dblBF9
            Case "Eu-154"
                ' Ten lines summing to about 1.117525. The 1.2748 line carries about 0.405.
                dblDRF1 = 0.049806260000000005
                dblDRF2 = 0.016370640000000002
                dblDRF3 = 0.0272182
                dblDRF4 = 0.1424901
                dblDRF5 = 0.0961178
                dblDRF6 = 0.1066041
                dblDRF7 = 0.17684479999999997
                dblDRF8 = 0.45255399999999996
                dblDRF9 = 0.0223648
                dblDRF10 = 0.0271541
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6 + dblDRF7 + dblDRF8 + dblDRF9 + dblDRF10
                ' After the 1.2748 line, the shares are about 0.158 at 1.0048, 0.128 at 0.7233,
                ' 0.095 at 0.9963 and 0.086 at 0.8506. The other five lines each hold under 0.05.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.1231) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.24804) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.5917) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.7233) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.8506) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.9963) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6 +
                    dblDRF7 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.0048) * dblWorkDistance * 0.00129)) * dblSF7 * dblBF7 +
                    dblDRF8 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.2748) * dblWorkDistance * 0.00129)) * dblSF8 * dblBF8 +
                    dblDRF9 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.3978) * dblWorkDistance * 0.00129)) * dblSF9 * dblBF9 +
                    dblDRF10 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.5973) * dblWorkDistance * 0.00129)) * dblSF10 * dblBF10
            Case "Eu-155"
                ' Sum about 0.0560675. The 0.08645 line carries about 0.505.
                dblDRF1 = 0.0029088125000000004
                dblDRF2 = 0.0018973520000000002
                dblDRF3 = 0.028303730000000003
                dblDRF4 = 0.022957580000000002
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' The 0.10531 line carries about 0.409, so slots 3 and 4 together hold about
                ' 0.914. The 0.04231 and 0.0487 lines hold about 0.052 and 0.034.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.04231) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0487) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.08645) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.10531) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "Sm-153"
                ' Sum 0.034332995. The 0.10318 line is about 0.902 of the weight.
                dblDRF1 = 0.003378995
                dblDRF2 = 0.030953999999999995
                dblDRFSum = dblDRF1 + dblDRF2
                ' Worked example at dblWorkDistance 0 with all BF at 1: dblSF1 = 1 and dblSF2 =
                ' 0.3 give about 0.09842 + 0.90158 × 0.3 ≈ 0.369.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.06967) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.10318) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            Case "Dy-165"
                ' Five lines summing to about 0.0152367. The shares are fairly even, the largest
                ' about 0.251 at 0.71533.
                dblDRF1 = 0.00339026
                dblDRF2 = 0.0013932048000000002
                dblDRF3 = 0.0030355919999999997
                dblDRF4 = 0.0035978256
                dblDRF5 = 0.0038198622000000003
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5
                ' In term order the shares are about 0.223, 0.091, 0.199, 0.236 and 0.251. Four of
                ' the five SF/BF pairs each move the result by roughly a fifth to a quarter.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0947) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.27976) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.36138) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.63342) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.71533) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5
            Case "Ho-166"
                ' Sum about 0.0211928. The 1.3794 line carries about 0.605.
                dblDRF1 = 0.005406247
                dblDRF2 = 0.012828419999999998
                dblDRF3 = 0.0029581343
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3
                ' The 0.08057 line carries about 0.255 and the 1.58189 line about 0.140.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.08057) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.3794) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.58189) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3
            Case "Yb-169"
                ' Nine lines summing to about 0.211205. The 0.19796 line carries about 0.332.
                dblDRF1 = 0.02789904
                dblDRF2 = 0.002443482
                dblDRF3 = 0.019178566
                dblDRF4 = 0.0022089710999999997
                dblDRF5 = 0.014761812000000001
                dblDRF6 = 0.039269736
                dblDRF7 = 0.070038248
                dblDRF8 = 0.004477521999999999
                dblDRF9 = 0.030927870000000003
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6 + dblDRF7 + dblDRF8 + dblDRF9
                ' After the 0.19796 line, the larger shares are about 0.186 at 0.17721, 0.146 at
                ' 0.30774, 0.132 at 0.06312 and 0.091 at 0.10978. The rest each hold under 0.07.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.06312) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.09362) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.10978) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.11819) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.13052) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.17721) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6 +
                    dblDRF7 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.19796) * dblWorkDistance * 0.00129)) * dblSF7 * dblBF7 +
                    dblDRF8 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.26108) * dblWorkDistance * 0.00129)) * dblSF8 * dblBF8 +
                    dblDRF9 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.30774) * dblWorkDistance * 0.00129)) * dblSF9 * dblBF9
            Case "Lu-177"
                ' Sum 0.0301495, giving about 0.240 at 0.11295 and 0.760 at 0.20837.
                dblDRF1 = 0.0072288
                dblDRF2 = 0.0229207
                dblDRFSum = dblDRF1 + dblDRF2
                ' Worked example at dblWorkDistance 0 with all BF at 1: dblSF1 = 0.5 and dblSF2 =
                ' 0.2 give about 0.23977 × 0.5 + 0.76023 × 0.2 = 0.11989 + 0.15205 ≈ 0.272.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.11295) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.20837) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            Case "Re-188"
                ' Sum about 0.0363430. The 0.15503 line carries about 0.644.
                dblDRF1 = 0.023409529999999998
                dblDRF2 = 0.004875498000000001
                dblDRF3 = 0.0080579627
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3
                ' The 0.47799 line carries about 0.134 and the 0.63299 line about 0.222.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.15503) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.47799) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.63299) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3
            Case "W-187"
                ' Eight lines summing to about 0.447159. The 0.68574 line carries about 0.448 and
                ' the 0.47957 line about 0.251.
                dblDRF1 = 0.0079482
                dblDRF2 = 0.008568
                dblDRF3 = 0.0126195
                dblDRF4 = 0.11221938000000001
                dblDRF5 = 0.03005784
                dblDRF6 = 0.041424760000000005
                dblDRF7 = 0.20023607999999998
                dblDRF8 = 0.034085330999999996
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6 + dblDRF7 + dblDRF8
                ' After the two largest lines, the shares are about 0.093 at 0.61828, 0.076 at
                ' 0.77291 and 0.067 at 0.55152. The three lines below 0.14 together hold about
                ' 0.065.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.06114) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.072) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.13425) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.47957) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.55152) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.61828) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6 +
                    dblDRF7 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.68574) * dblWorkDistance * 0.00129)) * dblSF7 * dblBF7 +
                    dblDRF8 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.77291) * dblWorkDistance * 0.00129)) * dblSF8 * dblBF8
            Case "Ir-192"
                ' Nine lines summing to about 0.844692. The 0.31649 line carries about 0.326 and
                ' the 0.46806 line about 0.287.
                dblDRF1 = 0.007181722
                dblDRF2 = 0.08925852
                dblDRF3 = 0.0979297
                dblDRF4 = 0.2754792258
                dblDRF5 = 0.24222104999999997
                dblDRF6 = 0.01623209
                dblDRF7 = 0.027075600000000002
                dblDRF8 = 0.0537916
                dblDRF9 = 0.03552210000000001
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6 + dblDRF7 + dblDRF8 + dblDRF9
                ' The other shares are about 0.116 at 0.30844, 0.106 at 0.29595, 0.064 at 0.6044,
                ' 0.042 at 0.61245, 0.032 at 0.5886, 0.019 at 0.48454 and 0.009 at 0.20578.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.20578) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.29595) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.30844) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.31649) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.46806) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.48454) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6 +
                    dblDRF7 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.5886) * dblWorkDistance * 0.00129)) * dblSF7 * dblBF7 +
                    dblDRF8 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.6044) * dblWorkDistance * 0.00129)) * dblSF8 * dblBF8 +
                    dblDRF9 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.61245) * dblWorkDistance * 0.00129)) * dblSF9 * dblBF9
            Case "Tl-201"
                ' Sum about 0.0202145. The 0.16743 line is about 0.828 of the weight.
                dblDRF1 = 0.0034714709999999994
                dblDRF2 = 0.016743
                dblDRFSum = dblDRF1 + dblDRF2
                ' Worked example at dblWorkDistance 0 with all BF at 1: dblSF1 = 0.8 and dblSF2 =
                ' 0.6 give about 0.17173 × 0.8 + 0.82827 × 0.6 = 0.13738 + 0.49696 ≈ 0.634.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.13534) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.16743) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            Case "Pb-210"
                ' Single line at 0.04652. The weight cancels.
                dblDRF1 = 0.0018608
                dblDRFSum = dblDRF1
                ' The transmission at 0.04652 times dblSF1 × dblBF1 is the whole result.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.04652) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1
            Case "Bi-210m"
                ' Sum 0.29981421. The 0.2657 line carries about 0.558.
                dblDRF1 = 0.006048210000000001
                dblDRF2 = 0.16739099999999998
                dblDRF3 = 0.10363200000000002
                dblDRF4 = 0.022743000000000003
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' The 0.3048 line carries about 0.346, the 0.6498 line about 0.076 and the 0.07287
                ' line about 0.020.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.07287) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.2657) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.3048) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.6498) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "Bi-213"
                ' Sum about 0.121787. The 0.44046 line is about 0.944 of the weight.
                dblDRF1 = 0.0012792780000000002
                dblDRF2 = 0.11496006
                dblDRF3 = 0.0023574912
                dblDRF4 = 0.003190464
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' The other three lines hold about 0.010 at 0.2982, 0.019 at 0.80736 and 0.026 at
                ' 1.10016.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.2982) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.44046) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.80736) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.10016) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "Ra-224"
                ' Sum 0.009672222. The 0.241 line is about 0.972 of the weight.
                dblDRF1 = 9.7284E-05
                dblDRF2 = 0.00017593799999999997
                dblDRF3 = 0.009399
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3
                ' The 0.08107 and 0.08378 lines carry about 0.010 and 0.018. These two energies
                ' also open the Ra-226 case, in the same slots 1 and 2.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.08107) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.08378) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.241) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3
            ' Twenty-nine lines, using weights and SF/BF fields 1 to 29; only U-238 uses more.
            Case "Ra-226"
                dblDRF1 = 0.000137819
                dblDRF2 = 0.000259718
                dblDRF3 = 0.00010417000000000001
                dblDRF4 = 0.006100472
                dblDRF5 = 0.0015949000000000002
                dblDRF6 = 0.28211053
                dblDRF7 = 0.01038102
                dblDRF8 = 0.038725344
                dblDRF9 = 0.009915891000000001
                dblDRF10 = 0.029983325999999998
                dblDRF11 = 0.16916379
                dblDRF12 = 0.019522710999999998
                dblDRF13 = 0.073543734
                dblDRF14 = 0.018830112
                dblDRF15 = 0.05662223699999999
                dblDRF16 = 0.019480849999999997
                dblDRF17 = 0.034917904
                dblDRF18 = 0.033051261
                dblDRF19 = 0.00630785
                dblDRF20 = 0.019104720000000002
                dblDRF21 = 0.27878942
                dblDRF22 = 0.039165728
                dblDRF23 = 0.025634333999999998
                dblDRF24 = 0.0005851999999999999
                dblDRF25 = 0.00825077
                dblDRF26 = 0.018124302
                dblDRF27 = 0.05668032
                dblDRF28 = 0.13091424000000002
                dblDRF29 = 0.00864501
                ' The total is about 1.396648. The largest shares are about 0.202 at 0.60931 (slot
                ' 6), 0.200 at 1.76449 (slot 21), 0.121 at 1.12029 (slot 11) and 0.094 at 0.35192
                ' (slot 28).
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6 + dblDRF7 + dblDRF8 + dblDRF9 + dblDRF10 + dblDRF11 +
                    dblDRF12 + dblDRF13 + dblDRF14 + dblDRF15 + dblDRF16 + dblDRF17 + dblDRF18 +
                    dblDRF19 + dblDRF20 + dblDRF21 + dblDRF22 + dblDRF23 + dblDRF24 +
                    dblDRF25 + dblDRF26 + dblDRF27 + dblDRF28 + dblDRF29
                ' Energies rise from slot 1 to slot 23 (2.11854), then start again at 0.0532 in
                ' slot 24 and rise to 0.78591 in slot 29. Slots 24 to 29 together hold about
                ' 0.160. Their SF and BF values must follow these slot numbers, not energy rank.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.08107) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.08378) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0947) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.18599) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.389) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.60931) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6 +
                    dblDRF7 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.66545) * dblWorkDistance * 0.00129)) * dblSF7 * dblBF7 +
                    dblDRF8 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.76836) * dblWorkDistance * 0.00129)) * dblSF8 * dblBF8 +
                    dblDRF9 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.80617) * dblWorkDistance * 0.00129)) * dblSF9 * dblBF9 +
                    dblDRF10 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.93406) * dblWorkDistance * 0.00129)) * dblSF10 * dblBF10 +
                    dblDRF11 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.12029) * dblWorkDistance * 0.00129)) * dblSF11 * dblBF11 +
                    dblDRF12 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.15519) * dblWorkDistance * 0.00129)) * dblSF12 * dblBF12 +
                    dblDRF13 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.23811) * dblWorkDistance * 0.00129)) * dblSF13 * dblBF13 +
                    dblDRF14 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.28096) * dblWorkDistance * 0.00129)) * dblSF14 * dblBF14 +
                    dblDRF15 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.37767) * dblWorkDistance * 0.00129)) * dblSF15 * dblBF15 +
                    dblDRF16 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.4015) * dblWorkDistance * 0.00129)) * dblSF16 * dblBF16 +
                    dblDRF17 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.40798) * dblWorkDistance * 0.00129)) * dblSF17 * dblBF17 +
                    dblDRF18 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.50919) * dblWorkDistance * 0.00129)) * dblSF18 * dblBF18 +
                    dblDRF19 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.5385) * dblWorkDistance * 0.00129)) * dblSF19 * dblBF19 +
                    dblDRF20 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.66128) * dblWorkDistance * 0.00129)) * dblSF20 * dblBF20 +
                    dblDRF21 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.76449) * dblWorkDistance * 0.00129)) * dblSF21 * dblBF21 +
                    dblDRF22 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.84744) * dblWorkDistance * 0.00129)) * dblSF22 * dblBF22 +
                    dblDRF23 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(2.11854) * dblWorkDistance * 0.00129)) * dblSF23 * dblBF23 +
                    dblDRF24 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0532) * dblWorkDistance * 0.00129)) * dblSF24 * dblBF24 +
                    dblDRF25 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.07711) * dblWorkDistance * 0.00129)) * dblSF25 * dblBF25 +
                    dblDRF26 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.24198) * dblWorkDistance * 0.00129)) * dblSF26 * dblBF26 +
                    dblDRF27 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.29521) * dblWorkDistance * 0.00129)) * dblSF27 * dblBF27 +
                    dblDRF28 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.35192) * dblWorkDistance * 0.00129)) * dblSF28 * dblBF28 +
                    dblDRF29 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.78591) * dblWorkDistance * 0.00129)) * dblSF29 * dblBF29
            Case "Th-228"
                ' Sum about 0.00187511. The 0.0844 line carries about 0.536.
                dblDRF1 = 0.0010043600000000001
                dblDRF2 = 0.00014741439999999998
                dblDRF3 = 0.00013392785
                dblDRF4 = 0.000589407
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' The 0.2159 line carries about 0.314. The 0.13162 and 0.16637 lines hold about
                ' 0.079 and 0.071.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0844) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.13162) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.16637) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.2159) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "Th-230"
                ' Sum 0.000349372. The 0.06773 line carries about 0.737.
                dblDRF1 = 0.000257374
                dblDRF2 = 6.462E-05
                dblDRF3 = 2.7377999999999998E-05
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3
                ' The 0.1436 line carries about 0.185 and the 0.2535 line about 0.078.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.06773) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.1436) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.2535) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3
            Case "Th-232"
                ' Single line at 0.059. The weight cancels.
                dblDRF1 = 0.00011209999999999999
                dblDRFSum = dblDRF1
                ' The transmission at 0.059 times dblSF1 × dblBF1 is the whole result.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.059) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1
            Case "Pa-233"
                ' Twelve lines summing to about 0.207551. The 0.31217 line carries about 0.581.
                dblDRF1 = 0.0010474206
                dblDRF2 = 0.0017102358
                dblDRF3 = 0.0102794244
                dblDRF4 = 0.017324383999999998
                dblDRF5 = 0.0023850936000000002
                dblDRF6 = 0.0045743478
                dblDRF7 = 0.0018196755000000002
                dblDRF8 = 0.019882507999999997
                dblDRF9 = 0.12049762
                dblDRF10 = 0.015234207
                dblDRF11 = 0.0055408179999999994
                dblDRF12 = 0.007255012000000001
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6 + dblDRF7 + dblDRF8 + dblDRF9 + dblDRF10 + dblDRF11 + dblDRF12
                ' After the 0.31217 line, the shares are about 0.096 at 0.30034, 0.083 at 0.098434
                ' and 0.073 at 0.34081. The seven lines below 0.115 together hold about 0.189.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.075354) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.086814) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.094654) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.098434) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.110421) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.111298) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6 +
                    dblDRF7 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.114445) * dblWorkDistance * 0.00129)) * dblSF7 * dblBF7 +
                    dblDRF8 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.30034) * dblWorkDistance * 0.00129)) * dblSF8 * dblBF8 +
                    dblDRF9 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.31217) * dblWorkDistance * 0.00129)) * dblSF9 * dblBF9 +
                    dblDRF10 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.34081) * dblWorkDistance * 0.00129)) * dblSF10 * dblBF10 +
                    dblDRF11 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.39862) * dblWorkDistance * 0.00129)) * dblSF11 * dblBF11 +
                    dblDRF12 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.41576) * dblWorkDistance * 0.00129)) * dblSF12 * dblBF12
            ' The first four weights and energies repeat the Th-228 case exactly; editing one case
            ' does not change the other. With the two added lines the sum is about 0.0122183, so
            ' the 0.269 line carries about 0.837 and the four shared lines together about 0.153.
            Case "U-232"
                ' These four assignments match Th-228 digit for digit, and the formula below gives
                ' them the same energies in the same slots 1 to 4.
                dblDRF1 = 0.0010043600000000001
                dblDRF2 = 0.00014741439999999998
                dblDRF3 = 0.00013392785
                dblDRF4 = 0.000589407
                dblDRF5 = 0.00012117
                dblDRF6 = 0.010222
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6
                ' Slot 5 holds 0.0577, which is lower than the energies in slots 1 to 4, so pairs
                ' 5 and 6 follow the two added lines rather than energy rank. Worked example at
                ' dblWorkDistance 0 with all BF at 1: dblSF6 = 0.5 and the other SF at 1 give
                ' about 0.1634 + 0.8366 × 0.5 ≈ 0.582.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0844) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.13162) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.16637) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.2159) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0577) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.269) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6
            Case "U-235"
                ' Sum 0.13271062. The 0.18572 line carries about 0.756.
                dblDRF1 = 0.015094799999999998
                dblDRF2 = 0.00767745
                dblDRF3 = 0.10028880000000001
                dblDRF4 = 0.00964957
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' The other shares are about 0.114 at 0.14376, 0.058 at 0.16335 and 0.073 at
                ' 0.20531.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.14376) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.16335) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.18572) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.20531) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "U-236"
                ' Single line at 0.11275. The weight cancels.
                dblDRF1 = 2.14225E-05
                dblDRFSum = dblDRF1
                ' The transmission at 0.11275 times dblSF1 × dblBF1 is the whole result.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.11275) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1
            Case "U-238"
                ' Thirty-three lines, the most of any case, using weights and SF/BF fields 1 to
                ' 33. Positions 6 (0.9985), 27 (0.1339) and 29 (0.76638) break ascending energy
                ' order, so their SF/BF values must follow position. The largest weights sit at
                ' 0.88324, 0.925 and 0.946.
                dblDRF1 = 0.001953
                dblDRF2 = 0.01467385
                dblDRF3 = 0.02470844
                dblDRF4 = 0.0094905
                dblDRF5 = 0.003591
                dblDRF6 = 0.031952
                dblDRF7 = 0.023634
                dblDRF8 = 0.0045816
                dblDRF9 = 0.013180500000000001
                dblDRF10 = 0.0062305
                dblDRF11 = 0.008784321
                dblDRF12 = 0.00912665
                dblDRF13 = 0.067201
                dblDRF14 = 0.02516508
                dblDRF15 = 0.01602393
                dblDRF16 = 0.05060391
                dblDRF17 = 0.015301885999999999
                dblDRF18 = 0.009356613000000001
                dblDRF19 = 0.02053938
                dblDRF20 = 0.02030616
                dblDRF21 = 0.0342578
                dblDRF22 = 0.17488152
                dblDRF23 = 0.029116907999999997
                dblDRF24 = 0.1554
                dblDRF25 = 0.1419
                dblDRF26 = 0.04411349999999999
                dblDRF27 = 0.0034813999999999995
                dblDRF28 = 0.001285898
                dblDRF29 = 0.0022531571999999996
                dblDRF30 = 0.0083786211
                dblDRF31 = 0.0001888125
                dblDRF32 = 0.00036483930000000004
                dblDRF33 = 0.00031501799999999997
                ' The total is about 0.972342. The three largest lines hold about 0.180, 0.160 and
                ' 0.146, together about 0.486. The next largest are 0.5695 at about 0.069 and
                ' 0.73339 at about 0.052.
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6 + dblDRF7 + dblDRF8 + dblDRF9 + dblDRF10 + dblDRF11 +
                    dblDRF12 + dblDRF13 + dblDRF14 + dblDRF15 + dblDRF16 + dblDRF17 + dblDRF18 + dblDRF19 + dblDRF20 + dblDRF21 + dblDRF22 + dblDRF23 +
                    dblDRF24 + dblDRF25 + dblDRF26 + dblDRF27 + dblDRF28 + dblDRF29 + dblDRF30 + dblDRF31 + dblDRF32 + dblDRF33
                ' Each call runs all 33 terms, so InterpolateMuenAir is called 33 times for this
                ' isotope. Slots 28 and 32 pass the nearly equal energies 1.7377 and 1.73733 but
                ' keep separate SF/BF pairs. Slot 6 (0.9985) carries about 0.033 of the weight.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.063) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.09467) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.09844) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.111) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.114) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.9985) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6 +
                    dblDRF7 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.1313) * dblWorkDistance * 0.00129)) * dblSF7 * dblBF7 +
                    dblDRF8 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.15272) * dblWorkDistance * 0.00129)) * dblSF8 * dblBF8 +
                    dblDRF9 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.22725) * dblWorkDistance * 0.00129)) * dblSF9 * dblBF9 +
                    dblDRF10 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.24922) * dblWorkDistance * 0.00129)) * dblSF10 * dblBF10 +
                    dblDRF11 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.29379) * dblWorkDistance * 0.00129)) * dblSF11 * dblBF11 +
                    dblDRF12 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.3695) * dblWorkDistance * 0.00129)) * dblSF12 * dblBF12 +
                    dblDRF13 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.5695) * dblWorkDistance * 0.00129)) * dblSF13 * dblBF13 +
                    dblDRF14 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.69903) * dblWorkDistance * 0.00129)) * dblSF14 * dblBF14 +
                    dblDRF15 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.7059) * dblWorkDistance * 0.00129)) * dblSF15 * dblBF15 +
                    dblDRF16 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.73339) * dblWorkDistance * 0.00129)) * dblSF16 * dblBF16 +
                    dblDRF17 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.74281) * dblWorkDistance * 0.00129)) * dblSF17 * dblBF17 +
                    dblDRF18 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.78627) * dblWorkDistance * 0.00129)) * dblSF18 * dblBF18 +
                    dblDRF19 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.7961) * dblWorkDistance * 0.00129)) * dblSF19 * dblBF19 +
                    dblDRF20 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.8058) * dblWorkDistance * 0.00129)) * dblSF20 * dblBF20 +
                    dblDRF21 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.8315) * dblWorkDistance * 0.00129)) * dblSF21 * dblBF21 +
                    dblDRF22 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.88324) * dblWorkDistance * 0.00129)) * dblSF22 * dblBF22 +
                    dblDRF23 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.89867) * dblWorkDistance * 0.00129)) * dblSF23 * dblBF23 +
                    dblDRF24 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.925) * dblWorkDistance * 0.00129)) * dblSF24 * dblBF24 +
                    dblDRF25 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.946) * dblWorkDistance * 0.00129)) * dblSF25 * dblBF25 +
                    dblDRF26 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.9803) * dblWorkDistance * 0.00129)) * dblSF26 * dblBF26 +
                    dblDRF27 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.1339) * dblWorkDistance * 0.00129)) * dblSF27 * dblBF27 +
                    dblDRF28 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.7377) * dblWorkDistance * 0.00129)) * dblSF28 * dblBF28 +
                    dblDRF29 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.76638) * dblWorkDistance * 0.00129)) * dblSF29 * dblBF29 +
                    dblDRF30 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.00103) * dblWorkDistance * 0.00129)) * dblSF30 * dblBF30 +
                    dblDRF31 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.5105) * dblWorkDistance * 0.00129)) * dblSF31 * dblBF31 +
                    dblDRF32 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.73733) * dblWorkDistance * 0.00129)) * dblSF32 * dblBF32 +
                    dblDRF33 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(1.8315) * dblWorkDistance * 0.00129)) * dblSF33 * dblBF33
            Case "Np-237"
                ' Sum 0.01694922. The 0.08649 line carries about 0.668.
                dblDRF1 = 0.01133019
                dblDRF2 = 0.001679678
                dblDRF3 = 0.0028377520000000002
                dblDRF4 = 0.0011016
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' The other shares are about 0.099 at 0.09229, 0.167 at 0.09587 and 0.065 at
                ' 0.108.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.08649) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.09229) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.09587) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.108) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "Pu-238"
                ' Sum about 1.668753E-05, giving about 0.989 at 0.04345. 0.0139 is the lowest
                ' energy passed to InterpolateMuenAir in this method.
                dblDRF1 = 1.6511E-05
                dblDRF2 = 1.7653E-07
                dblDRFSum = dblDRF1 + dblDRF2
                ' The 0.0139 line carries about 0.011. Worked example at dblWorkDistance 0 with
                ' all BF at 1: dblSF1 = 0.5 and dblSF2 = 1 give about 0.98942 × 0.5 + 0.01058 ≈
                ' 0.505.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.04345) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0139) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            Case "Pu-239"
                ' Weights are near 1E-05, but only their ratios matter. The sum is about
                ' 3.09244E-05 and the 0.05162 line carries about 0.347.
                dblDRF1 = 1.073696E-05
                dblDRF2 = 8.01536E-06
                dblDRF3 = 5.925316000000001E-06
                dblDRF4 = 6.246719E-06
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4
                ' The other shares are about 0.259 at 0.12928, 0.192 at 0.37502 and 0.202 at
                ' 0.41369, so all four SF/BF pairs matter.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.05162) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.12928) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.37502) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.41369) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4
            Case "Am-241"
                ' Sum 0.0220342908. The 0.0595412 line is about 0.970 of the weight.
                dblDRF1 = 0.0006590000000000001
                dblDRF2 = 0.0213752908
                dblDRFSum = dblDRF1 + dblDRF2
                ' The 0.02636 line carries about 0.030. Worked example at dblWorkDistance 0 with
                ' all BF at 1: dblSF2 = 0.1 and dblSF1 = 1 give about 0.0299 + 0.9701 × 0.1 ≈
                ' 0.127.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.02636) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.0595412) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2
            Case "Cm-243"
                ' Eight lines summing to about 0.119210. The 0.277599 line carries about 0.326,
                ' the 0.228183 line about 0.203 and the 0.103734 line about 0.192.
                dblDRF1 = 0.0143316
                dblDRF2 = 0.02289075
                dblDRF3 = 0.0031859076
                dblDRF4 = 0.0063185892
                dblDRF5 = 0.002531319
                dblDRF6 = 0.0069008737
                dblDRF7 = 0.024187398
                dblDRF8 = 0.03886386
                dblDRFSum = dblDRF1 + dblDRF2 + dblDRF3 + dblDRF4 + dblDRF5 + dblDRF6 + dblDRF7 + dblDRF8
                ' The remaining shares are about 0.120 at 0.099525, 0.058 at 0.209753, 0.053 at
                ' 0.117228, 0.027 at 0.116244 and 0.021 at 0.120539. The eight shares add to 1
                ' within rounding.
                dblAlaraShieldFactor = dblDRF1 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.099525) * dblWorkDistance * 0.00129)) * dblSF1 * dblBF1 +
                    dblDRF2 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.103734) * dblWorkDistance * 0.00129)) * dblSF2 * dblBF2 +
                    dblDRF3 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.116244) * dblWorkDistance * 0.00129)) * dblSF3 * dblBF3 +
                    dblDRF4 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.117228) * dblWorkDistance * 0.00129)) * dblSF4 * dblBF4 +
                    dblDRF5 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.120539) * dblWorkDistance * 0.00129)) * dblSF5 * dblBF5 +
                    dblDRF6 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.209753) * dblWorkDistance * 0.00129)) * dblSF6 * dblBF6 +
                    dblDRF7 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.228183) * dblWorkDistance * 0.00129)) * dblSF7 * dblBF7 +
                    dblDRF8 / dblDRFSum * System.Math.Exp(-(InterpolateMuenAir(0.277599) * dblWorkDistance * 0.00129)) * dblSF8 * dblBF8

        End Select

    End Sub

End Class
