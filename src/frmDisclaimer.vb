''' <summary>
''' Shows a disclaimer with a rich text box filled at load from an RTF file beside the executable;
''' the OK button closes it with an OK result.
''' </summary>
Public Class frmDisclaimer

    Private Sub SScmdAboutOK_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles SScmdAboutOK.Click
        ' On a form shown with ShowDialog, setting DialogResult closes it and returns OK to the
        ' caller.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frmDisclaimer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Translucency is applied only when the OS version string contains none of these three
        ' substrings.
        If InStr(Environment.OSVersion.ToString, "4.10") = 0 And InStr(Environment.OSVersion.ToString, "5.0.2195") = 0 And InStr(Environment.OSVersion.ToString, "4.90") = 0 Then
            Me.Opacity = 0.91
        End If
        ' LoadFile throws if this file is missing from the startup folder.
        RichTextBox1.LoadFile(Application.StartupPath & "\" & "Notice of Disclaimer Rad Pro Calculator.rtf", RichTextBoxStreamType.RichText)

    End Sub
End Class
