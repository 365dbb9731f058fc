' Formats a calculated Double as display text, choosing the layout from the option buttons and
' places list on fFormat. The first checked branch wins, values outside the magnitude bounds
' become "Overflow", and if no branch matches, the plain CStr text is returned.
Option Strict Off
Option Explicit On
Partial Friend Class frmRad
Inherits System.Windows.Forms.Form
#Region "Code for main display"
	
    Public Function MyDisplay(ByRef dResult As Double) As String
        'Display the revived answer
        Const cUnranged As String = "Overflow"
        ' This CStr text is kept when no format option matches, or when a branch below assigns
        ' nothing.
        MyDisplay = CStr(dResult)
        ' Automatic ignores the places options, which only Decimal uses.
        If fFormat.optFormat0.Checked Then
            'Standard
            If dResult > 9999 Or dResult < 0.001 Then
                MyDisplay = dResult.ToString("E")
            Else
                If dResult < 1.0E-309 Or dResult > 1.0E+308 Then
                    MyDisplay = cUnranged
                Else
                    MyDisplay = dResult.ToString()
                End If
            End If
        ElseIf fFormat.optFormat1.Checked Then
            'Scientific
            If (dResult <> 0 And System.Math.Abs(dResult) < 1.0E-309) Or System.Math.Abs(dResult) > 1.0E+308 Then
                MyDisplay = cUnranged
            Else
                ' "E" keeps six decimals in the mantissa, so 12345 becomes "1.234500E+004".
                MyDisplay = dResult.ToString("E")
            End If
        ElseIf fFormat.optFormat3.Checked Then
            'Scientific
            If (dResult <> 0 And System.Math.Abs(dResult) < 1.0E-309) Or System.Math.Abs(dResult) > 1.0E+308 Then
                MyDisplay = cUnranged
            Else
                ' "e2" keeps two decimals in lowercase, so 12345 becomes "1.23e+004".
                MyDisplay = dResult.ToString("e2")
            End If
        ElseIf fFormat.optFormat2.Checked And fFormat.optPlaces0.Checked Then
            'General
            If (dResult <> 0 And System.Math.Abs(dResult) < 1.0E-309) Or System.Math.Abs(dResult) > 1.0E+308 Then
                MyDisplay = cUnranged
            Else
                ' Negative values count as below 1E-14 here, so they always take the exponent
                ' form.
                If dResult < 0.00000000000001 Or dResult > 100000000000000 Then
                    MyDisplay = dResult.ToString("E")
                ElseIf dResult >= 1 Then
                    MyDisplay = dResult.ToString()
                ElseIf dResult < 1 Then
                    ' "G" drops trailing zeros, so 0.25 shows as "0.25".
                    MyDisplay = dResult.ToString("G")
                Else
                    ' Only NaN gets here, because every ordered comparison with NaN is false; this
                    ' test is false as well, so the CStr text stays.
                    If dResult < 1.0E-309 Or dResult > 1.0E+308 Then
                        MyDisplay = cUnranged
                    End If
                End If
            End If
        ElseIf fFormat.optFormat2.Checked And fFormat.optPlaces1.Checked Then
            'Genreal and precices
            If (dResult <> 0 And System.Math.Abs(dResult) < 1.0E-309) Or System.Math.Abs(dResult) > 1.0E+308 Then
                MyDisplay = cUnranged
            Else
                If dResult < 0.00000000000001 Or dResult > 100000000000000 Then
                    MyDisplay = dResult.ToString("E")
                Else
                    Dim dTemp As Double
                    ' With Option Strict Off, the combo text is compared numerically with each
                    ' Case. A number outside 0 to 9 matches nothing and leaves the CStr text.
                    Select Case fFormat.cboPlaces.Text
                        Case 0
                            ' Math.Round uses round-half-to-even by default, so 2.5 becomes 2 and
                            ' 3.5 becomes 4.
                            dTemp = System.Math.Round(dResult, 0)
                            MyDisplay = dTemp.ToString("G")
                        Case 1
                            dTemp = System.Math.Round(dResult, 1)
                            ' Rounding first and then using "G" hides trailing zeros, so 3.10
                            ' shows as "3.1" rather than padding to the chosen places.
                            MyDisplay = dTemp.ToString("G")
                        Case 2
                            dTemp = System.Math.Round(dResult, 2)
                            MyDisplay = dTemp.ToString("G")
                        Case 3
                            dTemp = System.Math.Round(dResult, 3)
                            MyDisplay = dTemp.ToString("G")
                        Case 4
                            dTemp = System.Math.Round(dResult, 4)
                            MyDisplay = dTemp.ToString("G")
                        Case 5
                            dTemp = System.Math.Round(dResult, 5)
                            MyDisplay = dTemp.ToString("G")
                        Case 6
                            dTemp = System.Math.Round(dResult, 6)
                            MyDisplay = dTemp.ToString("G")
                        Case 7
                            dTemp = System.Math.Round(dResult, 7)
                            MyDisplay = dTemp.ToString("G")
                        Case 8
                            dTemp = System.Math.Round(dResult, 8)
                            MyDisplay = dTemp.ToString("G")
                        Case 9
                            dTemp = System.Math.Round(dResult, 9)
                            MyDisplay = dTemp.ToString("G")
                    End Select
                End If
            End If
        End If
    End Function
#End Region
End Class
