''' <summary>
''' Opens the main form, then checks that it is visible and that its tab control shows exactly these
''' six page titles in this order.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainFormOpensWithItsTabs()
        Using form = OpenMainForm()
            Assert.True(form.Visible)
            Dim titles As New List(Of String)
            For Each page As TabPage In form.tabRad.TabPages
                titles.Add(page.Text)
            Next
            Assert.Equal(New String() {"ISOTOPE DECAY", "DOSE RATE & ACTIVITY", "U & PU GRAMS", "CONVERSIONS", "URANIUM ENRICHMENT", "MDC/MDA"}, titles.ToArray())
        End Using
    End Sub

End Class
