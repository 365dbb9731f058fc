Option Strict Off
Option Explicit On
''' <summary>
''' Help > About: the program's title and version, with an OK button that hides the dialog.
''' </summary>
Friend Class frmAbout
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the controls through InitializeComponent, where their positions, fonts and texts are
    ''' fixed.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public WithEvents cmdAboutOK As System.Windows.Forms.Button
    Public WithEvents lblTitle As System.Windows.Forms.Label
    Public WithEvents lblVersion As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdAboutOK = New System.Windows.Forms.Button
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.SuspendLayout()
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(20, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(300, 20)
        Me.lblTitle.Text = "Rad Pro Calculator"
        Me.lblVersion.Location = New System.Drawing.Point(20, 50)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(300, 20)
        Me.lblVersion.Text = "Version 3.0"
        Me.cmdAboutOK.Location = New System.Drawing.Point(130, 85)
        Me.cmdAboutOK.Name = "cmdAboutOK"
        Me.cmdAboutOK.Size = New System.Drawing.Size(73, 25)
        Me.cmdAboutOK.Text = "O&K"
        Me.ClientSize = New System.Drawing.Size(340, 125)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.cmdAboutOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmAbout"
        Me.Text = "About Rad Pro Calculator"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' When the form is opened with ShowDialog, assigning DialogResult hides it and makes
    ''' ShowDialog return OK; a form shown modelessly stays open.
    ''' </summary>
    Private Sub cmdAboutOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAboutOK.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
End Class
