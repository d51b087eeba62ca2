''' <summary>
''' Loads the sozsiyahisi table on startup and turns the entry picked in ListBox1 into a list of
''' suffixed verb forms in ListBox2. Each form's grammatical label goes into ng at the same index,
''' and Label2 shows it when that form is selected. serfet first picks a back-vowel or front-vowel
''' base list from the word's last vowel, then adds one of four vowel-harmony lists. strsoz and
''' sonsesli are shared by all suffix builders, and sonsesli is valid only after getsonses has run
''' for the current strsoz. Enter or double-click in either list sends the chosen text to Form1 and
''' returns focus to Form1's RichTextBox1.
''' </summary>
Public Class formlatince
    ''' <summary>
    ''' The word being inflected, copied from ListBox1.Text whenever the selection changes. Every
    ''' suffix builder appends to it, and getsonses inspects its last three characters to choose the
    ''' suffix sets.
    ''' </summary>
    Dim strsoz As String
    ''' <summary>
    ''' Link letter placed between strsoz and suffixes that begin with a vowel. Only getsonses
    ''' assigns it: "y" when the word ends in a vowel, empty when a consonant follows the last
    ''' vowel. So "oxu" + "y" + "acaq" gives "oxuyacaq", while "al" + "" + "acaq" gives "alacaq".
    ''' </summary>
    Dim sonsesli As String
    ''' <summary>
    ''' Labels kept parallel to ListBox2.Items: entry k describes item k, and
    ''' ListBox2_SelectedIndexChanged_1 looks labels up by index. Every ListBox2.Items.Add in the
    ''' builders is paired with exactly one ng.Add in the same order. Adding a form without its
    ''' label, or the reverse, shifts every later label onto the wrong form.
    ''' </summary>
    Dim ng As New List(Of String)
    Private Sub formlatince_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure in the Fill below is skipped, so the form still opens even if the table
        ' cannot be loaded.
        On Error Resume Next
        ' Fills the sozsiyahisi table of SozsiyDataSet through its typed table adapter when the
        ' form first loads.
        Me.SozsiyahisiTableAdapter.Fill(Me.SozsiyDataSet.sozsiyahisi)
    End Sub
    ''' <summary>
    ''' Read-only in effect: the setter body is empty, so assigned values are discarded and reading
    ''' always returns the current text of ListBox1.
    ''' </summary>
    Public Property GetTextList() As String
        Get
            On Error Resume Next
            ' ListBox1.Text is the selected entry's display text, or an empty string when nothing
            ' is selected.
            Return ListBox1.Text
        End Get
        Set(ByVal value As String)

        End Set
    End Property
    ''' <summary>
    ''' Enter in the word list sends the selected word itself, without any suffix, to Form1.
    ''' </summary>
    Private Sub ListBox1_KeyUp(ByVal sender As System.Object, ByVal e As KeyEventArgs) Handles ListBox1.KeyUp
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            ' Records ListBox1's selected index in findint1 before Form1 receives the text.
            findint1 = ListBox1.SelectedIndex
            ' Unlike the double-click handler, no trailing space is appended here.
            Form1.FazalaWordByForm(ListBox1.Text)
            ' Form1 is activated first so that focusing its RichTextBox1 on the next line moves
            ' the caret back into the editor.
            Form1.Focus()
            Form1.RichTextBox1.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a word does the same as Enter but appends a space after the word.
    ''' </summary>
    Private Sub ListBox1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As MouseEventArgs) Handles ListBox1.MouseDoubleClick
        On Error Resume Next

        findint1 = ListBox1.SelectedIndex
        ' Example: selecting "gəl" and double-clicking passes "gəl " (with the space) to
        ' FazalaWordByForm.
        Form1.FazalaWordByForm(ListBox1.Text + " ")
        Form1.Focus()
        Form1.RichTextBox1.Focus()

    End Sub

    ''' <summary>
    ''' Rebuilds the forms pane each time the word selection changes, but only when Label1 holds 2.
    ''' Any other value collapses the form back to the single word list.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        On Error Resume Next
        ' The old label described a form of the previous word, so it is cleared before the list is
        ' rebuilt.
        Label2.Text = ""
        ' strsoz has to be set before serfet runs, because getsonses and every builder read it.
        strsoz = ListBox1.Text
        ' Val reads the leading number of the label text: "2" and "2 " both give 2, while empty or
        ' non-numeric text gives 0 and selects the single-pane branch.
        If Val(Label1.Text) = 2 Then
            ' Changing the width raises Resize, which in this mode gives each list half of the
            ' form's width.
            Me.Width = 320

            ' Fills ListBox2 and ng for the new strsoz before the pane is shown.
            serfet()
            ListBox2.Visible = True

            ' Set after the Resize split, so ListBox2 ends 150 wide regardless of the half it got
            ' there.
            ListBox2.Width = 150

        Else
            ' Single-pane mode: the form shrinks and ListBox1 is stretched to the whole width.
            Me.Width = 160
            ListBox2.Visible = False
            ListBox1.Width = Me.Width
        End If
    End Sub
    ''' <summary>
    ''' Builds the forms list in two stages: a base set chosen by getince, then a vowel-group set
    ''' chosen by getsonses. For "gəl", the last vowel is ə, so it adds the mək set ("gəlmək",
    ''' "gələcək") and then Addsoz1 ("gəlir", "gəldi"). For "oxu", the last vowel is u, so it adds
    ''' the maq set ("oxumaq", "oxuyacaq") and then Addsoz4 ("oxuyur", "oxudu").
    ''' </summary>
    Sub serfet()
        On Error Resume Next
        ' ListBox2 and ng are cleared together so both start at index 0 and stay aligned.
        ListBox2.Items.Clear()
        ng.Clear()
        ' getince calls getsonses, which also sets sonsesli. The AddAnasoz lists use sonsesli, so
        ' this test must come before either builder runs.
        If getince Then
            AddAnasozQ()
        Else
            AddAnasozI()
        End If
        ' getsonses is evaluated again here and returns the same vowel for the unchanged strsoz.
        ' Each of the nine vowels in its set has a case below. When no vowel is found it returns
        ' the default Char, which matches no case, so only the base set is listed.
        Select Case getsonses
            Case "e"c
                Addsoz1()
            Case "ə"c
                Addsoz1()
            Case "i"c
                Addsoz1()
            Case "a"c
                Addsoz2()
            Case "ı"c
                Addsoz2()
            Case "ö"c
                Addsoz3()
            Case "ü"c
                Addsoz3()
            Case "o"c
                Addsoz4()
            Case "u"c
                Addsoz4()
        End Select

    End Sub
    ''' <summary>
    ''' Back-vowel base set, used when the last vowel is a, o, u or ı. It covers the infinitive with
    ''' "maq" and its case and possessive endings, the negative "ma" forms, the obligation "malı"
    ''' forms, and future, aorist, conditional and participle forms. Afterwards it repeats most of
    ''' them as questions with "mı?".
    ''' </summary>
    Private Sub AddAnasozQ()
        On Error Resume Next
        ListBox2.Items.Add(strsoz + "maq")
        ng.Add("məsdər")
        ListBox2.Items.Add(strsoz + "mağım")
        ng.Add("məsdərdən ismi halandırma,I şəxs")
        ListBox2.Items.Add(strsoz + "mağın")
        ng.Add("məsdərdən ismi halandırma,II şəxs")
        ListBox2.Items.Add(strsoz + "mağı")
        ng.Add("məsdərdən ismi halandırma,III şəxs")
        ListBox2.Items.Add(strsoz + "mağımız")
        ng.Add("məsdərdən ismi halandırma,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "mağınız")
        ng.Add("məsdərdən ismi halandırma,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "maqları")
        ng.Add("məsdərdən ismi halandırma,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "mağa")
        ng.Add("məsdərdən ismi halandırma")
        ListBox2.Items.Add(strsoz + "maqda")
        ng.Add("məsdərdən ismi halandırma")
        ListBox2.Items.Add(strsoz + "maqdan")
        ng.Add("məsdərdən ismi halandırma")
        ListBox2.Items.Add(strsoz + "maqdır")
        ng.Add("məsdərdən xəbər forması")
        ' The label for this form embeds the word itself. For "al" the label reads "al dan feli
        ' isim".
        ListBox2.Items.Add(strsoz + "ma")
        ng.Add(strsoz + " dan feli isim")
        ListBox2.Items.Add(strsoz + "madım")
        ng.Add("inkar,I şəxs")
        ListBox2.Items.Add(strsoz + "madın")
        ng.Add("inkar,II şəxs")
        ListBox2.Items.Add(strsoz + "madı")
        ng.Add("inkar,III şəxs")
        ListBox2.Items.Add(strsoz + "madıq")
        ng.Add("inkar,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "madınız")
        ng.Add("inkar,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "madılar")
        ng.Add("inkar,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "malı")
        ng.Add("icbar")
        ListBox2.Items.Add(strsoz + "malıyam")
        ng.Add("icbar,I şəxs")
        ListBox2.Items.Add(strsoz + "malısan")
        ng.Add("icbar,II şəxs")
        ListBox2.Items.Add(strsoz + "malıdır")
        ng.Add("icbar,III şəxs")
        ListBox2.Items.Add(strsoz + "malıyıq")
        ng.Add("icbar,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "malısınız")
        ng.Add("icbar,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "malıdılar")
        ng.Add("icbar,III şəxs cəmdə")
        ' sonsesli supplies the link letter before vowel-initial suffixes: "al" gives "alacaq",
        ' while "oxu" gives "oxuyacaq".
        ListBox2.Items.Add(strsoz + sonsesli + "acaq")
        ng.Add("xəbər forması")
        ListBox2.Items.Add(strsoz + sonsesli + "ar")
        ng.Add("xəbər forması")
        ListBox2.Items.Add(strsoz + "mamaq")
        ng.Add("inkar")
        ListBox2.Items.Add(strsoz + sonsesli + "aq")
        ng.Add("əmr forması,I şəxs cəmdə")
        ' The conditional endings start with a consonant, so no link letter is inserted. "oxu"
        ' gives "oxusa" directly.
        ListBox2.Items.Add(strsoz + "sa")
        ng.Add("şərt forması,III şəxs")

        ListBox2.Items.Add(strsoz + sonsesli + "an")
        ng.Add("indiki zaman feli sifət 2")
        ListBox2.Items.Add(strsoz + sonsesli + "ası")
        ng.Add("gələcək zaman feli sifət 2")

        ListBox2.Items.Add(strsoz + sonsesli + "araq")
        ng.Add("feli bağlama 2")
        ListBox2.Items.Add(strsoz + sonsesli + "a")
        ng.Add("feli bağlama 2")
        ListBox2.Items.Add(strsoz + "madan")
        ng.Add("feli bağlama 2")
        ListBox2.Items.Add(strsoz + sonsesli + "anda")
        ng.Add("feli bağlama 2")
        ListBox2.Items.Add(strsoz + sonsesli + "arkən")
        ng.Add("feli bağlama 2")
        ListBox2.Items.Add(strsoz + "maz")
        ng.Add("feli bağlama 2")
        ListBox2.Items.Add(strsoz + "caq")
        ng.Add("feli bağlama 2")


        ListBox2.Items.Add(strsoz + sonsesli + "aram")
        ng.Add("xəbər forması,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "arsan")
        ng.Add("xəbər forması,II şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "arlar")
        ng.Add("xəbər forması,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "acağam")
        ng.Add("xəbər forması,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "acaqsan")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "acaqlar")
        ng.Add("xəbər forması,III şəxs")

        ' This text was already added earlier with the "icbar" label. The list now holds two
        ' identical entries with different labels, and because Label2 looks labels up by index,
        ' each entry shows its own.
        ListBox2.Items.Add(strsoz + "malısan")
        ng.Add("vacib forması,II şəxs")
        ListBox2.Items.Add(strsoz + "malıdır")
        ng.Add("vacib forması,III şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "aq")
        ng.Add("arzu forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "asan")
        ng.Add("arzu forması,II şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "alar")
        ng.Add("arzu forması,III şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "asıyam")
        ng.Add("lazım forması,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "asısan")
        ng.Add("lazım forması,II şəxs")

        ListBox2.Items.Add(strsoz + "sam")
        ng.Add("şərt forması,I şəxs")
        ListBox2.Items.Add(strsoz + "saq")
        ng.Add("şərt forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "san")
        ng.Add("şərt forması,II şəxs")
        ListBox2.Items.Add(strsoz + "salar")
        ng.Add("şərt forması,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "sanız")
        ng.Add("şərt forması,II şəxs cəmdə")


        ' From here on, the block mirrors the forms above with "mı?" attached, and each label gets
        ' the same description plus " -soru".
        ListBox2.Items.Add(strsoz + "maqmı?")
        ng.Add("məsdər -soru")
        ListBox2.Items.Add(strsoz + "mağımmı?")
        ng.Add("məsdərdən ismi halandırma,I şəxs -soru")
        ListBox2.Items.Add(strsoz + "mağınmı?")
        ng.Add("məsdərdən ismi halandırma,II şəxs -soru")
        ListBox2.Items.Add(strsoz + "mağımı?")
        ng.Add("məsdərdən ismi halandırma,III şəxs -soru")
        ListBox2.Items.Add(strsoz + "mağımızmı?")
        ng.Add("məsdərdən ismi halandırma,I şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "mağınızmı?")
        ng.Add("məsdərdən ismi halandırma,II şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "maqlarımı?")
        ng.Add("məsdərdən ismi halandırma,III şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "mağamı?")
        ng.Add("məsdərdən ismi halandırma -soru")
        ListBox2.Items.Add(strsoz + "maqdamı?")
        ng.Add("məsdərdən ismi halandırma -soru")
        ListBox2.Items.Add(strsoz + "maqdanmı?")
        ng.Add("məsdərdən ismi halandırma -soru")
        ListBox2.Items.Add(strsoz + "maqdırmı?")
        ng.Add("məsdərdən xəbər forması -soru")
        ListBox2.Items.Add(strsoz + "mamı?")
        ng.Add(strsoz + " dan feli isim -soru")
        ListBox2.Items.Add(strsoz + "madımmı?")
        ng.Add("inkar,I şəxs -soru")
        ListBox2.Items.Add(strsoz + "madınmı?")
        ng.Add("inkar,II şəxs -soru")
        ListBox2.Items.Add(strsoz + "madımı?")
        ng.Add("inkar,III şəxs -soru")
        ListBox2.Items.Add(strsoz + "madıqmı?")
        ng.Add("inkar,I şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "madınızmı?")
        ng.Add("inkar,II şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "madılarmı?")
        ng.Add("inkar,III şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "malımı?")
        ng.Add("icbar -soru")
        ListBox2.Items.Add(strsoz + "malıyammı?")
        ng.Add("icbar,I şəxs -soru")
        ListBox2.Items.Add(strsoz + "malısanmı?")
        ng.Add("icbar,II şəxs -soru")
        ListBox2.Items.Add(strsoz + "malıdırmı?")
        ng.Add("icbar,III şəxs -soru")
        ListBox2.Items.Add(strsoz + "malıyıqmı?")
        ng.Add("icbar,I şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "malısınızmı?")
        ng.Add("icbar,II şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "malıdılarmı?")
        ng.Add("icbar,III şəxs cəmdə -soru")
        ' The question variants keep the same link-letter rule as their statement forms, e.g.
        ' "oxu" gives "oxuyacaqmı?".
        ListBox2.Items.Add(strsoz + sonsesli + "acaqmı?")
        ng.Add("xəbər forması -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "armı?")
        ng.Add("xəbər forması -soru")
        ListBox2.Items.Add(strsoz + "mamaqmı?")
        ng.Add("inkar -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "aqmı?")
        ng.Add("əmr forması,I şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "samı?")
        ng.Add("şərt forması,III şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "anmı?")
        ng.Add("indiki zaman feli sifət 2 -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "asımı?")
        ng.Add("gələcək zaman feli sifət 2 -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "araqmı?")
        ng.Add("feli bağlama 2 -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "amı?")
        ng.Add("feli bağlama 2 -soru")
        ListBox2.Items.Add(strsoz + "madanmı?")
        ng.Add("feli bağlama 2 -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "andamı?")
        ng.Add("feli bağlama 2 -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "arkənmı?")
        ng.Add("feli bağlama 2 -soru")
        ListBox2.Items.Add(strsoz + "mazmı?")
        ng.Add("feli bağlama 2 -soru")
        ListBox2.Items.Add(strsoz + "caqmı?")
        ng.Add("feli bağlama 2 -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "arammı?")
        ng.Add("xəbər forması,I şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "arsanmı?")
        ng.Add("xəbər forması,II şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "arlarmı?")
        ng.Add("xəbər forması,III şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "acağammı?")
        ng.Add("xəbər forması,I şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "acaqsanmı?")
        ng.Add("xəbər forması,III şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "acaqlarmı?")
        ng.Add("xəbər forması,III şəxs -soru")

        ListBox2.Items.Add(strsoz + "malısanmı?")
        ng.Add("vacib forması,II şəxs -soru")
        ListBox2.Items.Add(strsoz + "malıdırmı?")
        ng.Add("vacib forması,III şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "aqmı?")
        ng.Add("arzu forması,I şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "asanmı?")
        ng.Add("arzu forması,II şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "alarmı?")
        ng.Add("arzu forması,III şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "asıyammı?")
        ng.Add("lazım forması,I şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "asısanmı?")
        ng.Add("lazım forması,II şəxs -soru")


        ListBox2.Items.Add(strsoz + "sammı?")
        ng.Add("şərt forması,I şəxs -soru")
        ListBox2.Items.Add(strsoz + "saqmı?")
        ng.Add("şərt forması,I şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "sanmı?")
        ng.Add("şərt forması,II şəxs -soru")
        ListBox2.Items.Add(strsoz + "salarmı?")
        ng.Add("şərt forması,III şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "sanızmı?")
        ng.Add("şərt forması,II şəxs cəmdə -soru")

    End Sub
    ''' <summary>
    ''' Front-vowel base set, used for every other outcome of getince, including the case where
    ''' getsonses finds no vowel. It mirrors AddAnasozQ with front-vowel endings ("mək", "mə",
    ''' "məli", "əcək", "sə") and "mi?" questions. Example: "de" ends in a vowel, so sonsesli is
    ''' "y", giving "demək" and "deyəcək". This method has no error handler of its own. Any error
    ''' raised inside it goes to serfet's On Error Resume Next, which continues after the call, so
    ''' the rest of this list would be skipped.
    ''' </summary>
    Private Sub AddAnasozI()
        ListBox2.Items.Add(strsoz + "mək")
        ng.Add("məsdər")
        ListBox2.Items.Add(strsoz + "məyim")
        ng.Add("məsdərdən ismi halandırma,I şəxs")
        ListBox2.Items.Add(strsoz + "məyin")
        ng.Add("məsdərdən ismi halandırma,II şəxs")
        ListBox2.Items.Add(strsoz + "məyi")
        ng.Add("məsdərdən ismi halandırma,III şəxs")
        ListBox2.Items.Add(strsoz + "məyimiz")
        ng.Add("məsdərdən ismi halandırma,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "məyiniz")
        ng.Add("məsdərdən ismi halandırma,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "məkləri")
        ng.Add("məsdərdən ismi halandırma,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "məkə")
        ng.Add("məsdərdən ismi halandırma")
        ListBox2.Items.Add(strsoz + "məkdə")
        ng.Add("məsdərdən ismi halandırma")
        ListBox2.Items.Add(strsoz + "məkdən")
        ng.Add("məsdərdən ismi halandırma")
        ListBox2.Items.Add(strsoz + "məkdir")
        ng.Add("məsdərdən xəbər forması")
        ListBox2.Items.Add(strsoz + "mə")
        ng.Add(strsoz + " dan feli isim")
        ListBox2.Items.Add(strsoz + "mədim")
        ng.Add("inkar,I şəxs")
        ListBox2.Items.Add(strsoz + "mədin")
        ng.Add("inkar,II şəxs")
        ListBox2.Items.Add(strsoz + "mədi")
        ng.Add("inkar,III şəxs")
        ListBox2.Items.Add(strsoz + "mədik")
        ng.Add("inkar,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "mədiniz")
        ng.Add("inkar,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "mədilər")
        ng.Add("inkar,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "məli")
        ng.Add("icbar")
        ListBox2.Items.Add(strsoz + "məliyəm")
        ng.Add("icbar,I şəxs")
        ListBox2.Items.Add(strsoz + "məlisən")
        ng.Add("icbar,II şəxs")
        ListBox2.Items.Add(strsoz + "məlidi")
        ng.Add("icbar,III şəxs")
        ListBox2.Items.Add(strsoz + "məliyik")
        ng.Add("icbar,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "məlisiniz")
        ng.Add("icbar,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "məlidilər")
        ng.Add("icbar,III şəxs cəmdə")

        ' Same link-letter rule as the back-vowel set: "gəl" gives "gələcək", and "de" gives
        ' "deyəcək".
        ListBox2.Items.Add(strsoz + sonsesli + "əcək")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ər")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + "məmək")
        ng.Add("inkar")
        ListBox2.Items.Add(strsoz + sonsesli + "ək")
        ng.Add("əmr forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "sə")
        ng.Add("şərt forması,III şəxs")


        ' The label on this entry names a person ("III şəxs") where the back-vowel set uses "2".
        ' Label texts are free strings and only need to line up by index.
        ListBox2.Items.Add(strsoz + sonsesli + "ən")
        ng.Add("indiki zaman feli sifət ,III şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "əsi")
        ng.Add("gələcək zaman feli sifət 2")


        ListBox2.Items.Add(strsoz + sonsesli + "ərək")
        ng.Add("feli bağlama 2")
        ListBox2.Items.Add(strsoz + sonsesli + "ə")
        ng.Add("feli bağlama 2")
        ListBox2.Items.Add(strsoz + "mədən")
        ng.Add("feli bağlama 2")
        ListBox2.Items.Add(strsoz + sonsesli + "əndə")
        ng.Add("feli bağlama 2")
        ListBox2.Items.Add(strsoz + sonsesli + "ərkən")
        ng.Add("feli bağlama 2")
        ListBox2.Items.Add(strsoz + "məz")
        ng.Add("feli bağlama 2")
        ListBox2.Items.Add(strsoz + "cək")
        ng.Add("feli bağlama 2")

        ListBox2.Items.Add(strsoz + sonsesli + "ərəm")
        ng.Add("xəbər forması,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ərsən")
        ng.Add("xəbər forması,II şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ərlər")
        ng.Add("xəbər forması,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "əcəyəm")
        ng.Add("xəbər forması,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "əcəksən")
        ng.Add("xəbər forması,II şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "əcəklər")
        ng.Add("xəbər forması,III şəxs cəmdə")

        ListBox2.Items.Add(strsoz + "məlisən")
        ng.Add("vacib forması,II şəxs")
        ListBox2.Items.Add(strsoz + "məlidir")
        ng.Add("vacib forması,III şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ək")
        ng.Add("arzu forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "əsən")
        ng.Add("arzu forması,II şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ələr")
        ng.Add("arzu forması,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "əsiyəm")
        ng.Add("lazım forması,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "əsisən")
        ng.Add("lazım forması,II şəxs")

        ' The conditional endings here take no link letter: "de" gives "desəm" and "gəl" gives
        ' "gəlsəm".
        ListBox2.Items.Add(strsoz + "səm")
        ng.Add("şərt forması,I şəxs")
        ListBox2.Items.Add(strsoz + "sək")
        ng.Add("şərt forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "sən")
        ng.Add("şərt forması,II şəxs")
        ListBox2.Items.Add(strsoz + "sələr")
        ng.Add("şərt forması,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "səniz")
        ng.Add("şərt forması,II şəxs cəmdə")

        ' Question variants of the front-vowel forms, each built from its statement form with
        ' "mi?" appended and its label given " -soru".
        ListBox2.Items.Add(strsoz + "məkmi?")
        ng.Add("məsdər -soru")
        ListBox2.Items.Add(strsoz + "məyimmi?")
        ng.Add("məsdərdən ismi halandırma,I şəxs -soru")
        ListBox2.Items.Add(strsoz + "məyinmi?")
        ng.Add("məsdərdən ismi halandırma,II şəxs -soru")
        ListBox2.Items.Add(strsoz + "məyimi?")
        ng.Add("məsdərdən ismi halandırma,III şəxs -soru")
        ListBox2.Items.Add(strsoz + "məyimizmi?")
        ng.Add("məsdərdən ismi halandırma,I şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "məyinizmi?")
        ng.Add("məsdərdən ismi halandırma,II şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "məklərimi?")
        ng.Add("məsdərdən ismi halandırma,III şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "məkəmi?")
        ng.Add("məsdərdən ismi halandırma -soru")
        ListBox2.Items.Add(strsoz + "məkdəmi?")
        ng.Add("məsdərdən ismi halandırma -soru")
        ListBox2.Items.Add(strsoz + "məkdənmi?")
        ng.Add("məsdərdən ismi halandırma -soru")
        ListBox2.Items.Add(strsoz + "məkdirmi?")
        ng.Add("məsdərdən xəbər forması -soru")
        ListBox2.Items.Add(strsoz + "məmi?")
        ng.Add(strsoz + " dan feli isim -soru")
        ListBox2.Items.Add(strsoz + "mədimmi?")
        ng.Add("inkar,I şəxs -soru")
        ListBox2.Items.Add(strsoz + "mədinmi?")
        ng.Add("inkar,II şəxs -soru")
        ListBox2.Items.Add(strsoz + "mədimi?")
        ng.Add("inkar,III şəxs -soru")
        ListBox2.Items.Add(strsoz + "mədikmi?")
        ng.Add("inkar,I şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "mədinizmi?")
        ng.Add("inkar,II şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "mədilərmi?")
        ng.Add("inkar,III şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "məlimi?")
        ng.Add("icbar -soru")
        ListBox2.Items.Add(strsoz + "məliyəmmi?")
        ng.Add("icbar,I şəxs -soru")
        ListBox2.Items.Add(strsoz + "məlisənmi?")
        ng.Add("icbar,II şəxs -soru")
        ListBox2.Items.Add(strsoz + "məlidimi?")
        ng.Add("icbar,III şəxs -soru")
        ListBox2.Items.Add(strsoz + "məliyikmi?")
        ng.Add("icbar,I şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "məlisinizmi?")
        ng.Add("icbar,II şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "məlidilərmi?")
        ng.Add("icbar,III şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "əcəkmi?")
        ng.Add("xəbər forması,III şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "ərmi?")
        ng.Add("xəbər forması,III şəxs -soru")
        ListBox2.Items.Add(strsoz + "məməkmi?")
        ng.Add("inkar -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "əkmi?")
        ng.Add("əmr forması,I şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "səmi?")
        ng.Add("şərt forması,III şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "ənmi?")
        ng.Add("indiki zaman feli sifət ,III şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "əsimi?")
        ng.Add("gələcək zaman feli sifət 2 -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "ərəkmi?")
        ng.Add("feli bağlama 2 -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "əmi?")
        ng.Add("feli bağlama 2 -soru")
        ListBox2.Items.Add(strsoz + "mədənmi?")
        ng.Add("feli bağlama 2 -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "əndəmi?")
        ng.Add("feli bağlama 2 -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "ərkənmi?")
        ng.Add("feli bağlama 2 -soru")
        ListBox2.Items.Add(strsoz + "məzmi?")
        ng.Add("feli bağlama 2 -soru")
        ListBox2.Items.Add(strsoz + "cəkmi?")
        ng.Add("feli bağlama 2 -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "ərəmmi?")
        ng.Add("xəbər forması,I şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "ərsənmi?")
        ng.Add("xəbər forması,II şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "ərlərmi?")
        ng.Add("xəbər forması,III şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "əcəyəmmi?")
        ng.Add("xəbər forması,I şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "əcəksənmi?")
        ng.Add("xəbər forması,II şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "əcəklərmi?")
        ng.Add("xəbər forması,III şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "məlisənmi?")
        ng.Add("vacib forması,II şəxs -soru")
        ListBox2.Items.Add(strsoz + "məlidirmi?")
        ng.Add("vacib forması,III şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "əkmi?")
        ng.Add("arzu forması,I şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "əsənmi?")
        ng.Add("arzu forması,II şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "ələrmi?")
        ng.Add("arzu forması,III şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "əsiyəmmi?")
        ng.Add("lazım forması,I şəxs -soru")
        ListBox2.Items.Add(strsoz + sonsesli + "əsisənmi?")
        ng.Add("lazım forması,II şəxs -soru")

        ListBox2.Items.Add(strsoz + "səmmi?")
        ng.Add("şərt forması,I şəxs -soru")
        ListBox2.Items.Add(strsoz + "səkmi?")
        ng.Add("şərt forması,I şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "sənmi?")
        ng.Add("şərt forması,II şəxs -soru")
        ListBox2.Items.Add(strsoz + "sələrmi?")
        ng.Add("şərt forması,III şəxs cəmdə -soru")
        ListBox2.Items.Add(strsoz + "sənizmi?")
        ng.Add("şərt forması,II şəxs cəmdə -soru")

    End Sub
    ''' <summary>
    ''' Added after the base set when the last vowel is e, ə or i. It builds present ("ir"), past
    ''' ("di", "miş"), imperative ("in", "sin") and several person endings. Examples: "gəl" gives
    ''' "gəlir" and "gəldi", and "de" gives "deyir" and "dedi".
    ''' </summary>
    Private Sub Addsoz1()
        On Error Resume Next
        ListBox2.Items.Add(strsoz + sonsesli + "ir")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + "di")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ib")
        ng.Add("xəbər forması,III şəxs")
        ' This form's label is a single space, so selecting it leaves Label2 visually empty.
        ListBox2.Items.Add(strsoz + sonsesli + "iş")
        ng.Add(" ")

        ListBox2.Items.Add(strsoz + sonsesli + "im")
        ng.Add("əmr forması,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "in")
        ng.Add("əmr forması tək,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "sin")
        ng.Add("əmr forması,III şəxs")
        ListBox2.Items.Add(strsoz + "sinlər")
        ng.Add("əmr forması,III şəxs cəmdə")

        ListBox2.Items.Add(strsoz + "miş")
        ng.Add("Keçmiş zaman feli sifət 4 -xəbər forması")
        ListBox2.Items.Add(strsoz + "diyim")
        ng.Add("Keçmiş zaman feli sifət 4,I şəxs")
        ' The same text as the third form above ("ib"), listed again with a different label. Both
        ' entries stay in step with ng by position.
        ListBox2.Items.Add(strsoz + sonsesli + "ib")
        ng.Add("feli bağlama,III şəxs")
        ListBox2.Items.Add(strsoz + "dikcə")
        ng.Add("feli bağlama 4")
        ListBox2.Items.Add(strsoz + sonsesli + "incə")
        ng.Add("feli bağlama 4")

        ListBox2.Items.Add(strsoz + "mişəm")
        ng.Add("xəbər forması,I şəxs")
        ListBox2.Items.Add(strsoz + "mişik")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "mişsən")
        ng.Add("xəbər forması,II şəxs")
        ListBox2.Items.Add(strsoz + "mişdir")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + "mişdirlər")
        ng.Add("xəbər forması,III şəxs cəmdə")

        ListBox2.Items.Add(strsoz + sonsesli + "irəm")
        ng.Add("xəbər forması,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "irsəm")
        ng.Add("xəbər forması,I şəxs")

        ListBox2.Items.Add(strsoz + sonsesli + "irsən")
        ng.Add("xəbər forması,II şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "irik")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "irlər")
        ng.Add("xəbər forması,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "irdirlər")
        ng.Add("xəbər forması,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "dim")
        ng.Add("xəbər forması ,I şəxs")
        ListBox2.Items.Add(strsoz + "dik")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "din")
        ng.Add("xəbər forması,II şəxs")
        ListBox2.Items.Add(strsoz + "diniz")
        ng.Add("xəbər forması,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "dilər")
        ng.Add("xəbər forması,III şəxs cəmdə")
        ' This group reuses front-vowel future and necessity endings ("əcəyik", "əsidir"), which
        ' match the e, ə and i words it serves.
        ListBox2.Items.Add(strsoz + sonsesli + "əcəyik")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "əcəyəm")
        ng.Add("xəbər forması,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "əcəksiniz")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "ərsiniz")
        ng.Add("xəbər forması,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "ərik")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "əsiyik")
        ng.Add("lazım forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "əsisiniz")
        ng.Add("lazım forması,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "əsidir")
        ng.Add("lazım forması,III şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "əsidirlər")
        ng.Add("lazım forması,III şəxs cəmdə")

    End Sub

    ''' <summary>
    ''' Added when the last vowel is a or ı. It builds the ı-harmony forms and the a-based future
    ''' and necessity endings. Example: "al" gives "alır", "aldı" and "alacağıq".
    ''' </summary>
    Private Sub Addsoz2()
        On Error Resume Next
        ListBox2.Items.Add(strsoz + sonsesli + "ır")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + "dı")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ıb")
        ng.Add("xəbər forması,III şəxs")
        ' "mış" is added here and again a few lines below with a different label. Each copy keeps
        ' its own index in ng.
        ListBox2.Items.Add(strsoz + "mış")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ım")
        ng.Add("əmr forması tək,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ın")
        ng.Add("əmr forması tək,II şəxs")
        ListBox2.Items.Add(strsoz + "sın")
        ng.Add("əmr forması,III şəxs")
        ListBox2.Items.Add(strsoz + "sınlar")
        ng.Add("əmr forması tək 4")
        ListBox2.Items.Add(strsoz + "mış")
        ng.Add("Keçmiş zaman feli sifət 4")
        ListBox2.Items.Add(strsoz + "dığım")
        ng.Add("Keçmiş zaman feli sifət,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ıb")
        ng.Add("feli bağlama,III şəxs")
        ListBox2.Items.Add(strsoz + "dıqca")
        ng.Add("feli bağlama 4")

        ListBox2.Items.Add(strsoz + "mışam")
        ng.Add("xəbər forması,I şəxs")
        ListBox2.Items.Add(strsoz + "mışıq")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "mışsan")
        ng.Add("xəbər forması,II şəxs")
        ListBox2.Items.Add(strsoz + "mışdır")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + "mışdırlar")
        ng.Add("xəbər forması,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "ıram")
        ng.Add("xəbər forması ,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ırsam")
        ng.Add("xəbər forması,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ırsan")
        ng.Add("xəbər forması,II şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ırıq")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "ırlar")
        ng.Add("xəbər forması,III şəxs cəmdə")
        ' The past-tense person endings attach directly to the word: "al" gives "aldım" and
        ' "aldıq".
        ListBox2.Items.Add(strsoz + "dım")
        ng.Add("xəbər forması,I şəxs")
        ListBox2.Items.Add(strsoz + "dıq")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "dın")
        ng.Add("xəbər forması,II şəxs")
        ListBox2.Items.Add(strsoz + "dınız")
        ng.Add("xəbər forması,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "dılar")
        ng.Add("xəbər forması,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "acağıq")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "acağam")
        ng.Add("xəbər forması,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "acaqsanız")
        ng.Add("xəbər forması,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "arsınız")
        ng.Add("xəbər forması,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "arıq")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "ınca")
        ng.Add("feli bağlama 4")

        ListBox2.Items.Add(strsoz + sonsesli + "asıyıq")
        ng.Add("lazım forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "asısınız")
        ng.Add("lazım forması,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "asıdır")
        ng.Add("lazım forması,III şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "asıdırlar")
        ng.Add("lazım forması,III şəxs cəmdə")
    End Sub

    ''' <summary>
    ''' Added when the last vowel is ö or ü. It builds the ü-harmony forms and reuses front-vowel
    ''' future and necessity endings. Example: "gör" has ö before its final consonant, so sonsesli
    ''' is empty, giving "görür", "gördü" and "görəcəyik".
    ''' </summary>
    Private Sub Addsoz3()
        On Error Resume Next
        ListBox2.Items.Add(strsoz + sonsesli + "ür")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + "dü")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "üb")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + "müş")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "üm")
        ng.Add("əmr forması,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ün")
        ng.Add("əmr forması,II şəxs")
        ListBox2.Items.Add(strsoz + "sün")
        ng.Add("əmr forması ,III şəxs")
        ListBox2.Items.Add(strsoz + "sünlər")
        ng.Add("əmr forması tək 4")
        ListBox2.Items.Add(strsoz + "müş")
        ng.Add("Keçmiş zaman feli sifət 4")
        ListBox2.Items.Add(strsoz + "düyüm")
        ng.Add("Keçmiş zaman feli sifət ,I şəxs")
        ' "üb" appears a second time here, now with a converb label. Label lookup is by position,
        ' so both entries keep distinct labels.
        ListBox2.Items.Add(strsoz + sonsesli + "üb")
        ng.Add("feli bağlama 4")
        ListBox2.Items.Add(strsoz + "dükcə")
        ng.Add("feli bağlama 4")
        ListBox2.Items.Add(strsoz + sonsesli + "üncə")
        ng.Add("feli bağlama 4")

        ListBox2.Items.Add(strsoz + "müşəm")
        ng.Add("xəbər forması ,I şəxs")
        ListBox2.Items.Add(strsoz + "müşük")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "müşsən")
        ng.Add("xəbər forması,II şəxs")
        ListBox2.Items.Add(strsoz + "müşdür")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + "müşdürlər")
        ng.Add("xəbər forması,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "ürəm")
        ng.Add("xəbər forması,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ürsəm")
        ng.Add("xəbər forması,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ürsən")
        ng.Add("xəbər forması,II şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ürük")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "ürlər")
        ng.Add("xəbər forması,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "düm")
        ng.Add("xəbər forması ,I şəxs")
        ListBox2.Items.Add(strsoz + "dük")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "dün")
        ng.Add("xəbər forması,II şəxs")
        ListBox2.Items.Add(strsoz + "dünüz")
        ng.Add("xəbər forması,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "dülər")
        ng.Add("xəbər forması,III şəxs cəmdə")
        ' Words with ö or ü were sent to AddAnasozI by getince, so these ə-based endings match the
        ' base set already listed.
        ListBox2.Items.Add(strsoz + sonsesli + "əcəyik")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "əcəyəm")
        ng.Add("xəbər forması ,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "əcəksiniz")
        ng.Add("xəbər forması,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "ərsiniz")
        ng.Add("xəbər forması,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "ərik")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "əsiyik")
        ng.Add("lazım forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "əsisiniz")
        ng.Add("lazım forması,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "əsidir")
        ng.Add("lazım forması,III şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "əsidirlər")
        ng.Add("lazım forması,III şəxs cəmdə")
    End Sub
    ''' <summary>
    ''' Added when the last vowel is o or u. It builds the u-harmony forms and the a-based future
    ''' and necessity endings. Example: "oxu" ends in a vowel, so sonsesli is "y", giving "oxuyur",
    ''' "oxudu" and "oxuyacağıq".
    ''' </summary>
    Private Sub Addsoz4()
        On Error Resume Next
        ListBox2.Items.Add(strsoz + sonsesli + "ur")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + "du")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ub")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + "muş")
        ng.Add("xəbər forması,III şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "um")
        ng.Add("əmr forması,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "un")
        ng.Add("əmr forması,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "sun")
        ng.Add("əmr forması,III şəxs")
        ListBox2.Items.Add(strsoz + "sunlar")
        ng.Add("əmr forması,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "muş")
        ng.Add("Keçmiş zaman feli sifət,III şəxs")
        ListBox2.Items.Add(strsoz + "duğum")
        ng.Add("Keçmiş zaman feli sifət,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ub")
        ng.Add("feli bağlama,III şəxs")
        ListBox2.Items.Add(strsoz + "duqca")
        ng.Add("feli bağlama 4")
        ' The link letter applies here as well: "oxu" gives "oxuyunca", and "qorx" gives
        ' "qorxunca".
        ListBox2.Items.Add(strsoz + sonsesli + "unca")
        ng.Add("feli bağlama 4")


        ListBox2.Items.Add(strsoz + "muşam")
        ng.Add("xəbər forması,I şəxs")
        ListBox2.Items.Add(strsoz + "muşuq")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "muşsan")
        ng.Add("xəbər forması,II şəxs")
        ListBox2.Items.Add(strsoz + "muşdur")
        ng.Add("xəbər forması ,III şəxs")
        ListBox2.Items.Add(strsoz + "muşdurlar")
        ng.Add("xəbər forması,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "uram")
        ng.Add("xəbər forması,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ursam")
        ng.Add("xəbər forması,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "ursan")
        ng.Add("xəbər forması,II şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "uruq")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "urlar")
        ng.Add("xəbər forması,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "dum")
        ng.Add("xəbər forması ,I şəxs")
        ListBox2.Items.Add(strsoz + "duq")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "dun")
        ng.Add("xəbər forması,II şəxs")
        ListBox2.Items.Add(strsoz + "dunuz")
        ng.Add("xəbər forması,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + "dular")
        ng.Add("xəbər forması,III şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "acağıq")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "acağam")
        ng.Add("xəbər forması,I şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "acaqsınız")
        ng.Add("xəbər forması,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "arsınız")
        ng.Add("xəbər forması,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "arıq")
        ng.Add("xəbər forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "asıyıq")
        ng.Add("lazım forması,I şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "asısınız")
        ng.Add("lazım forması ,II şəxs cəmdə")
        ListBox2.Items.Add(strsoz + sonsesli + "asıdır")
        ng.Add("lazım forması,III şəxs")
        ListBox2.Items.Add(strsoz + sonsesli + "asıdırlar")
        ng.Add("lazım forması ,III şəxs cəmdə")

    End Sub
    ''' <summary>
    ''' Returns the last vowel found among the final three characters of strsoz, searching from the
    ''' end, and sets sonsesli as a side effect. "y" is used only when the very last letter is a
    ''' vowel. If none of the three characters is a vowel, no branch returns, so the result is the
    ''' default Char. That value is outside every vowel set used by serfet and getince.
    ''' </summary>
    Public ReadOnly Property getsonses() As Char
        Get
            On Error Resume Next
            ' Exactly the nine vowels that serfet's Select Case distributes among Addsoz1 to
            ' Addsoz4.
            Const ses = "üeuoöaəıi"
            If ses.IndexOf(strsoz(strsoz.Length - 1)) > -1 Then
                ' The word ends in a vowel, so vowel-initial suffixes need "y" in between, as in
                ' "oxu" giving "oxuyur".
                sonsesli = "y"
                Return strsoz(strsoz.Length - 1)
            ElseIf ses.IndexOf(strsoz(strsoz.Length - 2)) > -1 Then
                ' One consonant follows the vowel, as in "gəl" (returns ə), so suffixes attach
                ' directly.
                sonsesli = ""
                Return strsoz(strsoz.Length - 2)
            ElseIf ses.IndexOf(strsoz(strsoz.Length - 3)) > -1 Then
                ' Two consonants follow the vowel, as in "qorx" (returns o), so suffixes again
                ' attach with no link letter.
                sonsesli = ""
                Return strsoz(strsoz.Length - 3)
            Else

            End If
        End Get
    End Property

    ''' <summary>
    ''' True when the last vowel is a back vowel (a, o, u, ı), which selects the maq set. Because ö
    ''' and ü are missing from this set, "gör" goes to the mək set. The default Char returned for a
    ''' word with no vowel also gives False.
    ''' </summary>
    Public ReadOnly Property getince() As Boolean
        Get
            Const ses = "aouı"
            ' Reading getsonses here also sets sonsesli. serfet depends on this before calling
            ' either base builder.
            If ses.IndexOf(getsonses) > -1 Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property

    ''' <summary>
    ''' Enter in the forms list sends the selected form without a trailing space. findint1 still
    ''' receives ListBox1's index, meaning the word the forms were built from, not ListBox2's own
    ''' index.
    ''' </summary>
    Private Sub ListBox2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox2.KeyUp
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            findint1 = ListBox1.SelectedIndex
            ' The text comes from ListBox2, so the suffixed form rather than the base word is sent
            ' to Form1.
            Form1.FazalaWordByForm(ListBox2.Text)
            Form1.Focus()
            Form1.RichTextBox1.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a form sends it with a trailing space, in the same way as the word-list
    ''' double-click.
    ''' </summary>
    Private Sub ListBox2_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox2.MouseDoubleClick
        On Error Resume Next
        findint1 = ListBox1.SelectedIndex
        Form1.FazalaWordByForm(ListBox2.Text + " ")
        Form1.Focus()
        Form1.RichTextBox1.Focus()
        ' findint1 is set back to 0 after Form1 has handled the text. The Enter handler above
        ' leaves the recorded index in place.
        findint1 = 0
    End Sub

    ''' <summary>
    ''' Lays out the lists whenever the form's size changes, including the width changes made in
    ''' ListBox1_SelectedIndexChanged. It follows the same Label1 test as that handler.
    ''' </summary>
    Private Sub formlatince_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        On Error Resume Next
        If Val(Label1.Text) = 2 Then
            ListBox2.Visible = True
            ' CInt rounds halves to even, so at a width of 321 each list gets CInt(160.5) = 160
            ' and together they cover 320 pixels.
            ListBox1.Width = CInt(Me.Width / 2)
            ListBox2.Width = CInt(Me.Width / 2)
        Else

            ListBox2.Visible = False
            ' In single-pane mode the hidden forms list gets no width, and the word list covers
            ' the whole form.
            ListBox1.Width = Me.Width
        End If

    End Sub

    ''' <summary>
    ''' Shows the label stored at the selected form's position in ng, relying on the one-to-one
    ''' pairing kept by the builders.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        On Error Resume Next
        ' When nothing is selected, SelectedIndex is -1 and ng.Item throws. On Error Resume Next
        ' skips the assignment, so Label2 keeps its previous text.
        Label2.Text = ng.Item(ListBox2.SelectedIndex)
    End Sub
End Class
