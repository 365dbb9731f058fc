Partial Class frmRad
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        Me.Label3.Size = New System.Drawing.Size(81, 17)
        Me.Label3.TabIndex = 144
        Me.Label3.Text = "Enter Value"
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(306, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(113, 17)
        Me.Label5.TabIndex = 143
        Me.Label5.Text = "Converted Units"
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(66, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(97, 17)
        Me.Label6.TabIndex = 142
        Me.Label6.Text = "Input Units"
        Me.lblOutputDose.BackColor = System.Drawing.SystemColors.Control
        Me.lblOutputDose.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOutputDose.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutputDose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOutputDose.Location = New System.Drawing.Point(426, 242)
        Me.lblOutputDose.Name = "lblOutputDose"
        Me.lblOutputDose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOutputDose.Size = New System.Drawing.Size(112, 17)
        Me.lblOutputDose.TabIndex = 141
        Me.lblInputDose.BackColor = System.Drawing.SystemColors.Control
        Me.lblInputDose.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInputDose.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputDose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputDose.Location = New System.Drawing.Point(178, 242)
        Me.lblInputDose.Name = "lblInputDose"
        Me.lblInputDose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInputDose.Size = New System.Drawing.Size(104, 17)
        Me.lblInputDose.TabIndex = 140
        Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_0.Location = New System.Drawing.Point(290, 234)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(17, 25)
        Me._Label1_0.TabIndex = 139
        Me._Label1_0.Text = "="
        Me.Image6.BackColor = System.Drawing.SystemColors.Control
        Me.Image6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.Location = New System.Drawing.Point(-6, -18)
        Me.Image6.Name = "Image6"
        Me.Image6.Size = New System.Drawing.Size(628, 364)
        Me.Image6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image6.TabIndex = 147
        Me.Image6.TabStop = False
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.txtInputAbsorbed)
        Me.TabPage3.Controls.Add(Me.SScmdExitAbsorbed)
        Me.TabPage3.Controls.Add(Me.txtOutputAbsorbed)
        Me.TabPage3.Controls.Add(Me.lstOutputAbsorbed)
        Me.TabPage3.Controls.Add(Me.lstInputAbsorbed)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.lblOutputAbsorbed)
        Me.TabPage3.Controls.Add(Me.lblInputAbsorbed)
        Me.TabPage3.Controls.Add(Me._Label1_1)
        Me.TabPage3.Controls.Add(Me.Image5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(617, 328)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "ABSORBED DOSE"
        Me.txtInputAbsorbed.Location = New System.Drawing.Point(72, 237)
        Me.txtInputAbsorbed.Name = "txtInputAbsorbed"
        Me.txtInputAbsorbed.Size = New System.Drawing.Size(100, 20)
        Me.txtInputAbsorbed.TabIndex = 150
        Me.txtInputAbsorbed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SScmdExitAbsorbed.BackColor = System.Drawing.SystemColors.Control
        Me.SScmdExitAbsorbed.Cursor = System.Windows.Forms.Cursors.Default
        Me.SScmdExitAbsorbed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SScmdExitAbsorbed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SScmdExitAbsorbed.Location = New System.Drawing.Point(429, 299)
        Me.SScmdExitAbsorbed.Name = "SScmdExitAbsorbed"
        Me.SScmdExitAbsorbed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SScmdExitAbsorbed.Size = New System.Drawing.Size(105, 25)
        Me.SScmdExitAbsorbed.TabIndex = 148
        Me.SScmdExitAbsorbed.Text = "E&xit"
        Me.SScmdExitAbsorbed.UseVisualStyleBackColor = False
        Me.lstOutputAbsorbed.BackColor = System.Drawing.SystemColors.Window
        Me.lstOutputAbsorbed.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstOutputAbsorbed.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstOutputAbsorbed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstOutputAbsorbed.Location = New System.Drawing.Point(306, 69)
        Me.lstOutputAbsorbed.Name = "lstOutputAbsorbed"
        Me.lstOutputAbsorbed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstOutputAbsorbed.Size = New System.Drawing.Size(193, 108)
        Me.lstOutputAbsorbed.Sorted = True
        Me.lstOutputAbsorbed.TabIndex = 138
        Me.lstInputAbsorbed.BackColor = System.Drawing.SystemColors.Window
        Me.lstInputAbsorbed.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstInputAbsorbed.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstInputAbsorbed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstInputAbsorbed.Location = New System.Drawing.Point(66, 69)
        Me.lstInputAbsorbed.Name = "lstInputAbsorbed"
        Me.lstInputAbsorbed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstInputAbsorbed.Size = New System.Drawing.Size(193, 108)
        Me.lstInputAbsorbed.Sorted = True
        Me.lstInputAbsorbed.TabIndex = 137
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(73, 260)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(81, 17)
        Me.Label9.TabIndex = 146
        Me.Label9.Text = "Enter Value"
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(306, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(113, 17)
        Me.Label11.TabIndex = 145
        Me.Label11.Text = "Converted Units"
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(66, 53)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(97, 17)
        Me.Label12.TabIndex = 144
        Me.Label12.Text = "Input Units"
        Me.lblOutputAbsorbed.BackColor = System.Drawing.SystemColors.Control
        Me.lblOutputAbsorbed.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOutputAbsorbed.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutputAbsorbed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOutputAbsorbed.Location = New System.Drawing.Point(426, 245)
        Me.lblOutputAbsorbed.Name = "lblOutputAbsorbed"
        Me.lblOutputAbsorbed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOutputAbsorbed.Size = New System.Drawing.Size(104, 17)
        Me.lblOutputAbsorbed.TabIndex = 143
        Me.lblInputAbsorbed.BackColor = System.Drawing.SystemColors.Control
        Me.lblInputAbsorbed.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInputAbsorbed.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputAbsorbed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputAbsorbed.Location = New System.Drawing.Point(178, 245)
        Me.lblInputAbsorbed.Name = "lblInputAbsorbed"
        Me.lblInputAbsorbed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInputAbsorbed.Size = New System.Drawing.Size(104, 17)
        Me.lblInputAbsorbed.TabIndex = 142
        Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_1.Location = New System.Drawing.Point(290, 237)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(17, 25)
        Me._Label1_1.TabIndex = 141
        Me._Label1_1.Text = "="
        Me.Image5.BackColor = System.Drawing.SystemColors.Control
        Me.Image5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image5.Location = New System.Drawing.Point(-6, -18)
        Me.Image5.Name = "Image5"
        Me.Image5.Size = New System.Drawing.Size(628, 365)
        Me.Image5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image5.TabIndex = 149
        Me.Image5.TabStop = False
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.txtInputMisc)
        Me.TabPage4.Controls.Add(Me.SScmdExitMisc)
        Me.TabPage4.Controls.Add(Me.txtOutputMisc)
        Me.TabPage4.Controls.Add(Me.lstOutputMisc)
        Me.TabPage4.Controls.Add(Me.lstInputMisc)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.lblOutputMisc)
        Me.TabPage4.Controls.Add(Me.lblInputMisc)
        Me.TabPage4.Controls.Add(Me._Label1_3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(617, 328)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "MISCELLANEOUS"
        Me.txtInputMisc.Location = New System.Drawing.Point(12, 215)
        Me.txtInputMisc.Name = "txtInputMisc"
        Me.txtInputMisc.Size = New System.Drawing.Size(100, 20)
        Me.txtInputMisc.TabIndex = 151
        Me.txtInputMisc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SScmdExitMisc.BackColor = System.Drawing.SystemColors.Control
        Me.SScmdExitMisc.Cursor = System.Windows.Forms.Cursors.Default
        Me.SScmdExitMisc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SScmdExitMisc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SScmdExitMisc.Location = New System.Drawing.Point(427, 299)
        Me.SScmdExitMisc.Name = "SScmdExitMisc"
        Me.SScmdExitMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SScmdExitMisc.Size = New System.Drawing.Size(105, 25)
        Me.SScmdExitMisc.TabIndex = 149
        Me.SScmdExitMisc.Text = "E&xit"
        Me.SScmdExitMisc.UseVisualStyleBackColor = False
        Me.lstOutputMisc.BackColor = System.Drawing.SystemColors.Window
        Me.lstOutputMisc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstOutputMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstOutputMisc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstOutputMisc.Location = New System.Drawing.Point(296, 47)
        Me.lstOutputMisc.Name = "lstOutputMisc"
        Me.lstOutputMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstOutputMisc.Size = New System.Drawing.Size(224, 134)
        Me.lstOutputMisc.TabIndex = 139
        Me.lstInputMisc.BackColor = System.Drawing.SystemColors.Window
        Me.lstInputMisc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstInputMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstInputMisc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstInputMisc.Location = New System.Drawing.Point(34, 47)
        Me.lstInputMisc.Name = "lstInputMisc"
        Me.lstInputMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstInputMisc.Size = New System.Drawing.Size(224, 134)
        Me.lstInputMisc.TabIndex = 138
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(12, 237)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(81, 17)
        Me.Label15.TabIndex = 147
        Me.Label15.Text = "Enter Value"
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(296, 31)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(113, 17)
        Me.Label16.TabIndex = 146
        Me.Label16.Text = "Converted Units"
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(34, 31)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(97, 17)
        Me.Label17.TabIndex = 145
        Me.Label17.Text = "Input Units"
        Me.lblOutputMisc.BackColor = System.Drawing.SystemColors.Control
        Me.lblOutputMisc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOutputMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutputMisc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOutputMisc.Location = New System.Drawing.Point(434, 224)
        Me.lblOutputMisc.Name = "lblOutputMisc"
        Me.lblOutputMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOutputMisc.Size = New System.Drawing.Size(176, 20)
        Me.lblOutputMisc.TabIndex = 144
        Me.lblInputMisc.BackColor = System.Drawing.SystemColors.Control
        Me.lblInputMisc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInputMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMisc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMisc.Location = New System.Drawing.Point(118, 224)
        Me.lblInputMisc.Name = "lblInputMisc"
        Me.lblInputMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInputMisc.Size = New System.Drawing.Size(171, 20)
        Me.lblInputMisc.TabIndex = 143
        Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_3.Location = New System.Drawing.Point(295, 215)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(17, 25)
        Me._Label1_3.TabIndex = 142
        Me._Label1_3.Text = "="
        Me.UEC.BackColor = System.Drawing.SystemColors.Control
        Me.UEC.Controls.Add(Me.TabControl3)
        Me.UEC.ForeColor = System.Drawing.SystemColors.Control
        Me.UEC.Location = New System.Drawing.Point(4, 22)
        Me.UEC.Name = "UEC"
        Me.UEC.Size = New System.Drawing.Size(624, 367)
        Me.UEC.TabIndex = 10
        Me.UEC.Text = "URANIUM ENRICHMENT"
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Controls.Add(Me.TabPage10)
        Me.TabControl3.Controls.Add(Me.TabPage11)
        Me.TabControl3.Controls.Add(Me.TabPage12)
        Me.TabControl3.Location = New System.Drawing.Point(3, 3)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(625, 351)
        Me.TabControl3.TabIndex = 0
        Me.TabPage9.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage9.Controls.Add(Me.cmdExitEnr)
        Me.TabPage9.Controls.Add(Me.cmdCalculateEnr)
        Me.TabPage9.Controls.Add(Me.lblEnterU238ErrorEnr)
        Me.TabPage9.Controls.Add(Me.lblEnterU234ErrorEnr)
        Me.TabPage9.Controls.Add(Me.lblEnrichmentErrorRangeEnr)
        Me.TabPage9.Controls.Add(Me.lblToEnr)
        Me.TabPage9.Controls.Add(Me.lblSelectUnitsEnr)
        Me.TabPage9.Controls.Add(Me.lblPercentEnrichmentEnr)
        Me.TabPage9.Controls.Add(Me.lblCalculatedEnrichmentEnr)
        Me.TabPage9.Controls.Add(Me.lblpCiPerGramEnr)
        Me.TabPage9.Controls.Add(Me.lblpCiPerGramU234Enr)
        Me.TabPage9.Controls.Add(Me.lblEnterU238Enr)
        Me.TabPage9.Controls.Add(Me.lblEnterU234Enr)
        Me.TabPage9.Controls.Add(Me.lblPercentEnrichmentRangeEnr)
        Me.TabPage9.Controls.Add(Me.Label20)
        Me.TabPage9.Controls.Add(Me.Label21)
        Me.TabPage9.Controls.Add(Me.lblEnterDensity)
        Me.TabPage9.Controls.Add(Me.lblDensityUnits)
        Me.TabPage9.Controls.Add(Me.txtU238ErrorEnr)
        Me.TabPage9.Controls.Add(Me.txtU234ErrorEnr)
        Me.TabPage9.Controls.Add(Me.txtErrorMinusEnr)
        Me.TabPage9.Controls.Add(Me.txtEnrichmentEnr)
        Me.TabPage9.Controls.Add(Me.cboUnitsEnr)
        Me.TabPage9.Controls.Add(Me.txtU238Enr)
        Me.TabPage9.Controls.Add(Me.txtU234Enr)
        Me.TabPage9.Controls.Add(Me.txtErrorPlusEnr)
        Me.TabPage9.Controls.Add(Me.txtDensity)
        Me.TabPage9.Location = New System.Drawing.Point(4, 23)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(617, 324)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "ENRICHMENT"
        Me.cmdExitEnr.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExitEnr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExitEnr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExitEnr.Location = New System.Drawing.Point(426, 291)
        Me.cmdExitEnr.Name = "cmdExitEnr"
        Me.cmdExitEnr.Size = New System.Drawing.Size(97, 28)
        Me.cmdExitEnr.TabIndex = 125
        Me.cmdExitEnr.Text = "Exit"
        Me.cmdExitEnr.UseVisualStyleBackColor = False
        Me.cmdCalculateEnr.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCalculateEnr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalculateEnr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalculateEnr.Location = New System.Drawing.Point(133, 290)
        Me.cmdCalculateEnr.Name = "cmdCalculateEnr"
        Me.cmdCalculateEnr.Size = New System.Drawing.Size(257, 30)
        Me.cmdCalculateEnr.TabIndex = 124
        Me.cmdCalculateEnr.Text = "Calculate Enrichment and Fractions"
        Me.cmdCalculateEnr.UseVisualStyleBackColor = False
        Me.lblEnterU238ErrorEnr.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterU238ErrorEnr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterU238ErrorEnr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterU238ErrorEnr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterU238ErrorEnr.Location = New System.Drawing.Point(156, 115)
        Me.lblEnterU238ErrorEnr.Name = "lblEnterU238ErrorEnr"
        Me.lblEnterU238ErrorEnr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterU238ErrorEnr.Size = New System.Drawing.Size(169, 17)
        Me.lblEnterU238ErrorEnr.TabIndex = 106
        Me.lblEnterU238ErrorEnr.Text = "Enter U-238 Uncertainty"
        Me.lblEnterU234ErrorEnr.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterU234ErrorEnr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterU234ErrorEnr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterU234ErrorEnr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterU234ErrorEnr.Location = New System.Drawing.Point(156, 64)
        Me.lblEnterU234ErrorEnr.Name = "lblEnterU234ErrorEnr"
        Me.lblEnterU234ErrorEnr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterU234ErrorEnr.Size = New System.Drawing.Size(169, 17)
        Me.lblEnterU234ErrorEnr.TabIndex = 107
        Me.lblEnterU234ErrorEnr.Text = "Enter U-234 Uncertainty"
        Me.lblEnrichmentErrorRangeEnr.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnrichmentErrorRangeEnr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnrichmentErrorRangeEnr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnrichmentErrorRangeEnr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnrichmentErrorRangeEnr.Location = New System.Drawing.Point(6, 224)
        Me.lblEnrichmentErrorRangeEnr.Name = "lblEnrichmentErrorRangeEnr"
        Me.lblEnrichmentErrorRangeEnr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnrichmentErrorRangeEnr.Size = New System.Drawing.Size(288, 17)
        Me.lblEnrichmentErrorRangeEnr.TabIndex = 108
        Me.lblEnrichmentErrorRangeEnr.Text = "Enrichment Uncertainty Range"
        Me.lblToEnr.BackColor = System.Drawing.SystemColors.Control
        Me.lblToEnr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblToEnr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToEnr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblToEnr.Location = New System.Drawing.Point(142, 249)
        Me.lblToEnr.Name = "lblToEnr"
        Me.lblToEnr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblToEnr.Size = New System.Drawing.Size(25, 16)
        Me.lblToEnr.TabIndex = 109
        Me.lblToEnr.Text = "to"
        Me.lblSelectUnitsEnr.BackColor = System.Drawing.SystemColors.Control
        Me.lblSelectUnitsEnr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSelectUnitsEnr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectUnitsEnr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelectUnitsEnr.Location = New System.Drawing.Point(3, 16)
        Me.lblSelectUnitsEnr.Name = "lblSelectUnitsEnr"
        Me.lblSelectUnitsEnr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSelectUnitsEnr.Size = New System.Drawing.Size(121, 17)
        Me.lblSelectUnitsEnr.TabIndex = 110
        Me.lblSelectUnitsEnr.Text = "Select Units"
        Me.lblPercentEnrichmentEnr.BackColor = System.Drawing.SystemColors.Control
        Me.lblPercentEnrichmentEnr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercentEnrichmentEnr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentEnrichmentEnr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPercentEnrichmentEnr.Location = New System.Drawing.Point(141, 197)
        Me.lblPercentEnrichmentEnr.Name = "lblPercentEnrichmentEnr"
        Me.lblPercentEnrichmentEnr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercentEnrichmentEnr.Size = New System.Drawing.Size(268, 22)
        Me.lblPercentEnrichmentEnr.TabIndex = 111
        Me.lblPercentEnrichmentEnr.Text = "% Enrichment (U-235 by Mass)"
        Me.lblCalculatedEnrichmentEnr.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalculatedEnrichmentEnr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalculatedEnrichmentEnr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalculatedEnrichmentEnr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalculatedEnrichmentEnr.Location = New System.Drawing.Point(6, 178)
        Me.lblCalculatedEnrichmentEnr.Name = "lblCalculatedEnrichmentEnr"
        Me.lblCalculatedEnrichmentEnr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalculatedEnrichmentEnr.Size = New System.Drawing.Size(161, 17)
        Me.lblCalculatedEnrichmentEnr.TabIndex = 112
        Me.lblCalculatedEnrichmentEnr.Text = "Calculated Enrichment :"
        Me.lblpCiPerGramEnr.BackColor = System.Drawing.SystemColors.Control
        Me.lblpCiPerGramEnr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblpCiPerGramEnr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpCiPerGramEnr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblpCiPerGramEnr.Location = New System.Drawing.Point(278, 140)
        Me.lblpCiPerGramEnr.Name = "lblpCiPerGramEnr"
        Me.lblpCiPerGramEnr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblpCiPerGramEnr.Size = New System.Drawing.Size(49, 17)
        Me.lblpCiPerGramEnr.TabIndex = 113
        Me.lblpCiPerGramEnr.Text = "pCi/g"
        Me.lblpCiPerGramU234Enr.BackColor = System.Drawing.SystemColors.Control
        Me.lblpCiPerGramU234Enr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblpCiPerGramU234Enr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpCiPerGramU234Enr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblpCiPerGramU234Enr.Location = New System.Drawing.Point(278, 87)
        Me.lblpCiPerGramU234Enr.Name = "lblpCiPerGramU234Enr"
        Me.lblpCiPerGramU234Enr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblpCiPerGramU234Enr.Size = New System.Drawing.Size(49, 25)
        Me.lblpCiPerGramU234Enr.TabIndex = 114
        Me.lblpCiPerGramU234Enr.Text = "pCi/g"
        Me.lblEnterU238Enr.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterU238Enr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterU238Enr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterU238Enr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterU238Enr.Location = New System.Drawing.Point(3, 115)
        Me.lblEnterU238Enr.Name = "lblEnterU238Enr"
        Me.lblEnterU238Enr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterU238Enr.Size = New System.Drawing.Size(121, 17)
        Me.lblEnterU238Enr.TabIndex = 115
        Me.lblEnterU238Enr.Text = "Enter U-238"
        Me.lblEnterU234Enr.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterU234Enr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterU234Enr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterU234Enr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterU234Enr.Location = New System.Drawing.Point(3, 60)
        Me.lblEnterU234Enr.Name = "lblEnterU234Enr"
        Me.lblEnterU234Enr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterU234Enr.Size = New System.Drawing.Size(121, 17)
        Me.lblEnterU234Enr.TabIndex = 116
        Me.lblEnterU234Enr.Text = "Enter U-234"
        Me.lblPercentEnrichmentRangeEnr.BackColor = System.Drawing.SystemColors.Control
        Me.lblPercentEnrichmentRangeEnr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercentEnrichmentRangeEnr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentEnrichmentRangeEnr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPercentEnrichmentRangeEnr.Location = New System.Drawing.Point(316, 252)
        Me.lblPercentEnrichmentRangeEnr.Name = "lblPercentEnrichmentRangeEnr"
        Me.lblPercentEnrichmentRangeEnr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercentEnrichmentRangeEnr.Size = New System.Drawing.Size(121, 15)
        Me.lblPercentEnrichmentRangeEnr.TabIndex = 117
        Me.lblPercentEnrichmentRangeEnr.Text = "% Enrichment"
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(114, 84)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(36, 17)
        Me.Label20.TabIndex = 118
        Me.Label20.Text = "+/-"
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(114, 140)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(36, 17)
        Me.Label21.TabIndex = 119
        Me.Label21.Text = "+/-"
        Me.lblEnterDensity.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterDensity.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterDensity.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterDensity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterDensity.Location = New System.Drawing.Point(156, 16)
        Me.lblEnterDensity.Name = "lblEnterDensity"
        Me.lblEnterDensity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterDensity.Size = New System.Drawing.Size(278, 17)
        Me.lblEnterDensity.TabIndex = 121
        Me.lblEnterDensity.Text = "Enter Sample Density (if Liquid Matrix)"
        Me.lblDensityUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblDensityUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDensityUnits.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDensityUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDensityUnits.Location = New System.Drawing.Point(278, 39)
        Me.lblDensityUnits.Name = "lblDensityUnits"
        Me.lblDensityUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDensityUnits.Size = New System.Drawing.Size(41, 18)
        Me.lblDensityUnits.TabIndex = 122
        Me.lblDensityUnits.Text = "g/cc"
        Me.txtU238ErrorEnr.AcceptsReturn = True
        Me.txtU238ErrorEnr.BackColor = System.Drawing.SystemColors.Window
        Me.txtU238ErrorEnr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtU238ErrorEnr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU238ErrorEnr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtU238ErrorEnr.Location = New System.Drawing.Point(159, 135)
        Me.txtU238ErrorEnr.MaxLength = 0
        Me.txtU238ErrorEnr.Name = "txtU238ErrorEnr"
        Me.txtU238ErrorEnr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtU238ErrorEnr.Size = New System.Drawing.Size(113, 21)
        Me.txtU238ErrorEnr.TabIndex = 103
        Me.txtU238ErrorEnr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtU234ErrorEnr.AcceptsReturn = True
        Me.txtU234ErrorEnr.BackColor = System.Drawing.SystemColors.Window
        Me.txtU234ErrorEnr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtU234ErrorEnr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU234ErrorEnr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtU234ErrorEnr.Location = New System.Drawing.Point(159, 84)
        Me.txtU234ErrorEnr.MaxLength = 0
        Me.txtU234ErrorEnr.Name = "txtU234ErrorEnr"
        Me.txtU234ErrorEnr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtU234ErrorEnr.Size = New System.Drawing.Size(113, 21)
        Me.txtU234ErrorEnr.TabIndex = 101
        Me.txtU234ErrorEnr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtErrorMinusEnr.AcceptsReturn = True
        Me.txtErrorMinusEnr.BackColor = System.Drawing.Color.LightCyan
        Me.txtErrorMinusEnr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtErrorMinusEnr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtErrorMinusEnr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtErrorMinusEnr.Location = New System.Drawing.Point(6, 244)
        Me.txtErrorMinusEnr.MaxLength = 0
        Me.txtErrorMinusEnr.Name = "txtErrorMinusEnr"
        Me.txtErrorMinusEnr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtErrorMinusEnr.Size = New System.Drawing.Size(129, 21)
        Me.txtErrorMinusEnr.TabIndex = 104
        Me.txtErrorMinusEnr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtEnrichmentEnr.AcceptsReturn = True
        Me.txtEnrichmentEnr.BackColor = System.Drawing.Color.LightCyan
        Me.txtEnrichmentEnr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEnrichmentEnr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnrichmentEnr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEnrichmentEnr.Location = New System.Drawing.Point(6, 198)
        Me.txtEnrichmentEnr.MaxLength = 0
        Me.txtEnrichmentEnr.Name = "txtEnrichmentEnr"
        Me.txtEnrichmentEnr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEnrichmentEnr.Size = New System.Drawing.Size(129, 21)
        Me.txtEnrichmentEnr.TabIndex = 105
        Me.txtEnrichmentEnr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cboUnitsEnr.BackColor = System.Drawing.SystemColors.Window
        Me.cboUnitsEnr.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboUnitsEnr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUnitsEnr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboUnitsEnr.Location = New System.Drawing.Point(6, 36)
        Me.cboUnitsEnr.Name = "cboUnitsEnr"
        Me.cboUnitsEnr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboUnitsEnr.Size = New System.Drawing.Size(105, 21)
        Me.cboUnitsEnr.TabIndex = 99
        Me.txtU238Enr.AcceptsReturn = True
        Me.txtU238Enr.BackColor = System.Drawing.SystemColors.Window
        Me.txtU238Enr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtU238Enr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU238Enr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtU238Enr.Location = New System.Drawing.Point(3, 136)
        Me.txtU238Enr.MaxLength = 0
        Me.txtU238Enr.Name = "txtU238Enr"
        Me.txtU238Enr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtU238Enr.Size = New System.Drawing.Size(105, 21)
        Me.txtU238Enr.TabIndex = 102
        Me.txtU238Enr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtU234Enr.AcceptsReturn = True
        Me.txtU234Enr.BackColor = System.Drawing.SystemColors.Window
        Me.txtU234Enr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtU234Enr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU234Enr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtU234Enr.Location = New System.Drawing.Point(3, 80)
        Me.txtU234Enr.MaxLength = 0
        Me.txtU234Enr.Name = "txtU234Enr"
        Me.txtU234Enr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtU234Enr.Size = New System.Drawing.Size(105, 21)
        Me.txtU234Enr.TabIndex = 100
        Me.txtU234Enr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtErrorPlusEnr.AcceptsReturn = True
        Me.txtErrorPlusEnr.BackColor = System.Drawing.Color.LightCyan
        Me.txtErrorPlusEnr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtErrorPlusEnr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtErrorPlusEnr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtErrorPlusEnr.Location = New System.Drawing.Point(173, 246)
        Me.txtErrorPlusEnr.MaxLength = 0
        Me.txtErrorPlusEnr.Name = "txtErrorPlusEnr"
        Me.txtErrorPlusEnr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtErrorPlusEnr.Size = New System.Drawing.Size(137, 21)
        Me.txtErrorPlusEnr.TabIndex = 98
        Me.txtErrorPlusEnr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDensity.AcceptsReturn = True
        Me.txtDensity.BackColor = System.Drawing.SystemColors.Window
        Me.txtDensity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDensity.Enabled = False
        Me.txtDensity.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDensity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtDensity.Location = New System.Drawing.Point(159, 36)
        Me.txtDensity.MaxLength = 0
        Me.txtDensity.Name = "txtDensity"
        Me.txtDensity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDensity.Size = New System.Drawing.Size(113, 21)
        Me.txtDensity.TabIndex = 120
        Me.txtDensity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TabPage10.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage10.Controls.Add(Me.Label28)
        Me.TabPage10.Controls.Add(Me.lblInstructions)
        Me.TabPage10.Controls.Add(Me.Label29)
        Me.TabPage10.Controls.Add(Me.Label27)
        Me.TabPage10.Controls.Add(Me.cmdExitFraction)
        Me.TabPage10.Controls.Add(Me.Label22)
        Me.TabPage10.Controls.Add(Me.lblRatioU235)
        Me.TabPage10.Controls.Add(Me.Label23)
        Me.TabPage10.Controls.Add(Me.lblRatioU234)
        Me.TabPage10.Controls.Add(Me.txtActRatioU235)
        Me.TabPage10.Controls.Add(Me.txtActRatioU234)
        Me.TabPage10.Controls.Add(Me.lblpCiU238)
        Me.TabPage10.Controls.Add(Me.lblpCiU235)
        Me.TabPage10.Controls.Add(Me.lblpCiU234)
        Me.TabPage10.Controls.Add(Me.lblActSolidTU)
        Me.TabPage10.Controls.Add(Me.lblActSolidU238)
        Me.TabPage10.Controls.Add(Me.lblActSolidU235)
        Me.TabPage10.Controls.Add(Me.lblActSolidU234)
        Me.TabPage10.Controls.Add(Me.lblpCiTU)
        Me.TabPage10.Controls.Add(Me.txtSolidTU)
        Me.TabPage10.Controls.Add(Me.txtSolidU238)
        Me.TabPage10.Controls.Add(Me.txtSolidU235)
        Me.TabPage10.Controls.Add(Me.txtSolidU234)
        Me.TabPage10.Controls.Add(Me.lblTotalActivity)
        Me.TabPage10.Controls.Add(Me.lblCiTU)
        Me.TabPage10.Controls.Add(Me.lblU235SA)
        Me.TabPage10.Controls.Add(Me.lblU235UnitsSA)
        Me.TabPage10.Controls.Add(Me.lblU234UnitsSA)
        Me.TabPage10.Controls.Add(Me.lblU234SA)
        Me.TabPage10.Controls.Add(Me.lblU238UnitsSA)
        Me.TabPage10.Controls.Add(Me.lblU238SA)
        Me.TabPage10.Controls.Add(Me.txtActTU)
        Me.TabPage10.Controls.Add(Me.txtU235SA)
        Me.TabPage10.Controls.Add(Me.txtU234SA)
        Me.TabPage10.Controls.Add(Me.txtU238SA)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(617, 325)
        Me.TabPage10.TabIndex = 1
        Me.TabPage10.Text = "ACTIVITY RATIOS"
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label28.Location = New System.Drawing.Point(411, 258)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(194, 17)
        Me.Label28.TabIndex = 99
        Me.Label28.Text = "These results are calculated       "
        Me.lblInstructions.BackColor = System.Drawing.SystemColors.Control
        Me.lblInstructions.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInstructions.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstructions.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblInstructions.Location = New System.Drawing.Point(411, 275)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInstructions.Size = New System.Drawing.Size(188, 17)
        Me.lblInstructions.TabIndex = 99
        Me.lblInstructions.Text = "from the ""Enrichment"" tab.                 "
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label29.Location = New System.Drawing.Point(2, 154)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(179, 17)
        Me.Label29.TabIndex = 100
        Me.Label29.Text = "Specific activities may be"
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label27.Location = New System.Drawing.Point(2, 171)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(151, 17)
        Me.Label27.TabIndex = 100
        Me.Label27.Text = "changed by the user."
        Me.cmdExitFraction.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExitFraction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExitFraction.Location = New System.Drawing.Point(481, 295)
        Me.cmdExitFraction.Name = "cmdExitFraction"
        Me.cmdExitFraction.Size = New System.Drawing.Size(126, 26)
        Me.cmdExitFraction.TabIndex = 98
        Me.cmdExitFraction.Text = "Exit"
        Me.cmdExitFraction.UseVisualStyleBackColor = False
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(281, 204)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(195, 17)
        Me.Label22.TabIndex = 83
        Me.Label22.Text = " Activity Ratio U-235/U-238"
        Me.lblRatioU235.BackColor = System.Drawing.SystemColors.Control
        Me.lblRatioU235.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRatioU235.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRatioU235.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub

End Class
