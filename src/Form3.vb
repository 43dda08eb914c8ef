Public Class Form3
    ''' <summary>
    ''' One row per country of the running main form's pays_infos: name, then its four strings
    ''' (capital, population, area, continent) as Form1 displays them.
    ''' </summary>
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each pays As KeyValuePair(Of String, String()) In Form1.pays_infos
            DataGridView1.Rows.Add(pays.Key, pays.Value(0), pays.Value(1), pays.Value(2), pays.Value(3))
        Next
    End Sub
End Class
