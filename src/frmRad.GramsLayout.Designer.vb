Partial Class frmRad
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.txtGramAnswer4.Location = New System.Drawing.Point(240, 248)
        Me.txtGramAnswer4.MaxLength = 0
        Me.txtGramAnswer4.Name = "txtGramAnswer4"
        Me.txtGramAnswer4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGramAnswer4.Size = New System.Drawing.Size(97, 20)
        Me.txtGramAnswer4.TabIndex = 20
        Me.txtGramAnswer4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtGramAnswer4.Visible = False
        '
        'txtGramAnswer3
        '
        Me.txtGramAnswer3.AcceptsReturn = True
        Me.txtGramAnswer3.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.txtGramAnswer3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGramAnswer3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGramAnswer3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGramAnswer3.Location = New System.Drawing.Point(240, 216)
        Me.txtGramAnswer3.MaxLength = 0
        Me.txtGramAnswer3.Name = "txtGramAnswer3"
        Me.txtGramAnswer3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGramAnswer3.Size = New System.Drawing.Size(97, 20)
        Me.txtGramAnswer3.TabIndex = 21
        Me.txtGramAnswer3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtGramAnswer3.Visible = False
        '
        'txtGramAnswer2
        '
        Me.txtGramAnswer2.AcceptsReturn = True
        Me.txtGramAnswer2.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.txtGramAnswer2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGramAnswer2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGramAnswer2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGramAnswer2.Location = New System.Drawing.Point(240, 184)
        Me.txtGramAnswer2.MaxLength = 0
        Me.txtGramAnswer2.Name = "txtGramAnswer2"
        Me.txtGramAnswer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGramAnswer2.Size = New System.Drawing.Size(97, 20)
        Me.txtGramAnswer2.TabIndex = 22
        Me.txtGramAnswer2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtGramAnswer2.Visible = False
        '
        'txtGramAnswer1
        '
        Me.txtGramAnswer1.AcceptsReturn = True
        Me.txtGramAnswer1.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.txtGramAnswer1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGramAnswer1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGramAnswer1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGramAnswer1.Location = New System.Drawing.Point(240, 152)
        Me.txtGramAnswer1.MaxLength = 0
        Me.txtGramAnswer1.Name = "txtGramAnswer1"
        Me.txtGramAnswer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGramAnswer1.Size = New System.Drawing.Size(97, 20)
        Me.txtGramAnswer1.TabIndex = 23
        Me.txtGramAnswer1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblGramAnswer2
        '
        Me.lblGramAnswer2.BackColor = System.Drawing.SystemColors.Control
        Me.lblGramAnswer2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGramAnswer2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGramAnswer2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGramAnswer2.Location = New System.Drawing.Point(344, 192)
        Me.lblGramAnswer2.Name = "lblGramAnswer2"
        Me.lblGramAnswer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGramAnswer2.Size = New System.Drawing.Size(53, 17)
        Me.lblGramAnswer2.TabIndex = 70
        Me.lblGramAnswer2.Text = "Grams"
        Me.lblGramAnswer2.Visible = False
        '
        'lblGramAnswer5
        '
        Me.lblGramAnswer5.BackColor = System.Drawing.SystemColors.Control
        Me.lblGramAnswer5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGramAnswer5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGramAnswer5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGramAnswer5.Location = New System.Drawing.Point(344, 288)
        Me.lblGramAnswer5.Name = "lblGramAnswer5"
        Me.lblGramAnswer5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGramAnswer5.Size = New System.Drawing.Size(53, 17)
        Me.lblGramAnswer5.TabIndex = 72
        Me.lblGramAnswer5.Text = "Grams"
        Me.lblGramAnswer5.Visible = False
        '
        'lblGramAnswer4
        '
        Me.lblGramAnswer4.BackColor = System.Drawing.SystemColors.Control
        Me.lblGramAnswer4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGramAnswer4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGramAnswer4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGramAnswer4.Location = New System.Drawing.Point(344, 256)
        Me.lblGramAnswer4.Name = "lblGramAnswer4"
        Me.lblGramAnswer4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGramAnswer4.Size = New System.Drawing.Size(53, 17)
        Me.lblGramAnswer4.TabIndex = 73
        Me.lblGramAnswer4.Text = "Grams"
        Me.lblGramAnswer4.Visible = False
        '
        'lblGramAnswer3
        '
        Me.lblGramAnswer3.BackColor = System.Drawing.SystemColors.Control
        Me.lblGramAnswer3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGramAnswer3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGramAnswer3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGramAnswer3.Location = New System.Drawing.Point(344, 224)
        Me.lblGramAnswer3.Name = "lblGramAnswer3"
        Me.lblGramAnswer3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGramAnswer3.Size = New System.Drawing.Size(53, 17)
        Me.lblGramAnswer3.TabIndex = 74
        Me.lblGramAnswer3.Text = "Grams"
        Me.lblGramAnswer3.Visible = False
        '
        'lblGramAnswer1
        '
        Me.lblGramAnswer1.BackColor = System.Drawing.SystemColors.Control
        Me.lblGramAnswer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGramAnswer1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGramAnswer1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGramAnswer1.Location = New System.Drawing.Point(344, 160)
        Me.lblGramAnswer1.Name = "lblGramAnswer1"
        Me.lblGramAnswer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGramAnswer1.Size = New System.Drawing.Size(53, 17)
        Me.lblGramAnswer1.TabIndex = 75
        Me.lblGramAnswer1.Text = "Grams"
        '
        'lblCalcGrams
        '
        Me.lblCalcGrams.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalcGrams.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalcGrams.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalcGrams.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalcGrams.Location = New System.Drawing.Point(240, 128)
        Me.lblCalcGrams.Name = "lblCalcGrams"
        Me.lblCalcGrams.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalcGrams.Size = New System.Drawing.Size(113, 17)
        Me.lblCalcGrams.TabIndex = 80
        Me.lblCalcGrams.Text = "Calculated Grams"
        '
        'lblEnterGrams
        '
        Me.lblEnterGrams.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterGrams.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterGrams.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterGrams.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterGrams.Location = New System.Drawing.Point(104, 128)
        Me.lblEnterGrams.Name = "lblEnterGrams"
        Me.lblEnterGrams.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterGrams.Size = New System.Drawing.Size(81, 17)
        Me.lblEnterGrams.TabIndex = 81
        Me.lblEnterGrams.Text = "Enter pCi"
        '
        'lblGramIsotopes
        '
        Me.lblGramIsotopes.BackColor = System.Drawing.SystemColors.Control
        Me.lblGramIsotopes.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGramIsotopes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGramIsotopes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGramIsotopes.Location = New System.Drawing.Point(8, 128)
        Me.lblGramIsotopes.Name = "lblGramIsotopes"
        Me.lblGramIsotopes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGramIsotopes.Size = New System.Drawing.Size(98, 17)
        Me.lblGramIsotopes.TabIndex = 82
        Me.lblGramIsotopes.Text = "Select Isotopes"
        '
        'lblGramTotal
        '
        Me.lblGramTotal.BackColor = System.Drawing.SystemColors.Control
        Me.lblGramTotal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGramTotal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGramTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGramTotal.Location = New System.Drawing.Point(403, 208)
        Me.lblGramTotal.Name = "lblGramTotal"
        Me.lblGramTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGramTotal.Size = New System.Drawing.Size(81, 17)
        Me.lblGramTotal.TabIndex = 83
        Me.lblGramTotal.Text = "Total Grams"
        Me.lblGramTotal.Visible = False
        '
        'lblPuTotal
        '
        Me.lblPuTotal.BackColor = System.Drawing.SystemColors.Control
        Me.lblPuTotal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPuTotal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPuTotal.Location = New System.Drawing.Point(500, 280)
        Me.lblPuTotal.Name = "lblPuTotal"
        Me.lblPuTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPuTotal.Size = New System.Drawing.Size(128, 17)
        Me.lblPuTotal.TabIndex = 84
        Me.lblPuTotal.Text = "Grams of Plutonium"
        Me.lblPuTotal.Visible = False
        '
        'lblUTotal
        '
        Me.lblUTotal.BackColor = System.Drawing.SystemColors.Control
        Me.lblUTotal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUTotal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUTotal.Location = New System.Drawing.Point(500, 231)
        Me.lblUTotal.Name = "lblUTotal"
        Me.lblUTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUTotal.Size = New System.Drawing.Size(113, 17)
        Me.lblUTotal.TabIndex = 85
        Me.lblUTotal.Text = "Grams of Uranium"
        Me.lblUTotal.Visible = False
        '
        'lblGramUnits
        '
        Me.lblGramUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblGramUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGramUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGramUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGramUnits.Location = New System.Drawing.Point(416, 160)
        Me.lblGramUnits.Name = "lblGramUnits"
        Me.lblGramUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGramUnits.Size = New System.Drawing.Size(129, 17)
        Me.lblGramUnits.TabIndex = 86
        Me.lblGramUnits.Text = "Select Activity Units"
        '
        'lblEnterGrams5
        '
        Me.lblEnterGrams5.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterGrams5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterGrams5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterGrams5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterGrams5.Location = New System.Drawing.Point(200, 288)
        Me.lblEnterGrams5.Name = "lblEnterGrams5"
        Me.lblEnterGrams5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterGrams5.Size = New System.Drawing.Size(49, 17)
        Me.lblEnterGrams5.TabIndex = 71
        Me.lblEnterGrams5.Text = "pCi"
        Me.lblEnterGrams5.Visible = False
        '
        'lblEnterGrams4
        '
        Me.lblEnterGrams4.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterGrams4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterGrams4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterGrams4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterGrams4.Location = New System.Drawing.Point(200, 256)
        Me.lblEnterGrams4.Name = "lblEnterGrams4"
        Me.lblEnterGrams4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterGrams4.Size = New System.Drawing.Size(49, 17)
        Me.lblEnterGrams4.TabIndex = 76
        Me.lblEnterGrams4.Text = "pCi"
        Me.lblEnterGrams4.Visible = False
        '
        'lblEnterGrams3
        '
        Me.lblEnterGrams3.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterGrams3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterGrams3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterGrams3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterGrams3.Location = New System.Drawing.Point(200, 224)
        Me.lblEnterGrams3.Name = "lblEnterGrams3"
        Me.lblEnterGrams3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterGrams3.Size = New System.Drawing.Size(49, 17)
        Me.lblEnterGrams3.TabIndex = 77
        Me.lblEnterGrams3.Text = "pCi"
        Me.lblEnterGrams3.Visible = False
        '
        'lblEnterGrams2
        '
        Me.lblEnterGrams2.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterGrams2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterGrams2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterGrams2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterGrams2.Location = New System.Drawing.Point(200, 192)
        Me.lblEnterGrams2.Name = "lblEnterGrams2"
        Me.lblEnterGrams2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterGrams2.Size = New System.Drawing.Size(49, 17)
        Me.lblEnterGrams2.TabIndex = 78
        Me.lblEnterGrams2.Text = "pCi"
        Me.lblEnterGrams2.Visible = False
        '
        'lblEnterGrams1
        '
        Me.lblEnterGrams1.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterGrams1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterGrams1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterGrams1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterGrams1.Location = New System.Drawing.Point(200, 160)
        Me.lblEnterGrams1.Name = "lblEnterGrams1"
        Me.lblEnterGrams1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterGrams1.Size = New System.Drawing.Size(49, 17)
        Me.lblEnterGrams1.TabIndex = 79
        Me.lblEnterGrams1.Text = "pCi"
        '
        'txtEnterGram5
        '
        Me.txtEnterGram5.AcceptsReturn = True
        Me.txtEnterGram5.BackColor = System.Drawing.SystemColors.Window
        Me.txtEnterGram5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEnterGram5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnterGram5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEnterGram5.Location = New System.Drawing.Point(96, 280)
        Me.txtEnterGram5.MaxLength = 0
        Me.txtEnterGram5.Name = "txtEnterGram5"
        Me.txtEnterGram5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEnterGram5.Size = New System.Drawing.Size(97, 20)
        Me.txtEnterGram5.TabIndex = 12
        Me.txtEnterGram5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtEnterGram5.Visible = False
        '
        'cboGramIsotope5
        '
        Me.cboGramIsotope5.BackColor = System.Drawing.SystemColors.Window
        Me.cboGramIsotope5.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboGramIsotope5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGramIsotope5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboGramIsotope5.Location = New System.Drawing.Point(8, 280)
        Me.cboGramIsotope5.Name = "cboGramIsotope5"
        Me.cboGramIsotope5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboGramIsotope5.Size = New System.Drawing.Size(82, 22)
        Me.cboGramIsotope5.TabIndex = 13
        Me.cboGramIsotope5.Visible = False
        '
        'cboGramIsotope4
        '
        Me.cboGramIsotope4.BackColor = System.Drawing.SystemColors.Window
        Me.cboGramIsotope4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboGramIsotope4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGramIsotope4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboGramIsotope4.Location = New System.Drawing.Point(8, 248)
        Me.cboGramIsotope4.Name = "cboGramIsotope4"
        Me.cboGramIsotope4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboGramIsotope4.Size = New System.Drawing.Size(82, 22)
        Me.cboGramIsotope4.TabIndex = 14
        Me.cboGramIsotope4.Visible = False
        '
        'cboGramIsotope3
        '
        Me.cboGramIsotope3.BackColor = System.Drawing.SystemColors.Window
        Me.cboGramIsotope3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboGramIsotope3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGramIsotope3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboGramIsotope3.Location = New System.Drawing.Point(8, 216)
        Me.cboGramIsotope3.Name = "cboGramIsotope3"
        Me.cboGramIsotope3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboGramIsotope3.Size = New System.Drawing.Size(82, 22)
        Me.cboGramIsotope3.TabIndex = 15
        Me.cboGramIsotope3.Visible = False
        '
        'cboGramIsotope2
        '
        Me.cboGramIsotope2.BackColor = System.Drawing.SystemColors.Window
        Me.cboGramIsotope2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboGramIsotope2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGramIsotope2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboGramIsotope2.Location = New System.Drawing.Point(8, 184)
        Me.cboGramIsotope2.Name = "cboGramIsotope2"
        Me.cboGramIsotope2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboGramIsotope2.Size = New System.Drawing.Size(82, 22)
        Me.cboGramIsotope2.TabIndex = 16
        Me.cboGramIsotope2.Visible = False
        '
        'cboGramIsotope1
        '
        Me.cboGramIsotope1.BackColor = System.Drawing.SystemColors.Window
        Me.cboGramIsotope1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboGramIsotope1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGramIsotope1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboGramIsotope1.Location = New System.Drawing.Point(8, 152)
        Me.cboGramIsotope1.Name = "cboGramIsotope1"
        Me.cboGramIsotope1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboGramIsotope1.Size = New System.Drawing.Size(82, 22)
        Me.cboGramIsotope1.TabIndex = 17
        '
        'txtPuTotal
        '
        Me.txtPuTotal.AcceptsReturn = True
        Me.txtPuTotal.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.txtPuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPuTotal.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuTotal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPuTotal.Location = New System.Drawing.Point(403, 277)
        Me.txtPuTotal.MaxLength = 0
        Me.txtPuTotal.Name = "txtPuTotal"
        Me.txtPuTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPuTotal.Size = New System.Drawing.Size(97, 20)
        Me.txtPuTotal.TabIndex = 18
        Me.txtPuTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPuTotal.Visible = False
        '
        'txtUTotal
        '
        Me.txtUTotal.AcceptsReturn = True
        Me.txtUTotal.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.txtUTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUTotal.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUTotal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUTotal.Location = New System.Drawing.Point(403, 228)
        Me.txtUTotal.MaxLength = 0
        Me.txtUTotal.Name = "txtUTotal"
        Me.txtUTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUTotal.Size = New System.Drawing.Size(97, 20)
        Me.txtUTotal.TabIndex = 19
        Me.txtUTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtUTotal.Visible = False
        '
        'txtEnterGram4
        '
        Me.txtEnterGram4.AcceptsReturn = True
        Me.txtEnterGram4.BackColor = System.Drawing.SystemColors.Window
        Me.txtEnterGram4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEnterGram4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnterGram4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEnterGram4.Location = New System.Drawing.Point(96, 248)
        Me.txtEnterGram4.MaxLength = 0
        Me.txtEnterGram4.Name = "txtEnterGram4"
        Me.txtEnterGram4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEnterGram4.Size = New System.Drawing.Size(97, 20)
        Me.txtEnterGram4.TabIndex = 11
        Me.txtEnterGram4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtEnterGram4.Visible = False
        '
        'txtEnterGram3
        '
        Me.txtEnterGram3.AcceptsReturn = True
        Me.txtEnterGram3.BackColor = System.Drawing.SystemColors.Window
        Me.txtEnterGram3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEnterGram3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnterGram3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEnterGram3.Location = New System.Drawing.Point(96, 216)
        Me.txtEnterGram3.MaxLength = 0
        Me.txtEnterGram3.Name = "txtEnterGram3"
        Me.txtEnterGram3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEnterGram3.Size = New System.Drawing.Size(97, 20)
        Me.txtEnterGram3.TabIndex = 10
        Me.txtEnterGram3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtEnterGram3.Visible = False
        '
        'txtEnterGram2
        '
        Me.txtEnterGram2.AcceptsReturn = True
        Me.txtEnterGram2.BackColor = System.Drawing.SystemColors.Window
        Me.txtEnterGram2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEnterGram2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnterGram2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEnterGram2.Location = New System.Drawing.Point(96, 184)
        Me.txtEnterGram2.MaxLength = 0
        Me.txtEnterGram2.Name = "txtEnterGram2"
        Me.txtEnterGram2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEnterGram2.Size = New System.Drawing.Size(97, 20)
        Me.txtEnterGram2.TabIndex = 9
        Me.txtEnterGram2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtEnterGram2.Visible = False
        '
        'txtEnterGram1
        '
        Me.txtEnterGram1.AcceptsReturn = True
        Me.txtEnterGram1.BackColor = System.Drawing.SystemColors.Window
        Me.txtEnterGram1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEnterGram1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnterGram1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEnterGram1.Location = New System.Drawing.Point(96, 152)
        Me.txtEnterGram1.MaxLength = 0
        Me.txtEnterGram1.Name = "txtEnterGram1"
        Me.txtEnterGram1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEnterGram1.Size = New System.Drawing.Size(97, 20)
        Me.txtEnterGram1.TabIndex = 8
        Me.txtEnterGram1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me._optGroup_0)
        Me.Frame3.Controls.Add(Me._optGroup_1)
        Me.Frame3.Controls.Add(Me._optGroup_2)
        Me.Frame3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(216, 40)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(153, 73)
        Me.Frame3.TabIndex = 24
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Select Isotope Group"
        '
        '_optGroup_0
        '
        Me._optGroup_0.BackColor = System.Drawing.SystemColors.Control
        Me._optGroup_0.Checked = True
        Me._optGroup_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optGroup_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optGroup_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGroup.SetIndex(Me._optGroup_0, CType(0, Short))
        Me._optGroup_0.Location = New System.Drawing.Point(8, 16)
        Me._optGroup_0.Name = "_optGroup_0"
        Me._optGroup_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optGroup_0.Size = New System.Drawing.Size(121, 17)
        Me._optGroup_0.TabIndex = 27
        Me._optGroup_0.TabStop = True
        Me._optGroup_0.Text = "Uranium"
        Me._optGroup_0.UseVisualStyleBackColor = False
        '
        '_optGroup_1
        '
        Me._optGroup_1.BackColor = System.Drawing.SystemColors.Control
        Me._optGroup_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optGroup_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optGroup_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGroup.SetIndex(Me._optGroup_1, CType(1, Short))
        Me._optGroup_1.Location = New System.Drawing.Point(8, 32)
        Me._optGroup_1.Name = "_optGroup_1"
        Me._optGroup_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optGroup_1.Size = New System.Drawing.Size(121, 17)
        Me._optGroup_1.TabIndex = 26
        Me._optGroup_1.TabStop = True
        Me._optGroup_1.Text = "Plutonium"
        Me._optGroup_1.UseVisualStyleBackColor = False
        '
        '_optGroup_2
        '
        Me._optGroup_2.BackColor = System.Drawing.SystemColors.Control
        Me._optGroup_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optGroup_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optGroup_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGroup.SetIndex(Me._optGroup_2, CType(2, Short))
        Me._optGroup_2.Location = New System.Drawing.Point(8, 48)
        Me._optGroup_2.Name = "_optGroup_2"
        Me._optGroup_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optGroup_2.Size = New System.Drawing.Size(121, 17)
        Me._optGroup_2.TabIndex = 25
        Me._optGroup_2.TabStop = True
        Me._optGroup_2.Text = "Both"
        Me._optGroup_2.UseVisualStyleBackColor = False
        '
        'cboGramUnits
        '
        Me.cboGramUnits.BackColor = System.Drawing.SystemColors.Window
        Me.cboGramUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboGramUnits.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGramUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboGramUnits.Location = New System.Drawing.Point(416, 176)
        Me.cboGramUnits.Name = "cboGramUnits"
        Me.cboGramUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboGramUnits.Size = New System.Drawing.Size(97, 22)
        Me.cboGramUnits.TabIndex = 28
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me._optGramConvert_0)
        Me.Frame2.Controls.Add(Me._optGramConvert_1)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(8, 40)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(177, 81)
        Me.Frame2.TabIndex = 29
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Select Conversion Direction"
        '
        '_optGramConvert_0
        '
        Me._optGramConvert_0.BackColor = System.Drawing.SystemColors.Control
        Me._optGramConvert_0.Checked = True
        Me._optGramConvert_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optGramConvert_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optGramConvert_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGramConvert.SetIndex(Me._optGramConvert_0, CType(0, Short))
        Me._optGramConvert_0.Location = New System.Drawing.Point(8, 24)
        Me._optGramConvert_0.Name = "_optGramConvert_0"
        Me._optGramConvert_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optGramConvert_0.Size = New System.Drawing.Size(137, 17)
        Me._optGramConvert_0.TabIndex = 31
        Me._optGramConvert_0.TabStop = True
        Me._optGramConvert_0.Text = "Activity to Grams"
        Me._optGramConvert_0.UseVisualStyleBackColor = False
        '
        '_optGramConvert_1
        '
        Me._optGramConvert_1.BackColor = System.Drawing.SystemColors.Control
        Me._optGramConvert_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optGramConvert_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optGramConvert_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGramConvert.SetIndex(Me._optGramConvert_1, CType(1, Short))
        Me._optGramConvert_1.Location = New System.Drawing.Point(8, 48)
        Me._optGramConvert_1.Name = "_optGramConvert_1"
        Me._optGramConvert_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optGramConvert_1.Size = New System.Drawing.Size(137, 17)
        Me._optGramConvert_1.TabIndex = 30
        Me._optGramConvert_1.TabStop = True
        Me._optGramConvert_1.Text = "Grams to Activity"
        Me._optGramConvert_1.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me._optNumIsotopes_0)
        Me.Frame1.Controls.Add(Me._optNumIsotopes_1)
        Me.Frame1.Controls.Add(Me._optNumIsotopes_2)
        Me.Frame1.Controls.Add(Me._optNumIsotopes_3)
        Me.Frame1.Controls.Add(Me._optNumIsotopes_4)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(416, 40)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(197, 105)
        Me.Frame1.TabIndex = 32
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Select Number of Isotopes"
        '
        '_optNumIsotopes_0
        '
        Me._optNumIsotopes_0.BackColor = System.Drawing.SystemColors.Control
        Me._optNumIsotopes_0.Checked = True
        Me._optNumIsotopes_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optNumIsotopes_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optNumIsotopes_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optNumIsotopes.SetIndex(Me._optNumIsotopes_0, CType(0, Short))
        Me._optNumIsotopes_0.Location = New System.Drawing.Point(16, 16)
        Me._optNumIsotopes_0.Name = "_optNumIsotopes_0"
        Me._optNumIsotopes_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optNumIsotopes_0.Size = New System.Drawing.Size(81, 17)
        Me._optNumIsotopes_0.TabIndex = 37
        Me._optNumIsotopes_0.TabStop = True
        Me._optNumIsotopes_0.Text = "1"
        Me._optNumIsotopes_0.UseVisualStyleBackColor = False
        '
        '_optNumIsotopes_1
        '
        Me._optNumIsotopes_1.BackColor = System.Drawing.SystemColors.Control
        Me._optNumIsotopes_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optNumIsotopes_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optNumIsotopes_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optNumIsotopes.SetIndex(Me._optNumIsotopes_1, CType(1, Short))
        Me._optNumIsotopes_1.Location = New System.Drawing.Point(16, 32)
        Me._optNumIsotopes_1.Name = "_optNumIsotopes_1"
        Me._optNumIsotopes_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optNumIsotopes_1.Size = New System.Drawing.Size(81, 17)
        Me._optNumIsotopes_1.TabIndex = 36
        Me._optNumIsotopes_1.TabStop = True
        Me._optNumIsotopes_1.Text = "2"
        Me._optNumIsotopes_1.UseVisualStyleBackColor = False
        '
        '_optNumIsotopes_2
        '
        Me._optNumIsotopes_2.BackColor = System.Drawing.SystemColors.Control
        Me._optNumIsotopes_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optNumIsotopes_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optNumIsotopes_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optNumIsotopes.SetIndex(Me._optNumIsotopes_2, CType(2, Short))
        Me._optNumIsotopes_2.Location = New System.Drawing.Point(16, 48)
        Me._optNumIsotopes_2.Name = "_optNumIsotopes_2"
        Me._optNumIsotopes_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optNumIsotopes_2.Size = New System.Drawing.Size(81, 17)
        Me._optNumIsotopes_2.TabIndex = 35
        Me._optNumIsotopes_2.TabStop = True
        Me._optNumIsotopes_2.Text = "3"
        Me._optNumIsotopes_2.UseVisualStyleBackColor = False
        '
        '_optNumIsotopes_3
        '
        Me._optNumIsotopes_3.BackColor = System.Drawing.SystemColors.Control
        Me._optNumIsotopes_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optNumIsotopes_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optNumIsotopes_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optNumIsotopes.SetIndex(Me._optNumIsotopes_3, CType(3, Short))
        Me._optNumIsotopes_3.Location = New System.Drawing.Point(16, 64)
        Me._optNumIsotopes_3.Name = "_optNumIsotopes_3"
        Me._optNumIsotopes_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optNumIsotopes_3.Size = New System.Drawing.Size(81, 17)
        Me._optNumIsotopes_3.TabIndex = 34
        Me._optNumIsotopes_3.TabStop = True
        Me._optNumIsotopes_3.Text = "4"
        Me._optNumIsotopes_3.UseVisualStyleBackColor = False
        '
        '_optNumIsotopes_4
        '
        Me._optNumIsotopes_4.BackColor = System.Drawing.SystemColors.Control
        Me._optNumIsotopes_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optNumIsotopes_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optNumIsotopes_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optNumIsotopes.SetIndex(Me._optNumIsotopes_4, CType(4, Short))
        Me._optNumIsotopes_4.Location = New System.Drawing.Point(16, 80)
        Me._optNumIsotopes_4.Name = "_optNumIsotopes_4"
        Me._optNumIsotopes_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optNumIsotopes_4.Size = New System.Drawing.Size(81, 17)
        Me._optNumIsotopes_4.TabIndex = 33
        Me._optNumIsotopes_4.TabStop = True
        Me._optNumIsotopes_4.Text = "5"
        Me._optNumIsotopes_4.UseVisualStyleBackColor = False
        '
        'cmdExitShield
        '
        Me.cmdExitShield.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExitShield.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExitShield.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExitShield.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExitShield.Location = New System.Drawing.Point(403, 330)
        Me.cmdExitShield.Name = "cmdExitShield"
        Me.cmdExitShield.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExitShield.Size = New System.Drawing.Size(105, 25)
        Me.cmdExitShield.TabIndex = 148
        Me.cmdExitShield.Text = "E&xit"
        Me.cmdExitShield.UseVisualStyleBackColor = False
        '
        '_tabRad_TabPage8
        '
        Me._tabRad_TabPage8.BackColor = System.Drawing.SystemColors.Control
        Me._tabRad_TabPage8.Controls.Add(Me.TabControl1)
        Me._tabRad_TabPage8.ForeColor = System.Drawing.SystemColors.Control
        Me._tabRad_TabPage8.Location = New System.Drawing.Point(4, 22)
        Me._tabRad_TabPage8.Name = "_tabRad_TabPage8"
        Me._tabRad_TabPage8.Size = New System.Drawing.Size(624, 367)
        Me._tabRad_TabPage8.TabIndex = 8
        Me._tabRad_TabPage8.Text = "CONVERSIONS"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(3, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(625, 354)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.txtInputActivity)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.lblActivityOutput)
        Me.TabPage1.Controls.Add(Me.lblActivityInput)
        Me.TabPage1.Controls.Add(Me._Label1_2)
        Me.TabPage1.Controls.Add(Me.txtOutputActivity)
        Me.TabPage1.Controls.Add(Me.lstOutputActivity)
        Me.TabPage1.Controls.Add(Me.lstInputActivity)
        Me.TabPage1.Controls.Add(Me.SScmdExitActivity)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(617, 327)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ACTIVITY"
        '
        'txtInputActivity
        '
        Me.txtInputActivity.Location = New System.Drawing.Point(49, 239)
        Me.txtInputActivity.Name = "txtInputActivity"
        Me.txtInputActivity.Size = New System.Drawing.Size(100, 20)
        Me.txtInputActivity.TabIndex = 144
        Me.txtInputActivity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(49, 261)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(81, 17)
        Me.Label10.TabIndex = 136
        Me.Label10.Text = "Enter Value"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(291, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(113, 14)
        Me.Label4.TabIndex = 137
        Me.Label4.Text = "Converted Units"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(51, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(97, 13)
        Me.Label2.TabIndex = 138
        Me.Label2.Text = "Input Units"
        '
        'lblActivityOutput
        '
        Me.lblActivityOutput.BackColor = System.Drawing.SystemColors.Control
        Me.lblActivityOutput.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblActivityOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivityOutput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblActivityOutput.Location = New System.Drawing.Point(406, 247)
        Me.lblActivityOutput.Name = "lblActivityOutput"
        Me.lblActivityOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblActivityOutput.Size = New System.Drawing.Size(110, 17)
        Me.lblActivityOutput.TabIndex = 139
        '
        'lblActivityInput
        '
        Me.lblActivityInput.BackColor = System.Drawing.SystemColors.Control
        Me.lblActivityInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblActivityInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivityInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblActivityInput.Location = New System.Drawing.Point(158, 247)
        Me.lblActivityInput.Name = "lblActivityInput"
        Me.lblActivityInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblActivityInput.Size = New System.Drawing.Size(104, 17)
        Me.lblActivityInput.TabIndex = 140
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_2.Location = New System.Drawing.Point(270, 239)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(17, 25)
        Me._Label1_2.TabIndex = 141
        Me._Label1_2.Text = "="
        '
        'lstOutputActivity
        '
        Me.lstOutputActivity.BackColor = System.Drawing.SystemColors.Window
        Me.lstOutputActivity.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstOutputActivity.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstOutputActivity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstOutputActivity.Location = New System.Drawing.Point(291, 32)
        Me.lstOutputActivity.Name = "lstOutputActivity"
        Me.lstOutputActivity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstOutputActivity.Size = New System.Drawing.Size(193, 186)
        Me.lstOutputActivity.Sorted = True
        Me.lstOutputActivity.TabIndex = 134
        '
        'lstInputActivity
        '
        Me.lstInputActivity.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lstInputActivity.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstInputActivity.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstInputActivity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstInputActivity.Location = New System.Drawing.Point(51, 32)
        Me.lstInputActivity.Name = "lstInputActivity"
        Me.lstInputActivity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstInputActivity.Size = New System.Drawing.Size(193, 186)
        Me.lstInputActivity.Sorted = True
        Me.lstInputActivity.TabIndex = 135
        '
        'SScmdExitActivity
        '
        Me.SScmdExitActivity.BackColor = System.Drawing.SystemColors.Control
        Me.SScmdExitActivity.Cursor = System.Windows.Forms.Cursors.Default
        Me.SScmdExitActivity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SScmdExitActivity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SScmdExitActivity.Location = New System.Drawing.Point(427, 296)
        Me.SScmdExitActivity.Name = "SScmdExitActivity"
        Me.SScmdExitActivity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SScmdExitActivity.Size = New System.Drawing.Size(105, 25)
        Me.SScmdExitActivity.TabIndex = 143
        Me.SScmdExitActivity.Text = "E&xit"
        Me.SScmdExitActivity.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.txtInputDose)
        Me.TabPage2.Controls.Add(Me.SScmdExitDose)
        Me.TabPage2.Controls.Add(Me.txtOutputDose)
        Me.TabPage2.Controls.Add(Me.lstOutputDose)
        Me.TabPage2.Controls.Add(Me.lstInputDose)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.lblOutputDose)
        Me.TabPage2.Controls.Add(Me.lblInputDose)
        Me.TabPage2.Controls.Add(Me._Label1_0)
        Me.TabPage2.Controls.Add(Me.Image6)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(617, 328)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "DOSE EQUIVALENT"
        '
        'txtInputDose
        '
        Me.txtInputDose.Location = New System.Drawing.Point(69, 234)
        Me.txtInputDose.Name = "txtInputDose"
        Me.txtInputDose.Size = New System.Drawing.Size(100, 20)
        Me.txtInputDose.TabIndex = 148
        Me.txtInputDose.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SScmdExitDose
        '
        Me.SScmdExitDose.BackColor = System.Drawing.SystemColors.Control
        Me.SScmdExitDose.Cursor = System.Windows.Forms.Cursors.Default
        Me.SScmdExitDose.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SScmdExitDose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SScmdExitDose.Location = New System.Drawing.Point(429, 296)
        Me.SScmdExitDose.Name = "SScmdExitDose"
        Me.SScmdExitDose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SScmdExitDose.Size = New System.Drawing.Size(105, 25)
        Me.SScmdExitDose.TabIndex = 146
        Me.SScmdExitDose.Text = "E&xit"
        Me.SScmdExitDose.UseVisualStyleBackColor = False
        '
        'lstOutputDose
        '
        Me.lstOutputDose.BackColor = System.Drawing.SystemColors.Window
        Me.lstOutputDose.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstOutputDose.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstOutputDose.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstOutputDose.Location = New System.Drawing.Point(306, 66)
        Me.lstOutputDose.Name = "lstOutputDose"
        Me.lstOutputDose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstOutputDose.Size = New System.Drawing.Size(193, 121)
        Me.lstOutputDose.Sorted = True
        Me.lstOutputDose.TabIndex = 136
        '
        'lstInputDose
        '
        Me.lstInputDose.BackColor = System.Drawing.SystemColors.Window
        Me.lstInputDose.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstInputDose.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstInputDose.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstInputDose.Location = New System.Drawing.Point(66, 66)
        Me.lstInputDose.Name = "lstInputDose"
        Me.lstInputDose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstInputDose.Size = New System.Drawing.Size(193, 121)
        Me.lstInputDose.Sorted = True
        Me.lstInputDose.TabIndex = 135
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(71, 256)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

End Class
