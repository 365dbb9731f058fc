''' <summary>
''' A format-choice dialog whose radio buttons enable or disable the decimal-place controls. Every
''' option change re-runs ChangeGUI, which recomputes the enabled states from the current
''' selections. OK returns a DialogResult to the caller. Closing a non-modal instance only hides it.
''' MyIndex is a plain integer store with no effect inside the form.
''' </summary>
Public Class frmFormat2
    Dim strMyIndex As Integer

    Public Property MyIndex() As Integer
        Get
            Return strMyIndex
        End Get
        Set(ByVal value As Integer)
            strMyIndex = value
        End Set
    End Property

    ''' <summary>
    ''' The place controls are enabled only when optFormat2 is checked, and cboPlaces only when
    ''' optPlaces1 is checked as well. If optFormat2 is checked with neither place option checked,
    ''' no branch runs and the enabled states stay as they were.
    ''' </summary>
    Public Sub ChangeGUI()
        If optFormat0.Checked Or optFormat1.Checked Or optFormat3.Checked Then
            optPlaces0.Enabled = False
            optPlaces1.Enabled = False
            cboPlaces.Enabled = False
        ElseIf optFormat2.Checked And optPlaces0.Checked Then
            optPlaces0.Enabled = True
            optPlaces1.Enabled = True
            cboPlaces.Enabled = False
        ElseIf optFormat2.Checked And optPlaces1.Checked Then
            optPlaces0.Enabled = True
            optPlaces1.Enabled = True
            cboPlaces.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Switching a radio button raises CheckedChanged on both the old and the new choice, so
    ''' ChangeGUI runs twice. This is harmless because it reads only the current state.
    ''' </summary>
    Private Sub optFormat0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optFormat0.CheckedChanged
        ChangeGUI()
    End Sub

    Private Sub optFormat1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optFormat1.CheckedChanged
        ChangeGUI()
    End Sub

    Private Sub optFormat2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optFormat2.CheckedChanged
        ChangeGUI()
    End Sub

    Private Sub optPlaces0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPlaces0.CheckedChanged
        ChangeGUI()
    End Sub

    Private Sub optPlaces1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPlaces1.CheckedChanged
        ChangeGUI()
    End Sub

    Private Sub cmdFormatOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFormatOK.Click
        ' On a modal dialog, setting DialogResult closes it and returns OK from ShowDialog.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frmFormat2_FormClosing(ByVal eventSender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Cancelling the close and hiding instead keeps this instance alive, so the chosen options
        ' survive until the next showing. Without it the form would be disposed. A modal dialog is
        ' only hidden by its close anyway, and leaving the program is not stopped.
        If Me.Modal Or e.CloseReason = CloseReason.ApplicationExitCall Then Exit Sub
        e.Cancel = True
        Me.Hide()
    End Sub

    Private Sub frmFormat2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'data entry screens
        If (InStr(System.Environment.OSVersion.ToString, "4.10") = 0 And InStr(System.Environment.OSVersion.ToString, "5.0.2195") = 0 And InStr(System.Environment.OSVersion.ToString, "4.90") = 0) Then
            Me.Opacity = 0.91
        Else
            'do not support opacity
        End If
    End Sub

    Private Sub optFormat3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optFormat3.CheckedChanged
        ChangeGUI()
    End Sub
End Class
