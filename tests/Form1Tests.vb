<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests share the default main form and My.Settings, and the assembly attribute above stops xUnit
''' from running test classes in parallel over that shared state.
''' </summary>
Public Class Form1Tests
    ''' <summary>The main form as the program reaches it: the default instance, shown (Load runs once).</summary>
    Friend Shared Function Principal() As Form1
        ' Form2 and Form3 read pays_infos and the image lists from this default instance, so tests
        ' of those forms go through here and not through New Form1.
        My.Forms.Form1.Show()
        Return My.Forms.Form1
    End Function

    <Fact>
    Public Sub Start_lists_197_countries_and_shows_France()
        Using f As New Form1()
            f.Show()
            Assert.Equal(197, f.ListView1.Items.Count)
            ' Item 65 is expected to be selected at start, and figures are shown with spaces
            ' between thousands.
            Assert.True(f.ListView1.Items(65).Selected)
            Assert.NotNull(f.PictureBox1.Image)
            Assert.Equal("France", f.Label4.Text)
            Assert.Equal("Paris", f.Label2.Text)
            Assert.Equal("67 813 396 habitants", f.Label6.Text)
            Assert.Equal("672 051 km²", f.Label8.Text)
            Assert.Equal("Europe", f.Label10.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Selecting_a_country_shows_its_facts_and_an_empty_selection_keeps_them()
        Dim f As Form1 = Principal()
        f.ListView1.Items(89).Selected = True
        Assert.Equal("Japon", f.Label4.Text)
        Assert.Equal("Tokyo", f.Label2.Text)
        Assert.Equal("126 050 098 habitants", f.Label6.Text)
        Assert.Equal("377 930 km²", f.Label8.Text)
        Assert.Equal("Asie", f.Label10.Text)
        ' Clearing the selection leaves the last country's facts in place.
        f.ListView1.SelectedItems.Clear()
        Assert.Equal("Tokyo", f.Label2.Text)
    End Sub

    <Fact>
    Public Sub Theme_colours_Form1_stores_the_choice_and_is_read_back_at_the_next_start()
        Dim f As Form1 = Principal()
        ' Toggling the box changes the colours and the stored mode at once, with no restart.
        f.CheckBox1.Checked = True
        Assert.Equal(Color.FromArgb(44, 46, 49), f.ListView1.BackColor)
        Assert.Equal("sombre", My.Settings.mode)
        f.CheckBox1.Checked = False
        Assert.Equal(Color.White, f.ListView1.BackColor)
        Assert.Equal("clair", My.Settings.mode)

        My.Settings.mode = "sombre"
        Using suivant As New Form1()
            suivant.Show()
            Assert.True(suivant.CheckBox1.Checked)
            Assert.Equal(Color.FromArgb(44, 46, 49), suivant.ListView1.BackColor)
        End Using
        ' A stored value that is neither known mode starts in light mode and is rewritten as
        ' clair.
        My.Settings.mode = "autre"
        Using suivant As New Form1()
            suivant.Show()
            Assert.False(suivant.CheckBox1.Checked)
            Assert.Equal("clair", My.Settings.mode)
        End Using
    End Sub

    <Fact>
    Public Sub Theme_choice_is_saved_when_the_program_shuts_down()
        ' Both values in turn, so that a user.config left by an earlier run cannot pass for a save.
        Dim arret As Reflection.MethodInfo = GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each sombre As Boolean In {False, True}
            Principal().CheckBox1.Checked = sombre
            ' OnShutdown is protected, hence the reflection call. Afterwards mode is overwritten
            ' and Reload rereads the saved file, so only what shutdown wrote can come back.
            arret.Invoke(My.Application, Nothing)
            My.Settings.mode = "autre"
            My.Settings.Reload()
            Assert.Equal(If(sombre, "sombre", "clair"), My.Settings.mode)
        Next
    End Sub
End Class
