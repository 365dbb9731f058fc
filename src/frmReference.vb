Option Strict Off
Option Explicit On
''' <summary>
''' Help > References: the sources of the data that the calculations use, with an OK button
''' that hides the dialog.
''' </summary>
Friend Class frmReference
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The reference text is fixed inside InitializeComponent; nothing else in the form fills or
    ''' changes the box.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public WithEvents cmdReferenceOK As System.Windows.Forms.Button
    Public WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents txtReferences As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdReferenceOK = New System.Windows.Forms.Button
        Me.lblTitle = New System.Windows.Forms.Label
        Me.txtReferences = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(20, 15)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(460, 20)
        Me.lblTitle.Text = "References"
        Me.txtReferences.Location = New System.Drawing.Point(20, 40)
        Me.txtReferences.Multiline = True
        Me.txtReferences.Name = "txtReferences"
        Me.txtReferences.ReadOnly = True
        Me.txtReferences.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReferences.Size = New System.Drawing.Size(460, 220)
        Me.txtReferences.Text = "Beta dose rates: Handbook of Health Physics and Radiological Health, 3rd Edition." & vbCrLf & _
            "Half-lives: NUBASE2020 evaluation of nuclear physics properties (F.G. Kondev et al., Chinese Physics C 45, 030001, 2021)." & vbCrLf & _
            "Air energy-absorption and shield attenuation coefficients: J.H. Hubbell and S.M. Seltzer, NIST Standard Reference Database 126; M.J. Berger et al., XCOM, NIST Standard Reference Database 8." & vbCrLf
        Me.cmdReferenceOK.Location = New System.Drawing.Point(213, 270)
        Me.cmdReferenceOK.Name = "cmdReferenceOK"
        Me.cmdReferenceOK.Size = New System.Drawing.Size(73, 25)
        Me.cmdReferenceOK.Text = "O&K"
        Me.ClientSize = New System.Drawing.Size(500, 305)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.txtReferences)
        Me.Controls.Add(Me.cmdReferenceOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmReference"
        Me.Text = "References"
        Me.ResumeLayout(False)
    End Sub

    Private Sub cmdReferenceOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReferenceOK.Click
        ' On a form shown with ShowDialog, setting DialogResult closes it by hiding it rather than
        ' disposing it, so the same instance can be shown again.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
End Class
