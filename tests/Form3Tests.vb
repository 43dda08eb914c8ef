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
        Assert.Equal({"Japon", "Tokyo", "126 050 098", "377 930", "Asie"}, From c As DataGridViewCell In japon.Cells Select CStr(c.Value))
        t.Close()
    End Sub
End Class
