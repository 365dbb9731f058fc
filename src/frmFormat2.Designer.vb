<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFormat2
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFormat2))
        Me.optPlaces1 = New System.Windows.Forms.RadioButton
        Me.optPlaces0 = New System.Windows.Forms.RadioButton
        Me.cmdFormatOK = New System.Windows.Forms.Button
        Me.grpPlaces = New System.Windows.Forms.GroupBox
        Me.cboPlaces = New System.Windows.Forms.ComboBox
        Me.grpFormat = New System.Windows.Forms.GroupBox
        Me.optFormat2 = New System.Windows.Forms.RadioButton
        Me.optFormat1 = New System.Windows.Forms.RadioButton
        Me.optFormat0 = New System.Windows.Forms.RadioButton
        Me.optFormat3 = New System.Windows.Forms.RadioButton
        Me.grpPlaces.SuspendLayout()
        Me.grpFormat.SuspendLayout()
        Me.SuspendLayout()
        '
        'optPlaces1
        '
        Me.optPlaces1.AutoSize = True
        Me.optPlaces1.Enabled = False
        Me.optPlaces1.Location = New System.Drawing.Point(44, 70)
        Me.optPlaces1.Name = "optPlaces1"
        Me.optPlaces1.Size = New System.Drawing.Size(63, 20)
        Me.optPlaces1.TabIndex = 8
        Me.optPlaces1.Text = "Select"
        Me.optPlaces1.UseVisualStyleBackColor = False
        '
        'optPlaces0
        '
        Me.optPlaces0.AutoSize = True
        Me.optPlaces0.Checked = True
        Me.optPlaces0.Enabled = False
        Me.optPlaces0.Location = New System.Drawing.Point(44, 32)
        Me.optPlaces0.Name = "optPlaces0"
        Me.optPlaces0.Size = New System.Drawing.Size(85, 20)
        Me.optPlaces0.TabIndex = 8
        Me.optPlaces0.TabStop = True
        Me.optPlaces0.Text = "Automatic"
        Me.optPlaces0.UseVisualStyleBackColor = False
        '
        'cmdFormatOK
        '
        Me.cmdFormatOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFormatOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFormatOK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFormatOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFormatOK.Location = New System.Drawing.Point(349, 224)
        Me.cmdFormatOK.Name = "cmdFormatOK"
        Me.cmdFormatOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFormatOK.Size = New System.Drawing.Size(97, 33)
        Me.cmdFormatOK.TabIndex = 11
        Me.cmdFormatOK.Text = "O&K"
        Me.cmdFormatOK.UseVisualStyleBackColor = False
        '
        'grpPlaces
        '
        Me.grpPlaces.BackColor = System.Drawing.SystemColors.Control
        Me.grpPlaces.Controls.Add(Me.optPlaces1)
        Me.grpPlaces.Controls.Add(Me.optPlaces0)
        Me.grpPlaces.Controls.Add(Me.cboPlaces)
        Me.grpPlaces.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpPlaces.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpPlaces.Location = New System.Drawing.Point(237, 32)
        Me.grpPlaces.Name = "grpPlaces"
        Me.grpPlaces.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpPlaces.Size = New System.Drawing.Size(193, 145)
        Me.grpPlaces.TabIndex = 10
        Me.grpPlaces.TabStop = False
        Me.grpPlaces.Text = "Decimal Places"
        '
        'cboPlaces
        '
        Me.cboPlaces.BackColor = System.Drawing.SystemColors.Window
        Me.cboPlaces.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPlaces.Enabled = False
        Me.cboPlaces.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPlaces.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPlaces.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cboPlaces.Location = New System.Drawing.Point(32, 104)
        Me.cboPlaces.Name = "cboPlaces"
        Me.cboPlaces.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPlaces.Size = New System.Drawing.Size(145, 24)
        Me.cboPlaces.TabIndex = 7
        '
        'grpFormat
        '
        Me.grpFormat.BackColor = System.Drawing.SystemColors.Control
        Me.grpFormat.Controls.Add(Me.optFormat3)
        Me.grpFormat.Controls.Add(Me.optFormat2)
        Me.grpFormat.Controls.Add(Me.optFormat1)
        Me.grpFormat.Controls.Add(Me.optFormat0)
        Me.grpFormat.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpFormat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpFormat.Location = New System.Drawing.Point(29, 32)
        Me.grpFormat.Name = "grpFormat"
        Me.grpFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpFormat.Size = New System.Drawing.Size(177, 172)
        Me.grpFormat.TabIndex = 9
        Me.grpFormat.TabStop = False
        Me.grpFormat.Text = "   Output Format                   "
        '
        'optFormat2
        '
        Me.optFormat2.AutoSize = True
        Me.optFormat2.Location = New System.Drawing.Point(17, 135)
        Me.optFormat2.Name = "optFormat2"
        Me.optFormat2.Size = New System.Drawing.Size(73, 20)
        Me.optFormat2.TabIndex = 0
        Me.optFormat2.Text = "Decimal"
        Me.optFormat2.UseVisualStyleBackColor = False
        '
        'optFormat1
        '
        Me.optFormat1.AutoSize = True
        Me.optFormat1.Location = New System.Drawing.Point(17, 70)
        Me.optFormat1.Name = "optFormat1"
        Me.optFormat1.Size = New System.Drawing.Size(104, 20)
        Me.optFormat1.TabIndex = 0
        Me.optFormat1.Text = "Full Scientific"
        Me.optFormat1.UseVisualStyleBackColor = False
        '
        'optFormat0
        '
        Me.optFormat0.AutoSize = True
        Me.optFormat0.Checked = True
        Me.optFormat0.Location = New System.Drawing.Point(17, 32)
        Me.optFormat0.Name = "optFormat0"
        Me.optFormat0.Size = New System.Drawing.Size(85, 20)
        Me.optFormat0.TabIndex = 0
        Me.optFormat0.TabStop = True
        Me.optFormat0.Text = "Automatic"
        Me.optFormat0.UseVisualStyleBackColor = False
        '
        'optFormat3
        '
        Me.optFormat3.AutoSize = True
        Me.optFormat3.Location = New System.Drawing.Point(17, 104)
        Me.optFormat3.Name = "optFormat3"
        Me.optFormat3.Size = New System.Drawing.Size(141, 20)
        Me.optFormat3.TabIndex = 1
        Me.optFormat3.Text = "2 Decimal Scientific"
        Me.optFormat3.UseVisualStyleBackColor = False
        '
        'frmFormat2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 276)
        Me.Controls.Add(Me.cmdFormatOK)
        Me.Controls.Add(Me.grpPlaces)
        Me.Controls.Add(Me.grpFormat)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFormat2"
        Me.Text = "Output Format Options"
        Me.grpPlaces.ResumeLayout(False)
        Me.grpPlaces.PerformLayout()
        Me.grpFormat.ResumeLayout(False)
        Me.grpFormat.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents optPlaces1 As System.Windows.Forms.RadioButton
    Friend WithEvents optPlaces0 As System.Windows.Forms.RadioButton
    Public WithEvents cmdFormatOK As System.Windows.Forms.Button
    Public WithEvents grpPlaces As System.Windows.Forms.GroupBox
    Public WithEvents cboPlaces As System.Windows.Forms.ComboBox
    Public WithEvents grpFormat As System.Windows.Forms.GroupBox
    Friend WithEvents optFormat2 As System.Windows.Forms.RadioButton
    Friend WithEvents optFormat1 As System.Windows.Forms.RadioButton
    Friend WithEvents optFormat0 As System.Windows.Forms.RadioButton
    Friend WithEvents optFormat3 As System.Windows.Forms.RadioButton
#End Region 
End Class
