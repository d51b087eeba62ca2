''' <summary>
''' The conversion jobs, through Form1's own menu items and buttons, on the dictionaries that
''' Form1_Load reads from the shipped system.pnf and system2.pnf.
''' </summary>
Public Class ConversionTests
    ''' <summary>
    ''' Puts text into the source pane, clicks the item and returns the target pane's text trimmed,
    ''' so whitespace around a conversion's output is not compared.
    ''' </summary>
    Private Shared Function Convert(ByVal item As ToolStripItem, ByVal source As RichTextBox, ByVal target As RichTextBox, ByVal text As String) As String
        source.Text = text
        item.PerformClick()
        Return target.Text.Trim()
    End Function

    <Fact>
    Public Sub LatinToArabicInEachVariantUsesTheDictionaryFieldOfThatVariant()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' kitab is a dictionary prefix, bal is mapped letter by letter; e is not ə.
                   Assert.Equal("کتاب بال ائو گئجه", Convert(f.ToolStripButton7, f.RichTextBox1, f.RichTextBox2, "kitab bal ev gecə"))
                   ' The variants differ on the same word: normal writes both vowels of oxu as
                   ' plain و, fontik marks the o, and bütün also writes the u as ۇ.
                   Assert.Equal("اوخو", Convert(f.KochurnormalToolStripMenuItem, f.RichTextBox1, f.RichTextBox2, "oxu"))
                   Assert.Equal("ائو اوْخو", Convert(f.KochurfontikToolStripMenuItem, f.RichTextBox1, f.RichTextBox2, "ev oxu"))
                   Assert.Equal("ائو اوْخۇ", Convert(f.KochorbutunToolStripMenuItem, f.RichTextBox1, f.RichTextBox2, "ev oxu"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ALongerDictionaryPrefixWinsAndEachLineIsConverted()
        Ui.Run(Sub()
                   ' Spaces and carriage returns are removed from the result, so only the words
                   ' and the vbLf between the two lines are compared.
                   Dim f = Ui.Main()
                   ' kitabça starts with the prefix kitab; azərbaycan is found in the list of long keys.
                   Assert.Equal("کتابچا" & vbLf & "آذربایجان", Convert(f.KochurnormalToolStripMenuItem, f.RichTextBox1, f.RichTextBox2, "kitabça" & vbCrLf & "Azərbaycan").Replace(" ", "").Replace(vbCr, ""))
               End Sub)
    End Sub

    <Fact>
    Public Sub RomanNumeralsAreLookedUpAsWholeWords()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' XII comes out as its number written in words in Arabic script, not as three
                   ' letters mapped one by one.
                   Assert.Equal("اون ایکی", Convert(f.KochurnormalToolStripMenuItem, f.RichTextBox1, f.RichTextBox2, "XII"))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheWordAndLineMarkersCopyTextUnchanged()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' Two identical lines: the first gets a word marker and the second a line
                   ' marker, and the conversion below must respect both.
                   f.RichTextBox1.Text = "kitab ana" & vbCrLf & "kitab ana"
                   ' Selecting kitab on the first line marks just that word.
                   f.RichTextBox1.Select(0, 5)
                   f.BuSozKochmeToolStripMenuItem.PerformClick()
                   ' The caret sits two characters into the second line, yet the assert below
                   ' finds the line marker at the line's start.
                   f.RichTextBox1.Select(f.RichTextBox1.GetFirstCharIndexFromLine(1) + 2, 0)
                   f.BuXətKöçürülməsinToolStripMenuItem.PerformClick()
                   Assert.Equal("مkitab ana" & vbLf & "نkitab ana", f.RichTextBox1.Text.Replace(vbCr, ""))
                   f.KochurnormalToolStripMenuItem.PerformClick()
                   ' In the output the marked word stays Latin while the rest of its line is
                   ' converted, the marked line is copied whole, and neither marker character
                   ' appears.
                   Assert.Equal({"kitab آنا", "kitab ana"}, f.RichTextBox2.Lines.Take(2).Select(Function(l) l.Trim()).ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub ArabicToLatinStripsSuffixesAndMapsTheStem()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' Arabic-script to Latin writes into RichTextBox1, so the two panes are swapped
                   ' in the call to Convert.
                   Assert.Equal("kitab bal", Convert(f.ErebceLatinToolStripMenuItem, f.RichTextBox2, f.RichTextBox1, "کتاب بال"))
                   ' لر is peeled through ListBox5, and مکتب is found in system2.pnf.
                   Assert.Equal("məktəblər", Convert(f.ToolStripButton13, f.RichTextBox2, f.RichTextBox1, "مکتبلر"))
                   ' The marked form of oxu, as bütün writes it, comes back as plain oxu.
                   Assert.Equal("oxu", Convert(f.ToolStripButton14, f.RichTextBox2, f.RichTextBox1, "اوْخۇ"))
               End Sub)
    End Sub

    <Fact>
    Public Sub LineByLineConversionsIntoTheLeftPaneKeepTheirSource()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' Unchecked, each converted line takes the font of its source line.
                   f.ByfontToolStripMenuItem.Checked = False
                   ' The option is set back in Finally, so a failed assert does not leave it
                   ' unchecked on the form.
                   Try
                       Assert.Equal("kitab bal", Convert(f.ErebceLatinToolStripMenuItem, f.RichTextBox2, f.RichTextBox1, "کتاب بال"))
                       Assert.Equal("oxu", Convert(f.ToolStripButton14, f.RichTextBox2, f.RichTextBox1, "اوْخۇ"))
                       ' Cyrillic to Latin also writes into RichTextBox1.
                       Assert.Equal("Kitab", Convert(f.KiriltolatinToolStripMenuItem, f.RichTextBox2, f.RichTextBox1, "Китаб"))
                       ' The source pane is left untouched by the conversion.
                       Assert.Equal("Китаб", f.RichTextBox2.Text)
                   Finally
                       f.ByfontToolStripMenuItem.Checked = True
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub CyrillicToLatinKeepsLetterCase()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' Letters with no single plain Latin match, such as Ә and Ҹ, keep their case,
                   ' and each source line stays its own line. The Replace calls drop a space
                   ' before a carriage return and then all carriage returns.
                   Assert.Equal("Kitab Əli Ömər" & vbLf & "cənub gözəl", Convert(f.KiriltolatinToolStripMenuItem, f.RichTextBox2, f.RichTextBox1, "Китаб Әли Өмәр" & vbCrLf & "ҹәнуб ҝөзәл").Replace(" " & vbCr, "").Replace(vbCr, ""))
               End Sub)
    End Sub

    <Fact>
    Public Sub NumbersAreWrittenOutInWords()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' The target is emptied before each conversion, so the check sees only this
                   ' run's words.
                   f.RichTextBox2.Text = ""
                   Assert.Equal("iki min üç yüz qırx beş", Convert(f.ToolStripButton11, f.RichTextBox1, f.RichTextBox2, "2345"))
                   ' The same where the digits are grouped with a dot.
                   Dim culture = Thread.CurrentThread.CurrentCulture
                   ' The thread's culture is put back in Finally, so the number formatting of
                   ' later code is not affected.
                   Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("az-Latn-AZ")
                   Try
                       f.RichTextBox2.Text = ""
                       Assert.Equal("iki min üç yüz qırx beş", Convert(f.ToolStripButton11, f.RichTextBox1, f.RichTextBox2, "2345"))
                   Finally
                       Thread.CurrentThread.CurrentCulture = culture
                   End Try
                   ' The last group of TabDe takes no scale word.
                   Assert.Equal("bir min iki yüz otuz dörd", System.Text.RegularExpressions.Regex.Replace(TabDe("1234"), " +", " ").Trim())
                   ' A group of zeros gets no scale word.
                   Assert.Equal("bir milyon", tebdilede("1000000").Trim())
                   ' The regex squeezes runs of spaces into one. 1000001 splits into 1, 000 and
                   ' 001; the middle group of zeros adds no word, leaving bir milyon bir.
                   Assert.Equal("bir milyon bir", System.Text.RegularExpressions.Regex.Replace(tebdilede("1000001"), " +", " ").Trim())
                   f.RichTextBox1.Text = "il 2000"
                   ' Points f.Rich at the Latin pane, so the selection command below acts on that
                   ' pane.
                   f.Rich = f.RichTextBox1
                   ' Selects the four digits of 2000, which start at index 3 after "il ".
                   f.RichTextBox1.Select(3, 4)
                   f.SeclinenEDecevirToolStripMenuItem.PerformClick()
                   ' Only the selection is replaced; the "il " before it is kept.
                   Assert.Equal("il iki min", f.RichTextBox1.Text.Trim())
               End Sub)
    End Sub

    <Fact>
    Public Sub SyllablesAreColouredUpToTheLastWord()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' Two words of two syllables each: ma at 0, sa at 2, ma at 5, sa at 8, so blue
                   ' and orange alternate and start again with blue in each word.
                   f.RichTextBox1.Text = "masa masa"
                   f.HecalarenleToolStripMenuItem.PerformClick()
                   ' Reads the colour of one character by selecting it; this moves the selection,
                   ' which nothing later relies on.
                   Dim colour = Function(i As Integer)
                                    f.RichTextBox1.Select(i, 1)
                                    Return f.RichTextBox1.SelectionColor
                                End Function
                   Assert.Equal(Color.Blue, colour(0))
                   Assert.Equal(Color.Orange, colour(2))
                   Assert.Equal(Color.Blue, colour(5))
                   Assert.Equal(Color.Orange, colour(8))
               End Sub)
    End Sub

    <Fact>
    Public Sub WordsThatBreakVowelHarmonyAreUnderlined()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' masa has only a, while kitablar mixes i with a, so only the second word is
                   ' expected underlined.
                   f.RichTextBox1.Text = "masa kitablar"
                   f.QaliIcnelerToolStripMenuItem.PerformClick()
                   f.RichTextBox1.Select(0, 1)
                   Assert.False(f.RichTextBox1.SelectionFont.Underline)
                   ' Index 6 falls inside kitablar.
                   f.RichTextBox1.Select(6, 1)
                   Assert.True(f.RichTextBox1.SelectionFont.Underline)
               End Sub)
    End Sub

    <Fact>
    Public Sub AutomaticConversionConvertsWhatIsCopied()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' Clicks the item only when it is checked, so the test always starts with it
                   ' unchecked.
                   If f.AvtomaToolStripMenuItem.Checked Then f.AvtomaToolStripMenuItem.PerformClick()
                   ' Chosen before the automatic mode starts; with it, a copied kitab is expected
                   ' back as کتاب.
                   f.LarinErebNorToolStripMenuItem.PerformClick()
                   Clipboard.SetText("kitab")
                   ' Starts the automatic mode; the same click in Finally stops it again.
                   f.AvtomatikkocurToolStripMenuItem.PerformClick()
                   Try
                       ' The conversion happens after the click returns, so the loop pumps
                       ' messages with DoEvents and polls the clipboard for up to ten seconds
                       ' before asserting.
                       Dim until = Date.Now.AddSeconds(10)
                       Do While Clipboard.GetText().Trim() <> "کتاب" AndAlso Date.Now < until
                           Application.DoEvents()
                           Thread.Sleep(20)
                       Loop
                       Assert.Equal("کتاب", Clipboard.GetText().Trim())
                   Finally
                       f.AvtomatikkocurToolStripMenuItem.PerformClick()
                   End Try
               End Sub)
    End Sub
End Class
