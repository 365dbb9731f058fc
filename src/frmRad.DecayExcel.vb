' Exports decay calculator results to an Excel workbook through one button whose caption doubles
' as its state. The first click starts Excel, adds a workbook, writes two bold, centred header
' rows and sets the next data row to 3. Each later click appends the form's current inputs and
' result as one row under those headers. The column layout depends on which calculation button is
' visible (half-life versus compare-activity) and whether the date-only or date-and-time entry is
' showing. The Excel objects and the row counter are form fields that persist between clicks, so
' the header click must come before any append. If any Excel call throws, the handler reports it,
' releases the COM objects and quits that Excel instance.
#Region "Imports"

Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices
#End Region

Partial Friend Class frmRad
    Inherits System.Windows.Forms.Form

#Region "Windows Code"

    ''' <summary>
    ''' Chooses the layout by checking cmdCompHLife.Visible before cmdCompActivity.Visible, so if
    ''' both were visible the half-life layout would be used. Within each layout,
    ''' cmdDateTime.Visible is checked before cmdDate.Visible. If neither calculation button is
    ''' visible, nothing is written.
    ''' </summary>
    Private Sub cmdStartExcelDecay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStartExcelDecay.Click
        'This subroutine sends the output to Excel, but does not offer it to the user for saving.

        'Starts the Excel object at runtime
        Try
            ' Disables the mode and calculation buttons on every click, header or append. This
            ' keeps the Visible checks below picking the same column layout that the header rows
            ' were written for.
            cmdDateTime.Enabled = False
            cmdDate.Enabled = False
            cmdCompHLife.Enabled = False
            cmdCompActivity.Enabled = False
            If cmdCompHLife.Visible = True Then
                ' The caption is the only record of whether the workbook exists. Any caption other
                ' than these two, such as the one the error handler sets, matches neither branch,
                ' and the click then writes nothing.
                If cmdStartExcelDecay.Text = "Start Excel" Then
                    cmdStartExcelDecay.Text = "Add to Excel"
                    cmdShowWorkbookDecay.Enabled = True
                    ' Creates a new Excel process and workbook each time this branch runs. The
                    ' references are kept in form fields so later "Add to Excel" clicks write to
                    ' the same sheet.
                    objAppDecay = New Excel.Application
                    objWbookDecay = objAppDecay.Workbooks.Add
                    objWSheetDecay = objWbookDecay.ActiveSheet
                    ' Data rows start below the two header rows.
                    intDecayRowCount = 3
                    ' Date-only layout: ten columns, with both dates in single cells G and H,
                    ' which are widened to fit. Row 1 and row 2 together form two-line headings;
                    ' for example, G reads "Original" over "Date".
                    If cmdDateTime.Visible = True Then
                        objWSheetDecay.Columns("G").ColumnWidth = 11.5
                        objWSheetDecay.Columns("H").ColumnWidth = 11.5
                        objWSheetDecay.Cells(1, 1).Value = "Item"
                        objWSheetDecay.Cells(1, 4).Value = "Time"
                        objWSheetDecay.Cells(1, 5).Value = "Original"
                        objWSheetDecay.Cells(1, 6).Value = "Activity"
                        objWSheetDecay.Cells(1, 7).Value = "Original"
                        objWSheetDecay.Cells(1, 8).Value = "Calculation"
                        objWSheetDecay.Cells(1, 9).Value = "New"
                        objWSheetDecay.Cells(1, 10).Value = "Activity"
                        ' Selecting the row only moves Excel's selection; the cell values are set
                        ' directly on Cells.
                        objWSheetDecay.Rows(2).select()
                        objWSheetDecay.Cells(2, 1).Value = "ID"
                        objWSheetDecay.Cells(2, 2).Value = "Isotope"
                        objWSheetDecay.Cells(2, 3).Value = "Half-Life"
                        objWSheetDecay.Cells(2, 4).Value = "Units"
                        objWSheetDecay.Cells(2, 5).Value = "Activity"
                        objWSheetDecay.Cells(2, 6).Value = "Units"
                        objWSheetDecay.Cells(2, 7).Value = "Date"
                        objWSheetDecay.Cells(2, 8).Value = "Date"
                        objWSheetDecay.Cells(2, 9).Value = "Activity"
                        objWSheetDecay.Cells(2, 10).Value = "Units"
                    ElseIf cmdDate.Visible = True Then
                        ' Date-and-time layout: twelve columns, with the original and calculation
                        ' date and time each in their own column (G to J), so all four are
                        ' widened.
                        objWSheetDecay.Columns("G").ColumnWidth = 11.5
                        objWSheetDecay.Columns("H").ColumnWidth = 11.5
                        objWSheetDecay.Columns("I").ColumnWidth = 11.5
                        objWSheetDecay.Columns("J").ColumnWidth = 11.5
                        objWSheetDecay.Cells(1, 1).Value = "Item"
                        objWSheetDecay.Cells(1, 4).Value = "Time"
                        objWSheetDecay.Cells(1, 5).Value = "Original"
                        objWSheetDecay.Cells(1, 6).Value = "Activity"
                        objWSheetDecay.Cells(1, 7).Value = "Original"
                        objWSheetDecay.Cells(1, 8).Value = "Original"
                        objWSheetDecay.Cells(1, 9).Value = "Calculation"
                        objWSheetDecay.Cells(1, 10).Value = "Calculation"
                        objWSheetDecay.Cells(1, 11).Value = "New"
                        objWSheetDecay.Cells(1, 12).Value = "Activity"
                        objWSheetDecay.Rows(2).select()
                        objWSheetDecay.Cells(2, 1).Value = "ID"
                        objWSheetDecay.Cells(2, 2).Value = "Isotope"
                        objWSheetDecay.Cells(2, 3).Value = "Half-Life"
                        objWSheetDecay.Cells(2, 4).Value = "Units"
                        objWSheetDecay.Cells(2, 5).Value = "Activity"
                        objWSheetDecay.Cells(2, 6).Value = "Units"
                        objWSheetDecay.Cells(2, 7).Value = "Date"
                        objWSheetDecay.Cells(2, 8).Value = "Time"
                        objWSheetDecay.Cells(2, 9).Value = "Date"
                        objWSheetDecay.Cells(2, 10).Value = "Time"
                        objWSheetDecay.Cells(2, 11).Value = "Activity"
                        objWSheetDecay.Cells(2, 12).Value = "Units"
                    End If
                    intDecayRow = 1
                    intDecayCol = 1
                    intDecayRow = 1
                    ' Formats rows 1 and 2 across columns 1 to 12, which is the width of the
                    ' widest half-life layout. In the ten-column layout, columns 11 and 12 are
                    ' formatted but stay empty.
                    Do While intDecayRow <= 2
                        intDecayCol = 1
                        Do While intDecayCol <= 12
                            objWSheetDecay.Cells(intDecayRow, intDecayCol).font.bold = True
                            objWSheetDecay.Cells(intDecayRow, intDecayCol).font.name = "Arial"
                            objWSheetDecay.Cells(intDecayRow, intDecayCol).HorizontalAlignment = Excel.XlHAlign.xlHAlignCenter


                            intDecayCol = intDecayCol + 1
                        Loop
                        intDecayRow = intDecayRow + 1
                    Loop
                ElseIf cmdStartExcelDecay.Text = "Add to Excel" Then
                    ' Append path. intDecayRowCount is the next free data row. It starts at 3 and
                    ' moves down one per click.
                    objWSheetDecay.Rows(intDecayRowCount).select()
                    intDecayCol = 1
                    intDecayCol = 1
                    ' Sets Arial on the twelve cells of the new row before writing, so the data
                    ' matches the header font. Data cells are not bolded or centred.
                    Do While intDecayCol <= 12
                        objWSheetDecay.Cells(intDecayRowCount, intDecayCol).font.name = "Arial"
                        intDecayCol = intDecayCol + 1
                    Loop
                    If cmdDateTime.Visible = True Then
                        objWSheetDecay.Cells(intDecayRowCount, 1).Value = txtDecayID.Text
                        ' The isotope name comes from whichever of the combo box or free-text box
                        ' is visible. If neither is visible, column 2 is left blank.
                        If cboIsotopes.Visible = True Then
                            objWSheetDecay.Cells(intDecayRowCount, 2).Value = cboIsotopes.Text
                        ElseIf txtIsotope.Visible = True Then
                            objWSheetDecay.Cells(intDecayRowCount, 2).Value = txtIsotope.Text
                        End If
                        ' The half-life and activity units come from labels, so each row records
                        ' the units shown on the form when it was added.
                        objWSheetDecay.Cells(intDecayRowCount, 3).Value = txtHLife.Text
                        objWSheetDecay.Cells(intDecayRowCount, 4).Value = lblHLifeUnits.Text
                        objWSheetDecay.Cells(intDecayRowCount, 5).Value = txtOrigAct.Text
                        objWSheetDecay.Cells(intDecayRowCount, 6).Value = lblActivityUnits.Text
                        objWSheetDecay.Cells(intDecayRowCount, 7).Value = txtOrigDate.Text
                        objWSheetDecay.Cells(intDecayRowCount, 8).Value = txtCalcDate.Text
                        objWSheetDecay.Cells(intDecayRowCount, 9).Value = txtNewActivity.Text
                        objWSheetDecay.Cells(intDecayRowCount, 10).Value = lblActivityUnits.Text
                        'Increment the row count
                        objWSheetDecay.Rows(intDecayRowCount + 1).select()
                        ' Clears only column 1 of the row after the data. That removes the footer
                        ' line a previous click placed there, because the footer always sits two
                        ' rows below the newest data.
                        objWSheetDecay.Cells(intDecayRowCount + 1, 1).Value = ""
                        objWSheetDecay.Rows(intDecayRowCount + 2).select()
                        ' Worked example: on the first append the counter is 3, so data goes to
                        ' row 3, row 4 column 1 is cleared and the credit line goes to row 5. On
                        ' the next append the data goes to row 4 and the credit line to row 6.
                        objWSheetDecay.Cells(intDecayRowCount + 2, 1).Value = "Calculated by Rad Pro Calculator, version 3.0"
                        ' Advances by one, not three, so the next data row overwrites the blank
                        ' row rather than leaving a gap between entries.
                        intDecayRowCount = intDecayRowCount + 1
                    ElseIf cmdDate.Visible = True Then
                        ' Same row layout as above, with the original and calculation times
                        ' written into their own columns so the values line up with the
                        ' twelve-column header.
                        objWSheetDecay.Cells(intDecayRowCount, 1).Value = txtDecayID.Text
                        If cboIsotopes.Visible = True Then
                            objWSheetDecay.Cells(intDecayRowCount, 2).Value = cboIsotopes.Text
                        ElseIf txtIsotope.Visible = True Then
                            objWSheetDecay.Cells(intDecayRowCount, 2).Value = txtIsotope.Text
                        End If
                        objWSheetDecay.Cells(intDecayRowCount, 3).Value = txtHLife.Text
                        objWSheetDecay.Cells(intDecayRowCount, 4).Value = lblHLifeUnits.Text
                        objWSheetDecay.Cells(intDecayRowCount, 5).Value = txtOrigAct.Text
                        objWSheetDecay.Cells(intDecayRowCount, 6).Value = lblActivityUnits.Text
                        objWSheetDecay.Cells(intDecayRowCount, 7).Value = txtOrigDate.Text
                        objWSheetDecay.Cells(intDecayRowCount, 8).Value = txtOrigTime.Text
                        objWSheetDecay.Cells(intDecayRowCount, 9).Value = txtCalcDate.Text
                        objWSheetDecay.Cells(intDecayRowCount, 10).Value = txtCalcTime.Text
                        objWSheetDecay.Cells(intDecayRowCount, 11).Value = txtNewActivity.Text
                        objWSheetDecay.Cells(intDecayRowCount, 12).Value = lblActivityUnits.Text
                        'Increment the row count
                        objWSheetDecay.Rows(intDecayRowCount + 1).select()
                        objWSheetDecay.Cells(intDecayRowCount + 1, 1).Value = ""
                        objWSheetDecay.Rows(intDecayRowCount + 2).select()
                        objWSheetDecay.Cells(intDecayRowCount + 2, 1).Value = "Calculated by Rad Pro Calculator, version 3.0"
                        ' Same footer handling as the date-only case: data stays contiguous, and
                        ' the credit line trails two rows below the last data row.
                        intDecayRowCount = intDecayRowCount + 1
                    End If

                End If
            ElseIf cmdCompActivity.Visible = True Then
                'The calculations are for a compare activity procedure
                If cmdStartExcelDecay.Text = "Start Excel" Then
                    cmdStartExcelDecay.Text = "Add to Excel"
                    cmdShowWorkbookDecay.Enabled = True
                    ' Compare-activity mode also starts its own Excel instance and workbook and
                    ' reuses the same form fields. Only one sheet is tracked at a time.
                    objAppDecay = New Excel.Application
                    objWbookDecay = objAppDecay.Workbooks.Add
                    objWSheetDecay = objWbookDecay.ActiveSheet
                    ' Data rows start below the two header rows.
                    intDecayRowCount = 3
                    ' Date-only compare layout: ID, then the two dates (widened columns B and C),
                    ' then activity and unit pairs, then half-life and its units in columns 8 and
                    ' 9.
                    If cmdDateTime.Visible = True Then
                        objWSheetDecay.Columns("B").ColumnWidth = 11.5
                        objWSheetDecay.Columns("C").ColumnWidth = 11.5
                        objWSheetDecay.Cells(1, 1).Value = "Item"
                        objWSheetDecay.Cells(1, 2).Value = "Original"
                        objWSheetDecay.Cells(1, 3).Value = "New"
                        objWSheetDecay.Cells(1, 4).Value = "Original"
                        objWSheetDecay.Cells(1, 5).Value = "Activity"
                        objWSheetDecay.Cells(1, 6).Value = "New"
                        objWSheetDecay.Cells(1, 7).Value = "Activity"
                        objWSheetDecay.Cells(1, 9).Value = "Time"
                        objWSheetDecay.Rows(2).select()
                        objWSheetDecay.Cells(2, 1).Value = "ID"
                        objWSheetDecay.Cells(2, 2).Value = "Date"
                        objWSheetDecay.Cells(2, 3).Value = "Date"
                        objWSheetDecay.Cells(2, 4).Value = "Activity"
                        objWSheetDecay.Cells(2, 5).Value = "Units"
                        objWSheetDecay.Cells(2, 6).Value = "Activity"
                        objWSheetDecay.Cells(2, 7).Value = "Units"
                        objWSheetDecay.Cells(2, 8).Value = "Half-Life"
                        objWSheetDecay.Cells(2, 9).Value = "Units"
                    ElseIf cmdDate.Visible = True Then
                        ' Date-and-time compare layout: the original and new date and time take
                        ' columns B to E, which shifts the later columns right by two, to eleven
                        ' in total.
                        objWSheetDecay.Columns("B").ColumnWidth = 11.5
                        objWSheetDecay.Columns("C").ColumnWidth = 11.5
                        objWSheetDecay.Columns("D").ColumnWidth = 11.5
                        objWSheetDecay.Columns("E").ColumnWidth = 11.5
                        objWSheetDecay.Cells(1, 1).Value = "Item"
                        objWSheetDecay.Cells(1, 2).Value = "Original"
                        objWSheetDecay.Cells(1, 3).Value = "Original"
                        objWSheetDecay.Cells(1, 4).Value = "New"
                        objWSheetDecay.Cells(1, 5).Value = "New"
                        objWSheetDecay.Cells(1, 6).Value = "Original"
                        objWSheetDecay.Cells(1, 7).Value = "Activity"
                        objWSheetDecay.Cells(1, 8).Value = "New"
                        objWSheetDecay.Cells(1, 9).Value = "Activity"
                        objWSheetDecay.Cells(1, 11).Value = "Time"
                        objWSheetDecay.Rows(2).select()
                        objWSheetDecay.Cells(2, 1).Value = "ID"
                        objWSheetDecay.Cells(2, 2).Value = "Date"
                        objWSheetDecay.Cells(2, 3).Value = "Time"
                        objWSheetDecay.Cells(2, 4).Value = "Date"
                        objWSheetDecay.Cells(2, 5).Value = "Time"
                        objWSheetDecay.Cells(2, 6).Value = "Activity"
                        objWSheetDecay.Cells(2, 7).Value = "Units"
                        objWSheetDecay.Cells(2, 8).Value = "Activity"
                        objWSheetDecay.Cells(2, 9).Value = "Units"
                        objWSheetDecay.Cells(2, 10).Value = "Half-Life"
                        objWSheetDecay.Cells(2, 11).Value = "Units"
                    End If
                    intDecayRow = 1
                    intDecayCol = 1
                    intDecayRow = 1
                    Do While intDecayRow <= 2
                        intDecayCol = 1
                        ' The compare layout is at most eleven columns wide, so header formatting
                        ' and row font setting stop at column 11 here instead of 12.
                        Do While intDecayCol <= 11
                            objWSheetDecay.Cells(intDecayRow, intDecayCol).font.bold = True
                            objWSheetDecay.Cells(intDecayRow, intDecayCol).font.name = "Arial"
                            objWSheetDecay.Cells(intDecayRow, intDecayCol).HorizontalAlignment = Excel.XlHAlign.xlHAlignCenter


                            intDecayCol = intDecayCol + 1
                        Loop
                        intDecayRow = intDecayRow + 1
                    Loop
                ElseIf cmdStartExcelDecay.Text = "Add to Excel" Then
                    ' Append path for compare mode. It uses the same row counter and the same
                    ' footer scheme as the half-life mode.
                    objWSheetDecay.Rows(intDecayRowCount).select()
                    intDecayCol = 1
                    intDecayCol = 1
                    Do While intDecayCol <= 11
                        objWSheetDecay.Cells(intDecayRowCount, intDecayCol).font.name = "Arial"
                        intDecayCol = intDecayCol + 1
                    Loop
                    If cmdDateTime.Visible = True Then
                        objWSheetDecay.Cells(intDecayRowCount, 1).Value = txtDecayID.Text
                        objWSheetDecay.Cells(intDecayRowCount, 2).Value = txtOrigDate.Text
                        objWSheetDecay.Cells(intDecayRowCount, 3).Value = txtCalcDate.Text
                        objWSheetDecay.Cells(intDecayRowCount, 4).Value = txtOrigAct.Text
                        objWSheetDecay.Cells(intDecayRowCount, 5).Value = lblActivityUnits.Text
                        objWSheetDecay.Cells(intDecayRowCount, 6).Value = txtHLife.Text
                        objWSheetDecay.Cells(intDecayRowCount, 7).Value = lblActivityUnits.Text
                        objWSheetDecay.Cells(intDecayRowCount, 8).Value = txtNewActivity.Text
                        ' The last unit column is filled from lblOutputUnits, while the earlier
                        ' unit columns use lblActivityUnits.
                        objWSheetDecay.Cells(intDecayRowCount, 9).Value = lblOutputUnits.Text
                        'Increment the row count
                        objWSheetDecay.Rows(intDecayRowCount + 1).select()
                        objWSheetDecay.Cells(intDecayRowCount + 1, 1).Value = ""
                        objWSheetDecay.Rows(intDecayRowCount + 2).select()
                        objWSheetDecay.Cells(intDecayRowCount + 2, 1).Value = "Calculated by Rad Pro Calculator, version 3.0"
                        ' Same arithmetic as the half-life branch: data at row N, row N+1 column 1
                        ' cleared, footer at row N+2, then N becomes N+1.
                        intDecayRowCount = intDecayRowCount + 1
                    ElseIf cmdDate.Visible = True Then
                        objWSheetDecay.Cells(intDecayRowCount, 1).Value = txtDecayID.Text
                        objWSheetDecay.Cells(intDecayRowCount, 2).Value = txtOrigDate.Text
                        objWSheetDecay.Cells(intDecayRowCount, 3).Value = txtOrigTime.Text
                        objWSheetDecay.Cells(intDecayRowCount, 4).Value = txtCalcDate.Text
                        objWSheetDecay.Cells(intDecayRowCount, 5).Value = txtCalcTime.Text
                        objWSheetDecay.Cells(intDecayRowCount, 6).Value = txtOrigAct.Text
                        objWSheetDecay.Cells(intDecayRowCount, 7).Value = lblActivityUnits.Text
                        objWSheetDecay.Cells(intDecayRowCount, 8).Value = txtHLife.Text
                        objWSheetDecay.Cells(intDecayRowCount, 9).Value = lblActivityUnits.Text
                        objWSheetDecay.Cells(intDecayRowCount, 10).Value = txtNewActivity.Text
                        ' In the time layout, the output value and its units fall in columns 10
                        ' and 11, the last two header columns.
                        objWSheetDecay.Cells(intDecayRowCount, 11).Value = lblOutputUnits.Text
                        'Increment the row count
                        objWSheetDecay.Rows(intDecayRowCount + 1).select()
                        objWSheetDecay.Cells(intDecayRowCount + 1, 1).Value = ""
                        objWSheetDecay.Rows(intDecayRowCount + 2).select()
                        objWSheetDecay.Cells(intDecayRowCount + 2, 1).Value = "Calculated by Rad Pro Calculator, version 3.0"
                        intDecayRowCount = intDecayRowCount + 1
                    End If

                End If
            End If
        Catch eError As Exception
            ' Any exception in the handler lands here, not only a closed Excel. The extended text
            ' shows the underlying exception message.
            MessageBox.Show("Excel was closed and is no longer available.  This is normal behavior for Excel objects, not a bug.  To use Excel again on the decay calculator, exit Rad Pro Calculator then restart the program.  Extended Error Message: " & eError.Message, "Excel Object Was Killed!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' After this, the caption matches neither branch above, so later clicks add nothing.
            ' This fits the message, which tells the user to restart the program.
            cmdStartExcelDecay.Text = "Open Excel"
            cmdShowWorkbookDecay.Enabled = False
            ' Cleanup has its own Try. The workbook and application may already be unreachable,
            ' and a COM failure here should not raise a second error.
            Try
                ' Both objAppDecay and its Workbooks collection are checked before enumerating. If
                ' the error came before Excel was started, the application field may still be
                ' Nothing.
                If objAppDecay IsNot Nothing AndAlso Not (objAppDecay.Workbooks Is Nothing) Then
                    objAppDecay.Visible = True
                    ' The For Each loops reuse the form's workbook and sheet fields as loop
                    ' variables. Each is set to Nothing after release, so no stale reference is
                    ' left for later code.
                    For Each objWbookDecay In objAppDecay.Workbooks
                        For Each objWSheetDecay In objWbookDecay.Worksheets
                            ' Marshal.ReleaseComObject drops the runtime wrapper's reference to
                            ' each sheet. Without it, .NET could keep the Excel process alive
                            ' after Quit.
                            Marshal.ReleaseComObject(objWSheetDecay)
                            objWSheetDecay = Nothing
                        Next
                        ' Close(False) closes the workbook without saving and without asking the
                        ' user, matching the first comment's note that output is not offered for
                        ' saving.
                        objWbookDecay.Close(False)
                        Marshal.ReleaseComObject(objWbookDecay)
                        objWbookDecay = Nothing
                    Next
                    ' Closes any workbooks still open in the instance before Quit, so Excel is not
                    ' left waiting on open documents.
                    objAppDecay.Workbooks.Close()
                End If
                ' Quit is attempted whenever the application object exists, even if the Workbooks
                ' check above failed.
                If objAppDecay IsNot Nothing Then objAppDecay.Quit()
            Catch eCleanup As COMException
                ' Excel is no longer reachable, so there is nothing left to close.
            End Try
            ' Leaves the handler so no further code runs after the cleanup.
            Exit Sub
        End Try
    End Sub

#End Region

End Class
