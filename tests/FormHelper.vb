<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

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
        ShowPageOf(box)
        box.Focus()
        box.Text = ""
        Dim raise = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        For Each ch As Char In text
            Dim e As New KeyPressEventArgs(ch)
            raise.Invoke(box, New Object() {e})
            If Not e.Handled Then box.SelectedText = CStr(e.KeyChar)
        Next
    End Sub

    ''' <summary>
    ''' Brings the tab pages that hold the control to the front, as a user does before using it.
    ''' </summary>
    Public Sub ShowPageOf(ByVal control As Control)
        Dim parent = control.Parent
        While parent IsNot Nothing
            If TypeOf parent Is TabPage Then CType(parent.Parent, TabControl).SelectedTab = CType(parent, TabPage)
            parent = parent.Parent
        End While
    End Sub

    ''' <summary>
    ''' Asserts that a result box holds a number within a relative tolerance of the expected value.
    ''' </summary>
    Public Sub AssertClose(ByVal expected As Double, ByVal actual As String, Optional ByVal tolerance As Double = 0.001)
        Assert.True(IsNumeric(actual), "not a number: " & actual)
        Assert.InRange(CDbl(actual), expected * (1 - tolerance), expected * (1 + tolerance))
    End Sub

    Public Sub Click(ByVal button As Button)
        ShowPageOf(button)
        button.PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks a Show Workbook button and returns the rows of the sheet that the Excel stand-in
    ''' writes, each split into its cells.
    ''' </summary>
    Public Function ShowWorkbook(ByVal button As Button) As String()()
        Dim output As New IO.StringWriter()
        Dim console As IO.TextWriter = System.Console.Out
        System.Console.SetOut(output)
        Try
            Click(button)
        Finally
            System.Console.SetOut(console)
        End Try
        Dim path = output.ToString().Split(New String() {"Workbook written to "}, StringSplitOptions.None)(1).Trim()
        Return IO.File.ReadAllLines(path).Select(Function(line) line.Split(ControlChars.Tab)).ToArray()
    End Function

End Module
