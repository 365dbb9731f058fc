#Region "Imports"
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices
#End Region

Partial Friend Class frmRad
    Inherits System.Windows.Forms.Form

#Region "Excel logging of the gamma, beta and bremsstrahlung tabs"
    ''' <summary>
    ''' Logs one tab's results to its own Excel workbook, on the pattern of cmdStartExcelDecay_Click:
    ''' the Start button's caption is the state. "Start Excel" creates the workbook and writes the
    ''' two header rows, "Add to Excel" appends strRow below them, and "Open Excel", set after a
    ''' failure, matches neither.
    ''' </summary>
    Private Sub LogToExcel(ByVal cmdStart As Button, ByVal cmdShow As Button, ByRef objApp As Excel.Application, ByRef objWbook As Excel.Workbook, ByRef objWsheet As Excel.Worksheet, ByRef intRowCount As Integer, ByVal strTab As String, ByVal strHeader1() As String, ByVal strHeader2() As String, ByVal strRow() As String)
        Dim intRow As Integer, intCol As Integer
        Try
            ' Every piece of state is a ByRef argument, so each tab's handler passes its own
            ' application, workbook, sheet and row-counter fields, and later clicks write to the
            ' objects created on the first click.
            If cmdStart.Text = "Start Excel" Then
                cmdStart.Text = "Add to Excel"
                cmdShow.Enabled = True
                objApp = New Excel.Application
                objWbook = objApp.Workbooks.Add
                objWsheet = objWbook.ActiveSheet
                ' The loop bound comes from strHeader2 while strHeader1 is read at the same index,
                ' so strHeader1 must be at least as long. Each caller passes two header arrays and
                ' a row of equal length: 11 for gamma, 9 for beta and 14 for bremsstrahlung.
                For intCol = 1 To strHeader2.Length
                    objWsheet.Cells(1, intCol).Value = strHeader1(intCol - 1)
                    objWsheet.Cells(2, intCol).Value = strHeader2(intCol - 1)
                    For intRow = 1 To 2
                        objWsheet.Cells(intRow, intCol).Font.Bold = True
                        objWsheet.Cells(intRow, intCol).Font.Name = "Arial"
                        objWsheet.Cells(intRow, intCol).HorizontalAlignment = Excel.XlHAlign.xlHAlignCenter
                    Next
                Next
                ' The click that creates the workbook writes only the headers and ignores strRow.
                ' Data rows start at 3, directly under the two header rows.
                intRowCount = 3
            ElseIf cmdStart.Text = "Add to Excel" Then
                objWsheet.Rows(intRowCount).Select()
                For intCol = 1 To strRow.Length
                    objWsheet.Cells(intRowCount, intCol).Font.Name = "Arial"
                    objWsheet.Cells(intRowCount, intCol).Value = strRow(intCol - 1)
                Next
                ' The blank cell and the credit line go one and two rows below the new data, but
                ' the counter moves by only one, so the next row overwrites the blank one. For
                ' example, the first add fills row 3, clears row 4 and writes the credit on row 5.
                ' The second add fills row 4, clears row 5 and moves the credit to row 6.
                objWsheet.Cells(intRowCount + 1, 1).Value = ""
                objWsheet.Cells(intRowCount + 2, 1).Value = "Calculated by Rad Pro Calculator, version 3.0"
                intRowCount = intRowCount + 1
            End If
        Catch eError As Exception
            ' Any exception from either branch lands here, including one raised while Excel is
            ' first being created.
            MessageBox.Show("Excel was closed and is no longer available.  This is normal behavior for Excel objects, not a bug.  To use Excel again on the " & strTab & " calculator, exit Rad Pro Calculator then restart the program.  Extended Error Message: " & eError.Message, "Excel Object Was Killed!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' With this caption neither branch runs, so later Start clicks on this tab do nothing
            ' and the Show button stays disabled.
            cmdStart.Text = "Open Excel"
            cmdShow.Enabled = False
            Try
                ' Cleanup has its own Try because Excel may already be gone. Only a COMException
                ' is caught there.
                If objApp IsNot Nothing AndAlso Not (objApp.Workbooks Is Nothing) Then
                    objApp.Visible = True
                    ' The ByRef workbook and worksheet arguments serve as the loop variables, so
                    ' the caller's fields are overwritten and set to Nothing as each object is
                    ' released.
                    For Each objWbook In objApp.Workbooks
                        For Each objWsheet In objWbook.Worksheets
                            Marshal.ReleaseComObject(objWsheet)
                            objWsheet = Nothing
                        Next
                        ' Each workbook is closed without saving, so any logged rows the user has
                        ' not saved are discarded.
                        objWbook.Close(False)
                        Marshal.ReleaseComObject(objWbook)
                        objWbook = Nothing
                    Next
                    objApp.Workbooks.Close()
                End If
                ' Quit runs whenever the application object exists, even when its Workbooks
                ' collection was Nothing.
                If objApp IsNot Nothing Then objApp.Quit()
            Catch eCleanup As COMException
                ' Excel is no longer reachable, so there is nothing left to close.
            End Try
        End Try
    End Sub

    Private Sub cmdStartExcelGamma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStartExcelGamma.Click
        ' Row values follow the header columns one for one. With shielding off, the material
        ' column reads "None" and the thickness and units columns are blank.
        LogToExcel(cmdStartExcelGamma, cmdShowWorkbookGamma, objAppGamma, objWbookGamma, objWsheetGamma, intGammaRowCount, "gamma", _
            New String() {"Item", "", "Entered", "", "Entered", "", "Shield", "Shield", "", "Calculated", ""}, _
            New String() {"ID", "Isotope", "Value", "Units", "Value", "Units", "Material", "Thickness", "Units", "Value", "Units"}, _
            New String() {txtGammaID.Text, cboIsotopeSelect.Text, txtEnterActivity.Text, lblActivity.Text, txtEnterDistance.Text, lblDistance.Text, IIf(chkAddShielding.Checked, cboShieldMaterial.Text, "None"), IIf(chkAddShielding.Checked, txtShieldThickness.Text, ""), IIf(chkAddShielding.Checked, lblShieldThicknessUnits.Text, ""), txtAnswer.Text, lblAnswer2.Text})
    End Sub

    Private Sub cmdStartExcelBeta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStartExcelBeta.Click
        ' The geometry column takes the caption of optBetaGeometry1 when it is checked, and
        ' otherwise the caption of optBetaGeometry0.
        LogToExcel(cmdStartExcelBeta, cmdShowWorkbookBeta, objAppBeta, objWbookBeta, objWsheetBeta, intBetaRowCount, "beta", _
            New String() {"Item", "", "", "Entered", "", "", "", "Calculated", ""}, _
            New String() {"ID", "Isotope", "Geometry", "Value", "Units", "Distance", "Units", "Value", "Units"}, _
            New String() {txtBetaID.Text, cboBetaIsotopes.Text, IIf(optBetaGeometry1.Checked, optBetaGeometry1.Text, optBetaGeometry0.Text), txtEnterBetaActivity.Text, lblBetaActivityUnits.Text, txtEnterBetaDistance.Text, lblBetaDistanceUnits.Text, txtBetaAnswer.Text, lblBetaAnswer2.Text})
    End Sub

    Private Sub cmdStartExcelBrem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStartExcelBrem.Click
        ' The beta shield columns are always filled. The X-ray shield columns follow
        ' chkAddXRayShielding the same way the gamma tab follows chkAddShielding.
        LogToExcel(cmdStartExcelBrem, cmdShowWorkbookBrem, objAppBrem, objWbookBrem, objWsheetBrem, intBremRowCount, "bremsstrahlung", _
            New String() {"Item", "", "", "", "", "", "Beta", "Beta", "", "X-Ray", "X-Ray", "", "Calculated", ""}, _
            New String() {"ID", "Isotope", "Activity", "Units", "Distance", "Units", "Shield", "Thickness", "Units", "Shield", "Thickness", "Units", "Dose-Rate", "Units"}, _
            New String() {txtBremID.Text, cboBremIsotopes.Text, txtBremEnterActivity.Text, lblBremActivity.Text, txtBremEnterDistance.Text, lblBremDistance.Text, cboBetaShieldMaterial.Text, txtBetaShieldThickness.Text, lblBetaShieldThicknessUnits.Text, IIf(chkAddXRayShielding.Checked, cboXRayShieldMaterial.Text, "None"), IIf(chkAddXRayShielding.Checked, txtXRayShieldThickness.Text, ""), IIf(chkAddXRayShielding.Checked, lblXRayShieldThicknessUnits.Text, ""), txtBremAnswer.Text, lblBremAnswer2.Text})
    End Sub

    ''' <summary>
    ''' Shows the tab's Excel application, which the Start click created.
    ''' </summary>
    Private Sub cmdShowWorkbookDecay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShowWorkbookDecay.Click
        objAppDecay.Visible = True
    End Sub

    Private Sub cmdShowWorkbookGamma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShowWorkbookGamma.Click
        ' LogToExcel enables this button only after it creates objAppGamma, and disables it again
        ' after a failure. The beta and bremsstrahlung buttons below work the same way.
        objAppGamma.Visible = True
    End Sub

    Private Sub cmdShowWorkbookBeta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShowWorkbookBeta.Click
        objAppBeta.Visible = True
    End Sub

    Private Sub cmdShowWorkbookBrem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShowWorkbookBrem.Click
        objAppBrem.Visible = True
    End Sub
#End Region

End Class
