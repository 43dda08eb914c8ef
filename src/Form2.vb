Public Class Form2
    Private ReadOnly sujet As String
    ''' <summary>
    ''' The names of the countries of the scope, in the order they are asked. The data comes from
    ''' the running main form: Form1.pays_infos, and for flags Form1.ImageList2 at the index the
    ''' country has in Form1.ImageList1.
    ''' </summary>
    Private ReadOnly questions As New List(Of String)
    Private numero As Integer = 0
    Private score As Integer = 0

    ''' <summary>
    ''' args(0) is the subject: "capitales", "pays" or "drapeaux". args(1) is the scope: "tous", or
    ''' a continent spelled exactly as in column 3 of pays_infos.
    ''' </summary>
    Public Sub New(args() As String)
        InitializeComponent()
        sujet = args(0)
        Dim hasard As New Random()
        For Each pays As KeyValuePair(Of String, String()) In Form1.pays_infos
            If args(1) = "tous" OrElse pays.Value(3) = args(1) Then
                questions.Insert(hasard.Next(questions.Count + 1), pays.Key) '---> place au hasard: ordre aléatoire
            End If
        Next
        poser_question()
    End Sub

    Private Sub poser_question()
        Dim pays As String = questions(numero)
        PictureBox1.Image = Nothing
        If sujet = "capitales" Then
            Label1.Text = "Quelle est la capitale de : " & pays & " ?"
        ElseIf sujet = "pays" Then
            Label1.Text = "Quel pays a pour capitale : " & Form1.pays_infos(pays)(0) & " ?"
        Else
            Label1.Text = "À quel pays appartient ce drapeau ?"
            PictureBox1.Image = Form1.ImageList2.Images(Form1.ImageList1.Images.IndexOfKey(pays))
        End If
        TextBox1.Clear()
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' The trimmed answer is compared with the capital (capitales) or the country (pays,
    ''' drapeaux), ignoring case. After the last country the final score is shown and the quiz ends.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim attendue As String = If(sujet = "capitales", Form1.pays_infos(questions(numero))(0), questions(numero))
        If String.Equals(TextBox1.Text.Trim(), attendue, StringComparison.CurrentCultureIgnoreCase) Then
            score += 1
            Label2.Text = "Bonne réponse !"
        Else
            Label2.Text = "Mauvaise réponse, la bonne réponse était : " & attendue
        End If
        numero += 1
        Label3.Text = "Score : " & score & " / " & numero
        If numero < questions.Count Then
            poser_question()
        Else
            Label1.Text = "Terminé ! Score final : " & score & " / " & questions.Count
            PictureBox1.Image = Nothing
            TextBox1.Enabled = False
            Button1.Enabled = False
        End If
    End Sub
End Class
