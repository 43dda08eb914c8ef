''' <summary>
''' Shows the default Form3 over the running main form. It checks that there is one read-only row
''' per country, checks Japan's values, and checks that sorting on Column3 orders the rows by
''' number.
''' </summary>
Public Class Form3Tests
    <Fact>
    Public Sub Table_holds_every_country_with_its_facts()
        Form1Tests.Principal()
        Dim t As Form3 = My.Forms.Form3
        t.Show()
        Dim lignes As DataGridViewRowCollection = t.DataGridView1.Rows
        Assert.Equal(197, lignes.Count)
        Assert.True(t.DataGridView1.ReadOnly)
        Dim japon As DataGridViewRow = Nothing
        For Each ligne As DataGridViewRow In lignes
            If ligne.Cells(0).Value = "Japon" Then japon = ligne
        Next
        ' Population and area match only as the Doubles that Val returns, not as strings.
        Assert.Equal(New Object() {"Japon", "Tokyo", 126050098.0, 377930.0, "Asie"}, From c As DataGridViewCell In japon.Cells Select c.Value)
        ' A click on the Population header sorts by number, not as text.
        t.DataGridView1.Sort(t.Column3, System.ComponentModel.ListSortDirection.Ascending)
        Assert.Equal("Vatican", lignes(0).Cells(0).Value)
        Assert.Equal("Chine", lignes(196).Cells(0).Value)
        t.Close()
    End Sub
End Class
