' Converts text between Latin, Arabic and Cyrillic scripts, line by line from a RichTextBox or
' from a string. Each routine gathers letters into a word in Dic2 until a character from ndy ends
' it, builds that word's output in TArj, then appends TArj and the delimiter to tr2. Word output
' comes from dictionary ListBoxes matched by longest prefix, and otherwise from per-letter
' mappers: the WordSe functions toward Arabic script, ErebceLaince toward Latin, kirildenlatine
' from Cyrillic. The mappers read position and context from shared module fields rather than
' parameters, so callers set them before each letter and only one conversion may run at a time.
Option Compare Text
''' <summary>
''' With Option Compare Text, = and Select Case on strings ignore letter case, so a Case "a" also
''' takes "A". String methods such as Replace and IndexOf are not affected and stay case-sensitive.
''' </summary>
Module Module1
    ''' <summary>
    ''' Work strings of the ending-stripping step: t1 is the word as it is cut down, e1 the ending
    ''' being looked up in Form1.ListBox5, and t2 the Latin text of the endings found so far, kept
    ''' in word order.
    ''' </summary>
    Dim e1, t1, t2 As String
    Public Findint1, Findint2 As Integer
    Public elifba As Integer
    ''' <summary>
    ''' Index of the ListBox5 item matched for e1, or -1 when there is none.
    ''' </summary>
    Dim f1 As Integer
    ''' <summary>
    ''' inceqalin is the vowel class that ErebceLaince reads: True picks ı, and o or u, while False
    ''' picks i and ü. getqalin sets it from a word's letters and each dictionary match resets it
    ''' from the matched Latin text. getinceboo holds getqalin's result while it is worked out.
    ''' </summary>
    Dim inceqalin, getinceboo As Boolean
    ''' <summary>
    ''' Index of the dictionary match in the string-based routines, -1 when none; it is reset after
    ''' each word.
    ''' </summary>
    Dim nfli As Integer
    ''' <summary>
    ''' Per-character scratch of the string-based routines: fli is the character read, f2li the
    ''' letter being converted, g2li its mapped text and StrListTap the matched dictionary item.
    ''' </summary>
    Dim fli, f2li, g2li, StrListTap As String
    ''' <summary>
    ''' Copy of the current prefix that ErebceKoStt uses for its lookups.
    ''' </summary>
    Dim Cl1 As String
    ''' <summary>
    ''' Last value returned by Bvgs; it keeps its value between calls.
    ''' </summary>
    Dim s As String
    ''' <summary>
    ''' Output being built for the current word. It is shared with ErebceLaince, which may clear it
    ''' to drop a carrier letter's output or append ə in front of the letter it returns.
    ''' </summary>
    Public TArj As String
    ''' <summary>
    ''' YA1 is the previous letter: the last Latin input letter in the Latin-to-Arabic routines and
    ''' the last Latin output in ErebceLaince. Ya4 is the ":xy:" key ErebceLaince builds from two
    ''' consecutive outputs.
    ''' </summary>
    Public YA1, Ya4 As String
    ''' <summary>
    ''' Output for the current line; it is emptied after each line is written.
    ''' </summary>
    Public tr2 As String
    ''' <summary>
    ''' SpDic is the index in Dic2 of the letter being mapped and SpDicEnd the word's last index.
    ''' The mappers compare the two to pick word-initial, middle and word-final forms.
    ''' </summary>
    Public SpDic, SpDicEnd As Integer
    ''' <summary>
    ''' Dic2 is the current word and Dic1 its prefix ending at the letter being mapped; for example
    ''' Dic2 "kitab" at index 2 gives Dic1 "kit".
    ''' </summary>
    Public Dic1, Dic2 As String
    ''' <summary>
    ''' Converts each line of RichTextBox1 from Latin to Arabic script into RichTextBox2. A whole
    ''' word found in Form1.ListBox4 takes column 1 of that item. Other words are looked up prefix
    ''' by prefix in List1 to list3, taking column 0, and the letters after the longest match are
    ''' mapped by WordSe. When byfonts is True the lines are gathered and written as plain text at
    ''' the end; otherwise each converted line is inserted with the font found at the start of its
    ''' source line.
    ''' </summary>
    Public Sub Knormal(ByVal RichTextBox1 As System.Windows.Forms.RichTextBox, _
               ByVal RichTextBox2 As System.Windows.Forms.RichTextBox, _
               ByVal ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar, _
               ByVal byfonts As Boolean, _
               ByVal List1 As System.Windows.Forms.ListBox, _
               ByVal List2 As System.Windows.Forms.ListBox, _
               ByVal list3 As System.Windows.Forms.ListBox)
        ' Any failing statement, such as reading a column from an item that has too few
        ' ":"-separated parts, is skipped and execution carries on with the next statement. A
        ' failure therefore leaves TArj and the other fields as they were instead of stopping the
        ' conversion.
        On Error Resume Next


        RichTextBox2.SelectionStart = 0

        tr2 = ""
        Dim ln As String = ""
        Dim h As String
        TArj = ""
        Dim e As String
        Dim i As Integer
        i = 0
        ' The bar counts source lines, but it only advances on the byfonts path.
        ToolStripProgressBar1.Maximum = RichTextBox1.Lines.Length
        ToolStripProgressBar1.Value = 0
        YA1 = ""
        Dic1 = ""
        SpDic = 0
        Dic2 = ""
        YA1 = ""
        Dim W As Long
        Dim List1li As Integer = -1
        Dim q As String = ""
        ' Without byfonts the output is built by inserting at the caret, so the box is emptied
        ' first; with byfonts its Text is replaced once at the end.
        If byfonts = False Then RichTextBox2.Text = ""
        Dim key As String = ""
        Dim ShareString As String
        Dim ShareString2 As String = ""
        For Each ShareString In RichTextBox1.Lines
            ' A line that begins with ن is copied without conversion, with every ن in it removed,
            ' not only the first.
            If ShareString.Substring(0, 1) = "ن" Then
                tr2 = ShareString.Replace("ن", "")

            Else
                ' The added space is a delimiter from ndy, so the last word of the line is flushed
                ' like any other word.
                ShareString = ShareString & " "

                'replace
                ShareString = ShareString.Replace("iyy", "i")
                ' An apostrophe after a space is split off as a word of its own. The following
                ' word's first letter then gets index 0 and its word-initial forms, and the
                ' apostrophe stays out of the prefix keys.
                ShareString = ShareString.Replace(" '", " ' ")
                ' ASCII question mark, comma and semicolon become their Arabic-script forms. All
                ' of them are in ndy, so they pass through as delimiters.
                ShareString = ShareString.Replace("?", "؟")
                ShareString = ShareString.Replace(",", "،")
                ShareString = ShareString.Replace(";", "؛")
                ' Each character either extends the word in Dic2 or, if it is in ndy, ends the
                ' word. The word is then converted into TArj, and TArj plus the delimiter go into
                ' tr2.
                For W = 0 To ShareString.Length - 1
                    h = ShareString.Substring(W, 1)
                    ' deyish is reset for each character because TavizVb2 only sets it for words
                    ' longer than three letters. Shorter words therefore see 0, which turns the
                    ' deyish rules off.
                    deyish = 0
                    If ndy.IndexOf(h) = -1 Then
                        Dic2 = Dic2 & h
                    Else

                        ' Word cases, tested in order: a blank word (only the delimiter is
                        ' copied), a whole-word entry in ListBox4, a word starting with م, and the
                        ' general prefix lookup.
                        If Dic2.Trim = "" Then
                        ElseIf Form1.ListBox4.FindString("[" & Dic2 & "]") > -1 Then
                            ' FindString finds the first item that starts with "[word]", ignoring
                            ' case, so the closing bracket makes this a whole-key match. For an
                            ' item "[key]=a:b:c:d" this takes b.
                            TArj = Form1.ListBox4.Items(Form1.ListBox4.FindString("[" & Dic2 & "]")).ToString.Split("=")(1).Split(":")(1)
                        ElseIf Dic2.Substring(0, 1) = "م" Then
                            ' A word starting with م is written through untouched, with every م in
                            ' it removed.
                            Dic2 = Dic2.Replace("م", "")
                            TArj = TArj & Dic2

                        Else
                            ' Replace in TavizVb2 is case-sensitive, so the word is lowered first
                            ' for its patterns, and for the list keys, to apply.
                            Dic2 = Dic2.ToLower

                            ' SpDicEnd is taken before TavizVb2, which can insert the invisible
                            ' character. One insertion makes the last index SpDicEnd + 1, which is
                            ' why WordSe also treats SpDic = SpDicEnd + 1 as word-final. For
                            ' example "gəliyik" has SpDicEnd 6 but comes back 8 characters long.
                            SpDicEnd = Dic2.Length - 1
                            ' TavizVb2 also sets deyish to the index of the first invisible
                            ' character it leaves, or to -1.
                            Dic2 = TavizVb2(Dic2)
                            Dim tn As Integer
                            ' Each prefix Dic1 of the word is tried in turn. A later, longer match
                            ' overwrites TArj, so the longest matching prefix wins and only the
                            ' letters after it keep their WordSe output.
                            For tn = 0 To Dic2.Length - 1
                                SpDic = tn
                                e = Dic2.Substring(tn, 1)
                                Dic1 = Dic2.Substring(0, tn + 1)

                                ' Prefixes of one or two letters are never looked up, so those
                                ' letters always go through WordSe.
                                If Dic1.Length > 2 Then


                                    ' The list depends on prefix length: 3 or 4 letters use List1,
                                    ' 5 or 6 use List2, 7 or more use list3. For example "kitab"
                                    ' has length 5, and 5 - 3 = 2 sends it to List2.
                                    Select Case Dic1.Length - 3
                                        Case 0, 1
                                            ' The invisible character is dropped from the key, so
                                            ' words split by TavizVb2 still match their entries.
                                            List1li = List1.FindString("[" & Dic1.Replace("‌", "") & "]")


                                        Case 2, 3
                                            List1li = List2.FindString("[" & Dic1.Replace("‌", "") & "]")

                                        Case Else
                                            List1li = list3.FindString("[" & Dic1.Replace("‌", "") & "]")
                                    End Select

                                End If

                                ' List1li is -1 here both when the prefix was too short and when
                                ' FindString found nothing, since each lookup overwrites it.
                                If List1li > -1 Then
                                    Select Case Dic1.Length - 3
                                        Case 0, 1
                                            ' A match replaces TArj instead of extending it:
                                            ' column 0 of the value is the whole output for the
                                            ' prefix.
                                            TArj = List1.Items(List1li).ToString.Split("=")(1).Split(":")(0)
                                        Case 2, 3
                                            TArj = List2.Items(List1li).ToString.Split("=")(1).Split(":")(0)
                                        Case Else
                                            TArj = list3.Items(List1li).ToString.Split("=")(1).Split(":")(0)
                                    End Select

                                    ' After TavizVb2 split the word (deyish > 0), a prefix that
                                    ' maps to the same text as the previous match gets the
                                    ' invisible character appended.
                                    If deyish > 0 Then
                                        If ShareString2 = TArj Then TArj = TArj & "‌"
                                    End If
                                    ' A match ending at ə, in a word that TavizVb2 did not split
                                    ' (deyish -1), also gets the invisible character appended.
                                    If e = "ə" Then
                                        If deyish = -1 Then TArj = TArj & "‌"

                                    End If
                                    ' Keeps this match's output for the comparison above; it is
                                    ' reset for each word.
                                    ShareString2 = TArj
                                Else
                                    ' With no entry for this prefix, the letter is mapped by
                                    ' WordSe, which reads SpDic, SpDicEnd, Dic2 and YA1, and the
                                    ' result is appended.
                                    key = WordSe(e)
                                    TArj = TArj & key
                                    ' YA1 only moves on unmatched letters, so after a match it
                                    ' still holds the last letter WordSe saw.
                                    YA1 = e
                                End If

                            Next tn
                            e = ""
                        End If

                        ' The delimiter that ended the word follows its output. All word state is
                        ' then reset, so the next word starts from index 0.
                        tr2 = tr2 & TArj & h
                        TArj = ""
                        Dic1 = ""
                        Dic2 = ""
                        SpDic = 0
                        ShareString2 = ""
                        List1li = -1
                    End If
                Next W

            End If
            ' byfonts True collects the lines with CRLF between them and writes them at once,
            ' without fonts. DoEvents lets the window repaint and the bar move during long runs.
            If byfonts Then
                ToolStripProgressBar1.Value = ToolStripProgressBar1.Value + 1
                ln = ln & q & tr2
                q = vbCrLf
                System.Windows.Forms.Application.DoEvents()
            Else

                ' Putting the caret at the start of source line i makes SelectionFont the font
                ' there, and that font is applied to the text inserted into RichTextBox2. i counts
                ' every line, ن lines included, so it stays aligned with RichTextBox1.
                RichTextBox1.SelectionStart = RichTextBox1.GetFirstCharIndexFromLine(i)
                System.Windows.Forms.Application.DoEvents()
                RichTextBox2.SelectionFont = RichTextBox1.SelectionFont
                ' The converted line and a CRLF are inserted at RichTextBox2's caret.
                RichTextBox2.SelectedText = tr2 & vbCrLf
                i += 1
            End If
            tr2 = ""
        Next
        ToolStripProgressBar1.Value = 0
        If byfonts = True Then


            ' Only the byfonts path fills the box here; the other path already inserted every
            ' line.
            RichTextBox2.Text = ln
        End If
    End Sub
    ''' <summary>
    ''' Converts a string from Latin to Arabic script with Knormal's general word path and returns
    ''' it. The whole input is lowered and Cyrillic е is taken as Latin e. There is no ن-line,
    ''' ListBox4 or م handling. Lookups always use Form1.ListBox1 to ListBox3 with column 0, and
    ''' WordSe maps the rest. Line breaks are in ndy, so they pass through as delimiters.
    ''' </summary>
    Public Function KnormalByText(ByVal g As String) As String

        On Error Resume Next
        tr2 = ""
        f2li = ""
        TArj = ""



        YA1 = ""
        Dic1 = ""
        SpDic = 0
        Dic2 = ""
        YA1 = ""
        nfli = -1
        ' The trailing space flushes the last word. ToLower here covers the whole text, so the
        ' Replace calls below work on lowercase text.
        g = g.ToLower & " "

        'replace
        g = g.Replace("е", "e")
        g = g.Replace("Е", "e")
        g = g.Replace("iyy", "i")
        g = g.Replace(" '", " ' ")
        g = g.Replace("?", "؟")
        g = g.Replace(",", "،")
        g = g.Replace(";", "؛")
        For l As Integer = 0 To g.Length - 1

            fli = g.Substring(l, 1)
            deyish = 0
            If ndy.IndexOf(fli) = -1 Then
                Dic2 = Dic2 & fli
            Else
                If Dic2.Trim = "" Then
                Else

                    SpDicEnd = Dic2.Length - 1

                    'Create Dic2
                    Dic2 = TavizVb2(Dic2)

                    Dim tn As Integer
                    For tn = 0 To Dic2.Length - 1
                        SpDic = tn
                        f2li = Dic2.Substring(tn, 1)
                        Dic1 = Dic2.Substring(0, tn + 1)

                        If Dic1.Length > 2 Then

                            nfli = Form1.ListBox1.FindString("[" & Dic1.Replace("‌", "") & "]")
                            ' The list is chosen by prefix length as in Knormal: 3 or 4 letters
                            ' use ListBox1, 5 or 6 ListBox2, 7 or more ListBox3.
                            Select Case Dic1.Length - 3
                                Case 0, 1
                                    nfli = Form1.ListBox1.FindString("[" & Dic1.Replace("‌", "") & "]")
                                Case 2, 3
                                    nfli = Form1.ListBox2.FindString("[" & Dic1.Replace("‌", "") & "]")
                                Case Else
                                    nfli = Form1.ListBox3.FindString("[" & Dic1.Replace("‌", "") & "]")
                            End Select

                        End If


                        If nfli > -1 Then
                            Select Case Dic1.Length - 3
                                Case 0, 1
                                    TArj = Form1.ListBox1.Items(nfli).ToString.Split("=")(1).Split(":")(0)
                                Case 2, 3
                                    TArj = Form1.ListBox2.Items(nfli).ToString.Split("=")(1).Split(":")(0)
                                Case Else
                                    TArj = Form1.ListBox3.Items(nfli).ToString.Split("=")(1).Split(":")(0)
                            End Select
                            If deyish > 0 Then
                                ' dic3 does the job of Knormal's ShareString2: it holds the
                                ' previous match's output within this word.
                                If dic3 = TArj Then TArj = TArj & "‌"
                            End If

                            If f2li = "ə" Then
                                If deyish = -1 Then TArj = TArj & "‌"
                            End If
                            dic3 = TArj
                        Else
                            g2li = WordSe(f2li)

                            TArj = TArj & g2li
                            YA1 = f2li
                        End If

                    Next tn
                    f2li = ""
                End If

                ' The word's output and its delimiter are appended, and the word state is reset
                ' for the next word.
                tr2 = tr2 & TArj & fli
                TArj = ""
                Dic1 = ""
                Dic2 = ""
                SpDic = 0
                dic3 = ""

                nfli = -1
            End If
        Next l

        ' The result keeps every delimiter, including the space added at the start, so it ends
        ' with one extra space.
        Return tr2
    End Function
    ''' <summary>
    ''' Same conversion as KnormalByText, except that every prefix of three or more letters is
    ''' looked up in Form1.ListBox1 alone and takes column 2 of the item, and unmatched letters go
    ''' through WordSe4.
    ''' </summary>
    Public Function KnorGontByText(ByVal g As String) As String

        On Error Resume Next
        tr2 = ""
        f2li = ""
        TArj = ""
        YA1 = ""
        Dic1 = ""
        SpDic = 0
        Dic2 = ""
        YA1 = ""
        nfli = -1
        g = g.ToLower & " "

        'replace
        g = g.Replace("е", "e")
        g = g.Replace("Е", "e")
        g = g.Replace("iyy", "i")
        g = g.Replace(" '", " ' ")
        g = g.Replace("?", "؟")
        g = g.Replace(",", "،")
        g = g.Replace(";", "؛")
        For l As Integer = 0 To g.Length - 1

            fli = g.Substring(l, 1)
            deyish = 0
            If ndy.IndexOf(fli) = -1 Then
                Dic2 = Dic2 & fli
            Else
                If Dic2.Trim = "" Then
                Else

                    SpDicEnd = Dic2.Length - 1

                    'Create Dic2
                    Dic2 = TavizVb2(Dic2)

                    Dim tn As Integer
                    For tn = 0 To Dic2.Length - 1
                        SpDic = tn
                        f2li = Dic2.Substring(tn, 1)
                        Dic1 = Dic2.Substring(0, tn + 1)

                        If Dic1.Length > 2 Then

                            nfli = Form1.ListBox1.FindString("[" & Dic1.Replace("‌", "") & "]")

                        End If


                        If nfli > -1 Then
                            ' Column 2: for an item "[key]=a:b:c" this is c.
                            TArj = Form1.ListBox1.Items(nfli).ToString.Split("=")(1).Split(":")(2)

                            If deyish > 0 Then
                                If dic3 = TArj Then TArj = TArj & "‌"
                            End If

                            If f2li = "ə" Then
                                If deyish = -1 Then TArj = TArj & "‌"
                            End If
                            dic3 = TArj
                        Else
                            g2li = WordSe4(f2li)

                            TArj = TArj & g2li
                            YA1 = f2li
                        End If

                    Next tn
                    f2li = ""
                End If

                tr2 = tr2 & TArj & fli
                TArj = ""
                Dic1 = ""
                Dic2 = ""
                SpDic = 0
                dic3 = ""

                nfli = -1
            End If
        Next l

        Return tr2
    End Function
    ''' <summary>
    ''' Converts a string from Arabic to Latin script and returns it. For each word it strips known
    ''' endings using Form1.ListBox5, looks up prefixes of three or more letters of what is left in
    ''' the given listbox, and maps the other letters with ErebceLaince. The Latin text of the
    ''' endings is then appended. inceqalin starts from getqalin and is reset by each dictionary
    ''' match.
    ''' </summary>
    Public Function Erebcelatincebytetrx(ByVal g As String, ByVal listbox1 As ListBox) As String



        On Error Resume Next
        tr2 = ""
        f2li = ""
        TArj = ""

        YA1 = ""
        Dic1 = ""
        SpDic = 0
        Dic2 = ""
        YA1 = ""
        nfli = -1
        inceqalin = False

        ' There is no lowering or punctuation mapping here; only the trailing space is added to
        ' flush the last word.
        g = g & " "

        For l As Integer = 0 To g.Length - 1

            fli = g.Substring(l, 1)

            If ndy.IndexOf(fli) = -1 Then
                Dic2 = Dic2 & fli
            Else
                If Dic2.Trim = "" Then
                Else
                    ' t2 collects this word's endings and starts empty for each word.
                    t2 = ""
                    SpDicEnd = Dic2.Length - 1
                    'Create Dic2

                    inceqalin = getqalin(Dic2)

                    ' Endings are stripped only from words longer than two letters: first the last
                    ' two letters; then the last four if more than three remain; then the last two
                    ' again if more than two remain. For example, a 9-letter word that loses a
                    ' 2-letter ending leaves 7. If its last four letters also match, 3 remain and
                    ' t2 holds the 4-letter ending's text followed by the 2-letter one's.
                    If Dic2.Length > 2 Then
                        t1 = Dic2
                        e1 = t1.Substring(t1.Length - 2, 2).Trim
                        f1 = Form1.ListBox5.FindString("[" & e1 & "]")
                        If f1 <> -1 Then
                            t2 = Form1.ListBox5.Items(f1).ToString.Split("=")(1)
                            t1 = t1.Substring(0, t1.Length - 2)

                        End If
                        If t1.Length > 3 Then
                            e1 = t1.Substring(t1.Length - 4, 4).Trim
                            f1 = Form1.ListBox5.FindString("[" & e1 & "]")
                            If f1 <> -1 Then
                                t2 = Form1.ListBox5.Items(f1).ToString.Split("=")(1) & t2
                                t1 = t1.Substring(0, t1.Length - 4)
                            End If
                        End If
                        If t1.Length > 2 Then
                            e1 = t1.Substring(t1.Length - 2, 2).Trim
                            f1 = Form1.ListBox5.FindString("[" & e1 & "]")
                            If f1 <> -1 Then
                                t2 = Form1.ListBox5.Items(f1).ToString.Split("=")(1) & t2
                                t1 = t1.Substring(0, t1.Length - 2)
                            End If
                        End If
                        ' The remaining stem becomes the word for the letter loop. SpDicEnd is
                        ' recomputed so the word-final rules apply to the stem's last letter.
                        Dic2 = t1
                        SpDicEnd = Dic2.Length - 1
                    End If

                    Dim tn As Integer
                    For tn = 0 To Dic2.Length - 1
                        SpDic = tn
                        f2li = Dic2.Substring(tn, 1)
                        Dic1 = Dic2.Substring(0, tn + 1)

                        If Dic1.Length > 2 Then

                            ' Here one list serves all prefix lengths, and the invisible character
                            ' is not removed from the key.
                            nfli = listbox1.FindString("[" & Dic1 & "]")

                        End If


                        If nfli > -1 Then
                            ' TArj takes the text between the first "=" and any second one in the
                            ' item.
                            StrListTap = listbox1.Items(nfli).ToString
                            TArj = StrListTap.Split("=")(1)

                            StrListTap = StrListTap.Split("=")(1)


                            ' The vowel class is reset from the matched Latin text. If the last of
                            ' chrince's letters comes after the last of chrQalin's, inceqalin is
                            ' False; otherwise it is True, which includes text that has neither.
                            If StrListTap.LastIndexOfAny(chrince) > StrListTap.LastIndexOfAny(chrQalin) Then
                                inceqalin = False
                            Else
                                inceqalin = True
                            End If


                        Else
                            ' ErebceLaince reads SpDic, SpDicEnd, Dic2, YA1 and TArj. It may
                            ' rewrite TArj before this append, and it sets YA1 to its result.
                            g2li = ErebceLaince(f2li)

                            TArj = TArj & g2li

                        End If

                    Next tn
                    ' The endings stripped earlier are added after the stem's output.
                    TArj = TArj & t2
                    f2li = ""
                End If


                tr2 = tr2 & TArj & fli
                TArj = ""
                Dic1 = ""
                Dic2 = ""

                SpDic = 0

                dic3 = ""

                nfli = -1
            End If
        Next l

        Return tr2

    End Function
    ''' <summary>
    ''' Joins the listed Arabic-script suffixes, written as separate words, to the word before them
    ''' by turning the space in front of each into the invisible character. A pattern needs a space
    ''' on both sides, so callers add a trailing space first, and a suffix at the very start of the
    ''' text stays apart. Each Replace scans left to right without overlap, so in " لر لر " only the
    ''' first is joined, because the first match used the shared space.
    ''' </summary>
    Public Function cemlesoz(ByVal g As String) As String
        On Error Resume Next
        g = g.Replace(" مه ", "‌مه ")

        g = g.Replace(" لر ", "‌لر ")
        g = g.Replace(" لار ", "‌لار ")
        g = g.Replace(" میش ", "‌میش ")
        g = g.Replace(" دن ", "‌دن ")
        g = g.Replace(" لشمک ", "‌لشمک ")
        g = g.Replace(" سک ", "‌سک ")
        g = g.Replace(" لاری ", "‌لاری ")
        g = g.Replace(" لاریم ", "‌لاریم ")
        g = g.Replace(" لاردان ", "‌لاردان ")
        g = g.Replace(" لاریز ", "‌لاریز ")
        g = g.Replace(" لارین ", "‌لارین ")
        g = g.Replace(" لاریمیزدان ", "‌لاریمیزدان ")
        g = g.Replace(" ییب ", "‌ییب ")
        g = g.Replace(" ین ", "‌ین ")
        g = g.Replace(" یین ", "‌یین ")
        g = g.Replace(" لره ", "‌لره ")
        g = g.Replace(" لریمیزده ", "‌لریمیزده ")
        g = g.Replace(" لردن ", "‌لردن ")
        g = g.Replace(" لری ", "‌لری ")
        g = g.Replace(" میشدی ", "‌میشدی ")
        ' This pattern has no leading space, so it also matches at the end of a longer word and
        ' puts the invisible character in front of it.
        g = g.Replace("میشمیش ", "‌میشمیش ")
        g = g.Replace(" یه ", "‌یه ")
        g = g.Replace(" دی ", "‌دی ")
        ' A suffix joined after a period is moved ahead of the period: ".دی " becomes the
        ' invisible character, the suffix and then the period.
        g = g.Replace(".دی ", "‌دی.")
        g = g.Replace("ه سن ", "ه‌سن ")
        g = g.Replace("ه سن.", "ه‌سن. ")
        g = g.Replace(" نی ", "‌نی ")
        g = g.Replace(" سی ", "‌سی ")
        g = g.Replace(" لی ", "‌لی ")
        g = g.Replace(" میش ", "‌میش ")
        g = g.Replace(" ییم ", "‌ییم ")
        g = g.Replace(" له ", "‌له ")
        g = g.Replace(" چی ", "‌چی ")
        g = g.Replace(" رم ", "‌رم ")
        g = g.Replace(" مکده ", "‌مکده ")
        g = g.Replace(" یم ", "‌یم ")
        g = g.Replace(" سین ", "‌سین ")
        g = g.Replace(" سینده ", "‌سینده ")
        g = g.Replace(" لیق ", "‌لیق ")
        g = g.Replace(" ر ", "‌ر ")
        g = g.Replace(" م ", "‌م ")
        g = g.Replace(" دير ", "‌دير ")
        g = g.Replace(" دیر ", "‌دیر ")



        ' The result goes back to the caller's line, where the joined suffixes are now inside
        ' words because the invisible character is not in ndy.
        Return g
    End Function
    ''' <summary>
    ''' Converts each line of RichTextBox2 from Arabic to Latin script into RichTextBox1, the
    ''' reverse direction of Knormal. Punctuation is mapped to ASCII and cemlesoz joins loose
    ''' suffixes first. Each word has endings stripped through Form1.ListBox5. Its prefixes of two
    ''' or more letters are then looked up in seven length-based lists, and the other letters are
    ''' mapped by ErebceLaince. The Latin text of the endings is appended after the stem's output.
    ''' </summary>
    Public Sub ErebceKoormal(ByVal RichTextBox1 As System.Windows.Forms.RichTextBox, _
         ByVal RichTextBox2 As System.Windows.Forms.RichTextBox, _
         ByVal ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar, _
         ByVal byfonts As Boolean, _
         ByVal List1 As System.Windows.Forms.ListBox, _
         ByVal List2 As System.Windows.Forms.ListBox, _
         ByVal List3 As System.Windows.Forms.ListBox, _
         ByVal list4 As System.Windows.Forms.ListBox, _
             ByVal list5 As System.Windows.Forms.ListBox, _
             ByVal list6 As System.Windows.Forms.ListBox, _
             ByVal list7 As System.Windows.Forms.ListBox)

        On Error Resume Next


        RichTextBox2.SelectionStart = 0

        tr2 = ""

        Dim e As String
        Dim n, r As String

        TArj = ""
        Dim i As Integer = 0
        ToolStripProgressBar1.Visible = True
        ' The bar counts the lines of the source box, RichTextBox2.
        ToolStripProgressBar1.Maximum = RichTextBox2.Lines.Length
        ToolStripProgressBar1.Value = 0
        YA1 = ""
        Dic1 = ""
        SpDic = 0
        Dic2 = ""
        YA1 = ""
        Dim W As Long
        Dim List1li As Integer = -1
        Dim q As String = ""
        Dim r2 As String = ""
        If byfonts = False Then RichTextBox1.Text = ""
        Dim ShareString As String
        inceqalin = False

        For Each ShareString In RichTextBox2.Lines
            ShareString += " "

            'replace
            ShareString = ShareString.Replace(" '", " ' ")
            ' Arabic-script punctuation becomes ASCII. All of it is in ndy, so it passes through
            ' as delimiters.
            ShareString = ShareString.Replace("؟", "?")
            ShareString = ShareString.Replace("،", ",")
            ShareString = ShareString.Replace("؛", ";")
            ' After cemlesoz a joined suffix belongs to the word. ErebceLaince reads ه before the
            ' invisible character as ə and maps the invisible character itself to nothing.
            ShareString = cemlesoz(ShareString)


            For W = 0 To ShareString.Length - 1
                e = ShareString.Substring(W, 1)
                deyish = 0
                ' IndexOfAny takes the one-character string as a character array, so this tests
                ' whether e is one of the ndy delimiters.
                If ndy.IndexOfAny(e) = -1 Then
                    Dic2 = Dic2 & e
                Else

                    If Dic2.Trim = "" Then
                    Else
                        t2 = ""
                        SpDicEnd = Dic2.Length - 1
                        ' getqalin sets the starting vowel class for the word; dictionary matches
                        ' below can change it.
                        inceqalin = getqalin(Dic2)

                        ' Ending steps, for words longer than two letters: strip the last 2. If
                        ' more than 3 remain, try the last 4, and if more than 5 still remain, try
                        ' the last 5 and then the last 3. Finally, if more than 2 remain, try the
                        ' last 2. For example, a 12-letter word losing 2 and then 4 leaves 6,
                        ' which is over 5, so a 5-letter ending is tried; if it matches, 1 letter
                        ' is left.
                        If Dic2.Length > 2 Then
                            ' YA1 is emptied only for words longer than two letters; a shorter
                            ' word starts with YA1 still holding the previous word's last output.
                            YA1 = ""
                            t1 = Dic2
                            e1 = t1.Substring(t1.Length - 2, 2).Trim
                            f1 = Form1.ListBox5.FindString("[" & e1 & "]")
                            If f1 <> -1 Then
                                t2 = Form1.ListBox5.Items(f1).ToString.Split("=")(1)
                                t1 = t1.Substring(0, t1.Length - 2)
                            End If
                            If t1.Length > 3 Then
                                e1 = t1.Substring(t1.Length - 4, 4).Trim
                                f1 = Form1.ListBox5.FindString("[" & e1 & "]")
                                If f1 <> -1 Then
                                    t2 = Form1.ListBox5.Items(f1).ToString.Split("=")(1) & t2
                                    t1 = t1.Substring(0, t1.Length - 4)
                                End If
                                If t1.Length > 5 Then
                                    e1 = t1.Substring(t1.Length - 5, 5).Trim
                                    f1 = Form1.ListBox5.FindString("[" & e1 & "]")
                                    If f1 <> -1 Then
                                        t2 = Form1.ListBox5.Items(f1).ToString.Split("=")(1) & t2
                                        t1 = t1.Substring(0, t1.Length - 5)
                                    End If
                                End If
                                If t1.Length > 5 Then
                                    e1 = t1.Substring(t1.Length - 3, 3).Trim
                                    f1 = Form1.ListBox5.FindString("[" & e1 & "]")
                                    If f1 <> -1 Then
                                        t2 = Form1.ListBox5.Items(f1).ToString.Split("=")(1) & t2
                                        t1 = t1.Substring(0, t1.Length - 3)
                                    End If
                                End If
                            End If
                            If t1.Length > 2 Then
                                e1 = t1.Substring(t1.Length - 2, 2).Trim
                                f1 = Form1.ListBox5.FindString("[" & e1 & "]")
                                If f1 <> -1 Then
                                    t2 = Form1.ListBox5.Items(f1).ToString.Split("=")(1) & t2
                                    t1 = t1.Substring(0, t1.Length - 2)
                                End If
                            End If
                            ' A stem cut down to one letter that is not in Eerebsesler, followed
                            ' by endings whose Latin text starts with a consonant, gets ə in front
                            ' of the endings. For example, a stem ب with ending text "lar" makes
                            ' t2 "əlar".
                            If t2 <> "" And t1.Length = 1 Then
                                If t1.Substring(0, 1).IndexOfAny(Eerebsesler) = -1 And t2.Substring(0, 1).IndexOfAny(sesliler.ToCharArray) = -1 Then t2 = "ə" & t2
                            End If

                            Dic2 = t1
                        End If
                        ' Recomputed so the last letter of the stem counts as word-final for
                        ' ErebceLaince.
                        SpDicEnd = Dic2.Length - 1

                        Dim tn As Integer
                        For tn = 0 To Dic2.Length - 1
                            r = Dic2.Substring(tn, 1)
                            Dic1 = Dic2.Substring(0, tn + 1)
                            ' Prefixes of two or more letters are looked up; a single first letter
                            ' goes straight to ErebceLaince.
                            If Dic1.Length > 1 Then

                                ' The list depends on prefix length: 2 uses List1, 3 List2, 4
                                ' List3, 5 list4, 6 list5, 7 or 8 list6, 9 or more list7. For
                                ' example, an 8-letter prefix gives 8 - 2 = 6 and is looked up in
                                ' list6.
                                Select Case Dic1.Length - 2
                                    Case 0
                                        List1li = List1.FindString("[" & Dic1 & "]")

                                    Case 1
                                        List1li = List2.FindString("[" & Dic1 & "]")

                                    Case 2

                                        List1li = List3.FindString("[" & Dic1 & "]")

                                    Case 3

                                        List1li = list4.FindString("[" & Dic1 & "]")


                                    Case 4

                                        List1li = list5.FindString("[" & Dic1 & "]")

                                    Case 5, 6

                                        List1li = list6.FindString("[" & Dic1 & "]")

                                    Case Else

                                        List1li = list7.FindString("[" & Dic1 & "]")

                                End Select
                            End If
                            ' The same length switch fetches the item from the list that produced
                            ' List1li.
                            If List1li > -1 Then
                                Select Case Dic1.Length - 2
                                    Case 0

                                        StrListTap = List1.Items(List1li).ToString

                                    Case 1
                                        StrListTap = List2.Items(List1li).ToString

                                    Case 2
                                        StrListTap = List3.Items(List1li).ToString

                                    Case 3
                                        StrListTap = list4.Items(List1li).ToString

                                    Case 4
                                        StrListTap = list5.Items(List1li).ToString

                                    Case 5, 6
                                        StrListTap = list6.Items(List1li).ToString

                                    Case Else
                                        StrListTap = list7.Items(List1li).ToString
                                End Select
                                ' YA1 becomes the last character of the whole item text, which
                                ' then serves as the previous output for ErebceLaince on the next
                                ' letter.
                                YA1 = StrListTap.Substring(StrListTap.Length - 1)

                                ' TArj is replaced by the value after the first "=", so the
                                ' longest matching prefix wins and ErebceLaince appends the
                                ' letters after it.
                                TArj = StrListTap.Split("=")(1)

                                StrListTap = StrListTap.Split("=")(1)

                                ' The vowel class is reset from the last chrince and chrQalin
                                ' letters of the value, as in Erebcelatincebytetrx.
                                If StrListTap.LastIndexOfAny(chrince) > StrListTap.LastIndexOfAny(chrQalin) Then
                                    inceqalin = False
                                Else
                                    inceqalin = True
                                End If

                            Else
                                ' SpDic is set only on this path because only ErebceLaince reads
                                ' it. ErebceLaince may add ə to TArj before this letter's output
                                ' is appended.
                                SpDic = tn
                                n = ErebceLaince(r)
                                TArj = TArj & n

                            End If


                        Next tn
                        ' Cleared so the next word's first lookup does not see this word's match.
                        List1li = -1

                        ' The Latin text of the stripped endings goes after the stem's output, and
                        ' r and t2 are cleared for the next word.
                        TArj = TArj & t2
                        r = ""
                        t2 = ""
                    End If
                    ' The delimiter that ended the word is copied after its output.
                    tr2 = tr2 & TArj & e
                    TArj = ""
                    Dic1 = ""
                    Dic2 = ""
                    SpDic = 0

                    List1li = -1
                End If
            Next W

            If byfonts Then
                ToolStripProgressBar1.Value = ToolStripProgressBar1.Value + 1
                r2 = r2 & q & tr2
                q = vbCrLf
                System.Windows.Forms.Application.DoEvents()
            Else

                ' Source and target are swapped relative to Knormal: the font is read at line i of
                ' RichTextBox2 and applied to the text inserted into RichTextBox1.
                RichTextBox2.SelectionStart = RichTextBox2.GetFirstCharIndexFromLine(i)
                System.Windows.Forms.Application.DoEvents()
                RichTextBox1.SelectionFont = RichTextBox2.SelectionFont
                RichTextBox1.SelectedText = tr2 & vbCrLf
                i += 1
            End If
            tr2 = ""
        Next
        ToolStripProgressBar1.Value = 0
        ' Only the byfonts path fills the box here; the other path already inserted every line.
        If byfonts = True Then RichTextBox1.Text = r2
    End Sub


    ''' <summary>
    ''' String version of ErebceKoormal. It applies the same steps to each piece of
    ''' Split(Intext, vbCrLf), joins the results with CRLF and returns them. The ListBox parameters
    ''' play the same roles as in ErebceKoormal.
    ''' </summary>
    Public Function ErebceKoormalByTetx(ByVal Intext As String, _
     ByVal List1 As System.Windows.Forms.ListBox, _
     ByVal List2 As System.Windows.Forms.ListBox, _
     ByVal List3 As System.Windows.Forms.ListBox, _
     ByVal list4 As System.Windows.Forms.ListBox, _
         ByVal list5 As System.Windows.Forms.ListBox, _
         ByVal list6 As System.Windows.Forms.ListBox, _
         ByVal list7 As System.Windows.Forms.ListBox) As String

        On Error Resume Next
        tr2 = ""

        Dim e As String
        Dim n, r As String

        TArj = ""

        YA1 = ""
        Dic1 = ""
        SpDic = 0
        Dic2 = ""
        YA1 = ""
        Dim W As Long
        Dim List1li As Integer = -1
        Dim q As String = ""
        Dim r2 As String = ""
        Dim ShareString As String
        inceqalin = False
        ' Splitting is on CRLF only. A lone CR or LF stays inside a piece, where ndy treats it as
        ' a delimiter and copies it through.
        For Each ShareString In Split(Intext, vbCrLf)
            ShareString += " "

            'replace
            ShareString = ShareString.Replace(" '", " ' ")
            ShareString = ShareString.Replace("؟", "?")
            ShareString = ShareString.Replace("،", ",")
            ShareString = ShareString.Replace("؛", ";")
            ShareString = cemlesoz(ShareString)


            For W = 0 To ShareString.Length - 1
                e = ShareString.Substring(W, 1)
                deyish = 0
                If ndy.IndexOfAny(e) = -1 Then
                    Dic2 = Dic2 & e
                Else
                    If Dic2.Trim = "" Then
                    Else
                        t2 = ""
                        SpDicEnd = Dic2.Length - 1
                        inceqalin = getqalin(Dic2)
                        If Dic2.Length > 2 Then
                            YA1 = ""
                            t1 = Dic2
                            e1 = t1.Substring(t1.Length - 2, 2).Trim
                            f1 = Form1.ListBox5.FindString("[" & e1 & "]")
                            If f1 <> -1 Then
                                t2 = Form1.ListBox5.Items(f1).ToString.Split("=")(1)
                                t1 = t1.Substring(0, t1.Length - 2)
                            End If
                            If t1.Length > 3 Then
                                e1 = t1.Substring(t1.Length - 4, 4).Trim
                                f1 = Form1.ListBox5.FindString("[" & e1 & "]")
                                If f1 <> -1 Then
                                    t2 = Form1.ListBox5.Items(f1).ToString.Split("=")(1) & t2
                                    t1 = t1.Substring(0, t1.Length - 4)
                                End If
                                If t1.Length > 5 Then
                                    e1 = t1.Substring(t1.Length - 5, 5).Trim
                                    f1 = Form1.ListBox5.FindString("[" & e1 & "]")
                                    If f1 <> -1 Then
                                        t2 = Form1.ListBox5.Items(f1).ToString.Split("=")(1) & t2
                                        t1 = t1.Substring(0, t1.Length - 5)
                                    End If
                                End If
                                If t1.Length > 5 Then
                                    e1 = t1.Substring(t1.Length - 3, 3).Trim
                                    f1 = Form1.ListBox5.FindString("[" & e1 & "]")
                                    If f1 <> -1 Then
                                        t2 = Form1.ListBox5.Items(f1).ToString.Split("=")(1) & t2
                                        t1 = t1.Substring(0, t1.Length - 3)
                                    End If
                                End If
                            End If
                            If t1.Length > 2 Then
                                e1 = t1.Substring(t1.Length - 2, 2).Trim
                                f1 = Form1.ListBox5.FindString("[" & e1 & "]")
                                If f1 <> -1 Then
                                    t2 = Form1.ListBox5.Items(f1).ToString.Split("=")(1) & t2
                                    t1 = t1.Substring(0, t1.Length - 2)
                                End If
                            End If
                            If t2 <> "" And t1.Length = 1 Then
                                If t1.Substring(0, 1).IndexOfAny(Eerebsesler) = -1 And t2.Substring(0, 1).IndexOfAny(sesliler.ToCharArray) = -1 Then t2 = "ə" & t2
                            End If

                            Dic2 = t1
                        End If
                        SpDicEnd = Dic2.Length - 1

                        Dim tn As Integer
                        For tn = 0 To Dic2.Length - 1
                            r = Dic2.Substring(tn, 1)
                            Dic1 = Dic2.Substring(0, tn + 1)
                            If Dic1.Length > 1 Then

                                Select Case Dic1.Length - 2
                                    Case 0
                                        List1li = List1.FindString("[" & Dic1 & "]")

                                    Case 1
                                        List1li = List2.FindString("[" & Dic1 & "]")

                                    Case 2

                                        List1li = List3.FindString("[" & Dic1 & "]")

                                    Case 3

                                        List1li = list4.FindString("[" & Dic1 & "]")


                                    Case 4

                                        List1li = list5.FindString("[" & Dic1 & "]")

                                    Case 5, 6

                                        List1li = list6.FindString("[" & Dic1 & "]")

                                    Case Else

                                        List1li = list7.FindString("[" & Dic1 & "]")

                                End Select
                            End If
                            If List1li > -1 Then
                                Select Case Dic1.Length - 2
                                    Case 0

                                        StrListTap = List1.Items(List1li).ToString

                                    Case 1
                                        StrListTap = List2.Items(List1li).ToString

                                    Case 2
                                        StrListTap = List3.Items(List1li).ToString

                                    Case 3
                                        StrListTap = list4.Items(List1li).ToString

                                    Case 4
                                        StrListTap = list5.Items(List1li).ToString

                                    Case 5, 6
                                        StrListTap = list6.Items(List1li).ToString

                                    Case Else
                                        StrListTap = list7.Items(List1li).ToString
                                End Select
                                YA1 = StrListTap.Substring(StrListTap.Length - 1)
                                TArj = StrListTap.Split("=")(1)
                                StrListTap = StrListTap.Split("=")(1)


                                If StrListTap.LastIndexOfAny(chrince) > StrListTap.LastIndexOfAny(chrQalin) Then
                                    inceqalin = False
                                Else
                                    inceqalin = True
                                End If
                            Else
                                SpDic = tn

                                n = ErebceLaince(r)
                                TArj = TArj & n

                            End If


                        Next tn
                        List1li = -1

                        TArj = TArj & t2
                        r = ""
                        t2 = ""
                    End If

                    tr2 = tr2 & TArj & e
                    TArj = ""
                    Dic1 = ""
                    Dic2 = ""
                    SpDic = 0

                    List1li = -1
                End If
            Next W


            ' Pieces are joined with CRLF, with none before the first, and each keeps the trailing
            ' space added above.
            r2 = r2 & q & tr2
            q = vbCrLf
            System.Windows.Forms.Application.DoEvents()
            tr2 = ""
        Next

        ' The whole converted text is returned; unlike ErebceKoormal, nothing is written to a
        ' control.
        Return r2
    End Function


    ''' <summary>
    ''' Converts RichTextBox2 from Arabic to Latin script into RichTextBox1 with the word steps of
    ''' ErebceKoormal. Only the preparation of each line differs, and the prefix lookups go through
    ''' Cl1, a copy of Dic1.
    ''' </summary>
    Public Sub ErebceKoStt(ByVal RichTextBox1 As System.Windows.Forms.RichTextBox, _
     ByVal RichTextBox2 As System.Windows.Forms.RichTextBox, _
     ByVal ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar, _
     ByVal byfonts As Boolean, _
     ByVal List1 As System.Windows.Forms.ListBox, _
     ByVal List2 As System.Windows.Forms.ListBox, _
     ByVal List3 As System.Windows.Forms.ListBox, _
         ByVal list4 As System.Windows.Forms.ListBox, _
             ByVal list5 As System.Windows.Forms.ListBox, _
             ByVal list6 As System.Windows.Forms.ListBox, _
             ByVal list7 As System.Windows.Forms.ListBox)

        On Error Resume Next


        RichTextBox2.SelectionStart = 0

        tr2 = ""

        Dim e As String
        Dim n, r As String

        TArj = ""
        Dim i As Integer = 0
        ToolStripProgressBar1.Visible = True
        ToolStripProgressBar1.Maximum = RichTextBox2.Lines.Length
        ToolStripProgressBar1.Value = 0
        YA1 = ""
        Dic1 = ""
        SpDic = 0
        Dic2 = ""
        YA1 = ""
        Dim W As Long
        Dim List1li As Integer = -1
        Dim q As String = ""
        Dim r2 As String = ""
        If byfonts = False Then RichTextBox1.Text = ""
        Dim ShareString As String
        inceqalin = False
        For Each ShareString In RichTextBox2.Lines
            ShareString += " "

            'replace
            ShareString = ShareString.Replace(" '", " ' ")
            ShareString = ShareString.Replace("؟", "?")
            ShareString = ShareString.Replace("،", ",")
            ' Unlike ErebceKoormal, ASCII ; becomes ؛ here. Both are in ndy, so either way the
            ' character is copied through as a delimiter.
            ShareString = ShareString.Replace(";", "؛")
            ' WordSe3 and WordSe4 write o as وْ. Turning that pair into a single o lets
            ' ErebceLaince's Case "o" return it and, after a word-initial ا, drop that carrier's
            ' output.
            ShareString = ShareString.Replace("وْ", "o")
            ShareString = cemlesoz(ShareString)


            For W = 0 To ShareString.Length - 1
                e = ShareString.Substring(W, 1)
                deyish = 0
                If ndy.IndexOfAny(e) = -1 Then
                    Dic2 = Dic2 & e
                Else

                    If Dic2.Trim = "" Then
                    Else
                        t2 = ""
                        SpDicEnd = Dic2.Length - 1
                        inceqalin = getqalin(Dic2)
                        If Dic2.Length > 2 Then
                            YA1 = ""
                            t1 = Dic2
                            e1 = t1.Substring(t1.Length - 2, 2).Trim
                            f1 = Form1.ListBox5.FindString("[" & e1 & "]")
                            If f1 <> -1 Then
                                t2 = Form1.ListBox5.Items(f1).ToString.Split("=")(1)
                                t1 = t1.Substring(0, t1.Length - 2)
                            End If
                            If t1.Length > 3 Then
                                e1 = t1.Substring(t1.Length - 4, 4).Trim
                                f1 = Form1.ListBox5.FindString("[" & e1 & "]")
                                If f1 <> -1 Then
                                    t2 = Form1.ListBox5.Items(f1).ToString.Split("=")(1) & t2
                                    t1 = t1.Substring(0, t1.Length - 4)
                                End If
                                If t1.Length > 5 Then
                                    e1 = t1.Substring(t1.Length - 5, 5).Trim
                                    f1 = Form1.ListBox5.FindString("[" & e1 & "]")
                                    If f1 <> -1 Then
                                        t2 = Form1.ListBox5.Items(f1).ToString.Split("=")(1) & t2
                                        t1 = t1.Substring(0, t1.Length - 5)
                                    End If
                                End If
                                If t1.Length > 5 Then
                                    e1 = t1.Substring(t1.Length - 3, 3).Trim
                                    f1 = Form1.ListBox5.FindString("[" & e1 & "]")
                                    If f1 <> -1 Then
                                        t2 = Form1.ListBox5.Items(f1).ToString.Split("=")(1) & t2
                                        t1 = t1.Substring(0, t1.Length - 3)
                                    End If
                                End If
                            End If
                            If t1.Length > 2 Then
                                e1 = t1.Substring(t1.Length - 2, 2).Trim
                                f1 = Form1.ListBox5.FindString("[" & e1 & "]")
                                If f1 <> -1 Then
                                    t2 = Form1.ListBox5.Items(f1).ToString.Split("=")(1) & t2
                                    t1 = t1.Substring(0, t1.Length - 2)
                                End If
                            End If
                            If t2 <> "" And t1.Length = 1 Then
                                If t1.Substring(0, 1).IndexOfAny(Eerebsesler) = -1 And t2.Substring(0, 1).IndexOfAny(sesliler.ToCharArray) = -1 Then t2 = "ə" & t2
                            End If

                            Dic2 = t1
                        End If
                        SpDicEnd = Dic2.Length - 1

                        Dim tn As Integer
                        For tn = 0 To Dic2.Length - 1
                            r = Dic2.Substring(tn, 1)
                            Dic1 = Dic2.Substring(0, tn + 1)
                            If Dic1.Length > 1 Then
                                ' Cl1 holds the prefix for the lookups; the item fetch below still
                                ' switches on Dic1, which has the same length.
                                Cl1 = Dic1
                                Select Case Cl1.Length - 2

                                    Case 0
                                        List1li = List1.FindString("[" & Cl1 & "]")

                                    Case 1
                                        List1li = List2.FindString("[" & Cl1 & "]")

                                    Case 2

                                        List1li = List3.FindString("[" & Cl1 & "]")

                                    Case 3

                                        List1li = list4.FindString("[" & Cl1 & "]")


                                    Case 4

                                        List1li = list5.FindString("[" & Cl1 & "]")

                                    Case 5, 6

                                        List1li = list6.FindString("[" & Cl1 & "]")

                                    Case Else

                                        List1li = list7.FindString("[" & Cl1 & "]")

                                End Select


                            End If
                            If List1li > -1 Then
                                Select Case Dic1.Length - 2
                                    Case 0

                                        StrListTap = List1.Items(List1li).ToString

                                    Case 1
                                        StrListTap = List2.Items(List1li).ToString

                                    Case 2
                                        StrListTap = List3.Items(List1li).ToString

                                    Case 3
                                        StrListTap = list4.Items(List1li).ToString

                                    Case 4
                                        StrListTap = list5.Items(List1li).ToString

                                    Case 5, 6
                                        StrListTap = list6.Items(List1li).ToString

                                    Case Else
                                        StrListTap = list7.Items(List1li).ToString
                                End Select
                                YA1 = StrListTap.Substring(StrListTap.Length - 1)
                                TArj = StrListTap.Split("=")(1)
                                StrListTap = StrListTap.Split("=")(1)
                                If StrListTap.LastIndexOfAny(chrince) > StrListTap.LastIndexOfAny(chrQalin) Then
                                    inceqalin = False
                                Else
                                    inceqalin = True
                                End If
                            Else
                                SpDic = tn
                                n = ErebceLaince(r)
                                TArj = TArj & n

                            End If


                        Next tn
                        List1li = -1

                        TArj = TArj & t2
                        r = ""
                        t2 = ""
                    End If
                    tr2 = tr2 & TArj & e
                    TArj = ""
                    Dic1 = ""
                    Dic2 = ""
                    SpDic = 0

                    Cl1 = ""
                    List1li = -1
                End If
            Next W

            If byfonts Then
                ToolStripProgressBar1.Value = ToolStripProgressBar1.Value + 1
                r2 = r2 & q & tr2
                q = vbCrLf
                System.Windows.Forms.Application.DoEvents()
            Else

                RichTextBox2.SelectionStart = RichTextBox2.GetFirstCharIndexFromLine(i)
                System.Windows.Forms.Application.DoEvents()
                RichTextBox1.SelectionFont = RichTextBox2.SelectionFont
                RichTextBox1.SelectedText = tr2 & vbCrLf
                i += 1
            End If
            tr2 = ""
        Next
        ToolStripProgressBar1.Value = 0
        If byfonts = True Then


            RichTextBox1.Text = r2
        End If
    End Sub

    ''' <summary>
    ''' Perso-Arabic to Latin using ListBox3 items that expose columns through Item(1) and Item(2).
    ''' A word equal to a row's column 2 takes that row's column 1. Otherwise the longest beginning
    ''' of it that equals a row's column 2 takes that row's column 1, and the other letters go
    ''' through ErebceLaince.
    ''' </summary>
    Public Sub ErebceKoormal2(ByVal RichTextBox1 As System.Windows.Forms.RichTextBox, _
     ByVal RichTextBox2 As System.Windows.Forms.RichTextBox, _
     ByVal ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar, _
     ByVal byfonts As Boolean, _
         ByVal ListBox3 As System.Windows.Forms.ListBox, _
         ByVal bn As System.Windows.Forms.BindingSource)

        On Error Resume Next


        RichTextBox2.SelectionStart = 0

        tr2 = ""

        Dim e As String
        Dim n, d As String

        TArj = ""
        Dim i As Integer = 0
        ToolStripProgressBar1.Maximum = RichTextBox1.Lines.Length
        ToolStripProgressBar1.Value = 0
        YA1 = ""
        Dic1 = ""
        SpDic = 0
        Dic2 = ""
        YA1 = ""
        Dim W As Long
        Dim List1li As Integer = -1
        Dim q As String = ""
        Dim r2 As String = ""
        Dim ShareString As String
        inceqalin = False
        For Each ShareString In RichTextBox2.Lines
            ' The line is lowered first. ه followed by the invisible character is read as ə before
            ' any word is formed.
            ShareString = ShareString.ToLower & " "

            'replace
            ShareString = ShareString.Replace("ه‌", "ə")
            ShareString = ShareString.Replace(" '", " ' ")
            ShareString = ShareString.Replace("؟", "?")
            ShareString = ShareString.Replace("،", ",")
            ShareString = ShareString.Replace(";", "؛")


            For W = 0 To ShareString.Length - 1
                d = ShareString.Substring(W, 1)
                deyish = 0
                If ndy.IndexOf(d) = -1 Then
                    Dic2 = Dic2 & d
                Else
                    If Dic2.Trim = "" Then
                    Else
                        SpDicEnd = Dic2.Length - 1
                        inceqalin = getqalin(Dic2)
                        '************
                        List1li = ListBox3.FindString(Dic2)

                        ' FindString without brackets matches any item whose text starts with the
                        ' word, ignoring case. The trimmed comparison with column 2 turns this
                        ' into an exact match.
                        If List1li > -1 Then
                            If Dic2.Trim = ListBox3.Items(List1li).Item(2).ToString.Trim Then
                                TArj = ListBox3.Items(List1li).Item(1)
                                ' An exact whole-word match skips the letter loop; at a1 the word
                                ' goes out with TArj set to the row's column 1.
                                GoTo a1
                            End If

                        End If

                        Dim tn As Integer
                        ' Here every prefix length, starting from one letter, is tried in the same
                        ' ListBox3.
                        For tn = 0 To Dic2.Length - 1

                            Dic1 = Dic2.Substring(0, tn + 1)
                            List1li = ListBox3.FindString(Dic1)

                            If List1li > -1 Then
                                ' A prefix hit that is not exact, such as "ab" finding a row
                                ' "abc", is discarded.
                                If Dic1.Trim <> ListBox3.Items(List1li).Item(2) Then
                                    List1li = -1
                                End If
                            End If

                            If List1li > -1 Then
                                ' A later exact match overwrites TArj, including letters already
                                ' mapped by ErebceLaince.
                                TArj = ListBox3.Items(List1li).Item(1)
                            Else


                                SpDic = tn
                                e = Dic2.Substring(tn, 1)

                                n = ErebceLaince(e)
                                TArj = TArj & n

                            End If


                        Next tn
' Landing point for the whole-word match above; from here the word is written out as on the loop
' path.
a1:                     e = ""
                    End If

                    tr2 = tr2 & TArj & d
                    TArj = ""
                    Dic1 = ""
                    Dic2 = ""
                    SpDic = 0

                    Cl1 = ""
                    List1li = -1
                End If
            Next W

            ' The byfonts path gathers lines without moving the progress bar.
            If byfonts Then
                r2 = r2 & q & tr2
                q = vbCrLf
                System.Windows.Forms.Application.DoEvents()
            Else

                RichTextBox2.SelectionStart = RichTextBox2.GetFirstCharIndexFromLine(i)
                System.Windows.Forms.Application.DoEvents()
                RichTextBox1.SelectionFont = RichTextBox2.SelectionFont
                RichTextBox1.SelectedText = tr2 & vbCrLf
                i += 1
            End If
            tr2 = ""
        Next
        ToolStripProgressBar1.Value = 0
        If byfonts = True Then


            RichTextBox1.Text = r2
        End If
    End Sub

    ''' <summary>
    ''' Converts each line of RichTextBox2 from Cyrillic to Latin script into RichTextBox1, letter
    ''' by letter through kirildenlatine, with no dictionary lookups. Each word still passes through
    ''' TavizVb2 first. Its patterns are Latin, so a purely Cyrillic word comes back with the same
    ''' letters, although deyish is still set.
    ''' </summary>
    Public Sub KIRILKoormal(ByVal RichTextBox1 As System.Windows.Forms.RichTextBox, _
     ByVal RichTextBox2 As System.Windows.Forms.RichTextBox, _
     ByVal ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar, _
     ByVal byfonts As Boolean, _
         ByVal ListBox3 As System.Windows.Forms.ListBox)

        On Error Resume Next


        RichTextBox2.SelectionStart = 0

        tr2 = ""

        Dim e As String
        Dim n, d As String

        TArj = ""
        Dim i As Integer = 0
        ToolStripProgressBar1.Maximum = RichTextBox1.Lines.Length
        ToolStripProgressBar1.Value = 0
        YA1 = ""
        Dic1 = ""
        SpDic = 0
        Dic2 = ""
        YA1 = ""
        Dim W As Long
        Dim q As String = ""
        Dim r2 As String = ""
        If byfonts = False Then RichTextBox1.Text = ""
        Dim ShareString As String
        For Each ShareString In RichTextBox2.Lines


            ' The trailing space flushes the last word of the line.
            ShareString = ShareString & " "




            For W = 0 To ShareString.Length - 1

                d = ShareString.Substring(W, 1)
                deyish = 0
                If ndy.IndexOf(d) = -1 Then
                    Dic2 = Dic2 & d
                Else
                    If Dic2.Trim = "" Then
                    Else
                        SpDicEnd = Dic2.Length - 1
                        'Create Dic2
                        Dic2 = TavizVb2(Dic2)

                        Dim tn As Integer
                        For tn = 0 To Dic2.Length - 1

                            SpDic = tn
                            e = Dic2.Substring(tn, 1)
                            Dic1 = Dic2.Substring(0, tn + 1)

                            ' kirildenlatine returns any character it does not know unchanged, so
                            ' Latin or Arabic letters in the line pass through.
                            n = kirildenlatine(e)
                            TArj = TArj & n
                            YA1 = e

                        Next tn
                        e = ""
                    End If

                    tr2 = tr2 & TArj & d
                    TArj = ""
                    Dic1 = ""
                    Dic2 = ""
                    SpDic = 0

                    Cl1 = ""
                End If

            Next W

            If byfonts Then

                r2 = r2 & q & tr2
                q = vbCrLf
                System.Windows.Forms.Application.DoEvents()
            Else

                RichTextBox2.SelectionStart = RichTextBox2.GetFirstCharIndexFromLine(i)
                System.Windows.Forms.Application.DoEvents()
                RichTextBox1.SelectionFont = RichTextBox2.SelectionFont
                RichTextBox1.SelectedText = tr2 & vbCrLf
                i += 1
            End If
            tr2 = ""
        Next
        ToolStripProgressBar1.Value = 0
        If byfonts = True Then


            RichTextBox1.Text = r2
        End If
    End Sub
    '****************************************************************************************************************************
    Public Sub KIstandard1(ByVal RichTextBox1 As System.Windows.Forms.RichTextBox, _
         ByVal RichTextBox2 As System.Windows.Forms.RichTextBox, _
         ByVal ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar, _
         ByVal byfonts As Boolean, _
         ByVal List1 As System.Windows.Forms.ListBox, _
         ByVal List2 As System.Windows.Forms.ListBox, _
         ByVal list3 As System.Windows.Forms.ListBox)

        On Error Resume Next


        RichTextBox2.SelectionStart = 0

        tr2 = ""
        Dim ln As String = ""
        Dim h As String
        TArj = ""
        Dim e As String
        Dim i As Integer
        i = 0
        ToolStripProgressBar1.Maximum = RichTextBox1.Lines.Length
        ToolStripProgressBar1.Value = 0
        YA1 = ""
        Dic1 = ""
        SpDic = 0
        Dic2 = ""
        YA1 = ""
        Dim W As Long
        Dim List1li As Integer = -1
        Dim q As String = ""
        If byfonts = False Then RichTextBox2.Text = ""
        Dim key As String = ""
        Dim ShareString As String
        Dim ShareString2 As String = ""
        For Each ShareString In RichTextBox1.Lines
            If ShareString.Substring(0, 1) = "ن" Then
                tr2 = ShareString.Replace("ن", "")

            Else
                ShareString = ShareString & " "

                'replace
                ShareString = ShareString.Replace(" '", " ' ")
                ShareString = ShareString.Replace("iyy", "i")
                ShareString = ShareString.Replace("?", "؟")
                ShareString = ShareString.Replace(",", "،")
                ShareString = ShareString.Replace(";", "؛")
                For W = 0 To ShareString.Length - 1
                    h = ShareString.Substring(W, 1)
                    deyish = 0
                    If ndy.IndexOf(h) = -1 Then
                        Dic2 = Dic2 & h
                    Else

                        If Dic2.Trim = "" Then
                        ElseIf Form1.ListBox4.FindString("[" & Dic2 & "]") > -1 Then
                            ' Column 2: for an item "[key]=a:b:c:d" this is c.
                            TArj = Form1.ListBox4.Items(Form1.ListBox4.FindString("[" & Dic2 & "]")).ToString.Split("=")(1).Split(":")(2)
                        ElseIf Dic2.Substring(0, 1) = "م" Then
                            Dic2 = Dic2.Replace("م", "")
                            TArj = TArj & Dic2

                        Else
                            Dic2 = Dic2.Replace("I", "ı")
                            Dic2 = Dic2.ToLower


                            SpDicEnd = Dic2.Length - 1
                            Dic2 = TavizVb2(Dic2)
                            Dim tn As Integer
                            For tn = 0 To Dic2.Length - 1
                                SpDic = tn
                                e = Dic2.Substring(tn, 1)
                                Dic1 = Dic2.Substring(0, tn + 1)

                                If Dic1.Length > 2 Then


                                    Select Case Dic1.Length - 3
                                        Case 0, 1
                                            List1li = List1.FindString("[" & Dic1.Replace("‌", "") & "]")


                                        Case 2, 3
                                            List1li = List2.FindString("[" & Dic1.Replace("‌", "") & "]")

                                        Case Else
                                            List1li = list3.FindString("[" & Dic1.Replace("‌", "") & "]")
                                    End Select

                                End If

                                If List1li > -1 Then
                                    Select Case Dic1.Length - 3
                                        Case 0, 1
                                            ' Column 1 of the matched prefix item replaces TArj.
                                            TArj = List1.Items(List1li).ToString.Split("=")(1).Split(":")(1)
                                        Case 2, 3
                                            TArj = List2.Items(List1li).ToString.Split("=")(1).Split(":")(1)
                                        Case Else
                                            TArj = list3.Items(List1li).ToString.Split("=")(1).Split(":")(1)
                                    End Select

                                    If deyish > 0 Then
                                        If ShareString2 = TArj Then TArj = TArj & "‌"
                                    End If
                                    If e = "ə" Then
                                        If deyish = -1 Then TArj = TArj & "‌"

                                    End If
                                    ShareString2 = TArj
                                Else
                                    ' WordSe3 gives the back vowels ı, u, o and ü letters of their
                                    ' own.
                                    key = WordSe3(e)
                                    TArj = TArj & key
                                    YA1 = e
                                End If

                            Next tn
                            e = ""
                        End If

                        tr2 = tr2 & TArj & h
                        TArj = ""
                        Dic1 = ""
                        Dic2 = ""
                        SpDic = 0
                        ShareString2 = ""
                        List1li = -1
                    End If
                Next W

            End If
            If byfonts Then
                ToolStripProgressBar1.Value = ToolStripProgressBar1.Value + 1
                ln = ln & q & tr2
                q = vbCrLf
                System.Windows.Forms.Application.DoEvents()
            Else

                RichTextBox1.SelectionStart = RichTextBox1.GetFirstCharIndexFromLine(i)
                System.Windows.Forms.Application.DoEvents()
                RichTextBox2.SelectionFont = RichTextBox1.SelectionFont
                System.Windows.Forms.Application.DoEvents()

                RichTextBox2.SelectedText = tr2 & vbCrLf
                i += 1
            End If
            tr2 = ""
        Next
        ToolStripProgressBar1.Value = 0
        If byfonts = True Then


            RichTextBox2.Text = ln
        End If
    End Sub
    ''' <summary>
    ''' Same as KIstandard1, except that ListBox4 gives column 3, List1 to list3 give column 2, and
    ''' unmatched letters go through WordSe4. The apostrophe split is not applied.
    ''' </summary>
    Public Sub KIstandard2(ByVal RichTextBox1 As System.Windows.Forms.RichTextBox, _
         ByVal RichTextBox2 As System.Windows.Forms.RichTextBox, _
         ByVal ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar, _
         ByVal byfonts As Boolean, _
         ByVal List1 As System.Windows.Forms.ListBox, _
         ByVal List2 As System.Windows.Forms.ListBox, _
         ByVal list3 As System.Windows.Forms.ListBox)

        On Error Resume Next


        RichTextBox2.SelectionStart = 0

        tr2 = ""
        Dim ln As String = ""
        Dim h As String
        TArj = ""
        Dim e As String
        Dim i As Integer
        i = 0
        ToolStripProgressBar1.Maximum = RichTextBox1.Lines.Length
        ToolStripProgressBar1.Value = 0
        YA1 = ""
        Dic1 = ""
        SpDic = 0
        Dic2 = ""
        YA1 = ""
        Dim W As Long
        Dim List1li As Integer = -1
        Dim q As String = ""
        If byfonts = False Then RichTextBox2.Text = ""
        Dim key As String = ""
        Dim ShareString As String
        Dim ShareString2 As String = ""
        For Each ShareString In RichTextBox1.Lines
            If ShareString.Substring(0, 1) = "ن" Then
                tr2 = ShareString.Replace("ن", "")

            Else
                ShareString = ShareString & " "

                'replace

                ShareString = ShareString.Replace("iyy", "i")
                ShareString = ShareString.Replace("?", "؟")
                ShareString = ShareString.Replace(",", "،")
                ShareString = ShareString.Replace(";", "؛")
                For W = 0 To ShareString.Length - 1
                    h = ShareString.Substring(W, 1)
                    deyish = 0
                    If ndy.IndexOf(h) = -1 Then
                        Dic2 = Dic2 & h
                    Else

                        If Dic2.Trim = "" Then
                        ElseIf Form1.ListBox4.FindString("[" & Dic2 & "]") > -1 Then
                            ' Column 3: for an item "[key]=a:b:c:d" this is d.
                            TArj = Form1.ListBox4.Items(Form1.ListBox4.FindString("[" & Dic2 & "]")).ToString.Split("=")(1).Split(":")(3)
                        ElseIf Dic2.Substring(0, 1) = "م" Then
                            Dic2 = Dic2.Replace("م", "")
                            TArj = TArj & Dic2

                        Else
                            Dic2 = Dic2.Replace("I", "ı")
                            Dic2 = Dic2.ToLower


                            SpDicEnd = Dic2.Length - 1
                            Dic2 = TavizVb2(Dic2)
                            Dim tn As Integer
                            For tn = 0 To Dic2.Length - 1
                                SpDic = tn
                                e = Dic2.Substring(tn, 1)
                                Dic1 = Dic2.Substring(0, tn + 1)

                                If Dic1.Length > 2 Then


                                    Select Case Dic1.Length - 3
                                        Case 0, 1
                                            List1li = List1.FindString("[" & Dic1.Replace("‌", "") & "]")


                                        Case 2, 3
                                            List1li = List2.FindString("[" & Dic1.Replace("‌", "") & "]")

                                        Case Else
                                            List1li = list3.FindString("[" & Dic1.Replace("‌", "") & "]")
                                    End Select

                                End If

                                If List1li > -1 Then
                                    Select Case Dic1.Length - 3
                                        Case 0, 1
                                            ' Column 2 of the matched prefix item replaces TArj.
                                            TArj = List1.Items(List1li).ToString.Split("=")(1).Split(":")(2)
                                        Case 2, 3
                                            TArj = List2.Items(List1li).ToString.Split("=")(1).Split(":")(2)
                                        Case Else
                                            TArj = list3.Items(List1li).ToString.Split("=")(1).Split(":")(2)
                                    End Select
                                    If deyish > 0 Then
                                        If ShareString2 = TArj Then TArj = TArj & "‌"
                                    End If
                                    If e = "ə" Then
                                        If deyish = -1 Then TArj = TArj & "‌"

                                    End If
                                    ShareString2 = TArj
                                Else
                                    ' WordSe4 uses the special back-vowel letters only at index 0
                                    ' and 1.
                                    key = WordSe4(e)
                                    TArj = TArj & key
                                    YA1 = e
                                End If

                            Next tn
                            e = ""
                        End If

                        tr2 = tr2 & TArj & h
                        TArj = ""
                        Dic1 = ""
                        Dic2 = ""
                        SpDic = 0
                        ShareString2 = ""
                        List1li = -1
                    End If
                Next W

            End If
            If byfonts Then
                ToolStripProgressBar1.Value = ToolStripProgressBar1.Value + 1
                ln = ln & q & tr2
                q = vbCrLf
                System.Windows.Forms.Application.DoEvents()
            Else

                RichTextBox1.SelectionStart = RichTextBox1.GetFirstCharIndexFromLine(i)
                System.Windows.Forms.Application.DoEvents()
                RichTextBox2.SelectionFont = RichTextBox1.SelectionFont
                System.Windows.Forms.Application.DoEvents()

                RichTextBox2.SelectedText = tr2 & vbCrLf
                i += 1
            End If
            tr2 = ""
        Next
        ToolStripProgressBar1.Value = 0
        If byfonts = True Then


            RichTextBox2.Text = ln
        End If
    End Sub

#Region "function"

    ''' <summary>
    ''' Maps ASCII comma, semicolon and question mark to their Arabic-script forms and returns any
    ''' other character unchanged.
    ''' </summary>
    Function herflerko(ByVal h As Char) As Char
        Select Case h
            Case ","
                Return "،"

            Case ";"
                Return "؛"
            Case "?"
                Return "؟"
            Case Else
                Return h
        End Select
    End Function
    ''' <summary>
    ''' Maps one Latin letter to Arabic script, picking forms from module fields: SpDic (index in
    ''' the word), SpDicEnd (last index), YA1 (previous letter), Dic2 (the word) and deyish. Vowels
    ''' get a carrier alif at index 0; for example a gives آ at index 0 and ا elsewhere. Characters
    ''' with no Case are returned unchanged.
    ''' </summary>
    Function WordSe(ByVal NewW As String) As String
        Dim W As String = ""
        Select Case NewW
            ' A straight apostrophe inside a word becomes ع; at the first or last index it stays
            ' an apostrophe.
            Case Chr(39)
                If SpDic <> SpDicEnd And SpDic <> 0 Then
                    W = "ع"
                Else
                    W = "'"
                End If
            ' A typographic apostrophe becomes ع only after ə.
            Case "’"



                If YA1 = "ə" Or YA1 = "Ə" Then W = "ع" Else W = "'"


            Case ","
                W = "،"
            Case "?"
                W = "؟"
            Case vbTab

                W = vbTab
            ' ə is written as ا at index 0 and left unwritten in the middle. The checks below
            ' override this in order, so the last one that applies wins.
            Case "ə", "ǝ", "Ə"
                If SpDic = 0 Then W = "ا" Else W = ""
                ' At the last index, or one past it after a TavizVb2 insertion, ə becomes ه. In
                ' the two-letter word "və" it stays unwritten instead, so the word comes out as و
                ' alone.
                If SpDic = SpDicEnd Or SpDic = SpDicEnd + 1 Then


                    W = "ه"
                    If SpDic = 1 And YA1 = "v" Then W = ""
                End If
                ' From index 2, ə followed by a suffix-like sequence is written ه plus the
                ' invisible character. For example, in "bağçədə" the ə at index 4 is followed by
                ' "də", which is found as "də:" in morfum2.
                If SpDic > 1 Then


                    If SpDicEnd > SpDic + 1 Then
                        harf3 = Dic2.Substring(SpDic + 1, 2)

                        If morfum2.IndexOf(harf3 & ":") > -1 Then W = "ه‌"
                        If SpDic > 2 Then
                            ' This stays unwritten when the letter two back is also ə and the
                            ' previous letter is d, h or k.
                            If Dic2.Substring(SpDic - 2, 1) = "ə" Then
                                If "dhk".IndexOf(YA1) > -1 Then W = ""

                            End If
                        End If
                    End If
                    ' With at least three letters after it, the next three are checked in morfum3;
                    ' a preceding k blocks the ه form here.
                    If SpDicEnd > SpDic + 2 Then
                        harf3 = Dic2.Substring(SpDic + 1, 3)

                        If morfum3.IndexOf(harf3 & ":") > -1 Then
                            If "k".IndexOfAny(YA1) = -1 Then W = "ه‌"
                        End If
                    End If

                    ' The ə just before the first invisible character that TavizVb2 left gets the
                    ' same ه form.
                    If deyish > 0 Then
                        If SpDic = deyish - 1 Then W = "ه‌"
                    End If

                End If
            Case "a", "A"
                If SpDic = 0 Then W = "آ" Else W = "ا"
            Case "i", "ı", "I", "İ"
                If SpDic = 0 Then W = "ای" Else W = "ی"

            Case "r", "R"
                W = "ر"
            Case "t", "T"
                W = "ت"

            Case "y", "Y"
                W = "ي"
            Case "u", "U"
                If SpDic = 0 Then W = "او" Else W = "و"
            Case "o", "O"
                If SpDic = 0 Then W = "او" Else W = "و"
            Case "p", "P"
                W = "پ"
            Case "s", "S"
                W = "س"
            Case "d", "D"
                W = "د"
            Case "f", "F"
                W = "ف"
            Case "q", "Q"
                W = "ق"
            Case "h", "H"
                W = "ه"
            Case "j", "J"
                W = "ژ"
            Case "k", "K"
                W = "ک"
            Case "l", "L"
                W = "ل"
            Case "x", "X"
                W = "خ"
            Case "c", "C"
                W = "ج"
            Case "v", "V"
                W = "و"
            Case "b", "B"
                W = "ب"
            Case "n", "N"
                W = "ن"
            Case "m", "M"
                W = "م"
            Case "z", "Z"
                W = "ز"
            Case "ş", "Ş"
                W = "ش"
            Case "s", "S"
                W = "س"
            ' Cyrillic е is taken as Latin e.
            Case "e", "е", "E"
                If SpDic = 0 Then W = "ائ" Else W = "ئ"
            Case "ç", "Ç"
                W = "چ"
            Case "g", "G"
                W = "گ"
            Case "ğ", "Ğ"
                W = "غ"
            Case "ö", "Ö"
                If SpDic = 0 Then W = "اؤ" Else W = "ؤ"
            Case "ü", "Ü"
                If SpDic = 0 Then W = "او" Else W = "و"


            Case Else
                W = NewW

        End Select

        Return W
    End Function

    ''' <summary>
    ''' Variant of WordSe with letters of their own for the back vowels: ı gives اێ or ێ, u اۇ or ۇ,
    ''' o اوْ or وْ, ü اۆ or ۆ, with the first form at index 0. The ə rules differ: the exception
    ''' for d with ə two back also needs n next, and morfum3 has no k exception. A typographic
    ''' apostrophe at the last index is dropped.
    ''' </summary>
    Function WordSe3(ByVal NewW As String) As String
        Dim W As String = ""
        Select Case NewW
            Case Chr(39)
                If SpDic <> SpDicEnd And SpDic <> 0 Then
                    W = "ع"
                Else
                    W = "'"
                    SpDic = SpDic - 1

                End If
            Case "’"

                If YA1 = "ə" Or YA1 = "Ə" Then W = "ع"
                If SpDic = SpDicEnd Then W = ""


            Case vbTab
                W = vbTab
            Case "ə", "ǝ", "Ə"
                If SpDic = 0 Then
                    W = "ا"

                Else
                    W = ""

                End If
                If SpDic = SpDicEnd Or SpDic = SpDicEnd + 1 Then

                    W = "ه"
                    If SpDic = 1 And YA1 = "v" Then W = ""

                End If
                If SpDic > 1 Then


                    If SpDicEnd > SpDic + 1 Then
                        harf3 = Dic2.Substring(SpDic + 1, 2)
                        If morfum2.IndexOf(harf3 & ":") > -1 Then W = "ه‌"
                        If SpDic > 2 Then
                            If Dic2.Substring(SpDic + 1, 1) = "n" And YA1 = "d" And Dic2.Substring(SpDic - 2, 1) = "ə" Then W = ""
                        End If
                    End If
                    If SpDicEnd > SpDic + 2 Then
                        harf3 = Dic2.Substring(SpDic + 1, 3)
                        If morfum3.IndexOf(harf3 & ":") > -1 Then W = "ه‌"
                    End If

                    If deyish > 0 Then
                        If SpDic = deyish - 1 Then W = "ه‌"
                    End If

                End If
            Case "a", "A"
                If SpDic = 0 Then W = "آ" Else W = "ا"
            Case "i", "İ"
                If SpDic = 0 Then W = "ای" Else W = "ی"
            Case "ı", "I"
                If SpDic = 0 Then W = "اێ" Else W = "ێ"
            Case "r", "R"
                W = "ر"
            Case "t", "T"
                W = "ت"

            Case "y", "Y"
                W = "ي"
            Case "u", "U"
                If SpDic = 0 Then W = "اۇ" Else W = "ۇ"
            Case "o", "O"
                If SpDic = 0 Then W = "اوْ" Else W = "وْ"
            Case "p", "P"
                W = "پ"
            Case "s", "S"
                W = "س"
            Case "d", "D"
                W = "د"
            Case "f", "F"
                W = "ف"
            Case "q", "Q"
                W = "ق"
            Case "h", "H"
                W = "ه"
            Case "j", "J"
                W = "ژ"
            Case "k", "K"
                W = "ک"
            Case "l", "L"
                W = "ل"
            Case "x", "X"
                W = "خ"
            Case "c", "C"
                W = "ج"
            Case "v", "V"
                W = "و"
            Case "b", "B"
                W = "ب"
            Case "n", "N"
                W = "ن"
            Case "m", "M"
                W = "م"
            Case "z", "Z"
                W = "ز"
            Case "ş", "Ş"
                W = "ش"
            Case "s", "S"
                W = "س"
            Case "e", "E"
                If SpDic = 0 Then W = "ائ" Else W = "ئ"
            Case "ç", "Ç"
                W = "چ"
            Case "g", "G"
                W = "گ"
            Case "ğ", "Ğ"
                W = "غ"
            Case "ö", "Ö"
                If SpDic = 0 Then W = "اؤ" Else W = "ؤ"
            Case "ü", "Ü"
                If SpDic = 0 Then W = "اۆ" Else W = "ۆ"
            Case Else
                W = NewW

        End Select

        Return W
    End Function
    ''' <summary>
    ''' Variant of WordSe3 in which ı, u and ü take their own letters only at index 0 and 1, and
    ''' plain ی or و from index 2 on; for example ü at index 3 gives و. morfum3 keeps WordSe's k
    ''' exception, and a tab falls to Case Else, which returns it unchanged.
    ''' </summary>
    Function WordSe4(ByVal NewW As String) As String
        Dim W As String = ""

        Select Case NewW
            Case Chr(39)
                If SpDic <> SpDicEnd And SpDic <> 0 Then
                    W = "ع"
                Else
                    W = "'"
                End If
            Case "’"

                If YA1 = "ə" Or YA1 = "Ə" Then W = "ع"
                If SpDic = SpDicEnd Then W = ""



            Case "ə", "ǝ", "Ə"
                If SpDic = 0 Then
                    W = "ا"

                Else
                    W = ""

                End If
                If SpDic = SpDicEnd Or SpDic = SpDicEnd + 1 Then

                    W = "ه"
                    If SpDic = 1 And YA1 = "v" Then W = ""

                End If
                If SpDic > 1 Then


                    If SpDicEnd > SpDic + 1 Then
                        harf3 = Dic2.Substring(SpDic + 1, 2)
                        If morfum2.IndexOf(harf3 & ":") > -1 Then W = "ه‌"
                        If SpDic > 2 Then
                            If Dic2.Substring(SpDic + 1, 1) = "n" And YA1 = "d" And Dic2.Substring(SpDic - 2, 1) = "ə" Then W = ""
                        End If
                    End If
                    If SpDicEnd > SpDic + 2 Then
                        harf3 = Dic2.Substring(SpDic + 1, 3)
                        If morfum3.IndexOf(harf3 & ":") > -1 Then
                            If "k".IndexOf(YA1) = -1 Then W = "ه‌"
                        End If
                    End If

                    If deyish > 0 Then
                        If SpDic = deyish - 1 Then W = "ه‌"
                    End If

                End If
            Case "a", "A"
                If SpDic = 0 Then W = "آ" Else W = "ا"
            Case "i", "İ"
                If SpDic = 0 Then W = "ای" Else W = "ی"
            Case "ı", "I"
                If SpDic = 0 Then W = "اێ" Else If SpDic = 1 Then W = "ێ" Else W = "ی"
            Case "r", "R"
                W = "ر"
            Case "t", "T"
                W = "ت"

            Case "y", "Y"
                W = "ي"
            Case "u", "U"
                If SpDic = 0 Then W = "اۇ" Else If SpDic = 1 Then W = "ۇ" Else W = "و"
            Case "o", "O"
                If SpDic = 0 Then W = "اوْ" Else W = "وْ"
            Case "p", "P"
                W = "پ"
            Case "s", "S"
                W = "س"
            Case "d", "D"
                W = "د"
            Case "f", "F"
                W = "ف"
            Case "q", "Q"
                W = "ق"
            Case "h", "H"
                W = "ه"
            Case "j", "J"
                W = "ژ"
            Case "k", "K"
                W = "ک"
            Case "l", "L"
                W = "ل"
            Case "x", "X"
                W = "خ"
            Case "c", "C"
                W = "ج"
            Case "v", "V"
                W = "و"
            Case "b", "B"
                W = "ب"
            Case "n", "N"
                W = "ن"
            Case "m", "M"
                W = "م"
            Case "z", "Z"
                W = "ز"
            Case "ş", "Ş"
                W = "ش"
            Case "s", "S"
                W = "س"
            Case "e", "E"
                If SpDic = 0 Then W = "ائ" Else W = "ئ"
            Case "ç", "Ç"
                W = "چ"
            Case "g", "G"
                W = "گ"
            Case "ğ", "Ğ"
                W = "غ"
            Case "ö", "Ö"
                If SpDic = 0 Then W = "اؤ" Else W = "ؤ"
            Case "ü", "Ü"
                If SpDic = 0 Then W = "اۆ" Else If SpDic = 1 Then W = "ۆ" Else W = "و"
            Case Else
                W = NewW

        End Select

        Return W
    End Function
    ''' <summary>
    ''' Another Latin-to-Arabic letter table reading SpDic, SpDicEnd and YA1. h gives ه at index 0
    ''' and ح later. ə gives اَ at index 0, nothing in the middle and ه at the last index. For a
    ''' character with no Case it also empties Dic1 and sets SpDic to 0, which changes the caller's
    ''' state.
    ''' </summary>
    Function WordSe2(ByVal NewW As String) As String
        Dim W As String = ""
        ' Under Option Compare Text the first Case that matches regardless of letter case runs, so
        ' for a letter listed in both cases, such as "a" and "A", the earlier Case decides.
        Select Case NewW
            Case Chr(39)
                If SpDic <> SpDicEnd And SpDic <> 0 Then
                    W = "ع"
                Else
                    W = "'"
                End If
            Case "'"
                If SpDic = SpDicEnd Then
                Else
                    W = "ع"
                End If

            Case "ə"
                If SpDic = 0 Then
                    W = "اَ"
                Else
                    W = ""
                End If
                If SpDic = SpDicEnd Then W = "ه"
            Case "ǝ", "ǝ"
                If SpDic = 0 Then
                    W = "اَ"
                Else
                    W = ""
                End If
                If SpDic = SpDicEnd Then W = "ه"
            Case "Ə"
                If SpDic = 0 Then
                    W = "اَ"
                Else
                    W = ""
                End If
                If SpDic = SpDicEnd Then W = "ه"
            Case "a"
                If SpDic = 0 Then
                    W = "آ"
                Else
                    W = "ا"
                End If

            Case "i"
                If SpDic = 0 Then
                    W = "ای"
                Else
                    W = "ي"


                End If
            Case "ı"
                If SpDic = 0 Then
                    W = "ای"
                Else
                    W = "ي"


                End If
            Case "r"
                W = "ر"
            Case "t"
                W = "ت"

            Case "y"
                W = "ي"
            Case "u"
                If SpDic = 0 Then W = "ئو" Else W = "و"
            Case "o"
                If SpDic = 0 Then W = "او" Else W = "و"
            Case "O"
                If SpDic = 0 Then W = "او" Else W = "و"
            Case "p"
                W = "پ"
            Case "a"
                If SpDic = 0 Then
                    W = "آ"
                Else
                    W = "ا"
                End If
            Case "s"
                W = "س"
            Case "d"
                W = "د"
            Case "f"
                W = "ف"
            Case "q"
                W = "ق"
            Case "h"
                If SpDic = 0 Then W = "ه" Else W = "ح"
            Case "j"
                W = "ژ"
            Case "k"
                W = "ک"
            Case "l"
                W = "ل"
            Case "x"
                W = "خ"
            Case "c"
                W = "ج"
            Case "v"
                W = "و"
            Case "b"
                W = "ب"
            Case "n"
                W = "ن"
            Case "m"
                W = "م"
            Case "z"
                W = "ز"
            Case "ş"
                W = "ش"
            Case "s"
                W = "س"
            Case "e", "е"
                If SpDic = 0 Then W = "ائ" Else W = "ئ"
            Case "ç"
                W = "چ"
            Case "g"
                W = "گ"
            Case "ğ"
                W = "غ"
            Case "h"
                W = "ه"
            Case "ö"
                If SpDic = 0 Then W = "او" Else W = "ؤ"
            Case "I"
                If SpDic = 0 Then W = "ای" Else W = "ي"
            Case "A"
                If SpDic = 0 Then W = "آ" Else W = "ا"
            Case "İ"
                If SpDic = 0 Then W = "ای" Else W = "ی"
            Case "I"
                If SpDic = 1 Then W = "ی" Else W = "ا"
            Case "R"
                W = "ر"
            Case "T"
                W = "ت"
            Case "Y"
                W = "ي"
            Case "U"
                If SpDic = 0 Then W = "او" Else W = "و"
            Case "P"
                W = "پ"
            Case "S"
                W = "س"
            Case "D"
                W = "د"
            Case "F"
                W = "ف"
            Case "Q"
                W = "ق"
            Case "h"
                W = "ح"
            Case "J"
                W = "ژ"
            Case "K"
                W = "ک"
            Case "L"
                W = "ل"
            Case "X"
                W = "خ"
            Case "C"
                W = "ج"
            Case "V"
                W = "و"
            Case "B"
                W = "ب"
            Case "N"
                W = "ن"
            Case "M"
                W = "م"
            Case "Z"
                W = "ذ"
            Case "Ş"
                W = "ش"
            Case "S"
                W = "س"
                W = "ص"
                W = "ث"
            Case "E"
                If SpDic = 0 Then W = "ائ" Else W = "ي"
            Case "Ç"
                W = "چ"
            Case "G"
                W = "گ"
            Case "Ğ"
                W = "غ"
            Case "H"
                W = "ه"
            Case "Ö"
                If SpDic = 0 Then W = "او" Else W = "ؤ"
            Case "ü"
                If SpDic = 0 Then W = "او" Else W = "و"
            Case "Ü"
                If SpDic = 0 Then W = "او" Else W = "و"
            Case "‌"

                MsgBox(Dic2.Length)
                If YA1 = "ə" Then
                    W = "ه‌"
                Else
                    W = "‌"
                End If

            Case Else
                SpDic = 0
                Dic1 = ""
                W = NewW
        End Select

        Return W
    End Function
    ''' <summary>
    ''' Maps one Cyrillic letter to its Latin counterpart, for example ҹ to c and Ҹ to C, and
    ''' returns any other character unchanged.
    ''' </summary>
    Function kirildenlatine(ByVal m As String) As String
        ' Option Compare Text would match a lowercase letter to its uppercase Case, so the
        ' uppercase letters are looked at only for a letter that Equals, ordinally, its ToUpper.
        If m.Equals(m.ToUpper) Then
        Select Case m
            Case "А"
                Return "A"
            Case "Б"
                Return "B"
            Case "Ҹ"
                Return "C"
            Case "Ч"
                Return "Ç"
            Case "Д"
                Return "D"
            Case "Е"
                Return "E"
            Case "Ә"
                Return "Ə"
            Case "Ф"
                Return "F"
            Case "Ҝ"
                Return "G"
            Case "Ғ"
                Return "Ğ"
            Case "Һ"
                Return "H"
            Case "Х"
                Return "X"
            Case "Ы"
                Return "I"
            Case "И"
                Return "İ"
            Case "Ж"
                Return "J"
            Case "К"
                Return "K"
            Case "Г"
                Return "Q"
            Case "Л"
                Return "L"
            Case "М"
                Return "M"
            Case "Н"
                Return "N"
            Case "О"
                Return "O"
            Case "Ө"
                Return "Ö"
            Case "П"
                Return "P"
            Case "Р"
                Return "R"
            Case "С"
                Return "S"
            Case "Ш"
                Return "Ş"
            Case "Т"
                Return "T"
            Case "У"
                Return "U"
            Case "Ү"
                Return "Ü"
            Case "В"
                Return "V"
            Case "Ј"
                Return "Y"
            Case "З"
                Return "Z"
        End Select
        End If
        ' Anything not matched by the uppercase table ends up here, and a character missing from
        ' this table too is returned as it is.
        Select Case m
            Case "а"
                Return "a"
            Case "б"
                Return "b"
            Case "ҹ"
                Return "c"
            Case "ч"
                Return "ç"
            Case "д"
                Return "d"
            Case "е"
                Return "e"
            Case "ә"
                Return "ə"
            Case "ф"
                Return "f"
            Case "ҝ"
                Return "g"
            Case "ғ"
                Return "ğ"
            Case "һ"
                Return "h"
            Case "х"
                Return "x"
            Case "ы"
                Return "ı"
            Case "и"
                Return "i"
            Case "ж"
                Return "j"
            Case "к"
                Return "k"
            Case "г"
                Return "q"
            Case "л"
                Return "l"
            Case "м"
                Return "m"
            Case "н"
                Return "n"
            Case "о"
                Return "o"
            Case "ө"
                Return "ö"
            Case "п"
                Return "p"
            Case "р"
                Return "r"
            Case "с"
                Return "s"
            Case "ш"
                Return "ş"
            Case "т"
                Return "t"
            Case "у"
                Return "u"
            Case "ү"
                Return "ü"
            Case "в"
                Return "v"
            Case "ј"
                Return "y"
            Case "з"
                Return "z"
            Case Else
                Return m
        End Select

    End Function

    ''' <summary>
    ''' Maps one Arabic-script letter to Latin, returning the text the caller appends to TArj and
    ''' setting YA1 to it. It reads SpDic, SpDicEnd, Dic2, Dic1, YA1 (previous Latin output) and
    ''' inceqalin, and may change TArj. Clearing TArj drops the output of a word-initial ا or ع
    ''' carrier, and appending ə puts a vowel between two consonants. Unknown characters come back
    ''' unchanged.
    ''' </summary>
    Function ErebceLaince(ByVal m As String) As String
        ErebceLaince = ""
        Select Case m
            Case "‌"
                ErebceLaince = ""
            Case "آ"
                ErebceLaince = "a"

            Case "ض"
                ErebceLaince = "z"
            Case "ص", "ث"
                ErebceLaince = "s"
            Case "ق"
                ErebceLaince = "q"
            Case "ف"
                ErebceLaince = "f"
            Case "غ"
                ErebceLaince = "ğ"
            Case "ع"
                ErebceLaince = "ə"
            ' ه gives h, except in last place after index 0, where it gives ə unless the previous
            ' output is a vowel. For example, in a 4-letter word ending in ه, index 3 gives ə
            ' after n and h after a.
            Case "ه"
                If SpDic = 0 Or Not (SpDic = SpDicEnd) Then
                    ErebceLaince = "h"
                Else
                    ErebceLaince = "ə"
                    If sesliler.IndexOfAny(YA1) > -1 Then ErebceLaince = "h"
                End If
                If SpDic = SpDicEnd And sesliler.IndexOfAny(YA1) = -1 Then
                    ErebceLaince = "ə"

                End If
                ' ه followed by the invisible character that cemlesoz puts before a joined suffix
                ' also gives ə.
                If SpDic < SpDicEnd Then
                    If Dic2.Substring(SpDic + 1, 1) = "‌" Then ErebceLaince = "ə"
                End If
            Case "خ"
                ErebceLaince = "x"
            Case "ح"
                ErebceLaince = "h"
            Case "ج"
                ErebceLaince = "c"
            Case "چ"
                ErebceLaince = "ç"

            Case "ش"
                ErebceLaince = "ş"
            Case "س"
                ErebceLaince = "s"
            ' ی at index 0 is y. Elsewhere it starts as ı or i, depending on inceqalin, and
            ' becomes y next to a vowel: after a vowel output, after a vowel letter, or before
            ' one. The last case is skipped when the previous output is a consonant and the next
            ' letter is ی or this is index 1.
            Case "ی", "ي", "ى"

                If SpDic = 0 Then
                    ErebceLaince = "y"
                Else
                    ' At index 1 after a word-initial ا, the ا's output is dropped: ا at index 0
                    ' gave ə, then ی clears TArj, so the pair ای yields just i or ı.
                    If SpDic = 1 Then If Dic2.Substring(0, 1) = "ا" Then TArj = ""
                    If inceqalin Then ErebceLaince = "ı" Else ErebceLaince = "i"
                    ' With TArj empty there is no previous output to judge, so the y checks are
                    ' skipped.
                    If TArj = "" Then GoTo a1

                    If YA1 <> "y" Then
                        If SpDic > 0 Then If sesliler.IndexOfAny(TArj.Substring(TArj.Length - 1)) > -1 Then ErebceLaince = "y"
                        If SpDic > 0 Then If "‌ایوئؤآ".IndexOfAny(Dic2.Substring(SpDic - 1, 1)) > -1 And Not (YA1 = "v") Then ErebceLaince = "y"
                        If SpDic < SpDicEnd Then
                            If "ایوئؤآ".IndexOfAny(Dic2.Substring(SpDic + 1, 1)) > -1 And Not (YA1 = "v") Then
                                If sesliler.IndexOfAny(YA1) = -1 Then
                                    If Dic2.Substring(SpDic + 1, 1) = "ی" Or SpDic = 1 Then
                                        GoTo a1
                                    End If

                                End If
                                ErebceLaince = "y"

                            End If
                        End If

                    End If
                End If

            Case "ب"
                ErebceLaince = "b"
            Case "پ"
                ErebceLaince = "p"
            Case "ل"
                ErebceLaince = "l"
            ' These vowel letters clear TArj at index 1 after a word-initial ا, so for example ائ
            ' gives e, not əe.
            Case "ێ"
                ErebceLaince = "ı"
                If SpDic = 1 And Dic2.Substring(0, 1) = "ا" Then TArj = ""
            Case "ۆ"
                ErebceLaince = "ü"
                If SpDic = 1 And Dic2.Substring(0, 1) = "ا" Then TArj = ""
            Case "o"
                ErebceLaince = "o"
                If SpDic = 1 And Dic2.Substring(0, 1) = "ا" Then TArj = ""
            Case "ۇ"
                ErebceLaince = "u"
                If SpDic = 1 And Dic2.Substring(0, 1) = "ا" Then TArj = ""
            ' ا at index 0 gives ə and elsewhere a. At index 1 after ع, the ع's ə is dropped, so
            ' عا gives a.
            Case "ا"
                If SpDic = 0 Then
                    ErebceLaince = "ə"
                Else
                    ErebceLaince = "a"

                End If
                If SpDic = 1 And Dic2.Substring(0, 1) = "ع" Then TArj = ""
            Case "ت"
                ErebceLaince = "t"
            Case "ن"
                ErebceLaince = "n"
            Case "م"
                ErebceLaince = "m"
            Case "ک"
                ErebceLaince = "k"
            Case "گ"
                ErebceLaince = "g"
            Case "ظ"
                ErebceLaince = "z"
            Case "ط"
                ErebceLaince = "t"
            Case "ز"
                ErebceLaince = "z"
            Case "ر"
                ErebceLaince = "r"
            Case "ذ"
                ErebceLaince = "z"
            Case "ژ"
                ErebceLaince = "j"
            Case "د"
                ErebceLaince = "d"
            Case "ئ"
                If SpDic = 1 And Dic2.Substring(0, 1) = "ا" Then TArj = ""

                ErebceLaince = "e"

            Case "ؤ"
                ErebceLaince = "ö"
                If SpDic = 1 And Dic2.Substring(0, 1) = "ا" Then TArj = ""
            Case "َ"
                ErebceLaince = "ə"
            ' This mark repeats the last Latin character already in TArj, which doubles the
            ' letter.
            Case "ّ"
                ErebceLaince = TArj.Substring(TArj.Length - 1)
            Case "و"
                ' A word that is only و becomes və. TArj is set directly and the empty result is
                ' returned before a1, so YA1 is not updated.
                If Dic2 = "و" Then
                    TArj = "və"
                    Return ErebceLaince
                Else
                    If SpDic = 1 And Dic2.Substring(0, 1) = "ا" Then TArj = ""
                    ' Otherwise و is read by inceqalin: when True it gives o at index 0 or 1 and u
                    ' later; when False it gives ü. For example او gives o or ü.
                    If inceqalin Then
                        If SpDic = 0 Or SpDic = 1 Then ErebceLaince = "o" Else ErebceLaince = "u"
                    Else
                        ErebceLaince = "ü"
                    End If
                End If
                ' Before a vowel letter, و becomes v when the previous output is a vowel, or, from
                ' index 3, when the character before the last one in TArj is a vowel.
                If SpDic > 0 And SpDic + 1 <= SpDicEnd Then
                    If "ایآوهئؤ".IndexOfAny(Dic2.Substring(SpDic + 1, 1)) > -1 Then
                        If sesliler.IndexOfAny(YA1) > -1 Then ErebceLaince = "v"
                        If SpDic > 2 And sesliler.IndexOfAny(YA1) = -1 Then
                            If sesliler.IndexOf(TArj.Substring(TArj.Length - 2, 1)) > -1 Then ErebceLaince = "v"
                        End If
                    End If
                End If
                If SpDic < 0 Then
                    If "ایآوهئؤ".IndexOfAny(Dic2.Substring(SpDic - 1, 1)) > -1 Then ErebceLaince = "v"
                End If



                ' From index 2, any و after a vowel output is v. At index 1 after ع it is ü, with
                ' the ع's output dropped, and at index 0 it is always v.
                If SpDic > 1 And sesliler.IndexOf(YA1) > -1 Then ErebceLaince = "v"
                If SpDic = 1 And Dic2.Substring(0, 1) = "ع" Then TArj = "" : ErebceLaince = "ü"
                If SpDic = 0 Then ErebceLaince = "v"


            Case Else
                ErebceLaince = m

        End Select



a1:
        ' At index 1, if neither the previous output nor this one is a vowel, ə is appended to
        ' TArj before the caller adds this letter. For example ب then ل gives b, then ə, then l,
        ' that is bəl.
        If SpDic = 1 Then
            If sesliler.IndexOfAny(ErebceLaince) = -1 And sesliler.IndexOfAny(YA1) = -1 Then
                TArj = TArj & "ə"
            End If
        End If
        ' From index 3, ə is inserted between listed consonant pairs when inceqalin is False, Dic2
        ' has no chrQalin letter and Dic1 has no ErebcesesQalin letter. For example, previous
        ' output l and current r make ":lr:", which is in the list, so the result reads l, ə, r.
        If SpDic > 2 Then
            If Not inceqalin Then
                If sesliler.IndexOfAny(ErebceLaince) = -1 And sesliler.IndexOfAny(YA1) = -1 Then
                    If Dic2.IndexOfAny(chrQalin) = -1 And ErebcesesQalin.IndexOfAny(Dic1.ToCharArray) = -1 Then
                        Ya4 = ":" & YA1 & ErebceLaince & ":"
                        If ":lr:sn:dn:mn:ym:mz:rk:sm:rm:rk:mk:ln:lş:tr:yk:".IndexOf(Ya4) > -1 Then TArj = TArj & "ə"
                    End If

                End If
            End If
        End If
        ' YA1 keeps this output for the next letter's rules.
        YA1 = ErebceLaince

        Return ErebceLaince
    End Function
    ''' <summary>
    ''' Decides the vowel class of an Arabic-script word. It is True when the word has ا after the
    ''' first place, or starts with ا followed by a letter other than ئ, ؤ or ی and has an
    ''' ErebcesesQalin letter after it. A final ه or any Erebcesesnazik letter makes it False, and
    ''' any ErebcesesQalin2 letter makes it True again. The last rule that applies wins. It reads
    ''' Dic2 as well as s, so callers pass Dic2.
    ''' </summary>
    Function getqalin(ByVal s As String) As Boolean
        getinceboo = False
        ' For example, بابا has ا at index 1 and gives True, while ایل starts with ا followed by ی
        ' and gives False.
        If s.IndexOfAny("ا") > -1 Then
            If s.IndexOfAny("ا") = 0 Then
                If Dic2.Substring(1, 1) <> "ئ" And Dic2.Substring(1, 1) <> "ؤ" And Dic2.Substring(1, 1) <> "ی" Then getinceboo = True
                If Dic2.Substring(Dic2.Length - 1, 1) = "ه" Then getinceboo = False
                If s.Substring(1).LastIndexOfAny(ErebcesesQalin) = -1 Then getinceboo = False
            Else
                getinceboo = True
            End If
        End If


        If s.LastIndexOfAny(Erebcesesnazik) > -1 Then getinceboo = False
        If Dic2.Substring(Dic2.Length - 1, 1) = "ه" Then getinceboo = False
        If s.LastIndexOfAny(ErebcesesQalin2) > -1 Then getinceboo = True
        Return getinceboo
    End Function

