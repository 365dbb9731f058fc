Partial Class frmRad
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'cmdShowWorkbookDecay
        '
        Me.cmdShowWorkbookDecay.Enabled = False
        Me.cmdShowWorkbookDecay.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdShowWorkbookDecay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdShowWorkbookDecay.Location = New System.Drawing.Point(245, 297)
        Me.cmdShowWorkbookDecay.Name = "cmdShowWorkbookDecay"
        Me.cmdShowWorkbookDecay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdShowWorkbookDecay.Size = New System.Drawing.Size(106, 25)
        Me.cmdShowWorkbookDecay.TabIndex = 233
        Me.cmdShowWorkbookDecay.Text = "Show Workbook"
        Me.cmdShowWorkbookDecay.UseVisualStyleBackColor = False
        '
        'txtHLife
        '
        Me.txtHLife.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHLife.Location = New System.Drawing.Point(390, 57)
        Me.txtHLife.Name = "txtHLife"
        Me.txtHLife.Size = New System.Drawing.Size(137, 21)
        Me.txtHLife.TabIndex = 232
        Me.txtHLife.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOrigAct
        '
        Me.txtOrigAct.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrigAct.Location = New System.Drawing.Point(198, 56)
        Me.txtOrigAct.Name = "txtOrigAct"
        Me.txtOrigAct.Size = New System.Drawing.Size(137, 21)
        Me.txtOrigAct.TabIndex = 231
        Me.txtOrigAct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtIsotope
        '
        Me.txtIsotope.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIsotope.Location = New System.Drawing.Point(11, 106)
        Me.txtIsotope.Name = "txtIsotope"
        Me.txtIsotope.Size = New System.Drawing.Size(137, 21)
        Me.txtIsotope.TabIndex = 230
        Me.txtIsotope.Visible = False
        '
        'txtCalcDate
        '
        Me.txtCalcDate.CalendarTitleBackColor = System.Drawing.SystemColors.HotTrack
        Me.txtCalcDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalcDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtCalcDate.Location = New System.Drawing.Point(165, 210)
        Me.txtCalcDate.Name = "txtCalcDate"
        Me.txtCalcDate.Size = New System.Drawing.Size(112, 21)
        Me.txtCalcDate.TabIndex = 229
        '
        'txtOrigDate
        '
        Me.txtOrigDate.CalendarTitleBackColor = System.Drawing.SystemColors.HotTrack
        Me.txtOrigDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrigDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtOrigDate.Location = New System.Drawing.Point(165, 139)
        Me.txtOrigDate.Name = "txtOrigDate"
        Me.txtOrigDate.Size = New System.Drawing.Size(112, 21)
        Me.txtOrigDate.TabIndex = 228
        '
        'txtCalcTime
        '
        Me.txtCalcTime.AcceptsReturn = True
        Me.txtCalcTime.BackColor = System.Drawing.SystemColors.Window
        Me.txtCalcTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalcTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalcTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalcTime.Location = New System.Drawing.Point(283, 209)
        Me.txtCalcTime.MaxLength = 0
        Me.txtCalcTime.Name = "txtCalcTime"
        Me.txtCalcTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalcTime.Size = New System.Drawing.Size(103, 21)
        Me.txtCalcTime.TabIndex = 227
        Me.txtCalcTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCalcTime.Visible = False
        '
        'cmdDateTime
        '
        Me.cmdDateTime.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDateTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDateTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDateTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDateTime.Location = New System.Drawing.Point(137, 297)
        Me.cmdDateTime.Name = "cmdDateTime"
        Me.cmdDateTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDateTime.Size = New System.Drawing.Size(102, 25)
        Me.cmdDateTime.TabIndex = 221
        Me.cmdDateTime.Text = "Date and &Time"
        Me.cmdDateTime.UseVisualStyleBackColor = False
        '
        'cmdCalc
        '
        Me.cmdCalc.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCalc.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalc.Location = New System.Drawing.Point(453, 297)
        Me.cmdCalc.Name = "cmdCalc"
        Me.cmdCalc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalc.Size = New System.Drawing.Size(88, 25)
        Me.cmdCalc.TabIndex = 225
        Me.cmdCalc.Text = "&Calculate"
        Me.cmdCalc.UseVisualStyleBackColor = False
        '
        'cmdExitDecay
        '
        Me.cmdExitDecay.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExitDecay.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExitDecay.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExitDecay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExitDecay.Location = New System.Drawing.Point(546, 297)
        Me.cmdExitDecay.Name = "cmdExitDecay"
        Me.cmdExitDecay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExitDecay.Size = New System.Drawing.Size(57, 25)
        Me.cmdExitDecay.TabIndex = 224
        Me.cmdExitDecay.Text = "E&xit"
        Me.cmdExitDecay.UseVisualStyleBackColor = False
        '
        'cmdStartExcelDecay
        '
        Me.cmdStartExcelDecay.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStartExcelDecay.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStartExcelDecay.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStartExcelDecay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStartExcelDecay.Location = New System.Drawing.Point(356, 297)
        Me.cmdStartExcelDecay.Name = "cmdStartExcelDecay"
        Me.cmdStartExcelDecay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStartExcelDecay.Size = New System.Drawing.Size(92, 25)
        Me.cmdStartExcelDecay.TabIndex = 223
        Me.cmdStartExcelDecay.Text = "Start Excel"
        Me.cmdStartExcelDecay.UseVisualStyleBackColor = False
        '
        'cmdDate
        '
        Me.cmdDate.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDate.Location = New System.Drawing.Point(137, 297)
        Me.cmdDate.Name = "cmdDate"
        Me.cmdDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDate.Size = New System.Drawing.Size(103, 25)
        Me.cmdDate.TabIndex = 222
        Me.cmdDate.Text = "Date On&ly"
        Me.cmdDate.UseVisualStyleBackColor = False
        '
        'cmdCompHLife
        '
        Me.cmdCompHLife.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCompHLife.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCompHLife.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCompHLife.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCompHLife.Location = New System.Drawing.Point(11, 296)
        Me.cmdCompHLife.Name = "cmdCompHLife"
        Me.cmdCompHLife.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCompHLife.Size = New System.Drawing.Size(120, 25)
        Me.cmdCompHLife.TabIndex = 220
        Me.cmdCompHLife.Text = "Change to &Half-Life"
        Me.cmdCompHLife.UseVisualStyleBackColor = False
        '
        'cmdCompActivity
        '
        Me.cmdCompActivity.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCompActivity.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCompActivity.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCompActivity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCompActivity.Location = New System.Drawing.Point(11, 297)
        Me.cmdCompActivity.Name = "cmdCompActivity"
        Me.cmdCompActivity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCompActivity.Size = New System.Drawing.Size(121, 25)
        Me.cmdCompActivity.TabIndex = 219
        Me.cmdCompActivity.Text = "Change to &Activity"
        Me.cmdCompActivity.UseVisualStyleBackColor = False
        '
        'cmdEnterIsotope
        '
        Me.cmdEnterIsotope.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEnterIsotope.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEnterIsotope.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEnterIsotope.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEnterIsotope.Location = New System.Drawing.Point(6, 151)
        Me.cmdEnterIsotope.Name = "cmdEnterIsotope"
        Me.cmdEnterIsotope.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEnterIsotope.Size = New System.Drawing.Size(137, 25)
        Me.cmdEnterIsotope.TabIndex = 218
        Me.cmdEnterIsotope.Text = "Enter &Other Isotope"
        Me.cmdEnterIsotope.UseVisualStyleBackColor = False
        '
        'cmdDefaultList
        '
        Me.cmdDefaultList.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDefaultList.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDefaultList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDefaultList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDefaultList.Location = New System.Drawing.Point(6, 151)
        Me.cmdDefaultList.Name = "cmdDefaultList"
        Me.cmdDefaultList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDefaultList.Size = New System.Drawing.Size(137, 25)
        Me.cmdDefaultList.TabIndex = 217
        Me.cmdDefaultList.Text = "&Default Isotope List"
        Me.cmdDefaultList.UseVisualStyleBackColor = False
        '
        'txtOrigTime
        '
        Me.txtOrigTime.AcceptsReturn = True
        Me.txtOrigTime.BackColor = System.Drawing.SystemColors.Window
        Me.txtOrigTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOrigTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrigTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOrigTime.Location = New System.Drawing.Point(283, 138)
        Me.txtOrigTime.MaxLength = 0
        Me.txtOrigTime.Name = "txtOrigTime"
        Me.txtOrigTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOrigTime.Size = New System.Drawing.Size(103, 21)
        Me.txtOrigTime.TabIndex = 195
        Me.txtOrigTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtOrigTime.Visible = False
        '
        'cboElement
        '
        Me.cboElement.BackColor = System.Drawing.SystemColors.Window
        Me.cboElement.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboElement.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboElement.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboElement.Location = New System.Drawing.Point(11, 57)
        Me.cboElement.Name = "cboElement"
        Me.cboElement.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboElement.Size = New System.Drawing.Size(137, 22)
        Me.cboElement.TabIndex = 200
        '
        'cboUnits
        '
        Me.cboUnits.BackColor = System.Drawing.SystemColors.Window
        Me.cboUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboUnits.Location = New System.Drawing.Point(11, 211)
        Me.cboUnits.Name = "cboUnits"
        Me.cboUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboUnits.Size = New System.Drawing.Size(137, 22)
        Me.cboUnits.TabIndex = 201
        '
        'txtNewActivity
        '
        Me.txtNewActivity.AcceptsReturn = True
        Me.txtNewActivity.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNewActivity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNewActivity.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewActivity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNewActivity.Location = New System.Drawing.Point(395, 242)
        Me.txtNewActivity.MaxLength = 0
        Me.txtNewActivity.Name = "txtNewActivity"
        Me.txtNewActivity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNewActivity.Size = New System.Drawing.Size(137, 21)
        Me.txtNewActivity.TabIndex = 199
        Me.txtNewActivity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboIsotopes
        '
        Me.cboIsotopes.BackColor = System.Drawing.SystemColors.Window
        Me.cboIsotopes.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboIsotopes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIsotopes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboIsotopes.Location = New System.Drawing.Point(11, 106)
        Me.cboIsotopes.Name = "cboIsotopes"
        Me.cboIsotopes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboIsotopes.Size = New System.Drawing.Size(137, 22)
        Me.cboIsotopes.TabIndex = 198
        '
        'FrameTime
        '
        Me.FrameTime.BackColor = System.Drawing.SystemColors.Control
        Me.FrameTime.Controls.Add(Me._Option1_0)
        Me.FrameTime.Controls.Add(Me._Option1_1)
        Me.FrameTime.Controls.Add(Me._Option1_2)
        Me.FrameTime.Controls.Add(Me._Option1_3)
        Me.FrameTime.Controls.Add(Me._Option1_4)
        Me.FrameTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameTime.Location = New System.Drawing.Point(475, 110)
        Me.FrameTime.Name = "FrameTime"
        Me.FrameTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameTime.Size = New System.Drawing.Size(128, 105)
        Me.FrameTime.TabIndex = 197
        Me.FrameTime.TabStop = False
        Me.FrameTime.Text = "Select Time Unit"
        Me.FrameTime.Visible = False
        '
        '_Option1_0
        '
        Me._Option1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Option1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option1_0.Location = New System.Drawing.Point(16, 16)
        Me._Option1_0.Name = "_Option1_0"
        Me._Option1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_0.Size = New System.Drawing.Size(57, 17)
        Me._Option1_0.TabIndex = 50
        Me._Option1_0.TabStop = True
        Me._Option1_0.Text = "Years"
        Me._Option1_0.UseVisualStyleBackColor = False
        '
        '_Option1_1
        '
        Me._Option1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Option1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option1_1.Location = New System.Drawing.Point(16, 32)
        Me._Option1_1.Name = "_Option1_1"
        Me._Option1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_1.Size = New System.Drawing.Size(57, 17)
        Me._Option1_1.TabIndex = 49
        Me._Option1_1.TabStop = True
        Me._Option1_1.Text = "Days"
        Me._Option1_1.UseVisualStyleBackColor = False
        '
        '_Option1_2
        '
        Me._Option1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Option1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option1_2.Location = New System.Drawing.Point(16, 48)
        Me._Option1_2.Name = "_Option1_2"
        Me._Option1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_2.Size = New System.Drawing.Size(57, 17)
        Me._Option1_2.TabIndex = 48
        Me._Option1_2.TabStop = True
        Me._Option1_2.Text = "Hours"
        Me._Option1_2.UseVisualStyleBackColor = False
        '
        '_Option1_3
        '
        Me._Option1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Option1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option1_3.Location = New System.Drawing.Point(16, 64)
        Me._Option1_3.Name = "_Option1_3"
        Me._Option1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_3.Size = New System.Drawing.Size(76, 17)
        Me._Option1_3.TabIndex = 47
        Me._Option1_3.TabStop = True
        Me._Option1_3.Text = "Minutes"
        Me._Option1_3.UseVisualStyleBackColor = False
        '
        '_Option1_4
        '
        Me._Option1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Option1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option1_4.Location = New System.Drawing.Point(16, 80)
        Me._Option1_4.Name = "_Option1_4"
        Me._Option1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_4.Size = New System.Drawing.Size(91, 17)
        Me._Option1_4.TabIndex = 46
        Me._Option1_4.TabStop = True
        Me._Option1_4.Text = "Seconds"
        Me._Option1_4.UseVisualStyleBackColor = False
        '
        'cboActivityUnits2
        '
        Me.cboActivityUnits2.BackColor = System.Drawing.SystemColors.Window
        Me.cboActivityUnits2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboActivityUnits2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboActivityUnits2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboActivityUnits2.Location = New System.Drawing.Point(11, 210)
        Me.cboActivityUnits2.Name = "cboActivityUnits2"
        Me.cboActivityUnits2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboActivityUnits2.Size = New System.Drawing.Size(137, 22)
        Me.cboActivityUnits2.TabIndex = 196
        Me.cboActivityUnits2.Visible = False
        '
        'lblOrigAct
        '
        Me.lblOrigAct.BackColor = System.Drawing.SystemColors.Control
        Me.lblOrigAct.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOrigAct.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrigAct.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOrigAct.Location = New System.Drawing.Point(195, 81)
        Me.lblOrigAct.Name = "lblOrigAct"
        Me.lblOrigAct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOrigAct.Size = New System.Drawing.Size(146, 17)
        Me.lblOrigAct.TabIndex = 214
        Me.lblOrigAct.Text = "Enter Original Activity"
        '
        'lblOrigDate
        '
        Me.lblOrigDate.BackColor = System.Drawing.SystemColors.Control
        Me.lblOrigDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOrigDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrigDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOrigDate.Location = New System.Drawing.Point(162, 162)
        Me.lblOrigDate.Name = "lblOrigDate"
        Me.lblOrigDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOrigDate.Size = New System.Drawing.Size(216, 16)
        Me.lblOrigDate.TabIndex = 213
        Me.lblOrigDate.Text = "Enter or Pick Original Date"
        '
        'lblCalcDate
        '
        Me.lblCalcDate.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalcDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalcDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalcDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalcDate.Location = New System.Drawing.Point(162, 235)
        Me.lblCalcDate.Name = "lblCalcDate"
        Me.lblCalcDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalcDate.Size = New System.Drawing.Size(224, 17)
        Me.lblCalcDate.TabIndex = 212
        Me.lblCalcDate.Text = "Enter or Pick Calculation Date"
        '
        'lblElement
        '
        Me.lblElement.BackColor = System.Drawing.SystemColors.Control
        Me.lblElement.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblElement.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblElement.Location = New System.Drawing.Point(11, 82)
        Me.lblElement.Name = "lblElement"
        Me.lblElement.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblElement.Size = New System.Drawing.Size(97, 17)
        Me.lblElement.TabIndex = 209
        Me.lblElement.Text = "Select Element"
        '
        'lblActivityUnits
        '
        Me.lblActivityUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblActivityUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblActivityUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivityUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblActivityUnits.Location = New System.Drawing.Point(337, 66)
        Me.lblActivityUnits.Name = "lblActivityUnits"
        Me.lblActivityUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblActivityUnits.Size = New System.Drawing.Size(41, 17)
        Me.lblActivityUnits.TabIndex = 211
        Me.lblActivityUnits.Text = "mCi"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(8, 235)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(121, 17)
        Me.Label14.TabIndex = 210
        Me.Label14.Text = "Select Activity Units"
        '
        'lblHLife
        '
        Me.lblHLife.BackColor = System.Drawing.SystemColors.Control
        Me.lblHLife.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHLife.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHLife.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHLife.Location = New System.Drawing.Point(387, 81)
        Me.lblHLife.Name = "lblHLife"
        Me.lblHLife.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHLife.Size = New System.Drawing.Size(137, 17)
        Me.lblHLife.TabIndex = 208
        Me.lblHLife.Text = "Half Life"
        '
        'lblHLifeUnits
        '
        Me.lblHLifeUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblHLifeUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHLifeUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHLifeUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHLifeUnits.Location = New System.Drawing.Point(530, 66)
        Me.lblHLifeUnits.Name = "lblHLifeUnits"
        Me.lblHLifeUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHLifeUnits.Size = New System.Drawing.Size(65, 17)
        Me.lblHLifeUnits.TabIndex = 207
        Me.lblHLifeUnits.Text = "Years"
        '
        'lblAnswer
        '
        Me.lblAnswer.BackColor = System.Drawing.SystemColors.Control
        Me.lblAnswer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAnswer.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAnswer.Location = New System.Drawing.Point(392, 265)
        Me.lblAnswer.Name = "lblAnswer"
        Me.lblAnswer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnswer.Size = New System.Drawing.Size(145, 17)
        Me.lblAnswer.TabIndex = 206
        Me.lblAnswer.Text = "Calculated New Activity"
        '
        'lblOutputUnits
        '
        Me.lblOutputUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblOutputUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOutputUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutputUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOutputUnits.Location = New System.Drawing.Point(538, 248)
        Me.lblOutputUnits.Name = "lblOutputUnits"
        Me.lblOutputUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOutputUnits.Size = New System.Drawing.Size(65, 17)
        Me.lblOutputUnits.TabIndex = 205
        Me.lblOutputUnits.Text = "mCi"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(11, 131)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(97, 17)
        Me.Label7.TabIndex = 204
        Me.Label7.Text = "Enter Isotope"
        Me.Label7.Visible = False
        '
        'lblIsotope
        '
        Me.lblIsotope.BackColor = System.Drawing.SystemColors.Control
        Me.lblIsotope.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIsotope.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIsotope.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIsotope.Location = New System.Drawing.Point(11, 131)
        Me.lblIsotope.Name = "lblIsotope"
        Me.lblIsotope.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIsotope.Size = New System.Drawing.Size(97, 17)
        Me.lblIsotope.TabIndex = 203
        Me.lblIsotope.Text = "Select Isotope"
        '
        'lblInst1
        '
        Me.lblInst1.BackColor = System.Drawing.SystemColors.Control
        Me.lblInst1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInst1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInst1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInst1.Location = New System.Drawing.Point(387, 42)
        Me.lblInst1.Name = "lblInst1"
        Me.lblInst1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInst1.Size = New System.Drawing.Size(161, 17)
        Me.lblInst1.TabIndex = 202
        Me.lblInst1.Text = "Double Click in box for default"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(189, 191)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(88, 13)
        Me.Label8.TabIndex = 216
        Me.Label8.Text = "Calendar Picker"
        '
        'lblCalendarRiginal
        '
        Me.lblCalendarRiginal.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalendarRiginal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalendarRiginal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendarRiginal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalendarRiginal.Location = New System.Drawing.Point(195, 122)
        Me.lblCalendarRiginal.Name = "lblCalendarRiginal"
        Me.lblCalendarRiginal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalendarRiginal.Size = New System.Drawing.Size(88, 13)
        Me.lblCalendarRiginal.TabIndex = 215
        Me.lblCalendarRiginal.Text = "Calendar Picker"
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.chkOtherTD)
        Me.TabPage16.Controls.Add(Me.TextBox1)
        Me.TabPage16.Controls.Add(Me.Label96)
        Me.TabPage16.Controls.Add(Me.txtHLifeTD)
        Me.TabPage16.Controls.Add(Me.txtOrigActTD)
        Me.TabPage16.Controls.Add(Me.txtIsotopeEnterTD)
        Me.TabPage16.Controls.Add(Me.cmdCalculateTD)
        Me.TabPage16.Controls.Add(Me.cmdExitTD)
        Me.TabPage16.Controls.Add(Me.txtDesActTD)
        Me.TabPage16.Controls.Add(Me.cboActivityUnits2TD)
        Me.TabPage16.Controls.Add(Me.cboElementTD)
        Me.TabPage16.Controls.Add(Me.cboOutputUnitsTD)
        Me.TabPage16.Controls.Add(Me.txtDateAnswerTD)
        Me.TabPage16.Controls.Add(Me.txtAnswerTD)
        Me.TabPage16.Controls.Add(Me.cboIsotopesTD)
        Me.TabPage16.Controls.Add(Me.grpTimeTD)
        Me.TabPage16.Controls.Add(Me.ComboBox7)
        Me.TabPage16.Controls.Add(Me.lblOriginalTD)
        Me.TabPage16.Controls.Add(Me.lblNewTD)
        Me.TabPage16.Controls.Add(Me.Label5TD)
        Me.TabPage16.Controls.Add(Me.lblElementSelectTD)
        Me.TabPage16.Controls.Add(Me.lblActivityUnitsDesTD)
        Me.TabPage16.Controls.Add(Me.lblActivityUnitsOrigTD)
        Me.TabPage16.Controls.Add(Me.Label2TD)
        Me.TabPage16.Controls.Add(Me.Label6TD)
        Me.TabPage16.Controls.Add(Me.Label4TD0)
        Me.TabPage16.Controls.Add(Me.lblHLifeTD)
        Me.TabPage16.Controls.Add(Me.Label4TD1)
        Me.TabPage16.Controls.Add(Me.Label4TD)
        Me.TabPage16.Controls.Add(Me.lblOutputUnitsTD)
        Me.TabPage16.Controls.Add(Me.lblIsotopeEnterTD)
        Me.TabPage16.Controls.Add(Me.lblIsotopeSelectTD)
        Me.TabPage16.ForeColor = System.Drawing.SystemColors.Control
        Me.TabPage16.Location = New System.Drawing.Point(4, 23)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(610, 334)
        Me.TabPage16.TabIndex = 1
        Me.TabPage16.Text = "TIMED DECAY"
        '
        'chkOtherTD
        '
        Me.chkOtherTD.AutoSize = True
        Me.chkOtherTD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOtherTD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkOtherTD.Location = New System.Drawing.Point(11, 162)
        Me.chkOtherTD.Name = "chkOtherTD"
        Me.chkOtherTD.Size = New System.Drawing.Size(134, 18)
        Me.chkOtherTD.TabIndex = 277
        Me.chkOtherTD.Text = "Isotope Not Listed?"
        Me.chkOtherTD.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(11, 10)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(137, 21)
        Me.TextBox1.TabIndex = 276
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.SystemColors.Control
        Me.Label96.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label96.Location = New System.Drawing.Point(11, 31)
        Me.Label96.Name = "Label96"
        Me.Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label96.Size = New System.Drawing.Size(146, 17)
        Me.Label96.TabIndex = 275
        Me.Label96.Text = "Enter Source/Sample ID"
        '
        'txtHLifeTD
        '
        Me.txtHLifeTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHLifeTD.Location = New System.Drawing.Point(391, 58)
        Me.txtHLifeTD.Name = "txtHLifeTD"
        Me.txtHLifeTD.Size = New System.Drawing.Size(137, 21)
        Me.txtHLifeTD.TabIndex = 273
        Me.txtHLifeTD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOrigActTD
        '
        Me.txtOrigActTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrigActTD.Location = New System.Drawing.Point(186, 109)
        Me.txtOrigActTD.Name = "txtOrigActTD"
        Me.txtOrigActTD.Size = New System.Drawing.Size(137, 21)
        Me.txtOrigActTD.TabIndex = 272
        Me.txtOrigActTD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtIsotopeEnterTD
        '
        Me.txtIsotopeEnterTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIsotopeEnterTD.Location = New System.Drawing.Point(186, 58)
        Me.txtIsotopeEnterTD.Name = "txtIsotopeEnterTD"
        Me.txtIsotopeEnterTD.Size = New System.Drawing.Size(137, 21)
        Me.txtIsotopeEnterTD.TabIndex = 271
        Me.txtIsotopeEnterTD.Visible = False
        '
        'cmdCalculateTD
        '
        Me.cmdCalculateTD.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCalculateTD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalculateTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalculateTD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalculateTD.Location = New System.Drawing.Point(297, 299)
        Me.cmdCalculateTD.Name = "cmdCalculateTD"
        Me.cmdCalculateTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalculateTD.Size = New System.Drawing.Size(88, 25)
        Me.cmdCalculateTD.TabIndex = 266
        Me.cmdCalculateTD.Text = "&Calculate"
        Me.cmdCalculateTD.UseVisualStyleBackColor = False
        '
        'cmdExitTD
        '
        Me.cmdExitTD.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExitTD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExitTD.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExitTD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExitTD.Location = New System.Drawing.Point(409, 299)
        Me.cmdExitTD.Name = "cmdExitTD"
        Me.cmdExitTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExitTD.Size = New System.Drawing.Size(89, 25)
        Me.cmdExitTD.TabIndex = 265
        Me.cmdExitTD.Text = "E&xit"
        Me.cmdExitTD.UseVisualStyleBackColor = False
        '
        'txtDesActTD
        '
        Me.txtDesActTD.AcceptsReturn = True
        Me.txtDesActTD.BackColor = System.Drawing.SystemColors.Window
        Me.txtDesActTD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDesActTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesActTD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDesActTD.Location = New System.Drawing.Point(186, 165)
        Me.txtDesActTD.MaxLength = 0
        Me.txtDesActTD.Name = "txtDesActTD"
        Me.txtDesActTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDesActTD.Size = New System.Drawing.Size(137, 21)
        Me.txtDesActTD.TabIndex = 236
        Me.txtDesActTD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboActivityUnits2TD
        '
        Me.cboActivityUnits2TD.BackColor = System.Drawing.SystemColors.Window
        Me.cboActivityUnits2TD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboActivityUnits2TD.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboActivityUnits2TD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboActivityUnits2TD.Location = New System.Drawing.Point(186, 11)
        Me.cboActivityUnits2TD.Name = "cboActivityUnits2TD"
        Me.cboActivityUnits2TD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboActivityUnits2TD.Size = New System.Drawing.Size(120, 22)
        Me.cboActivityUnits2TD.TabIndex = 241
        '
        'cboElementTD
        '
        Me.cboElementTD.BackColor = System.Drawing.SystemColors.Window
        Me.cboElementTD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboElementTD.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboElementTD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboElementTD.Location = New System.Drawing.Point(11, 59)
        Me.cboElementTD.Name = "cboElementTD"
        Me.cboElementTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboElementTD.Size = New System.Drawing.Size(137, 22)
        Me.cboElementTD.TabIndex = 241
        '
        'cboOutputUnitsTD
        '
        Me.cboOutputUnitsTD.BackColor = System.Drawing.SystemColors.Window
        Me.cboOutputUnitsTD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboOutputUnitsTD.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboOutputUnitsTD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboOutputUnitsTD.Location = New System.Drawing.Point(11, 213)
        Me.cboOutputUnitsTD.Name = "cboOutputUnitsTD"
        Me.cboOutputUnitsTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboOutputUnitsTD.Size = New System.Drawing.Size(137, 22)
        Me.cboOutputUnitsTD.TabIndex = 242
        '
        'txtDateAnswerTD
        '
        Me.txtDateAnswerTD.AcceptsReturn = True
        Me.txtDateAnswerTD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDateAnswerTD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDateAnswerTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDateAnswerTD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDateAnswerTD.Location = New System.Drawing.Point(361, 245)
        Me.txtDateAnswerTD.MaxLength = 0
        Me.txtDateAnswerTD.Name = "txtDateAnswerTD"
        Me.txtDateAnswerTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDateAnswerTD.Size = New System.Drawing.Size(137, 21)
        Me.txtDateAnswerTD.TabIndex = 240
        Me.txtDateAnswerTD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnswerTD
        '
        Me.txtAnswerTD.AcceptsReturn = True
        Me.txtAnswerTD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAnswerTD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAnswerTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnswerTD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAnswerTD.Location = New System.Drawing.Point(168, 245)
        Me.txtAnswerTD.MaxLength = 0
        Me.txtAnswerTD.Name = "txtAnswerTD"
        Me.txtAnswerTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAnswerTD.Size = New System.Drawing.Size(137, 21)
        Me.txtAnswerTD.TabIndex = 240
        Me.txtAnswerTD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboIsotopesTD
        '
        Me.cboIsotopesTD.BackColor = System.Drawing.SystemColors.Window
        Me.cboIsotopesTD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboIsotopesTD.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIsotopesTD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboIsotopesTD.Location = New System.Drawing.Point(11, 108)
        Me.cboIsotopesTD.Name = "cboIsotopesTD"
        Me.cboIsotopesTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboIsotopesTD.Size = New System.Drawing.Size(137, 22)
        Me.cboIsotopesTD.TabIndex = 239
        '
        'grpTimeTD
        '
        Me.grpTimeTD.BackColor = System.Drawing.SystemColors.Control
        Me.grpTimeTD.Controls.Add(Me.optTimeTD0)
        Me.grpTimeTD.Controls.Add(Me.optTimeTD1)
        Me.grpTimeTD.Controls.Add(Me.optTimeTD2)
        Me.grpTimeTD.Controls.Add(Me.optTimeTD3)
        Me.grpTimeTD.Controls.Add(Me.optTimeTD4)
        Me.grpTimeTD.Controls.Add(Me.optTimeTD5)
        Me.grpTimeTD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpTimeTD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpTimeTD.Location = New System.Drawing.Point(391, 103)
        Me.grpTimeTD.Name = "grpTimeTD"
        Me.grpTimeTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpTimeTD.Size = New System.Drawing.Size(194, 130)
        Me.grpTimeTD.TabIndex = 238
        Me.grpTimeTD.TabStop = False
        Me.grpTimeTD.Text = "Select Half-Life Time Units"
        Me.grpTimeTD.Visible = False
        '
        'optTimeTD0
        '
        Me.optTimeTD0.BackColor = System.Drawing.SystemColors.Control
        Me.optTimeTD0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTimeTD0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTimeTD0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTimeTD0.Location = New System.Drawing.Point(16, 16)
        Me.optTimeTD0.Name = "optTimeTD0"
        Me.optTimeTD0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTimeTD0.Size = New System.Drawing.Size(57, 17)
        Me.optTimeTD0.TabIndex = 50
        Me.optTimeTD0.TabStop = True
        Me.optTimeTD0.Text = "Years"
        Me.optTimeTD0.UseVisualStyleBackColor = False
        '
        'optTimeTD1
        '
        Me.optTimeTD1.BackColor = System.Drawing.SystemColors.Control
        Me.optTimeTD1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTimeTD1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTimeTD1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTimeTD1.Location = New System.Drawing.Point(16, 33)
        Me.optTimeTD1.Name = "optTimeTD1"
        Me.optTimeTD1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTimeTD1.Size = New System.Drawing.Size(76, 17)
        Me.optTimeTD1.TabIndex = 49
        Me.optTimeTD1.TabStop = True
        Me.optTimeTD1.Text = "Months"
        Me.optTimeTD1.UseVisualStyleBackColor = False
        '
        'optTimeTD2
        '
        Me.optTimeTD2.BackColor = System.Drawing.SystemColors.Control
        Me.optTimeTD2.Checked = True
        Me.optTimeTD2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTimeTD2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTimeTD2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTimeTD2.Location = New System.Drawing.Point(16, 50)
        Me.optTimeTD2.Name = "optTimeTD2"
        Me.optTimeTD2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTimeTD2.Size = New System.Drawing.Size(57, 17)
        Me.optTimeTD2.TabIndex = 49
        Me.optTimeTD2.TabStop = True
        Me.optTimeTD2.Text = "Days"
        Me.optTimeTD2.UseVisualStyleBackColor = False
        '
        'optTimeTD3
        '
        Me.optTimeTD3.BackColor = System.Drawing.SystemColors.Control
        Me.optTimeTD3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTimeTD3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTimeTD3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTimeTD3.Location = New System.Drawing.Point(16, 67)
        Me.optTimeTD3.Name = "optTimeTD3"
        Me.optTimeTD3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTimeTD3.Size = New System.Drawing.Size(57, 17)
        Me.optTimeTD3.TabIndex = 48
        Me.optTimeTD3.TabStop = True
        Me.optTimeTD3.Text = "Hours"
        Me.optTimeTD3.UseVisualStyleBackColor = False
        '
        'optTimeTD4
        '
        Me.optTimeTD4.BackColor = System.Drawing.SystemColors.Control
        Me.optTimeTD4.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTimeTD4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTimeTD4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTimeTD4.Location = New System.Drawing.Point(16, 84)
        Me.optTimeTD4.Name = "optTimeTD4"
        Me.optTimeTD4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTimeTD4.Size = New System.Drawing.Size(76, 17)
        Me.optTimeTD4.TabIndex = 47
        Me.optTimeTD4.TabStop = True
        Me.optTimeTD4.Text = "Minutes"
        Me.optTimeTD4.UseVisualStyleBackColor = False
        '
        'optTimeTD5
        '
        Me.optTimeTD5.BackColor = System.Drawing.SystemColors.Control
        Me.optTimeTD5.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTimeTD5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTimeTD5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTimeTD5.Location = New System.Drawing.Point(16, 101)
        Me.optTimeTD5.Name = "optTimeTD5"
        Me.optTimeTD5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTimeTD5.Size = New System.Drawing.Size(91, 17)
        Me.optTimeTD5.TabIndex = 46
        Me.optTimeTD5.TabStop = True
        Me.optTimeTD5.Text = "Seconds"
        Me.optTimeTD5.UseVisualStyleBackColor = False
        '
        'ComboBox7
        '
        Me.ComboBox7.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox7.Location = New System.Drawing.Point(11, 212)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox7.Size = New System.Drawing.Size(137, 22)
        Me.ComboBox7.TabIndex = 237
        Me.ComboBox7.Visible = False
        '
        'lblOriginalTD
        '
        Me.lblOriginalTD.BackColor = System.Drawing.SystemColors.Control
        Me.lblOriginalTD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOriginalTD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOriginalTD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOriginalTD.Location = New System.Drawing.Point(186, 130)
        Me.lblOriginalTD.Name = "lblOriginalTD"
        Me.lblOriginalTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOriginalTD.Size = New System.Drawing.Size(146, 17)
        Me.lblOriginalTD.TabIndex = 255
        Me.lblOriginalTD.Text = "Enter Original Activity"
        '
        'lblNewTD
        '
        Me.lblNewTD.BackColor = System.Drawing.SystemColors.Control
        Me.lblNewTD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNewTD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewTD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNewTD.Location = New System.Drawing.Point(185, 186)
        Me.lblNewTD.Name = "lblNewTD"
        Me.lblNewTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNewTD.Size = New System.Drawing.Size(216, 16)
        Me.lblNewTD.TabIndex = 254
        Me.lblNewTD.Text = "Enter Desired Activity"
        '
        'Label5TD
        '
        Me.Label5TD.BackColor = System.Drawing.SystemColors.Control
        Me.Label5TD.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5TD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5TD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5TD.Location = New System.Drawing.Point(183, 34)
        Me.Label5TD.Name = "Label5TD"
        Me.Label5TD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5TD.Size = New System.Drawing.Size(132, 17)
        Me.Label5TD.TabIndex = 250
        Me.Label5TD.Text = "Select Activity Units"
    End Sub

End Class
