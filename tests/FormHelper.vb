''' <summary>
''' Opens the main form as the program does, and types and clicks on it as a user would.
''' </summary>
Friend Module FormHelper

    ''' <summary>
    ''' Creates frmRad and shows it, which raises its Load handler.
    ''' </summary>
    Public Function OpenMainForm() As frmRad
        Dim form As New frmRad()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Types text into a box key by key, as the keyboard does: each key passes the box's KeyPress
    ''' filter and lands only if it is not rejected.
    ''' </summary>
    Public Sub TypeInto(ByVal box As TextBox, ByVal text As String)
        box.Focus()
        box.Text = ""
        Dim raise = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        For Each ch As Char In text
            Dim e As New KeyPressEventArgs(ch)
            raise.Invoke(box, New Object() {e})
            If Not e.Handled Then box.SelectedText = CStr(e.KeyChar)
        Next
    End Sub

    Public Sub Click(ByVal button As Button)
        button.PerformClick()
    End Sub

End Module
