Partial Class frmRad
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        lblElementSelectTD.BackColor = System.Drawing.SystemColors.Control
        lblElementSelectTD.Cursor = System.Windows.Forms.Cursors.Default
        lblElementSelectTD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblElementSelectTD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblElementSelectTD.Location = New System.Drawing.Point(11, 80)
        Me.lblElementSelectTD.Name = "lblElementSelectTD"
        Me.lblElementSelectTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblElementSelectTD.Size = New System.Drawing.Size(97, 17)
        Me.lblElementSelectTD.TabIndex = 250
        Me.lblElementSelectTD.Text = "Select Element"
        lblActivityUnitsDesTD.BackColor = System.Drawing.SystemColors.Control
        lblActivityUnitsDesTD.Cursor = System.Windows.Forms.Cursors.Default
        lblActivityUnitsDesTD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblActivityUnitsDesTD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblActivityUnitsDesTD.Location = New System.Drawing.Point(325, 173)
        Me.lblActivityUnitsDesTD.Name = "lblActivityUnitsDesTD"
        Me.lblActivityUnitsDesTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblActivityUnitsDesTD.Size = New System.Drawing.Size(60, 17)
        Me.lblActivityUnitsDesTD.TabIndex = 252
        Me.lblActivityUnitsDesTD.Text = "MBq"
        lblActivityUnitsOrigTD.BackColor = System.Drawing.SystemColors.Control
        lblActivityUnitsOrigTD.Cursor = System.Windows.Forms.Cursors.Default
        lblActivityUnitsOrigTD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblActivityUnitsOrigTD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblActivityUnitsOrigTD.Location = New System.Drawing.Point(325, 119)
        Me.lblActivityUnitsOrigTD.Name = "lblActivityUnitsOrigTD"
        Me.lblActivityUnitsOrigTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblActivityUnitsOrigTD.Size = New System.Drawing.Size(60, 17)
        Me.lblActivityUnitsOrigTD.TabIndex = 252
        Me.lblActivityUnitsOrigTD.Text = "MBq"
        Label2TD.BackColor = System.Drawing.SystemColors.Control
        Label2TD.Cursor = System.Windows.Forms.Cursors.Default
        Label2TD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2TD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2TD.Location = New System.Drawing.Point(11, 233)
        Me.Label2TD.Name = "Label2TD"
        Me.Label2TD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2TD.Size = New System.Drawing.Size(146, 17)
        Me.Label2TD.TabIndex = 251
        Me.Label2TD.Text = "Select Output Time Units"
        Label6TD.BackColor = System.Drawing.SystemColors.Control
        Label6TD.Cursor = System.Windows.Forms.Cursors.Default
        Label6TD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6TD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6TD.Location = New System.Drawing.Point(390, 79)
        Me.Label6TD.Name = "Label6TD"
        Me.Label6TD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6TD.Size = New System.Drawing.Size(137, 17)
        Me.Label6TD.TabIndex = 249
        Me.Label6TD.Text = "Half Life"
        Label4TD0.BackColor = System.Drawing.SystemColors.Control
        Label4TD0.Cursor = System.Windows.Forms.Cursors.Default
        Label4TD0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4TD0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4TD0.Location = New System.Drawing.Point(359, 269)
        Me.Label4TD0.Name = "Label4TD0"
        Me.Label4TD0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4TD0.Size = New System.Drawing.Size(205, 17)
        Me.Label4TD0.TabIndex = 247
        Me.Label4TD0.Text = "Date Desired Activity Reached"
        lblHLifeTD.BackColor = System.Drawing.SystemColors.Control
        lblHLifeTD.Cursor = System.Windows.Forms.Cursors.Default
        lblHLifeTD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHLifeTD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHLifeTD.Location = New System.Drawing.Point(530, 66)
        Me.lblHLifeTD.Name = "lblHLifeTD"
        Me.lblHLifeTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHLifeTD.Size = New System.Drawing.Size(65, 17)
        Me.lblHLifeTD.TabIndex = 248
        Me.lblHLifeTD.Text = "Years"
        Label4TD1.BackColor = System.Drawing.SystemColors.Control
        Label4TD1.Cursor = System.Windows.Forms.Cursors.Default
        Label4TD1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4TD1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4TD1.Location = New System.Drawing.Point(499, 253)
        Me.Label4TD1.Name = "Label4TD1"
        Me.Label4TD1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4TD1.Size = New System.Drawing.Size(111, 17)
        Me.Label4TD1.TabIndex = 246
        Me.Label4TD1.Text = "(start decay today)"
        Label4TD.BackColor = System.Drawing.SystemColors.Control
        Label4TD.Cursor = System.Windows.Forms.Cursors.Default
        Label4TD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4TD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4TD.Location = New System.Drawing.Point(166, 269)
        Me.Label4TD.Name = "Label4TD"
        Me.Label4TD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4TD.Size = New System.Drawing.Size(148, 17)
        Me.Label4TD.TabIndex = 247
        Me.Label4TD.Text = "Calculated Time to Decay"
        lblOutputUnitsTD.BackColor = System.Drawing.SystemColors.Control
        lblOutputUnitsTD.Cursor = System.Windows.Forms.Cursors.Default
        lblOutputUnitsTD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblOutputUnitsTD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOutputUnitsTD.Location = New System.Drawing.Point(307, 255)
        Me.lblOutputUnitsTD.Name = "lblOutputUnitsTD"
        Me.lblOutputUnitsTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOutputUnitsTD.Size = New System.Drawing.Size(65, 17)
        Me.lblOutputUnitsTD.TabIndex = 246
        Me.lblOutputUnitsTD.Text = "mCi"
        lblIsotopeEnterTD.BackColor = System.Drawing.SystemColors.Control
        lblIsotopeEnterTD.Cursor = System.Windows.Forms.Cursors.Default
        lblIsotopeEnterTD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblIsotopeEnterTD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIsotopeEnterTD.Location = New System.Drawing.Point(185, 79)
        Me.lblIsotopeEnterTD.Name = "lblIsotopeEnterTD"
        Me.lblIsotopeEnterTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIsotopeEnterTD.Size = New System.Drawing.Size(130, 17)
        Me.lblIsotopeEnterTD.TabIndex = 245
        Me.lblIsotopeEnterTD.Text = "Enter Isotope Name"
        Me.lblIsotopeEnterTD.Visible = False
        lblIsotopeSelectTD.BackColor = System.Drawing.SystemColors.Control
        lblIsotopeSelectTD.Cursor = System.Windows.Forms.Cursors.Default
        lblIsotopeSelectTD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblIsotopeSelectTD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIsotopeSelectTD.Location = New System.Drawing.Point(11, 129)
        Me.lblIsotopeSelectTD.Name = "lblIsotopeSelectTD"
        Me.lblIsotopeSelectTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIsotopeSelectTD.Size = New System.Drawing.Size(97, 17)
        Me.lblIsotopeSelectTD.TabIndex = 244
        Me.lblIsotopeSelectTD.Text = "Select Isotope"

        Me._tabRad_TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me._tabRad_TabPage1.Controls.Add(Me.TabControl2)
        Me._tabRad_TabPage1.ForeColor = System.Drawing.SystemColors.Control
        Me._tabRad_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._tabRad_TabPage1.Name = "_tabRad_TabPage1"
        Me._tabRad_TabPage1.Size = New System.Drawing.Size(624, 367)
        Me._tabRad_TabPage1.TabIndex = 9
        Me._tabRad_TabPage1.Text = "DOSE RATE & ACTIVITY"
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Controls.Add(Me.TabPage14)
        Me.TabControl2.Controls.Add(Me.TabPage15)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(628, 354)
        Me.TabControl2.TabIndex = 0
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Controls.Add(Me.lblGammaDtr)
        Me.TabPage5.Controls.Add(Me.txtGammaID)
        Me.TabPage5.Controls.Add(Me.Label93)
        Me.TabPage5.Controls.Add(Me.cmdShowWorkbookGamma)
        Me.TabPage5.Controls.Add(Me.cmdStartExcelGamma)
        Me.TabPage5.Controls.Add(Me.txtEnterDistance)
        Me.TabPage5.Controls.Add(Me.txtEnterActivity)
        Me.TabPage5.Controls.Add(Me.lblDistanceUnits)
        Me.TabPage5.Controls.Add(Me.cboDistanceUnits)
        Me.TabPage5.Controls.Add(Me.grpAttenuation)
        Me.TabPage5.Controls.Add(Me.grpShielding)
        Me.TabPage5.Controls.Add(Me.chkAddShielding)
        Me.TabPage5.Controls.Add(Me.grpShieldThickness)
        Me.TabPage5.Controls.Add(Me.grpActivity)
        Me.TabPage5.Controls.Add(Me.cboActivityUnits3)
        Me.TabPage5.Controls.Add(Me.Label24)
        Me.TabPage5.Controls.Add(Me.lblEnterDistance)
        Me.TabPage5.Controls.Add(Me.lblDistance)
        Me.TabPage5.Controls.Add(Me.lblEnterActivity)
        Me.TabPage5.Controls.Add(Me.lblActivity)
        Me.TabPage5.Controls.Add(Me.cmdCalculateAct_Exp)
        Me.TabPage5.Controls.Add(Me.cboIsotopeSelect)
        Me.TabPage5.Controls.Add(Me.lblIsotopeSelect)
        Me.TabPage5.Controls.Add(Me.cboDoseRateUnits)
        Me.TabPage5.Controls.Add(Me.Label26)
        Me.TabPage5.Controls.Add(Me.lblAnswer1)
        Me.TabPage5.Controls.Add(Me.lblAnswer3)
        Me.TabPage5.Controls.Add(Me.txtAnswer)
        Me.TabPage5.Controls.Add(Me.lblAnswer2)
        Me.TabPage5.Controls.Add(Me.cmdExitDoseRate)
        Me.TabPage5.ForeColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Location = New System.Drawing.Point(4, 23)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(620, 327)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "GAMMA EMITTERS"
        lblGammaDtr.BackColor = System.Drawing.SystemColors.Control
        lblGammaDtr.Cursor = System.Windows.Forms.Cursors.Default
        lblGammaDtr.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblGammaDtr.ForeColor = System.Drawing.Color.Red
        Me.lblGammaDtr.Location = New System.Drawing.Point(214, 57)
        Me.lblGammaDtr.Name = "lblGammaDtr"
        Me.lblGammaDtr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGammaDtr.Size = New System.Drawing.Size(162, 14)
        Me.lblGammaDtr.TabIndex = 196
        Me.lblGammaDtr.Text = "Includes daughter isotopes."
        Me.lblGammaDtr.Visible = False
        Me.txtGammaID.Location = New System.Drawing.Point(388, 23)
        Me.txtGammaID.Name = "txtGammaID"
        Me.txtGammaID.Size = New System.Drawing.Size(116, 20)
        Me.txtGammaID.TabIndex = 187
        Me.txtGammaID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label93.BackColor = System.Drawing.SystemColors.Control
        Me.Label93.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label93.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Location = New System.Drawing.Point(388, 6)
        Me.Label93.Name = "Label93"
        Me.Label93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label93.Size = New System.Drawing.Size(116, 16)
        Me.Label93.TabIndex = 195
        Me.Label93.Text = "Enter Item ID"
        Me.cmdShowWorkbookGamma.BackColor = System.Drawing.SystemColors.Control
        Me.cmdShowWorkbookGamma.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdShowWorkbookGamma.Enabled = False
        Me.cmdShowWorkbookGamma.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdShowWorkbookGamma.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdShowWorkbookGamma.Location = New System.Drawing.Point(365, 302)
        Me.cmdShowWorkbookGamma.Name = "cmdShowWorkbookGamma"
        Me.cmdShowWorkbookGamma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdShowWorkbookGamma.Size = New System.Drawing.Size(106, 25)
        Me.cmdShowWorkbookGamma.TabIndex = 194
        Me.cmdShowWorkbookGamma.Text = "Show Workbook"
        Me.cmdShowWorkbookGamma.UseVisualStyleBackColor = False
        Me.cmdStartExcelGamma.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStartExcelGamma.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStartExcelGamma.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStartExcelGamma.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStartExcelGamma.Location = New System.Drawing.Point(269, 302)
        Me.cmdStartExcelGamma.Name = "cmdStartExcelGamma"
        Me.cmdStartExcelGamma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStartExcelGamma.Size = New System.Drawing.Size(92, 25)
        Me.cmdStartExcelGamma.TabIndex = 193
        Me.cmdStartExcelGamma.Text = "Start Excel"
        Me.cmdStartExcelGamma.UseVisualStyleBackColor = False
        Me.txtEnterDistance.Location = New System.Drawing.Point(198, 212)
        Me.txtEnterDistance.Name = "txtEnterDistance"
        Me.txtEnterDistance.Size = New System.Drawing.Size(116, 20)
        Me.txtEnterDistance.TabIndex = 189
        Me.txtEnterDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtEnterActivity.Location = New System.Drawing.Point(198, 168)
        Me.txtEnterActivity.Name = "txtEnterActivity"
        Me.txtEnterActivity.Size = New System.Drawing.Size(116, 20)
        Me.txtEnterActivity.TabIndex = 188
        Me.txtEnterActivity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblDistanceUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistanceUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDistanceUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistanceUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDistanceUnits.Location = New System.Drawing.Point(22, 191)
        Me.lblDistanceUnits.Name = "lblDistanceUnits"
        Me.lblDistanceUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDistanceUnits.Size = New System.Drawing.Size(144, 16)
        Me.lblDistanceUnits.TabIndex = 187
        Me.lblDistanceUnits.Text = "Select Distance Units"
        Me.cboDistanceUnits.BackColor = System.Drawing.SystemColors.Window
        Me.cboDistanceUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboDistanceUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDistanceUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboDistanceUnits.Location = New System.Drawing.Point(24, 210)
        Me.cboDistanceUnits.Name = "cboDistanceUnits"
        Me.cboDistanceUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboDistanceUnits.Size = New System.Drawing.Size(137, 22)
        Me.cboDistanceUnits.TabIndex = 186
        Me.grpAttenuation.BackColor = System.Drawing.SystemColors.Control
        Me.grpAttenuation.Controls.Add(Me.optAttenuation)
        Me.grpAttenuation.Controls.Add(Me.optMassEnergy)
        Me.grpAttenuation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAttenuation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpAttenuation.Location = New System.Drawing.Point(3, 250)
        Me.grpAttenuation.Name = "grpAttenuation"
        Me.grpAttenuation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpAttenuation.Size = New System.Drawing.Size(165, 66)
        Me.grpAttenuation.TabIndex = 185
        Me.grpAttenuation.TabStop = False
        Me.grpAttenuation.Text = "Select Coefficient"
        Me.grpAttenuation.Visible = False
        Me.grpShielding.Controls.Add(Me.txtShieldThickness)
        Me.grpShielding.Controls.Add(Me.cboShieldThicknessUnits)
        Me.grpShielding.Controls.Add(Me.chkUseBuildup)
        Me.grpShielding.Controls.Add(Me.cboShieldMaterial)
        Me.grpShielding.Controls.Add(Me.lblSelectShieldThicknessUnits)
        Me.grpShielding.Controls.Add(Me.lblShieldMaterial)
        Me.grpShielding.Controls.Add(Me.lblShieldThicknessUnits)
        Me.grpShielding.Controls.Add(Me.lblShieldThickness)
        Me.grpShielding.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpShielding.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpShielding.Location = New System.Drawing.Point(388, 57)
        Me.grpShielding.Name = "grpShielding"
        Me.grpShielding.Size = New System.Drawing.Size(224, 184)
        Me.grpShielding.TabIndex = 184
        Me.grpShielding.TabStop = False
        Me.grpShielding.Text = "Shielding Entries"
        Me.grpShielding.Visible = False
        Me.txtShieldThickness.AcceptsReturn = True
        Me.txtShieldThickness.BackColor = System.Drawing.SystemColors.Window
        Me.txtShieldThickness.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShieldThickness.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShieldThickness.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShieldThickness.Location = New System.Drawing.Point(17, 138)
        Me.txtShieldThickness.MaxLength = 0
        Me.txtShieldThickness.Name = "txtShieldThickness"
        Me.txtShieldThickness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtShieldThickness.Size = New System.Drawing.Size(137, 20)
        Me.txtShieldThickness.TabIndex = 190
        Me.txtShieldThickness.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cboShieldThicknessUnits.BackColor = System.Drawing.SystemColors.Window
        Me.cboShieldThicknessUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboShieldThicknessUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboShieldThicknessUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboShieldThicknessUnits.Location = New System.Drawing.Point(17, 87)
        Me.cboShieldThicknessUnits.Name = "cboShieldThicknessUnits"
        Me.cboShieldThicknessUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboShieldThicknessUnits.Size = New System.Drawing.Size(137, 22)
        Me.cboShieldThicknessUnits.TabIndex = 154
        Me.chkUseBuildup.AutoSize = True
        Me.chkUseBuildup.Checked = True
        Me.chkUseBuildup.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUseBuildup.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUseBuildup.Location = New System.Drawing.Point(5, 165)
        Me.chkUseBuildup.Name = "chkUseBuildup"
        Me.chkUseBuildup.Size = New System.Drawing.Size(221, 18)
        Me.chkUseBuildup.TabIndex = 157
        Me.chkUseBuildup.Text = "Use Buildup Factor (recommended)"
        Me.chkUseBuildup.UseVisualStyleBackColor = False
        Me.cboShieldMaterial.BackColor = System.Drawing.SystemColors.Window
        Me.cboShieldMaterial.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboShieldMaterial.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboShieldMaterial.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboShieldMaterial.Location = New System.Drawing.Point(17, 40)
        Me.cboShieldMaterial.Name = "cboShieldMaterial"
        Me.cboShieldMaterial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboShieldMaterial.Size = New System.Drawing.Size(137, 22)
        Me.cboShieldMaterial.TabIndex = 154
        Me.lblSelectShieldThicknessUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblSelectShieldThicknessUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSelectShieldThicknessUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectShieldThicknessUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelectShieldThicknessUnits.Location = New System.Drawing.Point(17, 69)
        Me.lblSelectShieldThicknessUnits.Name = "lblSelectShieldThicknessUnits"
        Me.lblSelectShieldThicknessUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSelectShieldThicknessUnits.Size = New System.Drawing.Size(137, 17)
        Me.lblSelectShieldThicknessUnits.TabIndex = 155
        Me.lblSelectShieldThicknessUnits.Text = "Select Thickness Units"
        Me.lblShieldMaterial.BackColor = System.Drawing.SystemColors.Control
        Me.lblShieldMaterial.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShieldMaterial.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShieldMaterial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShieldMaterial.Location = New System.Drawing.Point(17, 22)
        Me.lblShieldMaterial.Name = "lblShieldMaterial"
        Me.lblShieldMaterial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShieldMaterial.Size = New System.Drawing.Size(126, 17)
        Me.lblShieldMaterial.TabIndex = 155
        Me.lblShieldMaterial.Text = "Select Shield Material"
        Me.lblShieldThicknessUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblShieldThicknessUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShieldThicknessUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShieldThicknessUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShieldThicknessUnits.Location = New System.Drawing.Point(160, 145)
        Me.lblShieldThicknessUnits.Name = "lblShieldThicknessUnits"
        Me.lblShieldThicknessUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShieldThicknessUnits.Size = New System.Drawing.Size(58, 17)
        Me.lblShieldThicknessUnits.TabIndex = 149
        Me.lblShieldThicknessUnits.Text = "cm"
        Me.lblShieldThickness.BackColor = System.Drawing.SystemColors.Control
        Me.lblShieldThickness.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShieldThickness.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShieldThickness.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShieldThickness.Location = New System.Drawing.Point(17, 118)
        Me.lblShieldThickness.Name = "lblShieldThickness"
        Me.lblShieldThickness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShieldThickness.Size = New System.Drawing.Size(201, 16)
        Me.lblShieldThickness.TabIndex = 150
        Me.lblShieldThickness.Text = "Enter Shield Thickness"
        Me.chkAddShielding.AutoSize = True
        Me.chkAddShielding.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddShielding.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAddShielding.Location = New System.Drawing.Point(388, 247)
        Me.chkAddShielding.Name = "chkAddShielding"
        Me.chkAddShielding.Size = New System.Drawing.Size(102, 18)
        Me.chkAddShielding.TabIndex = 183
        Me.chkAddShielding.Text = "Add Shielding"
        Me.chkAddShielding.UseVisualStyleBackColor = False
        Me.grpShieldThickness.BackColor = System.Drawing.SystemColors.Control
        Me.grpShieldThickness.Controls.Add(Me.optActDose)
        Me.grpShieldThickness.Controls.Add(Me.optShieldThickness)
        Me.grpShieldThickness.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpShieldThickness.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpShieldThickness.Location = New System.Drawing.Point(24, 2)
        Me.grpShieldThickness.Name = "grpShieldThickness"
        Me.grpShieldThickness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpShieldThickness.Size = New System.Drawing.Size(310, 36)
        Me.grpShieldThickness.TabIndex = 182
        Me.grpShieldThickness.TabStop = False
        Me.grpShieldThickness.Text = "Select  Calculation"
        Me.optActDose.BackColor = System.Drawing.SystemColors.Control
        Me.optActDose.Checked = True
        Me.optActDose.Cursor = System.Windows.Forms.Cursors.Default
        Me.optActDose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optActDose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optActDose.Location = New System.Drawing.Point(26, 13)
        Me.optActDose.Name = "optActDose"
        Me.optActDose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optActDose.Size = New System.Drawing.Size(136, 17)
        Me.optActDose.TabIndex = 44
        Me.optActDose.TabStop = True
        Me.optActDose.Text = "Activity and Dose-Rate"
        Me.optActDose.UseVisualStyleBackColor = False
        Me.optShieldThickness.BackColor = System.Drawing.SystemColors.Control
        Me.optShieldThickness.Cursor = System.Windows.Forms.Cursors.Default
        Me.optShieldThickness.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optShieldThickness.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optShieldThickness.Location = New System.Drawing.Point(171, 13)
        Me.optShieldThickness.Name = "optShieldThickness"
        Me.optShieldThickness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optShieldThickness.Size = New System.Drawing.Size(128, 17)
        Me.optShieldThickness.TabIndex = 43
        Me.optShieldThickness.Text = "Shield Thickness"
        Me.optShieldThickness.UseVisualStyleBackColor = False
        Me.grpActivity.BackColor = System.Drawing.SystemColors.Control
        Me.grpActivity.Controls.Add(Me.optGammaConvert0)
        Me.grpActivity.Controls.Add(Me.optGammaConvert1)
        Me.grpActivity.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpActivity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpActivity.Location = New System.Drawing.Point(201, 81)
        Me.grpActivity.Name = "grpActivity"
        Me.grpActivity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpActivity.Size = New System.Drawing.Size(175, 64)
        Me.grpActivity.TabIndex = 181
        Me.grpActivity.TabStop = False
        Me.grpActivity.Text = "Select Activity Calculation"
        Me.optGammaConvert0.BackColor = System.Drawing.SystemColors.Control
        Me.optGammaConvert0.Checked = True
        Me.optGammaConvert0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGammaConvert0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGammaConvert0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGammaConvert0.Location = New System.Drawing.Point(16, 16)
        Me.optGammaConvert0.Name = "optGammaConvert0"
        Me.optGammaConvert0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGammaConvert0.Size = New System.Drawing.Size(128, 17)
        Me.optGammaConvert0.TabIndex = 44
        Me.optGammaConvert0.TabStop = True
        Me.optGammaConvert0.Text = "Activity to Dose-Rate"
        Me.optGammaConvert0.UseVisualStyleBackColor = False
        Me.optGammaConvert1.BackColor = System.Drawing.SystemColors.Control
        Me.optGammaConvert1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGammaConvert1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGammaConvert1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGammaConvert1.Location = New System.Drawing.Point(16, 40)
        Me.optGammaConvert1.Name = "optGammaConvert1"
        Me.optGammaConvert1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGammaConvert1.Size = New System.Drawing.Size(128, 17)
        Me.optGammaConvert1.TabIndex = 43
        Me.optGammaConvert1.Text = "Dose-Rate to Activity"
        Me.optGammaConvert1.UseVisualStyleBackColor = False
        Me.cboActivityUnits3.BackColor = System.Drawing.SystemColors.Window
        Me.cboActivityUnits3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboActivityUnits3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboActivityUnits3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboActivityUnits3.Location = New System.Drawing.Point(24, 166)
        Me.cboActivityUnits3.Name = "cboActivityUnits3"
        Me.cboActivityUnits3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboActivityUnits3.Size = New System.Drawing.Size(137, 22)
        Me.cboActivityUnits3.TabIndex = 177
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(24, 148)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(121, 15)
        Me.Label24.TabIndex = 180
        Me.Label24.Text = "Select Activity Units"
        Me.lblEnterDistance.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterDistance.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterDistance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterDistance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterDistance.Location = New System.Drawing.Point(198, 194)
        Me.lblEnterDistance.Name = "lblEnterDistance"
        Me.lblEnterDistance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterDistance.Size = New System.Drawing.Size(187, 13)
        Me.lblEnterDistance.TabIndex = 174
        Me.lblEnterDistance.Text = "Enter Distance"
        Me.lblDistance.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDistance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDistance.Location = New System.Drawing.Point(322, 218)
        Me.lblDistance.Name = "lblDistance"
        Me.lblDistance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDistance.Size = New System.Drawing.Size(60, 14)
        Me.lblDistance.TabIndex = 172
        Me.lblDistance.Text = "cm"
        Me.lblEnterActivity.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterActivity.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterActivity.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterActivity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterActivity.Location = New System.Drawing.Point(198, 148)
        Me.lblEnterActivity.Name = "lblEnterActivity"
        Me.lblEnterActivity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterActivity.Size = New System.Drawing.Size(184, 15)
        Me.lblEnterActivity.TabIndex = 169
        Me.lblEnterActivity.Text = "Enter Activity"
        Me.lblActivity.BackColor = System.Drawing.SystemColors.Control
        Me.lblActivity.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblActivity.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblActivity.Location = New System.Drawing.Point(322, 176)
        Me.lblActivity.Name = "lblActivity"
        Me.lblActivity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblActivity.Size = New System.Drawing.Size(60, 18)
        Me.lblActivity.TabIndex = 168
        Me.lblActivity.Text = "Ci"
        Me.cmdCalculateAct_Exp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCalculateAct_Exp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalculateAct_Exp.Font = New System.Drawing.Font("Arial", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalculateAct_Exp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalculateAct_Exp.Location = New System.Drawing.Point(174, 302)
        Me.cmdCalculateAct_Exp.Name = "cmdCalculateAct_Exp"
        Me.cmdCalculateAct_Exp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalculateAct_Exp.Size = New System.Drawing.Size(91, 25)
        Me.cmdCalculateAct_Exp.TabIndex = 191
        Me.cmdCalculateAct_Exp.Text = "Calculate"
        Me.cmdCalculateAct_Exp.UseVisualStyleBackColor = False
        Me.cboIsotopeSelect.BackColor = System.Drawing.SystemColors.Window
        Me.cboIsotopeSelect.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboIsotopeSelect.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIsotopeSelect.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboIsotopeSelect.Location = New System.Drawing.Point(24, 73)
        Me.cboIsotopeSelect.Name = "cboIsotopeSelect"
        Me.cboIsotopeSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboIsotopeSelect.Size = New System.Drawing.Size(137, 22)
        Me.cboIsotopeSelect.TabIndex = 176
        Me.lblIsotopeSelect.BackColor = System.Drawing.SystemColors.Control
        Me.lblIsotopeSelect.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIsotopeSelect.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIsotopeSelect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIsotopeSelect.Location = New System.Drawing.Point(24, 54)
        Me.lblIsotopeSelect.Name = "lblIsotopeSelect"
        Me.lblIsotopeSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIsotopeSelect.Size = New System.Drawing.Size(173, 17)
        Me.lblIsotopeSelect.TabIndex = 179
        Me.lblIsotopeSelect.Text = "Select Isotope (Point Source)"
        Me.cboDoseRateUnits.BackColor = System.Drawing.SystemColors.Window
        Me.cboDoseRateUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboDoseRateUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDoseRateUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboDoseRateUnits.Location = New System.Drawing.Point(24, 122)
        Me.cboDoseRateUnits.Name = "cboDoseRateUnits"
        Me.cboDoseRateUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboDoseRateUnits.Size = New System.Drawing.Size(137, 22)
        Me.cboDoseRateUnits.TabIndex = 175
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(24, 103)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(144, 16)
        Me.Label26.TabIndex = 178
        Me.Label26.Text = "Select Dose-Rate Units"
        Me.lblAnswer1.BackColor = System.Drawing.SystemColors.Control
        Me.lblAnswer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAnswer1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswer1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAnswer1.Location = New System.Drawing.Point(198, 280)
        Me.lblAnswer1.Name = "lblAnswer1"
        Me.lblAnswer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnswer1.Size = New System.Drawing.Size(352, 19)
        Me.lblAnswer1.TabIndex = 170
        Me.lblAnswer3.BackColor = System.Drawing.SystemColors.Control
        Me.lblAnswer3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAnswer3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswer3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAnswer3.Location = New System.Drawing.Point(198, 240)
        Me.lblAnswer3.Name = "lblAnswer3"
        Me.lblAnswer3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnswer3.Size = New System.Drawing.Size(206, 16)
        Me.lblAnswer3.TabIndex = 173
        Me.lblAnswer3.Text = "Calculated Dose-Rate"
        Me.txtAnswer.AcceptsReturn = True
        Me.txtAnswer.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAnswer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAnswer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnswer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAnswer.Location = New System.Drawing.Point(198, 257)
        Me.txtAnswer.MaxLength = 0
        Me.txtAnswer.Name = "txtAnswer"
        Me.txtAnswer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAnswer.Size = New System.Drawing.Size(137, 20)
        Me.txtAnswer.TabIndex = 167
        Me.txtAnswer.TabStop = False
        Me.txtAnswer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblAnswer2.BackColor = System.Drawing.SystemColors.Control
        Me.lblAnswer2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAnswer2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswer2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAnswer2.Location = New System.Drawing.Point(341, 265)
        Me.lblAnswer2.Name = "lblAnswer2"
        Me.lblAnswer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnswer2.Size = New System.Drawing.Size(88, 20)
        Me.lblAnswer2.TabIndex = 171
        Me.lblAnswer2.Text = "R/hr"
        Me.cmdExitDoseRate.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExitDoseRate.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExitDoseRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExitDoseRate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExitDoseRate.Location = New System.Drawing.Point(477, 302)
        Me.cmdExitDoseRate.Name = "cmdExitDoseRate"
        Me.cmdExitDoseRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExitDoseRate.Size = New System.Drawing.Size(67, 25)
        Me.cmdExitDoseRate.TabIndex = 165
        Me.cmdExitDoseRate.Text = "Exit"
        Me.cmdExitDoseRate.UseVisualStyleBackColor = False
        Me.TabPage6.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage6.Controls.Add(Me.txtBetaID)
        Me.TabPage6.Controls.Add(Me.Label95)
        Me.TabPage6.Controls.Add(Me.cmdShowWorkbookBeta)
        Me.TabPage6.Controls.Add(Me.cmdStartExcelBeta)
        Me.TabPage6.Controls.Add(Me.cboBetaSurfaceMaterial)
        Me.TabPage6.Controls.Add(Me.lblSelectBetaSurface)
        Me.TabPage6.Controls.Add(Me.grpBetaGeometry)
        Me.TabPage6.Controls.Add(Me.Label19)
        Me.TabPage6.Controls.Add(Me.cboBetaDistanceUnits)
        Me.TabPage6.Controls.Add(Me.grpBetaCalculation)
        Me.TabPage6.Controls.Add(Me.grpBetaDirection)
        Me.TabPage6.Controls.Add(Me.cboBetaActivityUnits)
        Me.TabPage6.Controls.Add(Me.Label25)
        Me.TabPage6.Controls.Add(Me.txtEnterBetaDistance)
        Me.TabPage6.Controls.Add(Me.txtEnterBetaActivity)
        Me.TabPage6.Controls.Add(Me.lblEnterBetaDistance)
        Me.TabPage6.Controls.Add(Me.lblBetaDistanceUnits)
        Me.TabPage6.Controls.Add(Me.lblEnterBetaActivity)
        Me.TabPage6.Controls.Add(Me.lblBetaActivityUnits)
        Me.TabPage6.Controls.Add(Me.cmdBetaCalculate)
        Me.TabPage6.Controls.Add(Me.cboBetaIsotopes)
        Me.TabPage6.Controls.Add(Me.Label31)
        Me.TabPage6.Controls.Add(Me.cboBetaDoseRateUnits)
        Me.TabPage6.Controls.Add(Me.Label32)
        Me.TabPage6.Controls.Add(Me.lblSrY2)
        Me.TabPage6.Controls.Add(Me.lblSrY)
        Me.TabPage6.Controls.Add(Me.lblBetaAnswer1)
        Me.TabPage6.Controls.Add(Me.lblBetaAnswer3)
        Me.TabPage6.Controls.Add(Me.txtBetaAnswer)
        Me.TabPage6.Controls.Add(Me.lblBetaAnswer2)
        Me.TabPage6.Controls.Add(Me.cmdBetaExit)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(620, 328)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "BETA EMITTERS"
        Me.txtBetaID.AcceptsReturn = True
        Me.txtBetaID.BackColor = System.Drawing.SystemColors.Window
        Me.txtBetaID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBetaID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBetaID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBetaID.Location = New System.Drawing.Point(22, 259)
        Me.txtBetaID.MaxLength = 0
        Me.txtBetaID.Name = "txtBetaID"
        Me.txtBetaID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBetaID.Size = New System.Drawing.Size(118, 20)
        Me.txtBetaID.TabIndex = 219
        Me.txtBetaID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label95.BackColor = System.Drawing.SystemColors.Control
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label95.Location = New System.Drawing.Point(22, 241)
        Me.Label95.Name = "Label95"
        Me.Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label95.Size = New System.Drawing.Size(94, 15)
        Me.Label95.TabIndex = 220
        Me.Label95.Text = "Enter Item ID"
        Me.cmdShowWorkbookBeta.BackColor = System.Drawing.SystemColors.Control
        Me.cmdShowWorkbookBeta.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdShowWorkbookBeta.Enabled = False
        Me.cmdShowWorkbookBeta.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdShowWorkbookBeta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdShowWorkbookBeta.Location = New System.Drawing.Point(95, 302)
        Me.cmdShowWorkbookBeta.Name = "cmdShowWorkbookBeta"
        Me.cmdShowWorkbookBeta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdShowWorkbookBeta.Size = New System.Drawing.Size(106, 25)
        Me.cmdShowWorkbookBeta.TabIndex = 218
        Me.cmdShowWorkbookBeta.Text = "Show Workbook"
        Me.cmdShowWorkbookBeta.UseVisualStyleBackColor = False
        Me.cmdStartExcelBeta.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStartExcelBeta.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStartExcelBeta.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStartExcelBeta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStartExcelBeta.Location = New System.Drawing.Point(207, 302)
        Me.cmdStartExcelBeta.Name = "cmdStartExcelBeta"
        Me.cmdStartExcelBeta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStartExcelBeta.Size = New System.Drawing.Size(92, 25)
        Me.cmdStartExcelBeta.TabIndex = 217
        Me.cmdStartExcelBeta.Text = "Start Excel"
        Me.cmdStartExcelBeta.UseVisualStyleBackColor = False
        Me.cboBetaSurfaceMaterial.BackColor = System.Drawing.SystemColors.Window
        Me.cboBetaSurfaceMaterial.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboBetaSurfaceMaterial.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBetaSurfaceMaterial.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboBetaSurfaceMaterial.Location = New System.Drawing.Point(386, 89)
        Me.cboBetaSurfaceMaterial.Name = "cboBetaSurfaceMaterial"
        Me.cboBetaSurfaceMaterial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboBetaSurfaceMaterial.Size = New System.Drawing.Size(137, 22)
        Me.cboBetaSurfaceMaterial.TabIndex = 215
        Me.lblSelectBetaSurface.BackColor = System.Drawing.SystemColors.Control
        Me.lblSelectBetaSurface.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSelectBetaSurface.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectBetaSurface.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelectBetaSurface.Location = New System.Drawing.Point(383, 69)
        Me.lblSelectBetaSurface.Name = "lblSelectBetaSurface"
        Me.lblSelectBetaSurface.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSelectBetaSurface.Size = New System.Drawing.Size(221, 17)
        Me.lblSelectBetaSurface.TabIndex = 216
        Me.lblSelectBetaSurface.Text = "Select Contaminated Surface Material"
        Me.grpBetaGeometry.BackColor = System.Drawing.SystemColors.Control
        Me.grpBetaGeometry.Controls.Add(Me.optBetaGeometry0)
        Me.grpBetaGeometry.Controls.Add(Me.optBetaGeometry1)
        Me.grpBetaGeometry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpBetaGeometry.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpBetaGeometry.Location = New System.Drawing.Point(386, 9)
        Me.grpBetaGeometry.Name = "grpBetaGeometry"
        Me.grpBetaGeometry.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

End Class