#End Region
    ''' <summary>
    ''' Returns its argument for the listed letters, including the two-character ل followed by the
    ''' invisible character. For any other input it returns the module field s unchanged, that is,
    ''' its previous result.
    ''' </summary>
    Function Bvgs(ByVal m As String) As String
        Select Case m
            Case "ق"
                s = "ق"
            Case "ئ"
                s = "ئ"
            Case "ت"
                s = "ت"
            Case "ی"
                s = "ی"
            Case "غ"
                s = "غ"
            Case "س"
                s = "س"
            Case "ف"
                s = "ف"
            Case "گ"
                s = "گ"
            Case "ک"
                s = "ک"
            Case "ل‌"
                s = "ل‌"
            Case "ه"
                s = "ه"

            Case "ز"
                s = "ز"
            Case "ج"
                s = "ج"
            Case "ب"
                s = "ب"
            Case "م"
                s = "م"

            Case "ش"
                s = "ش"
        End Select
        Return s
    End Function
    ''' <summary>
    ''' Rewrites a lowercase Latin word before letter mapping. Words of four or more letters get
    ''' "rəyi" and "iyi" turned into g forms, and the invisible character inserted inside "liyik",
    ''' "liyıq", "liyiq" and "mmiş". From six letters on it is also inserted inside "inin" or "ının"
    ''' found after index 2. deyish is set to the first invisible character's index, or -1. Shorter
    ''' words come back unchanged, with deyish untouched.
    ''' </summary>
    Function TavizVb2(ByVal m As String) As String
        On Error Resume Next
        If m.Length > 3 Then
            harf3 = m.Substring(m.Length - 3)
            tavizbu = m.Replace("rəyi", "rəgi")
            ' These insertions run before the iyi replacement, so a split sequence no longer holds
            ' iyi. For example "gəliyik" becomes "gəli", the invisible character and "yik", with
            ' deyish 4.
            tavizbu = tavizbu.Replace("liyik", "li‌yik")
            tavizbu = tavizbu.Replace("liyıq", "li‌yıq")
            tavizbu = tavizbu.Replace("liyiq", "li‌yiq")
            tavizbu = tavizbu.Replace("mmiş", "m‌miş")
            tavizbu = tavizbu.Replace("iyi", "igi")

            If m.Length > 5 Then
                ' For example, "kitabının" has "ının" at index 5, which is over 2, so it becomes
                ' "kitabı", the invisible character and "nın", with deyish 6. In "evinin" the
                ' match is at index 2, so the word stays whole.
                If m.IndexOf("inin") > 2 Then
                    tavizbu = tavizbu.Replace("inin", "i‌nin")
                End If
                If m.IndexOf("ının") > 2 Then
                    tavizbu = tavizbu.Replace("ının", "ı‌nın")
                End If
            End If
            ' IndexOfAny takes the one-character string as a character array.
            deyish = tavizbu.IndexOfAny("‌")
            Return tavizbu
        Else
            Return m
        End If

    End Function

    ''' <summary>
    ''' Latin vowel sets whose last positions in a matched dictionary value decide inceqalin.
    ''' </summary>
    Public chrQalin() As Char = "ouaı".ToCharArray
    Public chrince() As Char = "öüeəi".ToCharArray
    ''' <summary>
    ''' Arabic-script letter sets used by getqalin. ErebcesesQalin is also checked by ErebceLaince
    ''' before it inserts ə.
    ''' </summary>
    Public ErebcesesQalin As String = "oاۇێآ"
    Public ErebcesesQalin2 As String = "ێۇآآ"
    Public Erebcesesnazik As String = "ؤئۆ"
    ''' <summary>
    ''' Arabic vowel letters plus the invisible character. A one-letter stem in this set gets no ə
    ''' before consonant-initial endings.
    ''' </summary>
    Dim Eerebsesler() As Char = "‌ایوئؤآ".ToCharArray
    ''' <summary>
    ''' Previous match output within the current word, used by KnormalByText and KnorGontByText.
    ''' </summary>
    Dim dic3 As String = ""
    Dim tavizbu, harf3 As String
    ''' <summary>
    ''' Latin vowels, both ə forms included; ErebceLaince and the one-letter stem rule use them to
    ''' tell vowel outputs from consonants.
    ''' </summary>
    Dim sesliler As String = "üuöoaeıiəǝ"
    ''' <summary>
    ''' Index of the first invisible character TavizVb2 left in the word: -1 if there is none, and 0
    ''' when TavizVb2 did not run on the word.
    ''' </summary>
    Public deyish As Integer
    ''' <summary>
    ''' Word delimiters: each of these ends the current word and is copied to the output as it is.
    ''' The apostrophe is not among them, so it stays inside words for WordSe. Digits are, so
    ''' letters and digits form separate words.
    ''' </summary>
    Public ndy As String = "؟،؛?»,«;-,=\*&^%$#$@!~}()12 34567890{][ ;/.,_ : ""   " & vbTab & vbCr & vbLf & Chr(147)
    ''' <summary>
    ''' Colon-ended lists of three- and two-letter Latin sequences. WordSe and its variants look up
    ''' the letters after ə in them with a colon appended.
    ''' </summary>
    Dim morfum3 As String = "lər::sən:liq:dim:diz:diq:sin:yib:rək:yim:rəm:yir:mis:səm:sın:diy:yin:miş:mış:idi:min:nin:lət:ləş:lən:sək:nin:lən:"
    Dim morfum2 As String = "də:yə:mə:di:li:ni:ki:cə:si:nı:çi:"
End Module
