Partial Friend Class frmRad
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Label43.Location = New System.Drawing.Point(137, 132)
        Label43.Name = "Label43"
        Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label43.Size = New System.Drawing.Size(147, 17)
        Label43.TabIndex = 108
        Label43.Text = "% U-235 (Mass %)"
        txtRatio1.AcceptsReturn = True
        txtRatio1.BackColor = System.Drawing.Color.LightCyan
        txtRatio1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRatio1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtRatio1.ForeColor = System.Drawing.SystemColors.WindowText
        txtRatio1.Location = New System.Drawing.Point(278, 91)
        txtRatio1.MaxLength = 0
        txtRatio1.Name = "txtRatio1"
        txtRatio1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRatio1.Size = New System.Drawing.Size(217, 21)
        txtRatio1.TabIndex = 101
        txtRatio1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtEnterEnrichment.AcceptsReturn = True
        txtEnterEnrichment.BackColor = System.Drawing.SystemColors.Window
        txtEnterEnrichment.Cursor = System.Windows.Forms.Cursors.IBeam
        txtEnterEnrichment.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtEnterEnrichment.ForeColor = System.Drawing.SystemColors.WindowText
        txtEnterEnrichment.Location = New System.Drawing.Point(17, 120)
        txtEnterEnrichment.MaxLength = 0
        txtEnterEnrichment.Name = "txtEnterEnrichment"
        txtEnterEnrichment.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtEnterEnrichment.Size = New System.Drawing.Size(113, 21)
        txtEnterEnrichment.TabIndex = 102
        txtEnterEnrichment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtRatio2.AcceptsReturn = True
        txtRatio2.BackColor = System.Drawing.Color.LightCyan
        txtRatio2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRatio2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtRatio2.ForeColor = System.Drawing.SystemColors.WindowText
        txtRatio2.Location = New System.Drawing.Point(278, 151)
        txtRatio2.MaxLength = 0
        txtRatio2.Name = "txtRatio2"
        txtRatio2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRatio2.Size = New System.Drawing.Size(217, 21)
        txtRatio2.TabIndex = 106
        txtRatio2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MDC.Controls.Add(Me.Tab321)
        Me.MDC.ForeColor = System.Drawing.SystemColors.Control
        Me.MDC.Location = New System.Drawing.Point(4, 22)
        Me.MDC.Name = "MDC"
        Me.MDC.Size = New System.Drawing.Size(624, 367)
        Me.MDC.TabIndex = 11
        Me.MDC.Text = "MDC/MDA"
        Me.Tab321.Controls.Add(Me.TabPage17)
        Me.Tab321.Controls.Add(Me.TabPage21)
        Me.Tab321.Location = New System.Drawing.Point(0, 0)
        Me.Tab321.Name = "Tab321"
        Me.Tab321.SelectedIndex = 0
        Me.Tab321.Size = New System.Drawing.Size(624, 347)
        Me.Tab321.TabIndex = 1
        Me.TabPage17.Controls.Add(Me.cboStatInstrument)
        Me.TabPage17.Controls.Add(Me.Label90)
        Me.TabPage17.Controls.Add(Me.txtStatYFact)
        Me.TabPage17.Controls.Add(Me.lblStatYFact)
        Me.TabPage17.Controls.Add(Me.txtStatLLDCounts)
        Me.TabPage17.Controls.Add(Me.Label73)
        Me.TabPage17.Controls.Add(Me.Label74)
        Me.TabPage17.Controls.Add(Me.cboStatYFactor)
        Me.TabPage17.Controls.Add(Me.Label92)
        Me.TabPage17.Controls.Add(Me.txtStatMDC)
        Me.TabPage17.Controls.Add(Me.lblStatMDC)
        Me.TabPage17.Controls.Add(Me.lblStatMDCUnits)
        Me.TabPage17.Controls.Add(Me.txtStatLLDcpm)
        Me.TabPage17.Controls.Add(Me.Label47)
        Me.TabPage17.Controls.Add(Me.Label48)
        Me.TabPage17.Controls.Add(Me.txtStatSampUnits)
        Me.TabPage17.Controls.Add(Me.lblStatEnterSampUnits)
        Me.TabPage17.Controls.Add(Me.lblStatSampUnits)
        Me.TabPage17.Controls.Add(Me.cboStatActivityUnits)
        Me.TabPage17.Controls.Add(Me.Label70)
        Me.TabPage17.Controls.Add(Me.cboStatSampUnits)
        Me.TabPage17.Controls.Add(Me.Label71)
        Me.TabPage17.Controls.Add(Me.cboStatConf)
        Me.TabPage17.Controls.Add(Me.Label72)
        Me.TabPage17.Controls.Add(Me.txtStatEff)
        Me.TabPage17.Controls.Add(Me.Label67)
        Me.TabPage17.Controls.Add(Me.Label69)
        Me.TabPage17.Controls.Add(Me.txtStatSampTime)
        Me.TabPage17.Controls.Add(Me.Label64)
        Me.TabPage17.Controls.Add(Me.Label65)
        Me.TabPage17.Controls.Add(Me.txtStatBkgTime)
        Me.TabPage17.Controls.Add(Me.Label58)
        Me.TabPage17.Controls.Add(Me.Label63)
        Me.TabPage17.Controls.Add(Me.txtStatBkg)
        Me.TabPage17.Controls.Add(Me.cmdStatCalculate)
        Me.TabPage17.Controls.Add(Me.cmdStatExit)
        Me.TabPage17.Controls.Add(Me.txtStatLc)
        Me.TabPage17.Controls.Add(Me.Label46)
        Me.TabPage17.Controls.Add(Me.Label50)
        Me.TabPage17.Controls.Add(Me.Label54)
        Me.TabPage17.Controls.Add(Me.Label57)
        Me.TabPage17.Location = New System.Drawing.Point(4, 23)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(616, 320)
        Me.TabPage17.TabIndex = 0
        Me.TabPage17.Text = "SCALER/TIMED COUNT"
        Me.cboStatInstrument.BackColor = System.Drawing.SystemColors.Window
        Me.cboStatInstrument.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStatInstrument.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStatInstrument.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStatInstrument.Location = New System.Drawing.Point(194, 170)
        Me.cboStatInstrument.Name = "cboStatInstrument"
        Me.cboStatInstrument.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboStatInstrument.Size = New System.Drawing.Size(83, 22)
        Me.cboStatInstrument.TabIndex = 241
        Me.Label90.BackColor = System.Drawing.SystemColors.Control
        Me.Label90.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label90.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Location = New System.Drawing.Point(194, 152)
        Me.Label90.Name = "Label90"
        Me.Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label90.Size = New System.Drawing.Size(121, 15)
        Me.Label90.TabIndex = 242
        Me.Label90.Text = "Select Instrument"
        Me.txtStatYFact.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatYFact.Location = New System.Drawing.Point(6, 271)
        Me.txtStatYFact.Name = "txtStatYFact"
        Me.txtStatYFact.Size = New System.Drawing.Size(104, 21)
        Me.txtStatYFact.TabIndex = 240
        Me.txtStatYFact.Text = "1"
        Me.txtStatYFact.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStatYFact.Visible = False
        Me.lblStatYFact.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatYFact.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatYFact.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatYFact.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatYFact.Location = New System.Drawing.Point(6, 252)
        Me.lblStatYFact.Name = "lblStatYFact"
        Me.lblStatYFact.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatYFact.Size = New System.Drawing.Size(194, 17)
        Me.lblStatYFact.TabIndex = 239
        Me.lblStatYFact.Text = "Enter Surface Correction Factor"
        Me.lblStatYFact.Visible = False
        Me.txtStatLLDCounts.AcceptsReturn = True
        Me.txtStatLLDCounts.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtStatLLDCounts.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatLLDCounts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatLLDCounts.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatLLDCounts.Location = New System.Drawing.Point(364, 111)
        Me.txtStatLLDCounts.MaxLength = 0
        Me.txtStatLLDCounts.Name = "txtStatLLDCounts"
        Me.txtStatLLDCounts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatLLDCounts.Size = New System.Drawing.Size(137, 21)
        Me.txtStatLLDCounts.TabIndex = 235
        Me.txtStatLLDCounts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label73.BackColor = System.Drawing.SystemColors.Control
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(364, 95)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(179, 17)
        Me.Label73.TabIndex = 237
        Me.Label73.Text = "Lower Limit of Detection (LLD)"
        Me.Label74.BackColor = System.Drawing.SystemColors.Control
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(503, 124)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(65, 17)
        Me.Label74.TabIndex = 236
        Me.Label74.Text = "Counts"
        Me.cboStatYFactor.BackColor = System.Drawing.SystemColors.Window
        Me.cboStatYFactor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStatYFactor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStatYFactor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStatYFactor.Location = New System.Drawing.Point(191, 221)
        Me.cboStatYFactor.Name = "cboStatYFactor"
        Me.cboStatYFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboStatYFactor.Size = New System.Drawing.Size(157, 22)
        Me.cboStatYFactor.TabIndex = 233
        Me.Label92.BackColor = System.Drawing.SystemColors.Control
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label92.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(194, 54)
        Me.Label92.Name = "Label92"
        Me.Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label92.Size = New System.Drawing.Size(144, 15)
        Me.Label92.TabIndex = 234
        Me.Label92.Text = "Select Confidence Level"
        Me.txtStatMDC.AcceptsReturn = True
        Me.txtStatMDC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtStatMDC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatMDC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatMDC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatMDC.Location = New System.Drawing.Point(363, 157)
        Me.txtStatMDC.MaxLength = 0
        Me.txtStatMDC.Name = "txtStatMDC"
        Me.txtStatMDC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatMDC.Size = New System.Drawing.Size(137, 21)
        Me.txtStatMDC.TabIndex = 230
        Me.txtStatMDC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblStatMDC.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatMDC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatMDC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatMDC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatMDC.Location = New System.Drawing.Point(363, 141)
        Me.lblStatMDC.Name = "lblStatMDC"
        Me.lblStatMDC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatMDC.Size = New System.Drawing.Size(241, 17)
        Me.lblStatMDC.TabIndex = 232
        Me.lblStatMDC.Text = "Minimum Detectable Contamination (MDC)"
        Me.lblStatMDCUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatMDCUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatMDCUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatMDCUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatMDCUnits.Location = New System.Drawing.Point(506, 167)
        Me.lblStatMDCUnits.Name = "lblStatMDCUnits"
        Me.lblStatMDCUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatMDCUnits.Size = New System.Drawing.Size(95, 17)
        Me.lblStatMDCUnits.TabIndex = 231
        Me.lblStatMDCUnits.Text = "dpm/100cm2"
        Me.txtStatLLDcpm.AcceptsReturn = True
        Me.txtStatLLDcpm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtStatLLDcpm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatLLDcpm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatLLDcpm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatLLDcpm.Location = New System.Drawing.Point(365, 65)
        Me.txtStatLLDcpm.MaxLength = 0
        Me.txtStatLLDcpm.Name = "txtStatLLDcpm"
        Me.txtStatLLDcpm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatLLDcpm.Size = New System.Drawing.Size(137, 21)
        Me.txtStatLLDcpm.TabIndex = 227
        Me.txtStatLLDcpm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(365, 49)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(178, 17)
        Me.Label47.TabIndex = 229
        Me.Label47.Text = "Lower Limit of Detection (LLD)"
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(506, 73)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(65, 17)
        Me.Label48.TabIndex = 228
        Me.Label48.Text = "cpm"
        Me.txtStatSampUnits.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatSampUnits.Location = New System.Drawing.Point(5, 220)
        Me.txtStatSampUnits.Name = "txtStatSampUnits"
        Me.txtStatSampUnits.Size = New System.Drawing.Size(104, 21)
        Me.txtStatSampUnits.TabIndex = 226
        Me.txtStatSampUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblStatEnterSampUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatEnterSampUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatEnterSampUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatEnterSampUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatEnterSampUnits.Location = New System.Drawing.Point(5, 201)
        Me.lblStatEnterSampUnits.Name = "lblStatEnterSampUnits"
        Me.lblStatEnterSampUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatEnterSampUnits.Size = New System.Drawing.Size(147, 17)
        Me.lblStatEnterSampUnits.TabIndex = 225
        Me.lblStatEnterSampUnits.Text = "Enter Sample Area"
        Me.lblStatSampUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatSampUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatSampUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatSampUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatSampUnits.Location = New System.Drawing.Point(111, 229)
        Me.lblStatSampUnits.Name = "lblStatSampUnits"
        Me.lblStatSampUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatSampUnits.Size = New System.Drawing.Size(72, 17)
        Me.lblStatSampUnits.TabIndex = 224
        Me.lblStatSampUnits.Text = "cm2"
        Me.cboStatActivityUnits.BackColor = System.Drawing.SystemColors.Window
        Me.cboStatActivityUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStatActivityUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStatActivityUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStatActivityUnits.Location = New System.Drawing.Point(194, 120)
        Me.cboStatActivityUnits.Name = "cboStatActivityUnits"
        Me.cboStatActivityUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboStatActivityUnits.Size = New System.Drawing.Size(83, 22)
        Me.cboStatActivityUnits.TabIndex = 220
        Me.Label70.BackColor = System.Drawing.SystemColors.Control
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(194, 102)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(121, 15)
        Me.Label70.TabIndex = 223
        Me.Label70.Text = "Select Activity Units"
        Me.cboStatSampUnits.BackColor = System.Drawing.SystemColors.Window
        Me.cboStatSampUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStatSampUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStatSampUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStatSampUnits.Location = New System.Drawing.Point(194, 21)
        Me.cboStatSampUnits.Name = "cboStatSampUnits"
        Me.cboStatSampUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboStatSampUnits.Size = New System.Drawing.Size(83, 22)
        Me.cboStatSampUnits.TabIndex = 219
        Me.Label71.BackColor = System.Drawing.SystemColors.Control
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(194, 3)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(121, 17)
        Me.Label71.TabIndex = 222
        Me.Label71.Text = "Select Sample Units"
        Me.cboStatConf.BackColor = System.Drawing.SystemColors.Window
        Me.cboStatConf.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStatConf.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStatConf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStatConf.Location = New System.Drawing.Point(194, 72)
        Me.cboStatConf.Name = "cboStatConf"
        Me.cboStatConf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboStatConf.Size = New System.Drawing.Size(83, 22)
        Me.cboStatConf.TabIndex = 218
        Me.Label72.BackColor = System.Drawing.SystemColors.Control
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(191, 201)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(144, 16)
        Me.Label72.TabIndex = 221
        Me.Label72.Text = "Select Correction Factor"
        Me.txtStatEff.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatEff.Location = New System.Drawing.Point(5, 171)
        Me.txtStatEff.Name = "txtStatEff"
        Me.txtStatEff.Size = New System.Drawing.Size(104, 21)
        Me.txtStatEff.TabIndex = 217
        Me.txtStatEff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label67.BackColor = System.Drawing.SystemColors.Control
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(5, 152)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(120, 17)
        Me.Label67.TabIndex = 216
        Me.Label67.Text = "Enter Efficiency"
        Me.Label69.BackColor = System.Drawing.SystemColors.Control
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(111, 180)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(72, 17)
        Me.Label69.TabIndex = 215
        Me.Label69.Text = "cpm/dpm"
        Me.txtStatSampTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatSampTime.Location = New System.Drawing.Point(5, 121)
        Me.txtStatSampTime.Name = "txtStatSampTime"
        Me.txtStatSampTime.Size = New System.Drawing.Size(104, 21)
        Me.txtStatSampTime.TabIndex = 214
        Me.txtStatSampTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label64.BackColor = System.Drawing.SystemColors.Control
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(5, 102)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(178, 17)
        Me.Label64.TabIndex = 213
        Me.Label64.Text = "Enter Sample Count Time"
        Me.Label65.BackColor = System.Drawing.SystemColors.Control
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(111, 130)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(41, 17)
        Me.Label65.TabIndex = 212
        Me.Label65.Text = "min"
        Me.txtStatBkgTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatBkgTime.Location = New System.Drawing.Point(6, 71)
        Me.txtStatBkgTime.Name = "txtStatBkgTime"
        Me.txtStatBkgTime.Size = New System.Drawing.Size(104, 21)
        Me.txtStatBkgTime.TabIndex = 211
        Me.txtStatBkgTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label58.BackColor = System.Drawing.SystemColors.Control
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(6, 52)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(175, 17)
        Me.Label58.TabIndex = 210
        Me.Label58.Text = "Enter Background Count Time"
        Me.Label63.BackColor = System.Drawing.SystemColors.Control
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Location = New System.Drawing.Point(115, 80)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(41, 17)
        Me.Label63.TabIndex = 209
        Me.Label63.Text = "min"
        Me.txtStatBkg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatBkg.Location = New System.Drawing.Point(6, 22)
        Me.txtStatBkg.Name = "txtStatBkg"
        Me.txtStatBkg.Size = New System.Drawing.Size(104, 21)
        Me.txtStatBkg.TabIndex = 207
        Me.txtStatBkg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cmdStatCalculate.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStatCalculate.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStatCalculate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStatCalculate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStatCalculate.Location = New System.Drawing.Point(299, 271)
        Me.cmdStatCalculate.Name = "cmdStatCalculate"
        Me.cmdStatCalculate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStatCalculate.Size = New System.Drawing.Size(97, 25)
        Me.cmdStatCalculate.TabIndex = 203
        Me.cmdStatCalculate.Text = "&Calculate"
        Me.cmdStatCalculate.UseVisualStyleBackColor = False
        Me.cmdStatExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStatExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStatExit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStatExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStatExit.Location = New System.Drawing.Point(403, 271)
        Me.cmdStatExit.Name = "cmdStatExit"
        Me.cmdStatExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStatExit.Size = New System.Drawing.Size(97, 25)
        Me.cmdStatExit.TabIndex = 202
        Me.cmdStatExit.Text = "E&xit"
        Me.cmdStatExit.UseVisualStyleBackColor = False
        Me.txtStatLc.AcceptsReturn = True
        Me.txtStatLc.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtStatLc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatLc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatLc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatLc.Location = New System.Drawing.Point(365, 21)
        Me.txtStatLc.MaxLength = 0
        Me.txtStatLc.Name = "txtStatLc"
        Me.txtStatLc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatLc.Size = New System.Drawing.Size(137, 21)
        Me.txtStatLc.TabIndex = 192
        Me.txtStatLc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(6, 3)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(120, 17)
        Me.Label46.TabIndex = 200
        Me.Label46.Text = "Enter Background"
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(112, 31)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(41, 17)
        Me.Label50.TabIndex = 197
        Me.Label50.Text = "cpm"
        Me.Label54.BackColor = System.Drawing.SystemColors.Control
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(365, 3)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(145, 17)
        Me.Label54.TabIndex = 194
        Me.Label54.Text = "Critical Level (Lc)"
        Me.Label57.BackColor = System.Drawing.SystemColors.Control
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(506, 32)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(65, 17)
        Me.Label57.TabIndex = 193
        Me.Label57.Text = "cpm"
        Me.TabPage21.Controls.Add(Me.cboScanMDCUnits)
        Me.TabPage21.Controls.Add(Me.Label114)
        Me.TabPage21.Controls.Add(Me.GroupBox1)
        Me.TabPage21.Controls.Add(Me.txtScanMDC)
        Me.TabPage21.Controls.Add(Me.lblScanMDC)
        Me.TabPage21.Controls.Add(Me.lblScanMDCUnits)
        Me.TabPage21.Controls.Add(Me.txtScanLLDcpm)
        Me.TabPage21.Controls.Add(Me.Label119)
        Me.TabPage21.Controls.Add(Me.Label120)
        Me.TabPage21.Controls.Add(Me.txtScanProbeArea)
        Me.TabPage21.Controls.Add(Me.lblScanProbeArea)
        Me.TabPage21.Controls.Add(Me.lblScanProbeAreaUnits)
        Me.TabPage21.Controls.Add(Me.txtScanEff)
        Me.TabPage21.Controls.Add(Me.Label126)
        Me.TabPage21.Controls.Add(Me.lblScanEffUnits)
        Me.TabPage21.Controls.Add(Me.txtScanDetSpeed)
        Me.TabPage21.Controls.Add(Me.Label128)
        Me.TabPage21.Controls.Add(Me.Label129)
        Me.TabPage21.Controls.Add(Me.txtScanDetWidth)
        Me.TabPage21.Controls.Add(Me.Label130)
        Me.TabPage21.Controls.Add(Me.Label131)
        Me.TabPage21.Controls.Add(Me.txtScanBkg)
        Me.TabPage21.Controls.Add(Me.cmdScanCalculate)
        Me.TabPage21.Controls.Add(Me.cmdScanExit)
        Me.TabPage21.Controls.Add(Me.Label132)
        Me.TabPage21.Controls.Add(Me.Label133)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Size = New System.Drawing.Size(616, 321)
        Me.TabPage21.TabIndex = 2
        Me.TabPage21.Text = "SCANNER/FRISKER"
        Me.cboScanMDCUnits.BackColor = System.Drawing.SystemColors.Window
        Me.cboScanMDCUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboScanMDCUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboScanMDCUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboScanMDCUnits.Location = New System.Drawing.Point(212, 108)
        Me.cboScanMDCUnits.Name = "cboScanMDCUnits"
        Me.cboScanMDCUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboScanMDCUnits.Size = New System.Drawing.Size(117, 22)
        Me.cboScanMDCUnits.TabIndex = 277
        Me.Label114.BackColor = System.Drawing.SystemColors.Control
        Me.Label114.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label114.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Location = New System.Drawing.Point(212, 90)
        Me.Label114.Name = "Label114"
        Me.Label114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label114.Size = New System.Drawing.Size(147, 15)
        Me.Label114.TabIndex = 278
        Me.Label114.Text = "Select MDC Units"
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.optFriskType0)
        Me.GroupBox1.Controls.Add(Me.optFriskType1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(212, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(175, 64)
        Me.GroupBox1.TabIndex = 276
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Frisker Type"
        Me.optFriskType0.BackColor = System.Drawing.SystemColors.Control
        Me.optFriskType0.Checked = True
        Me.optFriskType0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optFriskType0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFriskType0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optFriskType0.Location = New System.Drawing.Point(16, 16)
        Me.optFriskType0.Name = "optFriskType0"
        Me.optFriskType0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optFriskType0.Size = New System.Drawing.Size(128, 17)
        Me.optFriskType0.TabIndex = 44
        Me.optFriskType0.TabStop = True
        Me.optFriskType0.Text = "Alpha or Beta"
        Me.optFriskType0.UseVisualStyleBackColor = False
        Me.optFriskType1.BackColor = System.Drawing.SystemColors.Control
        Me.optFriskType1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optFriskType1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFriskType1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optFriskType1.Location = New System.Drawing.Point(16, 40)
        Me.optFriskType1.Name = "optFriskType1"
        Me.optFriskType1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optFriskType1.Size = New System.Drawing.Size(128, 17)
        Me.optFriskType1.TabIndex = 43
        Me.optFriskType1.Text = "Gamma"
        Me.optFriskType1.UseVisualStyleBackColor = False
        Me.txtScanMDC.AcceptsReturn = True
        Me.txtScanMDC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtScanMDC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtScanMDC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScanMDC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanMDC.Location = New System.Drawing.Point(367, 227)
        Me.txtScanMDC.MaxLength = 0
        Me.txtScanMDC.Name = "txtScanMDC"
        Me.txtScanMDC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtScanMDC.Size = New System.Drawing.Size(137, 21)
        Me.txtScanMDC.TabIndex = 268
        Me.txtScanMDC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblScanMDC.BackColor = System.Drawing.SystemColors.Control
        Me.lblScanMDC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblScanMDC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScanMDC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblScanMDC.Location = New System.Drawing.Point(367, 207)
        Me.lblScanMDC.Name = "lblScanMDC"
        Me.lblScanMDC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblScanMDC.Size = New System.Drawing.Size(241, 17)
        Me.lblScanMDC.TabIndex = 270
        Me.lblScanMDC.Text = "Minimum Detectable Contamination (MDC)"
        Me.lblScanMDCUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblScanMDCUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblScanMDCUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScanMDCUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblScanMDCUnits.Location = New System.Drawing.Point(513, 232)
        Me.lblScanMDCUnits.Name = "lblScanMDCUnits"
        Me.lblScanMDCUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblScanMDCUnits.Size = New System.Drawing.Size(95, 17)
        Me.lblScanMDCUnits.TabIndex = 269
        Me.lblScanMDCUnits.Text = "dpm/100cm2"
        Me.txtScanLLDcpm.AcceptsReturn = True
        Me.txtScanLLDcpm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtScanLLDcpm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtScanLLDcpm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScanLLDcpm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScanLLDcpm.Location = New System.Drawing.Point(367, 176)
        Me.txtScanLLDcpm.MaxLength = 0
        Me.txtScanLLDcpm.Name = "txtScanLLDcpm"
        Me.txtScanLLDcpm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtScanLLDcpm.Size = New System.Drawing.Size(137, 21)
        Me.txtScanLLDcpm.TabIndex = 265
        Me.txtScanLLDcpm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label119.BackColor = System.Drawing.SystemColors.Control
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(367, 160)
        Me.Label119.Name = "Label119"
        Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label119.Size = New System.Drawing.Size(211, 17)
        Me.Label119.TabIndex = 267
        Me.Label119.Text = "Lower Limit of Detection (LLD)"
        Me.Label120.BackColor = System.Drawing.SystemColors.Control
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label120.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Location = New System.Drawing.Point(513, 186)
        Me.Label120.Name = "Label120"
        Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label120.Size = New System.Drawing.Size(65, 17)
        Me.Label120.TabIndex = 266
        Me.Label120.Text = "cpm"
        Me.txtScanProbeArea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScanProbeArea.Location = New System.Drawing.Point(8, 250)
        Me.txtScanProbeArea.Name = "txtScanProbeArea"
        Me.txtScanProbeArea.Size = New System.Drawing.Size(104, 21)
        Me.txtScanProbeArea.TabIndex = 264
        Me.txtScanProbeArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblScanProbeArea.BackColor = System.Drawing.SystemColors.Control
        Me.lblScanProbeArea.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblScanProbeArea.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScanProbeArea.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblScanProbeArea.Location = New System.Drawing.Point(8, 231)
        Me.lblScanProbeArea.Name = "lblScanProbeArea"
        Me.lblScanProbeArea.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblScanProbeArea.Size = New System.Drawing.Size(147, 17)
        Me.lblScanProbeArea.TabIndex = 263
        Me.lblScanProbeArea.Text = "Enter Probe Area"
        Me.lblScanProbeAreaUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblScanProbeAreaUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblScanProbeAreaUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScanProbeAreaUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblScanProbeAreaUnits.Location = New System.Drawing.Point(119, 258)
        Me.lblScanProbeAreaUnits.Name = "lblScanProbeAreaUnits"
        Me.lblScanProbeAreaUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblScanProbeAreaUnits.Size = New System.Drawing.Size(72, 17)
        Me.lblScanProbeAreaUnits.TabIndex = 262
        Me.lblScanProbeAreaUnits.Text = "cm2"
        Me.txtScanEff.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScanEff.Location = New System.Drawing.Point(8, 198)
        Me.txtScanEff.Name = "txtScanEff"
        Me.txtScanEff.Size = New System.Drawing.Size(104, 21)
        Me.txtScanEff.TabIndex = 255
        Me.txtScanEff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label126.BackColor = System.Drawing.SystemColors.Control
        Me.Label126.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label126.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label126.Location = New System.Drawing.Point(8, 179)
        Me.Label126.Name = "Label126"
        Me.Label126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label126.Size = New System.Drawing.Size(120, 17)
        Me.Label126.TabIndex = 254
        Me.Label126.Text = "Enter Efficiency"
        Me.lblScanEffUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblScanEffUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblScanEffUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScanEffUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblScanEffUnits.Location = New System.Drawing.Point(119, 206)
        Me.lblScanEffUnits.Name = "lblScanEffUnits"
        Me.lblScanEffUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblScanEffUnits.Size = New System.Drawing.Size(118, 17)
        Me.lblScanEffUnits.TabIndex = 253
        Me.lblScanEffUnits.Text = "cpm/dpm"
        Me.txtScanDetSpeed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScanDetSpeed.Location = New System.Drawing.Point(8, 144)
        Me.txtScanDetSpeed.Name = "txtScanDetSpeed"
        Me.txtScanDetSpeed.Size = New System.Drawing.Size(104, 21)
        Me.txtScanDetSpeed.TabIndex = 252
        Me.txtScanDetSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label128.BackColor = System.Drawing.SystemColors.Control
        Me.Label128.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label128.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label128.Location = New System.Drawing.Point(8, 125)
        Me.Label128.Name = "Label128"
        Me.Label128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label128.Size = New System.Drawing.Size(178, 17)
        Me.Label128.TabIndex = 251
        Me.Label128.Text = "Enter Scan Speed"
        Me.Label129.BackColor = System.Drawing.SystemColors.Control
        Me.Label129.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label129.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label129.Location = New System.Drawing.Point(119, 152)
        Me.Label129.Name = "Label129"
        Me.Label129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label129.Size = New System.Drawing.Size(62, 17)
        Me.Label129.TabIndex = 250
        Me.Label129.Text = "cm/sec"
        Me.txtScanDetWidth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScanDetWidth.Location = New System.Drawing.Point(8, 86)
        Me.txtScanDetWidth.Name = "txtScanDetWidth"
        Me.txtScanDetWidth.Size = New System.Drawing.Size(104, 21)
        Me.txtScanDetWidth.TabIndex = 249
        Me.txtScanDetWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label130.BackColor = System.Drawing.SystemColors.Control
        Me.Label130.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label130.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label130.Location = New System.Drawing.Point(8, 67)
        Me.Label130.Name = "Label130"
        Me.Label130.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
#End Region

End Class
