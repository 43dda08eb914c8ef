Public Class Form3
    ''' <summary>
    ''' One row per country of the running main form's pays_infos: name, capital, population, area
    ''' and continent. Population and area go in as numbers (Val drops the spaces, the decimal
    ''' comma becomes a point), so a click on their header sorts them by value, not as text.
    ''' </summary>
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each pays As KeyValuePair(Of String, String()) In Form1.pays_infos
            DataGridView1.Rows.Add(pays.Key, pays.Value(0), Val(pays.Value(1)), Val(pays.Value(2).Replace(",", ".")), pays.Value(3))
        Next
    End Sub
End Class
