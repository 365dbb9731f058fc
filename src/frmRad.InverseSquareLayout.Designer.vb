Partial Friend Class frmRad
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me.optAlaraCalc5.Size = New System.Drawing.Size(175, 17)
        Me.optAlaraCalc5.TabIndex = 48
        Me.optAlaraCalc5.Text = "Dose Received - Add Shielding"
        Me.optAlaraCalc5.UseVisualStyleBackColor = False
        Me.optAlaraCalc4.BackColor = System.Drawing.SystemColors.Control
        Me.optAlaraCalc4.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAlaraCalc4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlaraCalc4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAlaraCalc4.Location = New System.Drawing.Point(6, 99)
        Me.optAlaraCalc4.Name = "optAlaraCalc4"
        Me.optAlaraCalc4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAlaraCalc4.Size = New System.Drawing.Size(147, 17)
        Me.optAlaraCalc4.TabIndex = 47
        Me.optAlaraCalc4.Text = "Dose Received"
        Me.optAlaraCalc4.UseVisualStyleBackColor = False
        Me.optAlaraCalc3.BackColor = System.Drawing.SystemColors.Control
        Me.optAlaraCalc3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAlaraCalc3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlaraCalc3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAlaraCalc3.Location = New System.Drawing.Point(6, 78)
        Me.optAlaraCalc3.Name = "optAlaraCalc3"
        Me.optAlaraCalc3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAlaraCalc3.Size = New System.Drawing.Size(147, 17)
        Me.optAlaraCalc3.TabIndex = 46
        Me.optAlaraCalc3.Text = "Distance - Add Shielding"
        Me.optAlaraCalc3.UseVisualStyleBackColor = False
        Me.optAlaraCalc2.BackColor = System.Drawing.SystemColors.Control
        Me.optAlaraCalc2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAlaraCalc2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlaraCalc2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAlaraCalc2.Location = New System.Drawing.Point(6, 57)
        Me.optAlaraCalc2.Name = "optAlaraCalc2"
        Me.optAlaraCalc2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAlaraCalc2.Size = New System.Drawing.Size(68, 17)
        Me.optAlaraCalc2.TabIndex = 45
        Me.optAlaraCalc2.Text = "Distance"
        Me.optAlaraCalc2.UseVisualStyleBackColor = False
        Me.optAlaraCalc0.BackColor = System.Drawing.SystemColors.Control
        Me.optAlaraCalc0.Checked = True
        Me.optAlaraCalc0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAlaraCalc0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlaraCalc0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAlaraCalc0.Location = New System.Drawing.Point(6, 15)
        Me.optAlaraCalc0.Name = "optAlaraCalc0"
        Me.optAlaraCalc0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAlaraCalc0.Size = New System.Drawing.Size(73, 17)
        Me.optAlaraCalc0.TabIndex = 44
        Me.optAlaraCalc0.TabStop = True
        Me.optAlaraCalc0.Text = "Stay Time"
        Me.optAlaraCalc0.UseVisualStyleBackColor = False
        Me.optAlaraCalc1.BackColor = System.Drawing.SystemColors.Control
        Me.optAlaraCalc1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAlaraCalc1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlaraCalc1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAlaraCalc1.Location = New System.Drawing.Point(6, 36)
        Me.optAlaraCalc1.Name = "optAlaraCalc1"
        Me.optAlaraCalc1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAlaraCalc1.Size = New System.Drawing.Size(148, 17)
        Me.optAlaraCalc1.TabIndex = 43
        Me.optAlaraCalc1.Text = "Stay Time - Add Shielding"
        Me.optAlaraCalc1.UseVisualStyleBackColor = False
        Me.grpAlaraInitial.BackColor = System.Drawing.SystemColors.Control
        Me.grpAlaraInitial.Controls.Add(Me.txtAlaraKnownDistance)
        Me.grpAlaraInitial.Controls.Add(Me.Label68)
        Me.grpAlaraInitial.Controls.Add(Me.lblAlaraKnownDistanceUnits)
        Me.grpAlaraInitial.Controls.Add(Me.txtAlaraKnownDoseRate)
        Me.grpAlaraInitial.Controls.Add(Me.Label66)
        Me.grpAlaraInitial.Controls.Add(Me.lblAlaraKnownDoseRateUnits)
        Me.grpAlaraInitial.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAlaraInitial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpAlaraInitial.Location = New System.Drawing.Point(201, 3)
        Me.grpAlaraInitial.Name = "grpAlaraInitial"
        Me.grpAlaraInitial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpAlaraInitial.Size = New System.Drawing.Size(184, 136)
        Me.grpAlaraInitial.TabIndex = 207
        Me.grpAlaraInitial.TabStop = False
        Me.grpAlaraInitial.Text = "Initial Data"
        Me.txtAlaraKnownDistance.AcceptsReturn = True
        Me.txtAlaraKnownDistance.BackColor = System.Drawing.SystemColors.Window
        Me.txtAlaraKnownDistance.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAlaraKnownDistance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlaraKnownDistance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAlaraKnownDistance.Location = New System.Drawing.Point(6, 95)
        Me.txtAlaraKnownDistance.MaxLength = 0
        Me.txtAlaraKnownDistance.Name = "txtAlaraKnownDistance"
        Me.txtAlaraKnownDistance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAlaraKnownDistance.Size = New System.Drawing.Size(108, 20)
        Me.txtAlaraKnownDistance.TabIndex = 199
        Me.txtAlaraKnownDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label68.BackColor = System.Drawing.SystemColors.Control
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(6, 78)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(154, 15)
        Me.Label68.TabIndex = 201
        Me.Label68.Text = "At Known Distance (Enter)"
        Me.lblAlaraKnownDistanceUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblAlaraKnownDistanceUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAlaraKnownDistanceUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlaraKnownDistanceUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlaraKnownDistanceUnits.Location = New System.Drawing.Point(119, 103)
        Me.lblAlaraKnownDistanceUnits.Name = "lblAlaraKnownDistanceUnits"
        Me.lblAlaraKnownDistanceUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlaraKnownDistanceUnits.Size = New System.Drawing.Size(59, 12)
        Me.lblAlaraKnownDistanceUnits.TabIndex = 200
        Me.lblAlaraKnownDistanceUnits.Text = "Feet"
        Me.txtAlaraKnownDoseRate.AcceptsReturn = True
        Me.txtAlaraKnownDoseRate.BackColor = System.Drawing.SystemColors.Window
        Me.txtAlaraKnownDoseRate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAlaraKnownDoseRate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlaraKnownDoseRate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAlaraKnownDoseRate.Location = New System.Drawing.Point(7, 44)
        Me.txtAlaraKnownDoseRate.MaxLength = 0
        Me.txtAlaraKnownDoseRate.Name = "txtAlaraKnownDoseRate"
        Me.txtAlaraKnownDoseRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAlaraKnownDoseRate.Size = New System.Drawing.Size(108, 20)
        Me.txtAlaraKnownDoseRate.TabIndex = 196
        Me.txtAlaraKnownDoseRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label66.BackColor = System.Drawing.SystemColors.Control
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(6, 26)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(136, 15)
        Me.Label66.TabIndex = 198
        Me.Label66.Text = "Enter Known Dose-Rate"
        Me.lblAlaraKnownDoseRateUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblAlaraKnownDoseRateUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAlaraKnownDoseRateUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlaraKnownDoseRateUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlaraKnownDoseRateUnits.Location = New System.Drawing.Point(119, 54)
        Me.lblAlaraKnownDoseRateUnits.Name = "lblAlaraKnownDoseRateUnits"
        Me.lblAlaraKnownDoseRateUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlaraKnownDoseRateUnits.Size = New System.Drawing.Size(56, 12)
        Me.lblAlaraKnownDoseRateUnits.TabIndex = 197
        Me.lblAlaraKnownDoseRateUnits.Text = "mR/hr"
        Me.cboAlaraTimeUnits.BackColor = System.Drawing.SystemColors.Window
        Me.cboAlaraTimeUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAlaraTimeUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAlaraTimeUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAlaraTimeUnits.Location = New System.Drawing.Point(8, 298)
        Me.cboAlaraTimeUnits.Name = "cboAlaraTimeUnits"
        Me.cboAlaraTimeUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboAlaraTimeUnits.Size = New System.Drawing.Size(137, 22)
        Me.cboAlaraTimeUnits.TabIndex = 203
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(8, 280)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(134, 15)
        Me.Label51.TabIndex = 206
        Me.Label51.Text = "Select Stay Time Units"
        Me.txtAlaraInput2.AcceptsReturn = True
        Me.txtAlaraInput2.BackColor = System.Drawing.SystemColors.Window
        Me.txtAlaraInput2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAlaraInput2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlaraInput2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAlaraInput2.Location = New System.Drawing.Point(195, 256)
        Me.txtAlaraInput2.MaxLength = 0
        Me.txtAlaraInput2.Name = "txtAlaraInput2"
        Me.txtAlaraInput2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAlaraInput2.Size = New System.Drawing.Size(121, 20)
        Me.txtAlaraInput2.TabIndex = 188
        Me.txtAlaraInput2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAlaraInput1.AcceptsReturn = True
        Me.txtAlaraInput1.BackColor = System.Drawing.SystemColors.Window
        Me.txtAlaraInput1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAlaraInput1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlaraInput1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAlaraInput1.Location = New System.Drawing.Point(195, 212)
        Me.txtAlaraInput1.MaxLength = 0
        Me.txtAlaraInput1.Name = "txtAlaraInput1"
        Me.txtAlaraInput1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAlaraInput1.Size = New System.Drawing.Size(118, 20)
        Me.txtAlaraInput1.TabIndex = 189
        Me.txtAlaraInput1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblAlaraInput2.BackColor = System.Drawing.SystemColors.Control
        Me.lblAlaraInput2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAlaraInput2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlaraInput2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlaraInput2.Location = New System.Drawing.Point(195, 240)
        Me.lblAlaraInput2.Name = "lblAlaraInput2"
        Me.lblAlaraInput2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlaraInput2.Size = New System.Drawing.Size(187, 13)
        Me.lblAlaraInput2.TabIndex = 200
        Me.lblAlaraInput2.Text = "lblAlaraInput2"
        Me.lblAlaraInputUnits2.BackColor = System.Drawing.SystemColors.Control
        Me.lblAlaraInputUnits2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAlaraInputUnits2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlaraInputUnits2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlaraInputUnits2.Location = New System.Drawing.Point(319, 264)
        Me.lblAlaraInputUnits2.Name = "lblAlaraInputUnits2"
        Me.lblAlaraInputUnits2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlaraInputUnits2.Size = New System.Drawing.Size(66, 14)
        Me.lblAlaraInputUnits2.TabIndex = 198
        Me.lblAlaraInputUnits2.Text = "lblAlaraInputUnits2"
        Me.lblAlaraInput1.BackColor = System.Drawing.SystemColors.Control
        Me.lblAlaraInput1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAlaraInput1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlaraInput1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlaraInput1.Location = New System.Drawing.Point(195, 194)
        Me.lblAlaraInput1.Name = "lblAlaraInput1"
        Me.lblAlaraInput1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlaraInput1.Size = New System.Drawing.Size(184, 15)
        Me.lblAlaraInput1.TabIndex = 195
        Me.lblAlaraInput1.Text = "lblAlaraInput1"
        Me.lblAlaraInputUnits1.BackColor = System.Drawing.SystemColors.Control
        Me.lblAlaraInputUnits1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAlaraInputUnits1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlaraInputUnits1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlaraInputUnits1.Location = New System.Drawing.Point(319, 222)
        Me.lblAlaraInputUnits1.Name = "lblAlaraInputUnits1"
        Me.lblAlaraInputUnits1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlaraInputUnits1.Size = New System.Drawing.Size(123, 12)
        Me.lblAlaraInputUnits1.TabIndex = 194
        Me.lblAlaraInputUnits1.Text = "lblAlaraInputUnits1"
        Me.cmdCalculateAlara.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCalculateAlara.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalculateAlara.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalculateAlara.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalculateAlara.Location = New System.Drawing.Point(281, 298)
        Me.cmdCalculateAlara.Name = "cmdCalculateAlara"
        Me.cmdCalculateAlara.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalculateAlara.Size = New System.Drawing.Size(137, 25)
        Me.cmdCalculateAlara.TabIndex = 192
        Me.cmdCalculateAlara.Text = "Calculate"
        Me.cmdCalculateAlara.UseVisualStyleBackColor = False
        Me.cboAlaraIsotopes.BackColor = System.Drawing.SystemColors.Window
        Me.cboAlaraIsotopes.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAlaraIsotopes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAlaraIsotopes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAlaraIsotopes.Location = New System.Drawing.Point(8, 164)
        Me.cboAlaraIsotopes.Name = "cboAlaraIsotopes"
        Me.cboAlaraIsotopes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboAlaraIsotopes.Size = New System.Drawing.Size(137, 22)
        Me.cboAlaraIsotopes.TabIndex = 202
        Me.cboAlaraIsotopes.Visible = False
        Me.lblAlaraIsotopes.BackColor = System.Drawing.SystemColors.Control
        Me.lblAlaraIsotopes.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAlaraIsotopes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlaraIsotopes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlaraIsotopes.Location = New System.Drawing.Point(8, 145)
        Me.lblAlaraIsotopes.Name = "lblAlaraIsotopes"
        Me.lblAlaraIsotopes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlaraIsotopes.Size = New System.Drawing.Size(171, 17)
        Me.lblAlaraIsotopes.TabIndex = 205
        Me.lblAlaraIsotopes.Text = "Select Isotope (Point Source)"
        Me.lblAlaraIsotopes.Visible = False
        Me.cboAlaraDoseLimitUnits.BackColor = System.Drawing.SystemColors.Window
        Me.cboAlaraDoseLimitUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAlaraDoseLimitUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAlaraDoseLimitUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAlaraDoseLimitUnits.Location = New System.Drawing.Point(195, 166)
        Me.cboAlaraDoseLimitUnits.Name = "cboAlaraDoseLimitUnits"
        Me.cboAlaraDoseLimitUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboAlaraDoseLimitUnits.Size = New System.Drawing.Size(137, 22)
        Me.cboAlaraDoseLimitUnits.TabIndex = 201
        Me.lblAlaraDose.BackColor = System.Drawing.SystemColors.Control
        Me.lblAlaraDose.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAlaraDose.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlaraDose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlaraDose.Location = New System.Drawing.Point(195, 147)
        Me.lblAlaraDose.Name = "lblAlaraDose"
        Me.lblAlaraDose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlaraDose.Size = New System.Drawing.Size(157, 16)
        Me.lblAlaraDose.TabIndex = 204
        Me.lblAlaraDose.Text = "Select Dose Limit Units"
        Me.cboAlaraDoseRateUnits.BackColor = System.Drawing.SystemColors.Window
        Me.cboAlaraDoseRateUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAlaraDoseRateUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAlaraDoseRateUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAlaraDoseRateUnits.Location = New System.Drawing.Point(8, 208)
        Me.cboAlaraDoseRateUnits.Name = "cboAlaraDoseRateUnits"
        Me.cboAlaraDoseRateUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboAlaraDoseRateUnits.Size = New System.Drawing.Size(137, 22)
        Me.cboAlaraDoseRateUnits.TabIndex = 201
        Me.Label62.BackColor = System.Drawing.SystemColors.Control
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(8, 189)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(144, 16)
        Me.Label62.TabIndex = 204
        Me.Label62.Text = "Select Dose-Rate Units"
        Me.lblAlaraOutput.BackColor = System.Drawing.SystemColors.Control
        Me.lblAlaraOutput.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAlaraOutput.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlaraOutput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlaraOutput.Location = New System.Drawing.Point(388, 239)
        Me.lblAlaraOutput.Name = "lblAlaraOutput"
        Me.lblAlaraOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlaraOutput.Size = New System.Drawing.Size(206, 16)
        Me.lblAlaraOutput.TabIndex = 199
        Me.lblAlaraOutput.Text = "lblAlaraOutput"
        Me.txtAlaraAnswer.AcceptsReturn = True
        Me.txtAlaraAnswer.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAlaraAnswer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAlaraAnswer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlaraAnswer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAlaraAnswer.Location = New System.Drawing.Point(388, 258)
        Me.txtAlaraAnswer.MaxLength = 0
        Me.txtAlaraAnswer.Name = "txtAlaraAnswer"
        Me.txtAlaraAnswer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAlaraAnswer.Size = New System.Drawing.Size(137, 20)
        Me.txtAlaraAnswer.TabIndex = 193
        Me.txtAlaraAnswer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblAlaraOutputUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblAlaraOutputUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAlaraOutputUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlaraOutputUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlaraOutputUnits.Location = New System.Drawing.Point(531, 266)
        Me.lblAlaraOutputUnits.Name = "lblAlaraOutputUnits"
        Me.lblAlaraOutputUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlaraOutputUnits.Size = New System.Drawing.Size(88, 17)
        Me.lblAlaraOutputUnits.TabIndex = 197
        Me.lblAlaraOutputUnits.Text = "lblAlaraOutputUnits"
        Me.cmdExitAlara.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExitAlara.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExitAlara.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExitAlara.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExitAlara.Location = New System.Drawing.Point(437, 298)
        Me.cmdExitAlara.Name = "cmdExitAlara"
        Me.cmdExitAlara.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExitAlara.Size = New System.Drawing.Size(137, 25)
        Me.cmdExitAlara.TabIndex = 191
        Me.cmdExitAlara.Text = "Exit"
        Me.cmdExitAlara.UseVisualStyleBackColor = False
        Me.TabPage7.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage7.Controls.Add(Me.cboCalculate)
        Me.TabPage7.Controls.Add(Me.txtAnswerISQ)
        Me.TabPage7.Controls.Add(Me.lblAnswerUnitsISQ)
        Me.TabPage7.Controls.Add(Me.lblEntry1)
        Me.TabPage7.Controls.Add(Me.lblCalculationSelect)
        Me.TabPage7.Controls.Add(Me.lblEntryUnits1)
        Me.TabPage7.Controls.Add(Me.txtEntry1)
        Me.TabPage7.Controls.Add(Me.GroupBox4)
        Me.TabPage7.Controls.Add(Me.GroupBox5)
        Me.TabPage7.Controls.Add(Me.cmdExitISQ)
        Me.TabPage7.Controls.Add(Me.txtEntry2)
        Me.TabPage7.Controls.Add(Me.lblEntryUnits2)
        Me.TabPage7.Controls.Add(Me.lblEntry2)
        Me.TabPage7.Controls.Add(Me.txtEntry3)
        Me.TabPage7.Controls.Add(Me.lblEntryUnits3)
        Me.TabPage7.Controls.Add(Me.lblEntry3)
        Me.TabPage7.Controls.Add(Me.lblAnswerISQ)
        Me.TabPage7.Controls.Add(Me.Label18)
        Me.TabPage7.Controls.Add(Me.cmdCalculateISQ)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(620, 328)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "INVERSE SQUARE LAW"
        Me.cboCalculate.BackColor = System.Drawing.SystemColors.Window
        Me.cboCalculate.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCalculate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCalculate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCalculate.Location = New System.Drawing.Point(22, 56)
        Me.cboCalculate.Name = "cboCalculate"
        Me.cboCalculate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCalculate.Size = New System.Drawing.Size(128, 22)
        Me.cboCalculate.TabIndex = 180
        Me.txtAnswerISQ.AcceptsReturn = True
        Me.txtAnswerISQ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAnswerISQ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAnswerISQ.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnswerISQ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAnswerISQ.Location = New System.Drawing.Point(238, 248)
        Me.txtAnswerISQ.MaxLength = 0
        Me.txtAnswerISQ.Name = "txtAnswerISQ"
        Me.txtAnswerISQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAnswerISQ.Size = New System.Drawing.Size(176, 20)
        Me.txtAnswerISQ.TabIndex = 164
        Me.txtAnswerISQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblAnswerUnitsISQ.BackColor = System.Drawing.SystemColors.Control
        Me.lblAnswerUnitsISQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAnswerUnitsISQ.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswerUnitsISQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAnswerUnitsISQ.Location = New System.Drawing.Point(422, 264)
        Me.lblAnswerUnitsISQ.Name = "lblAnswerUnitsISQ"
        Me.lblAnswerUnitsISQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnswerUnitsISQ.Size = New System.Drawing.Size(64, 17)
        Me.lblAnswerUnitsISQ.TabIndex = 167
        Me.lblAnswerUnitsISQ.Text = "mR/hr"
        Me.lblEntry1.BackColor = System.Drawing.SystemColors.Control
        Me.lblEntry1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEntry1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntry1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEntry1.Location = New System.Drawing.Point(30, 152)
        Me.lblEntry1.Name = "lblEntry1"
        Me.lblEntry1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEntry1.Size = New System.Drawing.Size(176, 17)
        Me.lblEntry1.TabIndex = 173
        Me.lblEntry1.Text = "Enter Starting Distance"
        Me.lblCalculationSelect.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalculationSelect.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalculationSelect.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalculationSelect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalculationSelect.Location = New System.Drawing.Point(22, 40)
        Me.lblCalculationSelect.Name = "lblCalculationSelect"
        Me.lblCalculationSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalculationSelect.Size = New System.Drawing.Size(68, 17)
        Me.lblCalculationSelect.TabIndex = 176
        Me.lblCalculationSelect.Text = "Calculate?"
        Me.lblEntryUnits1.BackColor = System.Drawing.SystemColors.Control
        Me.lblEntryUnits1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEntryUnits1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntryUnits1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEntryUnits1.Location = New System.Drawing.Point(158, 184)
        Me.lblEntryUnits1.Name = "lblEntryUnits1"
        Me.lblEntryUnits1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEntryUnits1.Size = New System.Drawing.Size(56, 17)
        Me.lblEntryUnits1.TabIndex = 170
        Me.lblEntryUnits1.Text = "Feet"
        Me.txtEntry1.AcceptsReturn = True
        Me.txtEntry1.BackColor = System.Drawing.SystemColors.Window
        Me.txtEntry1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEntry1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEntry1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEntry1.Location = New System.Drawing.Point(30, 176)
        Me.txtEntry1.MaxLength = 0
        Me.txtEntry1.Name = "txtEntry1"
        Me.txtEntry1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEntry1.Size = New System.Drawing.Size(120, 20)
        Me.txtEntry1.TabIndex = 162
        Me.txtEntry1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me._optDistanceU_0)
        Me.GroupBox4.Controls.Add(Me._optDistanceU_1)
        Me.GroupBox4.Controls.Add(Me._optDistanceU_2)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(174, 40)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(153, 80)
        Me.GroupBox4.TabIndex = 165
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select Distance Units"
        Me._optDistanceU_0.BackColor = System.Drawing.SystemColors.Control
        Me._optDistanceU_0.Checked = True
        Me._optDistanceU_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDistanceU_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optDistanceU_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optDistanceU_0.Location = New System.Drawing.Point(8, 16)
        Me._optDistanceU_0.Name = "_optDistanceU_0"
        Me._optDistanceU_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDistanceU_0.Size = New System.Drawing.Size(121, 17)
        Me._optDistanceU_0.TabIndex = 27
        Me._optDistanceU_0.TabStop = True
        Me._optDistanceU_0.Text = "Feet"
        Me._optDistanceU_0.UseVisualStyleBackColor = False
        Me._optDistanceU_1.BackColor = System.Drawing.SystemColors.Control
        Me._optDistanceU_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDistanceU_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optDistanceU_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optDistanceU_1.Location = New System.Drawing.Point(8, 36)
        Me._optDistanceU_1.Name = "_optDistanceU_1"
        Me._optDistanceU_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDistanceU_1.Size = New System.Drawing.Size(121, 17)
        Me._optDistanceU_1.TabIndex = 26
        Me._optDistanceU_1.Text = "Meters"
        Me._optDistanceU_1.UseVisualStyleBackColor = False
        Me._optDistanceU_2.BackColor = System.Drawing.SystemColors.Control
        Me._optDistanceU_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDistanceU_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optDistanceU_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optDistanceU_2.Location = New System.Drawing.Point(8, 56)
        Me._optDistanceU_2.Name = "_optDistanceU_2"
        Me._optDistanceU_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDistanceU_2.Size = New System.Drawing.Size(121, 17)
        Me._optDistanceU_2.TabIndex = 25
        Me._optDistanceU_2.Text = "Inches"
        Me._optDistanceU_2.UseVisualStyleBackColor = False
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me._optDoseRateU_4)
        Me.GroupBox5.Controls.Add(Me._optDoseRateU_0)
        Me.GroupBox5.Controls.Add(Me._optDoseRateU_1)
        Me.GroupBox5.Controls.Add(Me._optDoseRateU_2)
        Me.GroupBox5.Controls.Add(Me._optDoseRateU_3)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(342, 40)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(195, 105)
        Me.GroupBox5.TabIndex = 166
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Select Exposure Rate Units"
        Me._optDoseRateU_4.BackColor = System.Drawing.SystemColors.Control
        Me._optDoseRateU_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDoseRateU_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optDoseRateU_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optDoseRateU_4.Location = New System.Drawing.Point(16, 80)
        Me._optDoseRateU_4.Name = "_optDoseRateU_4"
        Me._optDoseRateU_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDoseRateU_4.Size = New System.Drawing.Size(81, 17)
        Me._optDoseRateU_4.TabIndex = 38
        Me._optDoseRateU_4.Text = "mSv/hr"
        Me._optDoseRateU_4.UseVisualStyleBackColor = False
        Me._optDoseRateU_0.BackColor = System.Drawing.SystemColors.Control
        Me._optDoseRateU_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDoseRateU_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optDoseRateU_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optDoseRateU_0.Location = New System.Drawing.Point(16, 16)
        Me._optDoseRateU_0.Name = "_optDoseRateU_0"
        Me._optDoseRateU_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDoseRateU_0.Size = New System.Drawing.Size(81, 17)
        Me._optDoseRateU_0.TabIndex = 37
        Me._optDoseRateU_0.Text = "R/hr"
        Me._optDoseRateU_0.UseVisualStyleBackColor = False
        Me._optDoseRateU_1.BackColor = System.Drawing.SystemColors.Control
        Me._optDoseRateU_1.Checked = True
        Me._optDoseRateU_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDoseRateU_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optDoseRateU_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optDoseRateU_1.Location = New System.Drawing.Point(16, 32)
        Me._optDoseRateU_1.Name = "_optDoseRateU_1"
        Me._optDoseRateU_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDoseRateU_1.Size = New System.Drawing.Size(81, 17)
        Me._optDoseRateU_1.TabIndex = 36
        Me._optDoseRateU_1.TabStop = True
        Me._optDoseRateU_1.Text = "mR/hr"
        Me._optDoseRateU_1.UseVisualStyleBackColor = False
        Me._optDoseRateU_2.BackColor = System.Drawing.SystemColors.Control
        Me._optDoseRateU_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDoseRateU_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optDoseRateU_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optDoseRateU_2.Location = New System.Drawing.Point(16, 48)
        Me._optDoseRateU_2.Name = "_optDoseRateU_2"
        Me._optDoseRateU_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDoseRateU_2.Size = New System.Drawing.Size(81, 17)
        Me._optDoseRateU_2.TabIndex = 35
        Me._optDoseRateU_2.Text = "uR/hr"
        Me._optDoseRateU_2.UseVisualStyleBackColor = False
        Me._optDoseRateU_3.BackColor = System.Drawing.SystemColors.Control
        Me._optDoseRateU_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDoseRateU_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optDoseRateU_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optDoseRateU_3.Location = New System.Drawing.Point(16, 64)
        Me._optDoseRateU_3.Name = "_optDoseRateU_3"
        Me._optDoseRateU_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDoseRateU_3.Size = New System.Drawing.Size(81, 17)
        Me._optDoseRateU_3.TabIndex = 34
        Me._optDoseRateU_3.Text = "Sv/hr"
        Me._optDoseRateU_3.UseVisualStyleBackColor = False
        Me.cmdExitISQ.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExitISQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExitISQ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExitISQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExitISQ.Location = New System.Drawing.Point(432, 299)
        Me.cmdExitISQ.Name = "cmdExitISQ"
        Me.cmdExitISQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExitISQ.Size = New System.Drawing.Size(105, 25)
        Me.cmdExitISQ.TabIndex = 179
        Me.cmdExitISQ.Text = "E&xit"
        Me.cmdExitISQ.UseVisualStyleBackColor = False
        Me.txtEntry2.AcceptsReturn = True
        Me.txtEntry2.BackColor = System.Drawing.SystemColors.Window
        Me.txtEntry2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEntry2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEntry2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEntry2.Location = New System.Drawing.Point(246, 176)
        Me.txtEntry2.MaxLength = 0
        Me.txtEntry2.Name = "txtEntry2"
        Me.txtEntry2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEntry2.Size = New System.Drawing.Size(120, 20)
        Me.txtEntry2.TabIndex = 163
        Me.txtEntry2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblEntryUnits2.BackColor = System.Drawing.SystemColors.Control
        Me.lblEntryUnits2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEntryUnits2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntryUnits2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEntryUnits2.Location = New System.Drawing.Point(374, 184)
        Me.lblEntryUnits2.Name = "lblEntryUnits2"
        Me.lblEntryUnits2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEntryUnits2.Size = New System.Drawing.Size(64, 17)
        Me.lblEntryUnits2.TabIndex = 168
        Me.lblEntryUnits2.Text = "Feet"
        Me.lblEntry2.BackColor = System.Drawing.SystemColors.Control
        Me.lblEntry2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEntry2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntry2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEntry2.Location = New System.Drawing.Point(246, 152)
        Me.lblEntry2.Name = "lblEntry2"
        Me.lblEntry2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEntry2.Size = New System.Drawing.Size(192, 17)
        Me.lblEntry2.TabIndex = 172
        Me.lblEntry2.Text = "Enter Ending Distance"
        Me.txtEntry3.AcceptsReturn = True
        Me.txtEntry3.BackColor = System.Drawing.SystemColors.Window
        Me.txtEntry3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEntry3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEntry3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEntry3.Location = New System.Drawing.Point(30, 248)
        Me.txtEntry3.MaxLength = 0
        Me.txtEntry3.Name = "txtEntry3"
        Me.txtEntry3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEntry3.Size = New System.Drawing.Size(120, 20)
        Me.txtEntry3.TabIndex = 161
        Me.txtEntry3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblEntryUnits3.BackColor = System.Drawing.SystemColors.Control
        Me.lblEntryUnits3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEntryUnits3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntryUnits3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEntryUnits3.Location = New System.Drawing.Point(158, 264)
        Me.lblEntryUnits3.Name = "lblEntryUnits3"
        Me.lblEntryUnits3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEntryUnits3.Size = New System.Drawing.Size(64, 17)
        Me.lblEntryUnits3.TabIndex = 169
        Me.lblEntryUnits3.Text = "mR/hr"
        Me.lblEntry3.BackColor = System.Drawing.SystemColors.Control
        Me.lblEntry3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEntry3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntry3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEntry3.Location = New System.Drawing.Point(30, 224)
        Me.lblEntry3.Name = "lblEntry3"
        Me.lblEntry3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEntry3.Size = New System.Drawing.Size(168, 17)
        Me.lblEntry3.TabIndex = 171
        Me.lblEntry3.Text = "Enter Starting Exposure Rate"
        Me.lblAnswerISQ.BackColor = System.Drawing.SystemColors.Control
        Me.lblAnswerISQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAnswerISQ.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswerISQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAnswerISQ.Location = New System.Drawing.Point(238, 224)
        Me.lblAnswerISQ.Name = "lblAnswerISQ"
        Me.lblAnswerISQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnswerISQ.Size = New System.Drawing.Size(232, 17)
        Me.lblAnswerISQ.TabIndex = 175
        Me.lblAnswerISQ.Text = "Calculated Final Exposure Rate"
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(190, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(232, 17)
        Me.Label18.TabIndex = 174
        Me.Label18.Text = "INVERSE SQUARE LAW CALCULATIONS"
        Me.cmdCalculateISQ.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCalculateISQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalculateISQ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalculateISQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalculateISQ.Location = New System.Drawing.Point(304, 299)
        Me.cmdCalculateISQ.Name = "cmdCalculateISQ"
        Me.cmdCalculateISQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalculateISQ.Size = New System.Drawing.Size(105, 25)
        Me.cmdCalculateISQ.TabIndex = 177
        Me.cmdCalculateISQ.Text = "&Calculate"
        Me.cmdCalculateISQ.UseVisualStyleBackColor = False
        Me._tabRad_TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me._tabRad_TabPage5.Controls.Add(Me.txtGramAnswer5)
        Me._tabRad_TabPage5.Controls.Add(Me.txtGramAnswer4)
        Me._tabRad_TabPage5.Controls.Add(Me.txtGramAnswer3)
        Me._tabRad_TabPage5.Controls.Add(Me.txtGramAnswer2)
        Me._tabRad_TabPage5.Controls.Add(Me.txtGramAnswer1)
        Me._tabRad_TabPage5.Controls.Add(Me.lblGramAnswer2)
        Me._tabRad_TabPage5.Controls.Add(Me.lblGramAnswer5)
        Me._tabRad_TabPage5.Controls.Add(Me.lblGramAnswer4)
        Me._tabRad_TabPage5.Controls.Add(Me.lblGramAnswer3)
        Me._tabRad_TabPage5.Controls.Add(Me.lblGramAnswer1)
        Me._tabRad_TabPage5.Controls.Add(Me.lblCalcGrams)
        Me._tabRad_TabPage5.Controls.Add(Me.lblEnterGrams)
        Me._tabRad_TabPage5.Controls.Add(Me.lblGramIsotopes)
        Me._tabRad_TabPage5.Controls.Add(Me.lblGramTotal)
        Me._tabRad_TabPage5.Controls.Add(Me.lblPuTotal)
        Me._tabRad_TabPage5.Controls.Add(Me.lblUTotal)
        Me._tabRad_TabPage5.Controls.Add(Me.lblGramUnits)
        Me._tabRad_TabPage5.Controls.Add(Me.lblEnterGrams5)
        Me._tabRad_TabPage5.Controls.Add(Me.lblEnterGrams4)
        Me._tabRad_TabPage5.Controls.Add(Me.lblEnterGrams3)
        Me._tabRad_TabPage5.Controls.Add(Me.lblEnterGrams2)
        Me._tabRad_TabPage5.Controls.Add(Me.lblEnterGrams1)
        Me._tabRad_TabPage5.Controls.Add(Me.txtEnterGram5)
        Me._tabRad_TabPage5.Controls.Add(Me.cboGramIsotope5)
        Me._tabRad_TabPage5.Controls.Add(Me.cboGramIsotope4)
        Me._tabRad_TabPage5.Controls.Add(Me.cboGramIsotope3)
        Me._tabRad_TabPage5.Controls.Add(Me.cboGramIsotope2)
        Me._tabRad_TabPage5.Controls.Add(Me.cboGramIsotope1)
        Me._tabRad_TabPage5.Controls.Add(Me.txtPuTotal)
        Me._tabRad_TabPage5.Controls.Add(Me.txtUTotal)
        Me._tabRad_TabPage5.Controls.Add(Me.txtEnterGram4)
        Me._tabRad_TabPage5.Controls.Add(Me.txtEnterGram3)
        Me._tabRad_TabPage5.Controls.Add(Me.txtEnterGram2)
        Me._tabRad_TabPage5.Controls.Add(Me.txtEnterGram1)
        Me._tabRad_TabPage5.Controls.Add(Me.Frame3)
        Me._tabRad_TabPage5.Controls.Add(Me.cboGramUnits)
        Me._tabRad_TabPage5.Controls.Add(Me.Frame2)
        Me._tabRad_TabPage5.Controls.Add(Me.Frame1)
        Me._tabRad_TabPage5.Controls.Add(Me.cmdExitShield)
        Me._tabRad_TabPage5.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._tabRad_TabPage5.ForeColor = System.Drawing.SystemColors.Control
        Me._tabRad_TabPage5.Location = New System.Drawing.Point(4, 22)
        Me._tabRad_TabPage5.Name = "_tabRad_TabPage5"
        Me._tabRad_TabPage5.Size = New System.Drawing.Size(624, 367)
        Me._tabRad_TabPage5.TabIndex = 5
        Me._tabRad_TabPage5.Text = "U & PU GRAMS"
        Me._tabRad_TabPage5.ToolTipText = "Calculate grams from activity and vice versa"
        Me.txtGramAnswer5.AcceptsReturn = True
        Me.txtGramAnswer5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGramAnswer5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGramAnswer5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGramAnswer5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGramAnswer5.Location = New System.Drawing.Point(240, 280)
        Me.txtGramAnswer5.MaxLength = 0
        Me.txtGramAnswer5.Name = "txtGramAnswer5"
        Me.txtGramAnswer5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGramAnswer5.Size = New System.Drawing.Size(97, 20)
        Me.txtGramAnswer5.TabIndex = 127
        Me.txtGramAnswer5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtGramAnswer5.Visible = False
        Me.txtGramAnswer4.AcceptsReturn = True
        Me.txtGramAnswer4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGramAnswer4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGramAnswer4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGramAnswer4.ForeColor = System.Drawing.SystemColors.WindowText
    End Sub
#End Region
End Class
