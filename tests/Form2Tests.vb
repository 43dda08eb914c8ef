''' <summary>
''' Opens quizzes over the running main form and checks them against its pays_infos. Quiz builds and
''' shows a Form2 from a subject and a scope, Repondre types an answer and clicks Button1, and Apres
''' checks a prompt prefix and returns what follows it. The questions come in random order, so each
''' test learns the asked country or capital from Label1, or the expected answer from Label2 after a
''' wrong reply, instead of assuming an order.
''' </summary>
Public Class Form2Tests
    ''' <summary>Opens a quiz as Form1's buttons do, over the running main form.</summary>
    Private Shared Function Quiz(sujet As String, portee As String) As Form2
        Form1Tests.Principal()
        Dim q As New Form2({sujet, portee})
        q.Show()
        Return q
    End Function

    Private Shared Sub Repondre(q As Form2, reponse As String)
        q.TextBox1.Text = reponse
        q.Button1.PerformClick()
    End Sub

    Private Shared Function Apres(texte As String, debut As String) As String
        Assert.StartsWith(debut, texte)
        ' For example, the prefix "Quelle est la capitale de : " on "Quelle est la capitale de :
        ' Japon ?" leaves "Japon ?", which is trimmed to "Japon".
        Return texte.Substring(debut.Length).TrimEnd(" "c, "?"c)
    End Function

    <Fact>
    Public Sub Capitals_by_continent_ask_only_that_continent_and_check_the_capital()
        Dim infos As Dictionary(Of String, String()) = Form1Tests.Principal().pays_infos
        Using q As Form2 = Quiz("capitales", "Europe")
            Dim pays As String = Apres(q.Label1.Text, "Quelle est la capitale de : ")
            ' A deliberate wrong answer comes first, so the score line reads 0 / 1.
            Repondre(q, "Capitale fausse")
            Assert.Equal("Mauvaise réponse, la bonne réponse était : " & infos(pays)(0), q.Label2.Text)
            Assert.Equal("Score : 0 / 1", q.Label3.Text)
            ' Button1 is disabled after the last question, which ends the loop. Padded upper-case
            ' answers check both the trim and the case-blind comparison.
            While q.Button1.Enabled
                pays = Apres(q.Label1.Text, "Quelle est la capitale de : ")
                Assert.Equal("Europe", infos(pays)(3))
                Repondre(q, "  " & infos(pays)(0).ToUpper() & " ")
                Assert.Equal("Bonne réponse !", q.Label2.Text)
            End While
        End Using
    End Sub

    <Fact>
    Public Sub Countries_of_all_continents_take_the_country_and_an_empty_answer_is_wrong()
        Dim infos As Dictionary(Of String, String()) = Form1Tests.Principal().pays_infos
        Using q As Form2 = Quiz("pays", "tous")
            Dim capitale As String = Apres(q.Label1.Text, "Quel pays a pour capitale : ")
            Repondre(q, "")
            Dim pays As String = Apres(q.Label2.Text, "Mauvaise réponse, la bonne réponse était : ")
            Assert.Equal(capitale, infos(pays)(0))
            Assert.Equal("Score : 0 / 1", q.Label3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Flags_show_the_large_flag_of_the_asked_country()
        Dim f As Form1 = Form1Tests.Principal()
        For i As Integer = 0 To 196
            ' The red channel of pixel (0,0) records the index, 0 to 196, so the shown flag
            ' reveals which ImageList2 entry was used. These marks stay in the shared main form.
            Dim marque As New Bitmap(48, 32)
            marque.SetPixel(0, 0, Color.FromArgb(i, 0, 0))
            f.ImageList2.Images(i) = marque
        Next
        Using q As Form2 = Quiz("drapeaux", "tous")
            Dim rouge As Integer = CType(q.PictureBox1.Image, Bitmap).GetPixel(0, 0).R
            Repondre(q, "")
            Dim pays As String = Apres(q.Label2.Text, "Mauvaise réponse, la bonne réponse était : ")
            Assert.Equal(f.ImageList1.Images.IndexOfKey(pays), rouge)
        End Using
    End Sub

    <Fact>
    Public Sub Oceania_asks_its_16_countries_once_then_shows_the_final_score()
        Dim infos As Dictionary(Of String, String()) = Form1Tests.Principal().pays_infos
        Dim demandes As New HashSet(Of String)
        Using q As Form2 = Quiz("pays", "Océanie")
            ' Each round finds the country whose capital is asked and answers with it, and the set
            ' shows that 16 different countries were asked.
            For n As Integer = 1 To 16
                Dim capitale As String = Apres(q.Label1.Text, "Quel pays a pour capitale : ")
                For Each pays As KeyValuePair(Of String, String()) In infos
                    If pays.Value(0) = capitale Then demandes.Add(pays.Key) : Repondre(q, pays.Key)
                Next
            Next
            Assert.Equal(16, demandes.Count)
            Assert.Equal("Terminé ! Score final : 16 / 16", q.Label1.Text)
            Assert.False(q.Button1.Enabled)
        End Using
    End Sub
End Class
