Partial Class frmRad
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        lblBremEnterActivity.Text = "Enter Activity"
        lblBremActivity.BackColor = System.Drawing.SystemColors.Control
        lblBremActivity.Cursor = System.Windows.Forms.Cursors.Default
        lblBremActivity.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblBremActivity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBremActivity.Location = New System.Drawing.Point(127, 237)
        lblBremActivity.Name = "lblBremActivity"
        lblBremActivity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBremActivity.Size = New System.Drawing.Size(60, 12)
        lblBremActivity.TabIndex = 190
        lblBremActivity.Text = "Ci"
        cboBremIsotopes.BackColor = System.Drawing.SystemColors.Window
        cboBremIsotopes.Cursor = System.Windows.Forms.Cursors.Default
        cboBremIsotopes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cboBremIsotopes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboBremIsotopes.Location = New System.Drawing.Point(3, 40)
        cboBremIsotopes.Name = "cboBremIsotopes"
        cboBremIsotopes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboBremIsotopes.Size = New System.Drawing.Size(137, 22)
        cboBremIsotopes.TabIndex = 195
        lblBremIsotopeSelect.BackColor = System.Drawing.SystemColors.Control
        lblBremIsotopeSelect.Cursor = System.Windows.Forms.Cursors.Default
        lblBremIsotopeSelect.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblBremIsotopeSelect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBremIsotopeSelect.Location = New System.Drawing.Point(3, 21)
        lblBremIsotopeSelect.Name = "lblBremIsotopeSelect"
        lblBremIsotopeSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBremIsotopeSelect.Size = New System.Drawing.Size(167, 17)
        lblBremIsotopeSelect.TabIndex = 198
        lblBremIsotopeSelect.Text = "Select Isotope (Point Source)"
        cboBremXRayDoseRateUnits.BackColor = System.Drawing.SystemColors.Window
        cboBremXRayDoseRateUnits.Cursor = System.Windows.Forms.Cursors.Default
        cboBremXRayDoseRateUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cboBremXRayDoseRateUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboBremXRayDoseRateUnits.Location = New System.Drawing.Point(3, 89)
        cboBremXRayDoseRateUnits.Name = "cboBremXRayDoseRateUnits"
        cboBremXRayDoseRateUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboBremXRayDoseRateUnits.Size = New System.Drawing.Size(137, 22)
        cboBremXRayDoseRateUnits.TabIndex = 194
        Label55.BackColor = System.Drawing.SystemColors.Control
        Label55.Cursor = System.Windows.Forms.Cursors.Default
        Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(3, 70)
        Label55.Name = "Label55"
        Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(170, 16)
        Label55.TabIndex = 197
        Label55.Text = "Select X-Ray Dose-Rate Units"
        TabPage14.BackColor = System.Drawing.SystemColors.Control
        TabPage14.Controls.Add(grpTubeOutput)
        TabPage14.Controls.Add(lblXrayDistanceUnits)
        TabPage14.Controls.Add(cboXrayDistanceUnits)
        TabPage14.Controls.Add(grpXrayShielding)
        TabPage14.Controls.Add(chkAddXRayShielding2)
        TabPage14.Controls.Add(GroupBox3)
        TabPage14.Controls.Add(cboXrayDoseRateUnits)
        TabPage14.Controls.Add(lblFilterThickness)
        TabPage14.Controls.Add(lblEnterVoltage)
        TabPage14.Controls.Add(txtEnterCurrent)
        TabPage14.Controls.Add(txtXrayEnterDistance)
        TabPage14.Controls.Add(txtEnterVoltage)
        TabPage14.Controls.Add(lblCurrent)
        TabPage14.Controls.Add(lblCurrentUnits)
        TabPage14.Controls.Add(lblEnterXRayDistance)
        TabPage14.Controls.Add(lblXrayDistance)
        TabPage14.Controls.Add(lblXrayVoltage)
        TabPage14.Controls.Add(cmdXRayCalculate)
        TabPage14.Controls.Add(cboFilter)
        TabPage14.Controls.Add(lblFilterMedium)
        TabPage14.Controls.Add(cboFilterThickness)
        TabPage14.Controls.Add(Label60)
        TabPage14.Controls.Add(lblXrayAnswer3)
        TabPage14.Controls.Add(txtXrayAnswer)
        TabPage14.Controls.Add(lblXrayAnswer2)
        TabPage14.Controls.Add(cmdXRayExit)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(620, 328)
        TabPage14.TabIndex = 4
        TabPage14.Text = "X-RAY DEVICES"
        grpTubeOutput.Controls.Add(cboTubeDistance)
        grpTubeOutput.Controls.Add(cboTubeDose)
        grpTubeOutput.Controls.Add(lblEnterTubeVoltage)
        grpTubeOutput.Controls.Add(txtTubeDistance)
        grpTubeOutput.Controls.Add(lblAt1)
        grpTubeOutput.Controls.Add(txtTubeKV)
        grpTubeOutput.Controls.Add(txtTubeDose)
        grpTubeOutput.Controls.Add(lblTubeKV)
        grpTubeOutput.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        grpTubeOutput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpTubeOutput.Location = New System.Drawing.Point(198, 52)
        grpTubeOutput.Name = "grpTubeOutput"
        Me.grpTubeOutput.Size = New System.Drawing.Size(187, 119)
        grpTubeOutput.TabIndex = 214
        grpTubeOutput.TabStop = False
        grpTubeOutput.Text = "Enter Tube Output Data"
        grpTubeOutput.Visible = False
        cboTubeDistance.BackColor = System.Drawing.SystemColors.Window
        cboTubeDistance.Cursor = System.Windows.Forms.Cursors.Default
        cboTubeDistance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cboTubeDistance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTubeDistance.Location = New System.Drawing.Point(45, 71)
        cboTubeDistance.Name = "cboTubeDistance"
        cboTubeDistance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTubeDistance.Size = New System.Drawing.Size(51, 22)
        cboTubeDistance.TabIndex = 154
        cboTubeDose.BackColor = System.Drawing.SystemColors.Window
        cboTubeDose.Cursor = System.Windows.Forms.Cursors.Default
        cboTubeDose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cboTubeDose.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTubeDose.Location = New System.Drawing.Point(45, 27)
        cboTubeDose.Name = "cboTubeDose"
        cboTubeDose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTubeDose.Size = New System.Drawing.Size(97, 22)
        cboTubeDose.TabIndex = 154
        lblEnterTubeVoltage.BackColor = System.Drawing.SystemColors.Control
        lblEnterTubeVoltage.Cursor = System.Windows.Forms.Cursors.Default
        lblEnterTubeVoltage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEnterTubeVoltage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterTubeVoltage.Location = New System.Drawing.Point(98, 56)
        lblEnterTubeVoltage.Name = "lblEnterTubeVoltage"
        lblEnterTubeVoltage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterTubeVoltage.Size = New System.Drawing.Size(58, 14)
        lblEnterTubeVoltage.TabIndex = 155
        lblEnterTubeVoltage.Text = "Voltage"
        txtTubeDistance.AcceptsReturn = True
        txtTubeDistance.BackColor = System.Drawing.SystemColors.Window
        txtTubeDistance.Cursor = System.Windows.Forms.Cursors.IBeam
        txtTubeDistance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtTubeDistance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTubeDistance.Location = New System.Drawing.Point(6, 73)
        txtTubeDistance.MaxLength = 0
        txtTubeDistance.Name = "txtTubeDistance"
        txtTubeDistance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTubeDistance.Size = New System.Drawing.Size(36, 20)
        txtTubeDistance.TabIndex = 3
        txtTubeDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        lblAt1.BackColor = System.Drawing.SystemColors.Control
        lblAt1.Cursor = System.Windows.Forms.Cursors.Default
        lblAt1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblAt1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAt1.Location = New System.Drawing.Point(36, 53)
        lblAt1.Name = "lblAt1"
        lblAt1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAt1.Size = New System.Drawing.Size(22, 17)
        lblAt1.TabIndex = 155
        lblAt1.Text = "at"
        txtTubeKV.AcceptsReturn = True
        txtTubeKV.BackColor = System.Drawing.SystemColors.Window
        txtTubeKV.Cursor = System.Windows.Forms.Cursors.IBeam
        txtTubeKV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtTubeKV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTubeKV.Location = New System.Drawing.Point(98, 73)
        txtTubeKV.MaxLength = 0
        txtTubeKV.Name = "txtTubeKV"
        txtTubeKV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTubeKV.Size = New System.Drawing.Size(58, 20)
        txtTubeKV.TabIndex = 3
        txtTubeKV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtTubeDose.AcceptsReturn = True
        txtTubeDose.BackColor = System.Drawing.SystemColors.Window
        txtTubeDose.Cursor = System.Windows.Forms.Cursors.IBeam
        txtTubeDose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtTubeDose.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTubeDose.Location = New System.Drawing.Point(6, 29)
        txtTubeDose.MaxLength = 0
        txtTubeDose.Name = "txtTubeDose"
        txtTubeDose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTubeDose.Size = New System.Drawing.Size(36, 20)
        txtTubeDose.TabIndex = 3
        txtTubeDose.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        lblTubeKV.BackColor = System.Drawing.SystemColors.Control
        lblTubeKV.Cursor = System.Windows.Forms.Cursors.Default
        lblTubeKV.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblTubeKV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTubeKV.Location = New System.Drawing.Point(160, 78)
        lblTubeKV.Name = "lblTubeKV"
        lblTubeKV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTubeKV.Size = New System.Drawing.Size(25, 15)
        lblTubeKV.TabIndex = 149
        lblTubeKV.Text = "kV"
        lblXrayDistanceUnits.BackColor = System.Drawing.SystemColors.Control
        lblXrayDistanceUnits.Cursor = System.Windows.Forms.Cursors.Default
        lblXrayDistanceUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblXrayDistanceUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblXrayDistanceUnits.Location = New System.Drawing.Point(10, 189)
        lblXrayDistanceUnits.Name = "lblXrayDistanceUnits"
        lblXrayDistanceUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblXrayDistanceUnits.Size = New System.Drawing.Size(144, 16)
        lblXrayDistanceUnits.TabIndex = 213
        lblXrayDistanceUnits.Text = "Select Distance Units"
        cboXrayDistanceUnits.BackColor = System.Drawing.SystemColors.Window
        cboXrayDistanceUnits.Cursor = System.Windows.Forms.Cursors.Default
        cboXrayDistanceUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cboXrayDistanceUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboXrayDistanceUnits.Location = New System.Drawing.Point(12, 208)
        cboXrayDistanceUnits.Name = "cboXrayDistanceUnits"
        cboXrayDistanceUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboXrayDistanceUnits.Size = New System.Drawing.Size(137, 22)
        cboXrayDistanceUnits.TabIndex = 212
        grpXrayShielding.Controls.Add(cboXRayShieldThicknessUnits2)
        grpXrayShielding.Controls.Add(cboXRayShieldMaterial2)
        grpXrayShielding.Controls.Add(lblSelectXrayShieldThicknessUnits)
        grpXrayShielding.Controls.Add(lblXrayShieldMaterial)
        grpXrayShielding.Controls.Add(txtXrayShieldThickness2)
        grpXrayShielding.Controls.Add(lblXrayShieldThicknessUnits2)
        grpXrayShielding.Controls.Add(lblXrayShieldThickness)
        grpXrayShielding.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        grpXrayShielding.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpXrayShielding.Location = New System.Drawing.Point(391, 52)
        grpXrayShielding.Name = "grpXrayShielding"
        Me.grpXrayShielding.Size = New System.Drawing.Size(224, 169)
        grpXrayShielding.TabIndex = 210
        grpXrayShielding.TabStop = False
        grpXrayShielding.Text = "Shielding Entries"
        grpXrayShielding.Visible = False
        cboXRayShieldThicknessUnits2.BackColor = System.Drawing.SystemColors.Window
        cboXRayShieldThicknessUnits2.Cursor = System.Windows.Forms.Cursors.Default
        cboXRayShieldThicknessUnits2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cboXRayShieldThicknessUnits2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboXRayShieldThicknessUnits2.Location = New System.Drawing.Point(17, 87)
        cboXRayShieldThicknessUnits2.Name = "cboXRayShieldThicknessUnits2"
        cboXRayShieldThicknessUnits2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboXRayShieldThicknessUnits2.Size = New System.Drawing.Size(137, 22)
        cboXRayShieldThicknessUnits2.TabIndex = 154
        cboXRayShieldMaterial2.BackColor = System.Drawing.SystemColors.Window
        cboXRayShieldMaterial2.Cursor = System.Windows.Forms.Cursors.Default
        cboXRayShieldMaterial2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cboXRayShieldMaterial2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboXRayShieldMaterial2.Location = New System.Drawing.Point(17, 40)
        cboXRayShieldMaterial2.Name = "cboXRayShieldMaterial2"
        cboXRayShieldMaterial2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboXRayShieldMaterial2.Size = New System.Drawing.Size(137, 22)
        cboXRayShieldMaterial2.TabIndex = 154
        lblSelectXrayShieldThicknessUnits.BackColor = System.Drawing.SystemColors.Control
        lblSelectXrayShieldThicknessUnits.Cursor = System.Windows.Forms.Cursors.Default
        lblSelectXrayShieldThicknessUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblSelectXrayShieldThicknessUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelectXrayShieldThicknessUnits.Location = New System.Drawing.Point(17, 69)
        lblSelectXrayShieldThicknessUnits.Name = "lblSelectXrayShieldThicknessUnits"
        lblSelectXrayShieldThicknessUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSelectXrayShieldThicknessUnits.Size = New System.Drawing.Size(137, 17)
        lblSelectXrayShieldThicknessUnits.TabIndex = 155
        lblSelectXrayShieldThicknessUnits.Text = "Select Thickness Units"
        lblXrayShieldMaterial.BackColor = System.Drawing.SystemColors.Control
        lblXrayShieldMaterial.Cursor = System.Windows.Forms.Cursors.Default
        lblXrayShieldMaterial.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblXrayShieldMaterial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblXrayShieldMaterial.Location = New System.Drawing.Point(17, 22)
        lblXrayShieldMaterial.Name = "lblXrayShieldMaterial"
        lblXrayShieldMaterial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblXrayShieldMaterial.Size = New System.Drawing.Size(126, 17)
        lblXrayShieldMaterial.TabIndex = 155
        lblXrayShieldMaterial.Text = "Select Shield Material"
        txtXrayShieldThickness2.AcceptsReturn = True
        txtXrayShieldThickness2.BackColor = System.Drawing.SystemColors.Window
        txtXrayShieldThickness2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtXrayShieldThickness2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtXrayShieldThickness2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtXrayShieldThickness2.Location = New System.Drawing.Point(17, 137)
        txtXrayShieldThickness2.MaxLength = 0
        txtXrayShieldThickness2.Name = "txtXrayShieldThickness2"
        txtXrayShieldThickness2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtXrayShieldThickness2.Size = New System.Drawing.Size(137, 20)
        txtXrayShieldThickness2.TabIndex = 3
        txtXrayShieldThickness2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        lblXrayShieldThicknessUnits2.BackColor = System.Drawing.SystemColors.Control
        lblXrayShieldThicknessUnits2.Cursor = System.Windows.Forms.Cursors.Default
        lblXrayShieldThicknessUnits2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblXrayShieldThicknessUnits2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblXrayShieldThicknessUnits2.Location = New System.Drawing.Point(160, 145)
        lblXrayShieldThicknessUnits2.Name = "lblXrayShieldThicknessUnits2"
        lblXrayShieldThicknessUnits2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblXrayShieldThicknessUnits2.Size = New System.Drawing.Size(58, 17)
        lblXrayShieldThicknessUnits2.TabIndex = 149
        lblXrayShieldThicknessUnits2.Text = "mm"
        lblXrayShieldThickness.BackColor = System.Drawing.SystemColors.Control
        lblXrayShieldThickness.Cursor = System.Windows.Forms.Cursors.Default
        lblXrayShieldThickness.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblXrayShieldThickness.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblXrayShieldThickness.Location = New System.Drawing.Point(17, 118)
        lblXrayShieldThickness.Name = "lblXrayShieldThickness"
        lblXrayShieldThickness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblXrayShieldThickness.Size = New System.Drawing.Size(201, 16)
        lblXrayShieldThickness.TabIndex = 150
        lblXrayShieldThickness.Text = "Enter Shield Thickness"
        chkAddXRayShielding2.AutoSize = True
        chkAddXRayShielding2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkAddXRayShielding2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAddXRayShielding2.Location = New System.Drawing.Point(393, 20)
        chkAddXRayShielding2.Name = "chkAddXRayShielding2"
        Me.chkAddXRayShielding2.Size = New System.Drawing.Size(102, 18)
        chkAddXRayShielding2.TabIndex = 209
        chkAddXRayShielding2.Text = "Add Shielding"
        chkAddXRayShielding2.UseVisualStyleBackColor = False
        GroupBox3.BackColor = System.Drawing.SystemColors.Control
        GroupBox3.Controls.Add(optXrayCalc0)
        GroupBox3.Controls.Add(optXrayCalc1)
        GroupBox3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(24, 2)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(295, 36)
        GroupBox3.TabIndex = 208
        GroupBox3.TabStop = False
        GroupBox3.Text = "Select  Calculation Method"
        optXrayCalc0.BackColor = System.Drawing.SystemColors.Control
        optXrayCalc0.Checked = True
        optXrayCalc0.Cursor = System.Windows.Forms.Cursors.Default
        optXrayCalc0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        optXrayCalc0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optXrayCalc0.Location = New System.Drawing.Point(26, 13)
        optXrayCalc0.Name = "optXrayCalc0"
        optXrayCalc0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optXrayCalc0.Size = New System.Drawing.Size(116, 17)
        optXrayCalc0.TabIndex = 44
        optXrayCalc0.TabStop = True
        optXrayCalc0.Text = "Empirical Data (CP)"
        optXrayCalc0.UseVisualStyleBackColor = False
        optXrayCalc1.BackColor = System.Drawing.SystemColors.Control
        optXrayCalc1.Cursor = System.Windows.Forms.Cursors.Default
        optXrayCalc1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        optXrayCalc1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optXrayCalc1.Location = New System.Drawing.Point(158, 13)
        optXrayCalc1.Name = "optXrayCalc1"
        optXrayCalc1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optXrayCalc1.Size = New System.Drawing.Size(131, 17)
        optXrayCalc1.TabIndex = 43
        optXrayCalc1.Text = "Known Tube Output"
        optXrayCalc1.UseVisualStyleBackColor = False
        cboXrayDoseRateUnits.BackColor = System.Drawing.SystemColors.Window
        cboXrayDoseRateUnits.Cursor = System.Windows.Forms.Cursors.Default
        cboXrayDoseRateUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cboXrayDoseRateUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboXrayDoseRateUnits.Location = New System.Drawing.Point(12, 164)
        cboXrayDoseRateUnits.Name = "cboXrayDoseRateUnits"
        cboXrayDoseRateUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboXrayDoseRateUnits.Size = New System.Drawing.Size(137, 22)
        cboXrayDoseRateUnits.TabIndex = 203
        lblFilterThickness.BackColor = System.Drawing.SystemColors.Control
        lblFilterThickness.Cursor = System.Windows.Forms.Cursors.Default
        lblFilterThickness.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblFilterThickness.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFilterThickness.Location = New System.Drawing.Point(12, 102)
        lblFilterThickness.Name = "lblFilterThickness"
        lblFilterThickness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFilterThickness.Size = New System.Drawing.Size(204, 15)
        lblFilterThickness.TabIndex = 206
        lblFilterThickness.Text = "Select Filter Thickness (mm)"
        lblEnterVoltage.BackColor = System.Drawing.SystemColors.Control
        lblEnterVoltage.Cursor = System.Windows.Forms.Cursors.Default
        lblEnterVoltage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEnterVoltage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterVoltage.Location = New System.Drawing.Point(195, 192)
        lblEnterVoltage.Name = "lblEnterVoltage"
        lblEnterVoltage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterVoltage.Size = New System.Drawing.Size(184, 15)
        lblEnterVoltage.TabIndex = 195
        lblEnterVoltage.Text = "Enter Voltage (15 to 200 kV)"
        txtEnterCurrent.AcceptsReturn = True
        txtEnterCurrent.BackColor = System.Drawing.SystemColors.Window
        txtEnterCurrent.Cursor = System.Windows.Forms.Cursors.IBeam
        txtEnterCurrent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtEnterCurrent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEnterCurrent.Location = New System.Drawing.Point(12, 255)
        txtEnterCurrent.MaxLength = 0
        txtEnterCurrent.Name = "txtEnterCurrent"
        txtEnterCurrent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEnterCurrent.Size = New System.Drawing.Size(121, 20)
        txtEnterCurrent.TabIndex = 188
        txtEnterCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtXrayEnterDistance.AcceptsReturn = True
        txtXrayEnterDistance.BackColor = System.Drawing.SystemColors.Window
        txtXrayEnterDistance.Cursor = System.Windows.Forms.Cursors.IBeam
        txtXrayEnterDistance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtXrayEnterDistance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtXrayEnterDistance.Location = New System.Drawing.Point(198, 254)
        txtXrayEnterDistance.MaxLength = 0
        txtXrayEnterDistance.Name = "txtXrayEnterDistance"
        txtXrayEnterDistance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtXrayEnterDistance.Size = New System.Drawing.Size(121, 20)
        txtXrayEnterDistance.TabIndex = 188
        txtXrayEnterDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtEnterVoltage.AcceptsReturn = True
        txtEnterVoltage.BackColor = System.Drawing.SystemColors.Window
        txtEnterVoltage.Cursor = System.Windows.Forms.Cursors.IBeam
        txtEnterVoltage.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtEnterVoltage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEnterVoltage.Location = New System.Drawing.Point(198, 210)
        txtEnterVoltage.MaxLength = 0
        txtEnterVoltage.Name = "txtEnterVoltage"
        txtEnterVoltage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEnterVoltage.Size = New System.Drawing.Size(118, 20)
        txtEnterVoltage.TabIndex = 189
        txtEnterVoltage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        lblCurrent.BackColor = System.Drawing.SystemColors.Control
        lblCurrent.Cursor = System.Windows.Forms.Cursors.Default
        lblCurrent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCurrent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCurrent.Location = New System.Drawing.Point(12, 239)
        lblCurrent.Name = "lblCurrent"
        lblCurrent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCurrent.Size = New System.Drawing.Size(121, 13)
        lblCurrent.TabIndex = 200
        lblCurrent.Text = "Enter Tube Current"
        lblCurrentUnits.BackColor = System.Drawing.SystemColors.Control
        lblCurrentUnits.Cursor = System.Windows.Forms.Cursors.Default
        lblCurrentUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCurrentUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCurrentUnits.Location = New System.Drawing.Point(136, 263)
        lblCurrentUnits.Name = "lblCurrentUnits"
        lblCurrentUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCurrentUnits.Size = New System.Drawing.Size(30, 14)
        lblCurrentUnits.TabIndex = 198
        lblCurrentUnits.Text = "ma"
        lblEnterXRayDistance.BackColor = System.Drawing.SystemColors.Control
        lblEnterXRayDistance.Cursor = System.Windows.Forms.Cursors.Default
        lblEnterXRayDistance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEnterXRayDistance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterXRayDistance.Location = New System.Drawing.Point(198, 238)
        lblEnterXRayDistance.Name = "lblEnterXRayDistance"
        lblEnterXRayDistance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterXRayDistance.Size = New System.Drawing.Size(187, 13)
        lblEnterXRayDistance.TabIndex = 200
        lblEnterXRayDistance.Text = "Enter Distance"
        lblXrayDistance.BackColor = System.Drawing.SystemColors.Control
        lblXrayDistance.Cursor = System.Windows.Forms.Cursors.Default
        lblXrayDistance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblXrayDistance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblXrayDistance.Location = New System.Drawing.Point(322, 262)
        lblXrayDistance.Name = "lblXrayDistance"
        lblXrayDistance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblXrayDistance.Size = New System.Drawing.Size(60, 14)
        lblXrayDistance.TabIndex = 198
        lblXrayDistance.Text = "cm"
        lblXrayVoltage.BackColor = System.Drawing.SystemColors.Control
        lblXrayVoltage.Cursor = System.Windows.Forms.Cursors.Default
        lblXrayVoltage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblXrayVoltage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblXrayVoltage.Location = New System.Drawing.Point(322, 220)
        lblXrayVoltage.Name = "lblXrayVoltage"
        lblXrayVoltage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblXrayVoltage.Size = New System.Drawing.Size(60, 12)
        lblXrayVoltage.TabIndex = 194
        lblXrayVoltage.Text = "kV"
        cmdXRayCalculate.BackColor = System.Drawing.SystemColors.Control
        cmdXRayCalculate.Cursor = System.Windows.Forms.Cursors.Default
        cmdXRayCalculate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdXRayCalculate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdXRayCalculate.Location = New System.Drawing.Point(195, 302)
        cmdXRayCalculate.Name = "cmdXRayCalculate"
        cmdXRayCalculate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdXRayCalculate.Size = New System.Drawing.Size(137, 25)
        cmdXRayCalculate.TabIndex = 192
        cmdXRayCalculate.Text = "Calculate"
        cmdXRayCalculate.UseVisualStyleBackColor = False
        cboFilter.BackColor = System.Drawing.SystemColors.Window
        cboFilter.Cursor = System.Windows.Forms.Cursors.Default
        cboFilter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cboFilter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboFilter.Location = New System.Drawing.Point(12, 71)
        cboFilter.Name = "cboFilter"
        cboFilter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboFilter.Size = New System.Drawing.Size(137, 22)
        cboFilter.TabIndex = 202
        lblFilterMedium.BackColor = System.Drawing.SystemColors.Control
        lblFilterMedium.Cursor = System.Windows.Forms.Cursors.Default
        lblFilterMedium.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblFilterMedium.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFilterMedium.Location = New System.Drawing.Point(12, 52)
        lblFilterMedium.Name = "lblFilterMedium"
        lblFilterMedium.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFilterMedium.Size = New System.Drawing.Size(121, 17)
        lblFilterMedium.TabIndex = 205
        lblFilterMedium.Text = "Select Filter Medium"
        cboFilterThickness.BackColor = System.Drawing.SystemColors.Window
        cboFilterThickness.Cursor = System.Windows.Forms.Cursors.Default
        cboFilterThickness.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cboFilterThickness.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboFilterThickness.Location = New System.Drawing.Point(12, 120)
        cboFilterThickness.Name = "cboFilterThickness"
        cboFilterThickness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboFilterThickness.Size = New System.Drawing.Size(137, 22)
        cboFilterThickness.TabIndex = 201
        Label60.BackColor = System.Drawing.SystemColors.Control
        Label60.Cursor = System.Windows.Forms.Cursors.Default
        Label60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(11, 145)
        Label60.Name = "Label60"
        Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(144, 16)
        Label60.TabIndex = 204
        Label60.Text = "Select Dose-Rate Units"
        lblXrayAnswer3.BackColor = System.Drawing.SystemColors.Control
        lblXrayAnswer3.Cursor = System.Windows.Forms.Cursors.Default
        lblXrayAnswer3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblXrayAnswer3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblXrayAnswer3.Location = New System.Drawing.Point(390, 238)
        lblXrayAnswer3.Name = "lblXrayAnswer3"
        lblXrayAnswer3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblXrayAnswer3.Size = New System.Drawing.Size(206, 13)
        lblXrayAnswer3.TabIndex = 199
        lblXrayAnswer3.Text = "Calculated Dose-Rate"
        txtXrayAnswer.AcceptsReturn = True
        txtXrayAnswer.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        txtXrayAnswer.Cursor = System.Windows.Forms.Cursors.IBeam
        txtXrayAnswer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtXrayAnswer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtXrayAnswer.Location = New System.Drawing.Point(388, 254)
        txtXrayAnswer.MaxLength = 0
        txtXrayAnswer.Name = "txtXrayAnswer"
        txtXrayAnswer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtXrayAnswer.Size = New System.Drawing.Size(137, 20)
        txtXrayAnswer.TabIndex = 193
        txtXrayAnswer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        lblXrayAnswer2.BackColor = System.Drawing.SystemColors.Control
        lblXrayAnswer2.Cursor = System.Windows.Forms.Cursors.Default
        lblXrayAnswer2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblXrayAnswer2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblXrayAnswer2.Location = New System.Drawing.Point(531, 262)
        lblXrayAnswer2.Name = "lblXrayAnswer2"
        lblXrayAnswer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblXrayAnswer2.Size = New System.Drawing.Size(63, 12)
        lblXrayAnswer2.TabIndex = 197
        lblXrayAnswer2.Text = "R/hr"
        cmdXRayExit.BackColor = System.Drawing.SystemColors.Control
        cmdXRayExit.Cursor = System.Windows.Forms.Cursors.Default
        cmdXRayExit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdXRayExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdXRayExit.Location = New System.Drawing.Point(358, 302)
        cmdXRayExit.Name = "cmdXRayExit"
        cmdXRayExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdXRayExit.Size = New System.Drawing.Size(137, 25)
        cmdXRayExit.TabIndex = 191
        cmdXRayExit.Text = "Exit"
        cmdXRayExit.UseVisualStyleBackColor = False
        TabPage15.Controls.Add(Label45)
        TabPage15.Controls.Add(cboAlaraDistanceUnits)
        TabPage15.Controls.Add(grpAlaraShielding)
        TabPage15.Controls.Add(grpAlaraCalculation)
        TabPage15.Controls.Add(grpAlaraInitial)
        TabPage15.Controls.Add(cboAlaraTimeUnits)
        TabPage15.Controls.Add(Label51)
        TabPage15.Controls.Add(txtAlaraInput2)
        TabPage15.Controls.Add(txtAlaraInput1)
        TabPage15.Controls.Add(lblAlaraInput2)
        TabPage15.Controls.Add(lblAlaraInputUnits2)
        TabPage15.Controls.Add(lblAlaraInput1)
        TabPage15.Controls.Add(lblAlaraInputUnits1)
        TabPage15.Controls.Add(cmdCalculateAlara)
        TabPage15.Controls.Add(cboAlaraIsotopes)
        TabPage15.Controls.Add(lblAlaraIsotopes)
        TabPage15.Controls.Add(cboAlaraDoseLimitUnits)
        TabPage15.Controls.Add(lblAlaraDose)
        TabPage15.Controls.Add(cboAlaraDoseRateUnits)
        TabPage15.Controls.Add(Label62)
        TabPage15.Controls.Add(lblAlaraOutput)
        TabPage15.Controls.Add(txtAlaraAnswer)
        TabPage15.Controls.Add(lblAlaraOutputUnits)
        TabPage15.Controls.Add(cmdExitAlara)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(620, 328)
        TabPage15.TabIndex = 5
        TabPage15.Text = "ALARA"
        Label45.BackColor = System.Drawing.SystemColors.Control
        Label45.Cursor = System.Windows.Forms.Cursors.Default
        Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(5, 233)
        Label45.Name = "Label45"
        Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(144, 16)
        Label45.TabIndex = 213
        Label45.Text = "Select Distance Units"
        cboAlaraDistanceUnits.BackColor = System.Drawing.SystemColors.Window
        cboAlaraDistanceUnits.Cursor = System.Windows.Forms.Cursors.Default
        cboAlaraDistanceUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cboAlaraDistanceUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAlaraDistanceUnits.Location = New System.Drawing.Point(7, 252)
        cboAlaraDistanceUnits.Name = "cboAlaraDistanceUnits"
        cboAlaraDistanceUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboAlaraDistanceUnits.Size = New System.Drawing.Size(137, 22)
        cboAlaraDistanceUnits.TabIndex = 212
        grpAlaraShielding.Controls.Add(cboAlaraThicknessUnits)
        grpAlaraShielding.Controls.Add(cboAlaraShieldMaterial)
        grpAlaraShielding.Controls.Add(lblAlaraSelectShieldThicknessUnits)
        grpAlaraShielding.Controls.Add(lblAlaraShieldMaterial)
        grpAlaraShielding.Controls.Add(txtAlaraShieldThickness)
        grpAlaraShielding.Controls.Add(lblAlaraShieldThicknessUnits)
        grpAlaraShielding.Controls.Add(lblAlaraShieldThickness)
        grpAlaraShielding.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        grpAlaraShielding.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpAlaraShielding.Location = New System.Drawing.Point(388, 4)
        grpAlaraShielding.Name = "grpAlaraShielding"
        Me.grpAlaraShielding.Size = New System.Drawing.Size(224, 172)
        grpAlaraShielding.TabIndex = 210
        grpAlaraShielding.TabStop = False
        grpAlaraShielding.Text = "Shielding Entries"
        grpAlaraShielding.Visible = False
        cboAlaraThicknessUnits.BackColor = System.Drawing.SystemColors.Window
        cboAlaraThicknessUnits.Cursor = System.Windows.Forms.Cursors.Default
        cboAlaraThicknessUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cboAlaraThicknessUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAlaraThicknessUnits.Location = New System.Drawing.Point(17, 89)
        cboAlaraThicknessUnits.Name = "cboAlaraThicknessUnits"
        cboAlaraThicknessUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboAlaraThicknessUnits.Size = New System.Drawing.Size(137, 22)
        cboAlaraThicknessUnits.TabIndex = 154
        cboAlaraShieldMaterial.BackColor = System.Drawing.SystemColors.Window
        cboAlaraShieldMaterial.Cursor = System.Windows.Forms.Cursors.Default
        cboAlaraShieldMaterial.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cboAlaraShieldMaterial.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAlaraShieldMaterial.Location = New System.Drawing.Point(17, 40)
        cboAlaraShieldMaterial.Name = "cboAlaraShieldMaterial"
        cboAlaraShieldMaterial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboAlaraShieldMaterial.Size = New System.Drawing.Size(137, 22)
        cboAlaraShieldMaterial.TabIndex = 154
        lblAlaraSelectShieldThicknessUnits.BackColor = System.Drawing.SystemColors.Control
        lblAlaraSelectShieldThicknessUnits.Cursor = System.Windows.Forms.Cursors.Default
        lblAlaraSelectShieldThicknessUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblAlaraSelectShieldThicknessUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlaraSelectShieldThicknessUnits.Location = New System.Drawing.Point(17, 69)
        lblAlaraSelectShieldThicknessUnits.Name = "lblAlaraSelectShieldThicknessUnits"
        lblAlaraSelectShieldThicknessUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlaraSelectShieldThicknessUnits.Size = New System.Drawing.Size(137, 17)
        lblAlaraSelectShieldThicknessUnits.TabIndex = 155
        lblAlaraSelectShieldThicknessUnits.Text = "Select Thickness Units"
        lblAlaraShieldMaterial.BackColor = System.Drawing.SystemColors.Control
        lblAlaraShieldMaterial.Cursor = System.Windows.Forms.Cursors.Default
        lblAlaraShieldMaterial.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblAlaraShieldMaterial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlaraShieldMaterial.Location = New System.Drawing.Point(17, 22)
        lblAlaraShieldMaterial.Name = "lblAlaraShieldMaterial"
        lblAlaraShieldMaterial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlaraShieldMaterial.Size = New System.Drawing.Size(126, 17)
        lblAlaraShieldMaterial.TabIndex = 155
        lblAlaraShieldMaterial.Text = "Select Shield Material"
        txtAlaraShieldThickness.AcceptsReturn = True
        txtAlaraShieldThickness.BackColor = System.Drawing.SystemColors.Window
        txtAlaraShieldThickness.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAlaraShieldThickness.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtAlaraShieldThickness.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAlaraShieldThickness.Location = New System.Drawing.Point(17, 137)
        txtAlaraShieldThickness.MaxLength = 0
        txtAlaraShieldThickness.Name = "txtAlaraShieldThickness"
        txtAlaraShieldThickness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAlaraShieldThickness.Size = New System.Drawing.Size(137, 20)
        txtAlaraShieldThickness.TabIndex = 3
        txtAlaraShieldThickness.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        lblAlaraShieldThicknessUnits.BackColor = System.Drawing.SystemColors.Control
        lblAlaraShieldThicknessUnits.Cursor = System.Windows.Forms.Cursors.Default
        lblAlaraShieldThicknessUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblAlaraShieldThicknessUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlaraShieldThicknessUnits.Location = New System.Drawing.Point(160, 145)
        lblAlaraShieldThicknessUnits.Name = "lblAlaraShieldThicknessUnits"
        lblAlaraShieldThicknessUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlaraShieldThicknessUnits.Size = New System.Drawing.Size(58, 17)
        lblAlaraShieldThicknessUnits.TabIndex = 149
        lblAlaraShieldThicknessUnits.Text = "cm"
        lblAlaraShieldThickness.BackColor = System.Drawing.SystemColors.Control
        lblAlaraShieldThickness.Cursor = System.Windows.Forms.Cursors.Default
        lblAlaraShieldThickness.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblAlaraShieldThickness.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlaraShieldThickness.Location = New System.Drawing.Point(17, 118)
        lblAlaraShieldThickness.Name = "lblAlaraShieldThickness"
        lblAlaraShieldThickness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlaraShieldThickness.Size = New System.Drawing.Size(201, 16)
        lblAlaraShieldThickness.TabIndex = 150
        lblAlaraShieldThickness.Text = "Enter Shield Thickness"
        grpAlaraCalculation.BackColor = System.Drawing.SystemColors.Control
        grpAlaraCalculation.Controls.Add(optAlaraCalc5)
        grpAlaraCalculation.Controls.Add(optAlaraCalc4)
        grpAlaraCalculation.Controls.Add(optAlaraCalc3)
        grpAlaraCalculation.Controls.Add(optAlaraCalc2)
        grpAlaraCalculation.Controls.Add(optAlaraCalc0)
        grpAlaraCalculation.Controls.Add(optAlaraCalc1)
        grpAlaraCalculation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        grpAlaraCalculation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpAlaraCalculation.Location = New System.Drawing.Point(8, 2)
        grpAlaraCalculation.Name = "grpAlaraCalculation"
        grpAlaraCalculation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpAlaraCalculation.Size = New System.Drawing.Size(187, 142)
        grpAlaraCalculation.TabIndex = 208
        grpAlaraCalculation.TabStop = False
        grpAlaraCalculation.Text = "Select  Calculation"
        optAlaraCalc5.BackColor = System.Drawing.SystemColors.Control
        optAlaraCalc5.Cursor = System.Windows.Forms.Cursors.Default
        optAlaraCalc5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        optAlaraCalc5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAlaraCalc5.Location = New System.Drawing.Point(6, 120)
        optAlaraCalc5.Name = "optAlaraCalc5"
        optAlaraCalc5.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
#End Region
End Class
