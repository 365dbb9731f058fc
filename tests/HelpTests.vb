''' <summary>
''' The Help menu's dialogs and documents.
''' </summary>
Public Class HelpTests

    ''' <summary>
    ''' The folder of the assembly that holds frmRad, taken from its CodeBase URI as a local path.
    ''' The documents are read or copied from here. This folder can differ from
    ''' Application.StartupPath, which is the folder of the running test host.
    ''' </summary>
    Private Shared ReadOnly ProgramFolder As String = IO.Path.GetDirectoryName(New Uri(GetType(frmRad).Assembly.CodeBase).LocalPath)

    ''' <summary>
    ''' Walks the control tree depth first and joins each control's Text with line feeds. One
    ''' Contains call can then find a phrase in any label or text box of a dialog, however deeply it
    ''' is nested.
    ''' </summary>
    Private Shared Function TextsOf(ByVal control As Control) As String
        Dim text = control.Text
        For Each child As Control In control.Controls
            text &= vbLf & TextsOf(child)
        Next
        Return text
    End Function

    ''' <summary>
    ''' Clicks a menu item that shows a modal dialog, and returns the dialog's texts; a timer
    ''' reads the dialog and ends it as its OK button does.
    ''' </summary>
    Private Shared Function DialogText(ByVal item As MenuItem) As String
        Dim text As String = Nothing
        ' This is a Windows Forms timer, so Tick runs on the UI thread. That thread is inside the
        ' modal loop that PerformClick enters, and the loop keeps pumping messages. The handler
        ' stops the timer before reading, so the texts are read once. It then sets DialogResult,
        ' which closes the dialog and lets PerformClick return. If no modal form is open at a
        ' tick, nothing happens and the timer ticks again.
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   For Each dialog As Form In Application.OpenForms
                                       If dialog.Modal Then
                                           timer.Stop()
                                           text = TextsOf(dialog)
                                           dialog.DialogResult = DialogResult.OK
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        item.PerformClick()
        ' Disposed only after PerformClick returns. If the item opened no modal dialog, text is
        ' still Nothing, and the Contains assertion fails.
        timer.Dispose()
        Return text
    End Function

    <Fact>
    Public Sub DialogsShowTheirText()
        ' The dialogs read their documents beside the running program, here the test host.
        Dim documents = New String() {"Uranium.rtf", "Notice of Disclaimer Rad Pro Calculator.rtf"}
        ' Only files that this test copied are recorded, so the Finally block deletes those and
        ' leaves any copy already at the host's startup path.
        Dim copied As New List(Of String)
        For Each document In documents
            Dim target = IO.Path.Combine(Application.StartupPath, document)
            If Not IO.File.Exists(target) Then
                IO.File.Copy(IO.Path.Combine(ProgramFolder, document), target)
                copied.Add(target)
            End If
        Next
        Try
            Using form = OpenMainForm()
                Assert.Contains("Version 3.0", DialogText(form.mnuAbout))
                Assert.Contains("Handbook of Health Physics", DialogText(form.mnuHelp3))
                Assert.Contains("without warranty", DialogText(form.MenuItem1))
                Assert.Contains("0.49781128", DialogText(form.MenuItem2))
            End Using
        Finally
            copied.ForEach(AddressOf IO.File.Delete)
        End Try
    End Sub

    <Fact>
    Public Sub PdfsLieBesideTheProgram()
        ' Each PDF is only checked to exist in the program folder and to start with the %PDF
        ' header. The file is not rendered.
        For Each document In {"Help for Rad Pro Calculator.pdf", "ShieldingandBuildup.pdf"}
            Assert.StartsWith("%PDF", IO.File.ReadAllText(IO.Path.Combine(ProgramFolder, document)))
        Next
    End Sub

End Class
