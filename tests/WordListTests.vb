''' <summary>
''' The word-suggestion pop-ups, opened as the program opens them, on the rows of sozsiy.xml.
''' </summary>
Public Class WordListTests
    Private Shared Sub Handler(ByVal form As Form, ByVal name As String, ByVal e As EventArgs)
        ' Calls a private event handler by name through reflection, passing the form as sender, so
        ' key and mouse handlers run without real input; a misspelled name makes GetMethod return
        ' Nothing and the call fail.
        form.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {form, e})
    End Sub

    ''' <summary>Types "ki" in the left pane and opens the Latin list there.</summary>
    Private Shared Function OpenTheLatinListAfterKi() As Form1
        Dim f = Ui.Main()
        ' Focus and a caret placed after "ki" let the list opened from the toolbar work on the
        ' letters just typed.
        f.RichTextBox1.Focus()
        f.RichTextBox1.Text = "ki"
        f.RichTextBox1.Select(2, 0)
        ' DoEvents processes the pending focus and selection messages before the menu click reads
        ' them.
        Application.DoEvents()
        f.LatincesozlrToolStripMenuItem.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub TheLatinListShowsLatinWordsAndEnterCompletesTheTypedOne()
        Ui.Run(Sub()
                   Dim f = OpenTheLatinListAfterKi()
                   Dim list = Ui.Forms.formlatince
                   Assert.Contains("gəl", Enumerable.Range(0, list.ListBox1.Items.Count).Select(Function(i) list.ListBox1.GetItemText(list.ListBox1.Items(i))))
                   ' "kitab" is preselected because it is the list's match for the typed "ki".
                   Assert.Equal("kitab", list.ListBox1.Text)
                   Handler(list, "ListBox1_KeyUp", New KeyEventArgs(Keys.Enter))
                   ' Enter replaces the typed "ki" with the whole word rather than appending it.
                   Assert.Equal("kitab", f.RichTextBox1.Text)
                   list.Hide()
               End Sub)
    End Sub

    <Fact>
    Public Sub TheSpaceThatPicksAWordFollowsIt()
        Ui.Run(Sub()
                   Dim f = OpenTheLatinListAfterKi()
                   ' The key's own character, queued as the message loop would deliver it.
                   f.RichTextBox1.BeginInvoke(New MethodInvoker(Sub() f.RichTextBox1.SelectedText = " "))
                   ' The queued space runs only at DoEvents, after KeyDown has inserted the word,
                   ' so the result is "kitab" followed by the space.
                   Handler(f, "RichTextBox1_KeyDown", New KeyEventArgs(Keys.Space))
                   Application.DoEvents()
                   Assert.Equal("kitab ", f.RichTextBox1.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Both rows put the caret after "Ki"; the expected "Kitab" keeps the typed capital, and the
    ''' first row checks the next line "ev" is left untouched.
    ''' </summary>
    <Theory>
    <InlineData("Ki" & vbCrLf & "ev", 2, "Kitab" & vbCrLf & "ev")>
    <InlineData("Ki", 2, "Kitab")>
    Public Sub AWordThatIsAWholeLineIsCompletedAfterItsTypedLetters(ByVal text As String, ByVal caret As Integer, ByVal completed As String)
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.RichTextBox1.Focus()
                   f.RichTextBox1.Text = text
                   f.RichTextBox1.Select(caret, 0)
                   Application.DoEvents()
                   f.LatincesozlrToolStripMenuItem.PerformClick()
                   Handler(Ui.Forms.formlatince, "ListBox1_KeyUp", New KeyEventArgs(Keys.Enter))
                   Assert.Equal(completed, f.RichTextBox1.Text)
                   Ui.Forms.formlatince.Hide()
               End Sub)
    End Sub

    <Fact>
    Public Sub TheArabicScriptListInsertsIntoTheRightPane()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' The right pane is cleared so the comparison sees only the inserted word.
                   f.RichTextBox2.Text = ""
                   f.ErbcesozlerToolStripMenuItem.PerformClick()
                   Dim list = Ui.Forms.formerebce
                   list.ListBox1.SelectedIndex = 0
                   Assert.Equal("کتاب", list.ListBox1.Text)
                   ' A click count of 2 makes the arguments describe a double-click.
                   Handler(list, "ListBox1_MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                   Assert.Equal("کتاب", f.RichTextBox2.Text.Trim())
                   list.Hide()
               End Sub)
    End Sub

    <Fact>
    Public Sub AFrontVowelVerbInArabicScriptListsWholeForms()
        Ui.Run(Sub()
                   Ui.Main().ErbcesozlerToolStripMenuItem.PerformClick()
                   Dim list = Ui.Forms.formerebce
                   ' FindStringExact returns -1 when the word is absent, which clears the
                   ' selection instead of throwing.
                   list.ListBox1.SelectedIndex = list.ListBox1.FindStringExact("گل")
                   Dim forms = list.ListBox2.Items.Cast(Of String)().ToList()
                   ' U+200C is the zero-width non-joiner, placed before the question ending in
                   ' several expected forms.
                   Dim question = ChrW(&H200C) & "می؟"
                   Assert.Contains("گلمکه" & question, forms)
                   Assert.Contains("گلمکده" & question, forms)
                   Assert.Contains("گلسه" & question, forms)
                   Assert.Contains("گلسم", forms)
                   list.Hide()
               End Sub)
    End Sub

    ''' <summary>
    ''' The rows cover a stem whose last vowel is a, ə or ö, and one ending in a vowel, where the
    ''' present form takes an added y.
    ''' </summary>
    <Theory>
    <InlineData("yaz", "yazmaq", "yazır", "yazmaqları", "yazsam")>
    <InlineData("gəl", "gəlmək", "gəlir", "gəlməkləri", "gəlsəm")>
    <InlineData("gör", "görmək", "görür", "görməkləri", "görsəm")>
    <InlineData("oxu", "oxumaq", "oxuyur", "oxumaqları", "oxuyacaqsınız")>
    Public Sub AVerbListsItsFormsByItsLastVowel(ByVal stem As String, ByVal infinitive As String, ByVal present As String, ByVal plural As String, ByVal another As String)
        Ui.Run(Sub()
                   Ui.Main().LatincesozlitsiToolStripMenuItem.PerformClick()
                   Dim list = Ui.Forms.formlatince
                   list.ListBox1.SelectedIndex = list.ListBox1.FindStringExact(stem)
                   Dim forms = list.ListBox2.Items.Cast(Of String)().ToList()
                   Assert.True(list.ListBox2.Visible)
                   ' The infinitive has to come first in ListBox2; the other forms are only
                   ' required somewhere in the list.
                   Assert.Equal(infinitive, forms(0))
                   Assert.Contains(present, forms)
                   Assert.Contains(plural, forms)
                   Assert.Contains(another, forms)
                   list.Hide()
               End Sub)
    End Sub
End Class
