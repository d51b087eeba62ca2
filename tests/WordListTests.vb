''' <summary>
''' The word-suggestion pop-ups, opened as the program opens them, on the rows of sozsiy.xml.
''' </summary>
Public Class WordListTests
    Private Shared Sub Handler(ByVal form As Form, ByVal name As String, ByVal e As EventArgs)
        form.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {form, e})
    End Sub

    <Fact>
    Public Sub TheLatinListShowsLatinWordsAndEnterCompletesTheTypedOne()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.RichTextBox1.Focus()
                   f.RichTextBox1.Text = "ki"
                   f.RichTextBox1.Select(2, 0)
                   Application.DoEvents()
                   f.LatincesozlrToolStripMenuItem.PerformClick()
                   Dim list = Ui.Forms.formlatince
                   Assert.Contains("gəl", Enumerable.Range(0, list.ListBox1.Items.Count).Select(Function(i) list.ListBox1.GetItemText(list.ListBox1.Items(i))))
                   Assert.Equal("kitab", list.ListBox1.Text)
                   Handler(list, "ListBox1_KeyUp", New KeyEventArgs(Keys.Enter))
                   Assert.Equal("kitab", f.RichTextBox1.Text)
                   list.Hide()
               End Sub)
    End Sub

    <Fact>
    Public Sub TheArabicScriptListInsertsIntoTheRightPane()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.RichTextBox2.Text = ""
                   f.ErbcesozlerToolStripMenuItem.PerformClick()
                   Dim list = Ui.Forms.formerebce
                   list.ListBox1.SelectedIndex = 0
                   Assert.Equal("کتاب", list.ListBox1.Text)
                   Handler(list, "ListBox1_MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                   Assert.Equal("کتاب", f.RichTextBox2.Text.Trim())
                   list.Hide()
               End Sub)
    End Sub

    <Theory>
    <InlineData("yaz", "yazmaq", "yazır")>
    <InlineData("gəl", "gəlmək", "gəlir")>
    <InlineData("gör", "görmək", "görür")>
    <InlineData("oxu", "oxumaq", "oxuyur")>
    Public Sub AVerbListsItsFormsByItsLastVowel(ByVal stem As String, ByVal infinitive As String, ByVal present As String)
        Ui.Run(Sub()
                   Ui.Main().LatincesozlitsiToolStripMenuItem.PerformClick()
                   Dim list = Ui.Forms.formlatince
                   list.ListBox1.SelectedIndex = list.ListBox1.FindStringExact(stem)
                   Dim forms = list.ListBox2.Items.Cast(Of String)().ToList()
                   Assert.True(list.ListBox2.Visible)
                   Assert.Equal(infinitive, forms(0))
                   Assert.Contains(present, forms)
                   list.Hide()
               End Sub)
    End Sub
End Class
