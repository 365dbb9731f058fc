Partial Class frmRad
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRad))
        Me.Label130.Size = New System.Drawing.Size(175, 17)
        Me.Label130.TabIndex = 248
        Me.Label130.Text = "Enter Detector Width"
        Me.Label131.BackColor = System.Drawing.SystemColors.Control
        Me.Label131.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label131.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label131.Location = New System.Drawing.Point(119, 94)
        Me.Label131.Name = "Label131"
        Me.Label131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label131.Size = New System.Drawing.Size(41, 17)
        Me.Label131.TabIndex = 247
        Me.Label131.Text = "cm"
        Me.txtScanBkg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScanBkg.Location = New System.Drawing.Point(8, 28)
        Me.txtScanBkg.Name = "txtScanBkg"
        Me.txtScanBkg.Size = New System.Drawing.Size(104, 21)
        Me.txtScanBkg.TabIndex = 246
        Me.txtScanBkg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cmdScanCalculate.BackColor = System.Drawing.SystemColors.Control
        Me.cmdScanCalculate.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdScanCalculate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdScanCalculate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdScanCalculate.Location = New System.Drawing.Point(370, 280)
        Me.cmdScanCalculate.Name = "cmdScanCalculate"
        Me.cmdScanCalculate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdScanCalculate.Size = New System.Drawing.Size(97, 25)
        Me.cmdScanCalculate.TabIndex = 245
        Me.cmdScanCalculate.Text = "&Calculate"
        Me.cmdScanCalculate.UseVisualStyleBackColor = False
        Me.cmdScanExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdScanExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdScanExit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdScanExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdScanExit.Location = New System.Drawing.Point(492, 280)
        Me.cmdScanExit.Name = "cmdScanExit"
        Me.cmdScanExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdScanExit.Size = New System.Drawing.Size(97, 25)
        Me.cmdScanExit.TabIndex = 244
        Me.cmdScanExit.Text = "E&xit"
        Me.cmdScanExit.UseVisualStyleBackColor = False
        Me.Label132.BackColor = System.Drawing.SystemColors.Control
        Me.Label132.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label132.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label132.Location = New System.Drawing.Point(8, 9)
        Me.Label132.Name = "Label132"
        Me.Label132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label132.Size = New System.Drawing.Size(120, 17)
        Me.Label132.TabIndex = 242
        Me.Label132.Text = "Enter Background"
        Me.Label133.BackColor = System.Drawing.SystemColors.Control
        Me.Label133.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label133.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label133.Location = New System.Drawing.Point(119, 36)
        Me.Label133.Name = "Label133"
        Me.Label133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label133.Size = New System.Drawing.Size(41, 17)
        Me.Label133.TabIndex = 241
        Me.Label133.Text = "cpm"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuFormat, Me.mnuHelp, Me.mnuSkins})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSpace1, Me.mnuExit})
        Me.mnuFile.Text = "&File"
        '
        'mnuSpace1
        '
        Me.mnuSpace1.Index = 0
        Me.mnuSpace1.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 1
        Me.mnuExit.Shortcut = System.Windows.Forms.Shortcut.CtrlQ
        Me.mnuExit.Text = "E&xit"
        '
        'mnuFormat
        '
        Me.mnuFormat.Index = 1
        Me.mnuFormat.Text = "Select Output &Format"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 2
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelp2, Me.mnuHelp3, Me.mnuAbout, Me.MenuItem1, Me.MenuItem2, Me.MenuItem3})
        Me.mnuHelp.Text = "Hel&p"
        '
        'mnuHelp2
        '
        Me.mnuHelp2.Index = 0
        Me.mnuHelp2.Shortcut = System.Windows.Forms.Shortcut.F1
        Me.mnuHelp2.Text = "&Help for Rad Pro Calculator"
        '
        'mnuHelp3
        '
        Me.mnuHelp3.Index = 1
        Me.mnuHelp3.Text = "&References"
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 2
        Me.mnuAbout.Shortcut = System.Windows.Forms.Shortcut.F2
        Me.mnuAbout.Text = "&About Rad Pro Calculator"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 3
        Me.MenuItem1.Text = "License and &Disclaimer"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 4
        Me.MenuItem2.Text = "About &Enrichment Formulas"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 5
        Me.MenuItem3.Text = "Shielding and &Buildup Paper"
        '
        'mnuSkins
        '
        Me.mnuSkins.Index = 3
        Me.mnuSkins.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuVista, Me.mnuTEclipse, Me.mnuTastic, Me.mnuLED, Me.mnuAsync, Me.mnuPhantom, Me.mnuIcy, Me.mnuGloss, Me.mnuMac, Me.mnuViol, Me.mnuGlass, Me.mnuAqua, Me.mnuBlue, Me.mnuRoman, Me.mnuNocturne2K, Me.mnuRoman2K, Me.mnuMetallic2K, Me.mnuVista2K, Me.mnuSequoia2K, Me.mnuNone})
        Me.mnuSkins.Text = "S&kins"
        Me.mnuSkins.Visible = False
        '
        'mnuVista
        '
        Me.mnuVista.Index = 0
        Me.mnuVista.Text = "Vista Style"
        '
        'mnuTEclipse
        '
        Me.mnuTEclipse.Index = 1
        Me.mnuTEclipse.Text = "TEclipse"
        '
        'mnuTastic
        '
        Me.mnuTastic.Index = 2
        Me.mnuTastic.Text = "Tastic"
        '
        'mnuLED
        '
        Me.mnuLED.Index = 3
        Me.mnuLED.Text = "LED"
        '
        'mnuAsync
        '
        Me.mnuAsync.Index = 4
        Me.mnuAsync.Text = "Async"
        '
        'mnuPhantom
        '
        Me.mnuPhantom.Index = 5
        Me.mnuPhantom.Text = "Phantom"
        '
        'mnuIcy
        '
        Me.mnuIcy.Index = 6
        Me.mnuIcy.Text = "Icy"
        '
        'mnuGloss
        '
        Me.mnuGloss.Index = 7
        Me.mnuGloss.Text = "Glossy"
        '
        'mnuMac
        '
        Me.mnuMac.Index = 8
        Me.mnuMac.Text = "MacAttack"
        '
        'mnuViol
        '
        Me.mnuViol.Index = 9
        Me.mnuViol.Text = "VioletDream"
        '
        'mnuGlass
        '
        Me.mnuGlass.Index = 10
        Me.mnuGlass.Text = "Glassy"
        '
        'mnuAqua
        '
        Me.mnuAqua.Index = 11
        Me.mnuAqua.Text = "AquaMech"
        '
        'mnuBlue
        '
        Me.mnuBlue.Index = 12
        Me.mnuBlue.Text = "Blue"
        '
        'mnuRoman
        '
        Me.mnuRoman.Index = 13
        Me.mnuRoman.Text = "Roman"
        '
        'mnuNocturne2K
        '
        Me.mnuNocturne2K.Index = 14
        Me.mnuNocturne2K.Text = "Nocturne2K"
        '
        'mnuRoman2K
        '
        Me.mnuRoman2K.Index = 15
        Me.mnuRoman2K.Text = "Roman2K"
        '
        'mnuMetallic2K
        '
        Me.mnuMetallic2K.Index = 16
        Me.mnuMetallic2K.Text = "Metallic2K"
        '
        'mnuVista2K
        '
        Me.mnuVista2K.Index = 17
        Me.mnuVista2K.Text = "Vista2K"
        '
        'mnuSequoia2K
        '
        Me.mnuSequoia2K.Index = 18
        Me.mnuSequoia2K.Text = "Sequoia2K"
        '
        'mnuNone
        '
        Me.mnuNone.Index = 19
        Me.mnuNone.Text = "None"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label13.Location = New System.Drawing.Point(205, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(257, 23)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "RAD PRO CALCULATOR"
        Me.TextBox3.AcceptsReturn = True
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox3.Location = New System.Drawing.Point(395, 71)
        Me.TextBox3.MaxLength = 0
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox3.Size = New System.Drawing.Size(137, 21)
        Me.TextBox3.TabIndex = 227
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label52.BackColor = System.Drawing.SystemColors.Control
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(392, 55)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(145, 17)
        Me.Label52.TabIndex = 229
        Me.Label52.Text = "Calculated New Activity"
        Me.Label53.BackColor = System.Drawing.SystemColors.Control
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(538, 77)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(65, 17)
        Me.Label53.TabIndex = 228
        Me.Label53.Text = "mCi"
        Me.TextBox9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(6, 244)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(104, 21)
        Me.TextBox9.TabIndex = 226
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label75.BackColor = System.Drawing.SystemColors.Control
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(6, 225)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(147, 17)
        Me.Label75.TabIndex = 225
        Me.Label75.Text = "Enter Sample Area"
        Me.Label76.BackColor = System.Drawing.SystemColors.Control
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(112, 253)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(72, 17)
        Me.Label76.TabIndex = 224
        Me.Label76.Text = "100 cm2"
        Me.ComboBox4.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox4.Location = New System.Drawing.Point(183, 118)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox4.Size = New System.Drawing.Size(83, 22)
        Me.ComboBox4.TabIndex = 220
        Me.Label77.BackColor = System.Drawing.SystemColors.Control
        Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label77.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(183, 100)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(121, 15)
        Me.Label77.TabIndex = 223
        Me.Label77.Text = "Select Activity Units"
        Me.ComboBox5.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox5.Location = New System.Drawing.Point(183, 25)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox5.Size = New System.Drawing.Size(83, 22)
        Me.ComboBox5.TabIndex = 219
        Me.Label78.BackColor = System.Drawing.SystemColors.Control
        Me.Label78.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(183, 6)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(121, 17)
        Me.Label78.TabIndex = 222
        Me.Label78.Text = "Select Sample Units"
        Me.ComboBox6.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox6.Location = New System.Drawing.Point(183, 74)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox6.Size = New System.Drawing.Size(83, 22)
        Me.ComboBox6.TabIndex = 218
        Me.Label79.BackColor = System.Drawing.SystemColors.Control
        Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(183, 55)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(144, 16)
        Me.Label79.TabIndex = 221
        Me.Label79.Text = "Select Y Factor"
        Me.TextBox10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(6, 192)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(104, 21)
        Me.TextBox10.TabIndex = 217
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label80.BackColor = System.Drawing.SystemColors.Control
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(6, 173)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(120, 17)
        Me.Label80.TabIndex = 216
        Me.Label80.Text = "Enter Efficiency"
        Me.Label81.BackColor = System.Drawing.SystemColors.Control
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label81.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(112, 201)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(72, 17)
        Me.Label81.TabIndex = 215
        Me.Label81.Text = "cpm/dpm"
        Me.TextBox11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(6, 138)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(104, 21)
        Me.TextBox11.TabIndex = 214
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label82.BackColor = System.Drawing.SystemColors.Control
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(6, 119)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(178, 17)
        Me.Label82.TabIndex = 213
        Me.Label82.Text = "Enter Sample Count Time"
        Me.Label83.BackColor = System.Drawing.SystemColors.Control
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(112, 147)
        Me.Label83.Name = "Label83"
        Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label83.Size = New System.Drawing.Size(41, 17)
        Me.Label83.TabIndex = 212
        Me.Label83.Text = "min"
        Me.TextBox12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(9, 80)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(104, 21)
        Me.TextBox12.TabIndex = 211
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label84.BackColor = System.Drawing.SystemColors.Control
        Me.Label84.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label84.Location = New System.Drawing.Point(9, 61)
        Me.Label84.Name = "Label84"
        Me.Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label84.Size = New System.Drawing.Size(175, 17)
        Me.Label84.TabIndex = 210
        Me.Label84.Text = "Enter Background Count Time"
        Me.Label85.BackColor = System.Drawing.SystemColors.Control
        Me.Label85.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Location = New System.Drawing.Point(115, 89)
        Me.Label85.Name = "Label85"
        Me.Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label85.Size = New System.Drawing.Size(41, 17)
        Me.Label85.TabIndex = 209
        Me.Label85.Text = "min"
        Me.TextBox13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(6, 22)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(104, 21)
        Me.TextBox13.TabIndex = 207
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button6.Location = New System.Drawing.Point(405, 267)
        Me.Button6.Name = "Button6"
        Me.Button6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button6.Size = New System.Drawing.Size(97, 25)
        Me.Button6.TabIndex = 203
        Me.Button6.Text = "&Calculate"
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button7.BackColor = System.Drawing.SystemColors.Control
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button7.Location = New System.Drawing.Point(509, 267)
        Me.Button7.Name = "Button7"
        Me.Button7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button7.Size = New System.Drawing.Size(97, 25)
        Me.Button7.TabIndex = 202
        Me.Button7.Text = "E&xit"
        Me.Button7.UseVisualStyleBackColor = False
        Me.TextBox14.AcceptsReturn = True
        Me.TextBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox14.Location = New System.Drawing.Point(395, 22)
        Me.TextBox14.MaxLength = 0
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox14.Size = New System.Drawing.Size(137, 21)
        Me.TextBox14.TabIndex = 192
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label86.BackColor = System.Drawing.SystemColors.Control
        Me.Label86.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label86.Location = New System.Drawing.Point(6, 3)
        Me.Label86.Name = "Label86"
        Me.Label86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label86.Size = New System.Drawing.Size(120, 17)
        Me.Label86.TabIndex = 200
        Me.Label86.Text = "Enter Background"
        Me.Label87.BackColor = System.Drawing.SystemColors.Control
        Me.Label87.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label87.Location = New System.Drawing.Point(112, 31)
        Me.Label87.Name = "Label87"
        Me.Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label87.Size = New System.Drawing.Size(41, 17)
        Me.Label87.TabIndex = 197
        Me.Label87.Text = "cpm"
        Me.Label88.BackColor = System.Drawing.SystemColors.Control
        Me.Label88.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label88.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(392, 6)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label88.Size = New System.Drawing.Size(145, 17)
        Me.Label88.TabIndex = 194
        Me.Label88.Text = "Calculated New Activity"
        Me.Label89.BackColor = System.Drawing.SystemColors.Control
        Me.Label89.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label89.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(538, 28)
        Me.Label89.Name = "Label89"
        Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label89.Size = New System.Drawing.Size(65, 17)
        Me.Label89.TabIndex = 193
        Me.Label89.Text = "mCi"
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(666, 435)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.tabRad)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(80, 85)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmRad"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Rad Pro Calculator Version 3.26 (Legacy and 64 Bit)"
        Me.tabRad.ResumeLayout(False)
        Me._tabRad_TabPage4.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.FrameTime.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.grpTimeTD.ResumeLayout(False)
        Me._tabRad_TabPage1.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.grpAttenuation.ResumeLayout(False)
        Me.grpShielding.ResumeLayout(False)
        Me.grpShielding.PerformLayout()
        Me.grpShieldThickness.ResumeLayout(False)
        Me.grpActivity.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.grpBetaGeometry.ResumeLayout(False)
        Me.grpBetaCalculation.ResumeLayout(False)
        Me.grpBetaDirection.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.grpXRayShield.ResumeLayout(False)
        Me.grpXRayShield.PerformLayout()
        Me.grpBetaShield.ResumeLayout(False)
        Me.grpBetaShield.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.grpTubeOutput.ResumeLayout(False)
        Me.grpTubeOutput.PerformLayout()
        Me.grpXrayShielding.ResumeLayout(False)
        Me.grpXrayShielding.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.grpAlaraShielding.ResumeLayout(False)
        Me.grpAlaraShielding.PerformLayout()
        Me.grpAlaraCalculation.ResumeLayout(False)
        Me.grpAlaraInitial.ResumeLayout(False)
        Me.grpAlaraInitial.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me._tabRad_TabPage5.ResumeLayout(False)
        Me._tabRad_TabPage5.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me._tabRad_TabPage8.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.Image6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.UEC.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.MDC.ResumeLayout(False)
        Me.Tab321.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage21.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGramConvert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optNumIsotopes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
