<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class frmDisclaimer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDisclaimer))
        Me.SScmdAboutOK = New System.Windows.Forms.Button
        Me._Line1_1 = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'SScmdAboutOK
        '
        Me.SScmdAboutOK.BackColor = System.Drawing.SystemColors.Control
        Me.SScmdAboutOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.SScmdAboutOK.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SScmdAboutOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SScmdAboutOK.Location = New System.Drawing.Point(263, 361)
        Me.SScmdAboutOK.Name = "SScmdAboutOK"
        Me.SScmdAboutOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SScmdAboutOK.Size = New System.Drawing.Size(73, 25)
        Me.SScmdAboutOK.TabIndex = 19
        Me.SScmdAboutOK.Text = "O&K"
        Me.SScmdAboutOK.UseVisualStyleBackColor = False
        '
        '_Line1_1
        '
        Me._Line1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Line1_1.Location = New System.Drawing.Point(144, 34)
        Me._Line1_1.Name = "_Line1_1"
        Me._Line1_1.Size = New System.Drawing.Size(311, 1)
        Me._Line1_1.TabIndex = 22
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTitle.Location = New System.Drawing.Point(218, 18)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle.Size = New System.Drawing.Size(163, 16)
        Me.lblTitle.TabIndex = 21
        Me.lblTitle.Text = "Disclaimer and Liability"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(63, 50)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(472, 296)
        Me.RichTextBox1.TabIndex = 23
        Me.RichTextBox1.Text = ""
        '
        'frmDisclaimer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 397)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me._Line1_1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.SScmdAboutOK)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDisclaimer"
        Me.Text = "Disclaimer and Liability"
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents SScmdAboutOK As System.Windows.Forms.Button
    Public WithEvents _Line1_1 As System.Windows.Forms.Label
    Public WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
