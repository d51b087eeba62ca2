' Keeps two rich text boxes in step with the rest of the form. On each caret move or key press it
' takes the word around the caret, shows line and column in the status bar, mirrors the
' selection's font in the toolbar and offers matches from a word list window: formlatince for
' RichTextBox1 and formerebce for RichTextBox2. Shared fields carry state between handlers: Rich
' is the box the Edit menu commands act on, TextStr1 and TextStr2 hold the current words, and
' n1Str, n2Ed and sstr are scratch values used by both word getters. Two whole-text passes over
' RichTextBox1 either underline words that fail the chrince, chrQalin, ncevir2 and sesliler checks
' or colour each word by groups, and they hold hecarenlemekde set so that RichTextBox1's
' SelectionChanged handler returns early. Option Compare Text makes the file's = and Select Case
' string tests case-insensitive, so Case "k" also matches "K".
Option Compare Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after a key is released in RichTextBox1. Only codes above Keys.A pass the first test,
    ''' so A itself, the digit keys, space and navigation keys never open a list, while B to Z, the
    ''' numeric keypad and function keys do. Ctrl+Space at the end shows the panel whatever happened
    ''' above.
    ''' </summary>
    Private Sub RichTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RichTextBox1.KeyUp

        On Error Resume Next
        If e.KeyCode > Keys.A Then

            ' Nothing here runs while FormLatinegu is already True, so the window is not shown
            ' again on every key.
            If FormLatinegu = False And AutoHideList = True Then

                If FormLatinBashlan = True Then

                    ' FindString returns the first list item that begins with the text, ignoring
                    ' case, or -1 when none does; trimming keeps surrounding spaces from blocking
                    ' a match.
                    Findint1 = formlatince.ListBox1.FindString(TextStr1.Trim())

                    If Not Findint1 = -1 Then
                        formlatince.ListBox1.SelectedIndex = Findint1
                        FormLatinegu = True
                        ' Show(Me) makes this form the owner of the list window, and focus is then
                        ' handed back to RichTextBox1 so typing continues in the editor.
                        formlatince.Show(Me)
                        SetFormIs3()
                        RichTextBox1.Focus()
                    End If

                Else
                    If LatincesozlerAvtomatikToolStripMenuItem.Checked = True Then
                        Panelshow()
                    End If
                End If

            End If

        End If
        If e.KeyCode = Keys.Space And e.Control = True Then Panelshow()

    End Sub

    ''' <summary>
    ''' A click moves the caret, so the current word is taken again here as well as in
    ''' SelectionChanged.
    ''' </summary>
    Private Sub RichTextBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBox1.MouseClick

        On Error Resume Next

        TextStr1 = selecttext

    End Sub


    ''' <summary>
    ''' Returns the run of characters around the caret in RichTextBox1, bounded by the nearest ChrT
    ''' character on each side or by the ends of the text. For "ab cd" with the caret at 4, the
    ''' backward search from index 3 finds the space at 2, the forward search finds nothing so the
    ''' end becomes 5, and Substring(3, 2) gives "cd". With the caret between two adjacent
    ''' delimiters the length is 0 and the result is empty.
    ''' </summary>
    Public Property selecttext() As String
        Get
            On Error Resume Next
            If RichTextBox1.Text = "" Then Return ""
            ' vbNewLine adds both carriage return and line feed, so a line break also ends a word.
            Dim ChrT As Char() = ("().@!:?><~@   ^&*,?-=_*&^%$#@!" & vbNewLine).ToCharArray()
            ' At position 0 there is nothing before the caret, so the backward search is skipped
            ' and -1 stands for no left delimiter.
            If RichTextBox1.SelectionStart = 0 Then
                n1Str = -1
            Else
                ' Starting the backward search at SelectionStart - 1 lets a delimiter right before
                ' the caret count as the left boundary.
                n1Str = RichTextBox1.Text.LastIndexOfAny(ChrT, RichTextBox1.SelectionStart - 1)
            End If


            ' The forward search starts at the caret itself, so a delimiter right after the caret
            ' ends the word there.
            n2Ed = RichTextBox1.Text.IndexOfAny(ChrT, RichTextBox1.SelectionStart)
            ' With no delimiter on either side the whole text is the word, taken as Substring(0,
            ' TextLength).
            If n1Str = -1 And n2Ed = -1 And Not RichTextBox1.Text = "" Then n1Str = -1 : n2Ed = RichTextBox1.TextLength
            If n2Ed > -1 And n1Str = -1 Then n1Str = -1
            ' A missing right boundary becomes the text length, so the word runs to the end.
            If n1Str > -1 And n2Ed = -1 Then n2Ed = RichTextBox1.Text.Length
            If n1Str = 0 And n2Ed = 0 Then Return ""

            ' Both bounds are exclusive: the word starts after n1Str and stops before n2Ed, hence
            ' the -1 in the length.
            sstr = RichTextBox1.Text.Substring(n1Str + 1, n2Ed - n1Str - 1)

            Return sstr
        End Get
        Set(ByVal value As String)

        End Set
    End Property


    ''' <summary>
    ''' Does the same extraction as selecttext for RichTextBox2, but with a shorter delimiter list.
    ''' Hyphen, equals, underscore, percent, dollar and hash are missing from it, so they stay
    ''' inside a word. It writes the same n1Str, n2Ed and sstr fields as selecttext.
    ''' </summary>
    Public Property selecttext2
        Get
            On Error Resume Next

            If RichTextBox2.Text = "" Then Return ""
            Dim ChrT As Char() = ("().@!:?><~@   ^&*,?" & vbNewLine).ToCharArray()
            If RichTextBox2.SelectionStart = 0 Then
                n1Str = -1
            Else
                n1Str = RichTextBox2.Text.LastIndexOfAny(ChrT, RichTextBox2.SelectionStart - 1)
            End If


            n2Ed = RichTextBox2.Text.IndexOfAny(ChrT, RichTextBox2.SelectionStart)
            If n1Str = -1 And n2Ed = -1 And Not RichTextBox2.Text = "" Then n1Str = -1 : n2Ed = RichTextBox2.TextLength
            If n2Ed > -1 And n1Str = -1 Then n1Str = -1
            If n1Str > -1 And n2Ed = -1 Then n2Ed = RichTextBox2.Text.Length
            If n1Str = 0 And n2Ed = 0 Then Return ""

            sstr = RichTextBox2.Text.Substring(n1Str + 1, n2Ed - n1Str - 1)

            Return sstr
        End Get
        Set(ByVal value)

        End Set
    End Property

    ''' <summary>
    ''' Skipped while hecarenlemekde is set, because the colouring passes call Select many times and
    ''' each call raises this event.
    ''' </summary>
    Private Sub RichTextBox1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox1.SelectionChanged
        On Error Resume Next
        If hecarenlemekde = True Then Exit Sub

        ' TextDeyish1 takes the word as its argument but also reads TextStr1 directly, so the
        ' field must be set first.
        TextStr1 = selecttext
        TextDeyish1(TextStr1)
        ' The status uses Rich rather than RichTextBox1. The line label is the zero-based line
        ' index plus 1 and the column label is the offset from that line's first character, so a
        ' caret at index 7 on the second line, which starts at 5, shows 2 and 2.
        ToolStripStatusLabel2.Text = Rich.GetLineFromCharIndex(Rich.SelectionStart) + 1
        ToolStripStatusLabel5.Text = Rich.SelectionStart - Rich.GetFirstCharIndexFromLine(Rich.GetLineFromCharIndex(Rich.SelectionStart))

        setAg2()

        ' SelectionFont is Nothing when the selection mixes fonts. These four statements then fail
        ' and are skipped, and the toolbar keeps its old state.
        ToolStripButton27.Checked = RichTextBox1.SelectionFont.Bold
        ToolStripButton28.Checked = RichTextBox1.SelectionFont.Italic
        ToolStripComboBox5.Text = RichTextBox1.SelectionFont.FontFamily.Name
        ToolStripComboBox6.Text = RichTextBox1.SelectionFont.Size

        If FormLatinegu = True Then SetFormIs3()
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        On Error Resume Next
        Nsave = False
    End Sub


    ''' <summary>
    ''' Makes Rich refer to RichTextBox2, so the Edit menu commands act on it and TextDeyish1 stops
    ''' checking words.
    ''' </summary>
    Private Sub RichTextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox2.GotFocus
        On Error Resume Next
        Rich = RichTextBox2
        dildeyish()
        If AvtomatikDməkToolStripMenuItem.Checked = True Then
            ' Switches the input layout to the same identifier the ƏrəbƏlifbası menu item uses.
            SetKbLayout("00000429")
        End If
    End Sub

    ''' <summary>
    ''' Keys are handled here only while the formerebce list is shown.
    ''' </summary>
    Private Sub RichTextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RichTextBox2.KeyDown

        On Error Resume Next
        If FormErebgu Then


            Select Case e.KeyCode

                Case Keys.Down
                    ' Moving past the last item, or below -1, makes SelectedIndex throw; On Error
                    ' Resume Next swallows the error and the selection stays where it was.
                    If e.Control = True Then formerebce.ListBox1.SelectedIndex = formerebce.ListBox1.SelectedIndex + 1

                Case Keys.Up
                    If e.Control = True Then formerebce.ListBox1.SelectedIndex = formerebce.ListBox1.SelectedIndex - 1

                Case Keys.Space
                    FormHiedIs32()

                Case Keys.Enter
                    FormHiedIs32()

                Case Keys.Escape
                    ' Escape hides the window only when auto-hide is off; in both cases the
                    ' highlighted entry is cleared.
                    If AutoHideList = False Then
                        FormErebgu = False
                        formerebce.Hide()
                    End If
                    formerebce.ListBox1.SelectedIndex = -1

                ' Reached only by codes below A that are not caught above, such as Backspace,
                ' Delete and the digit keys. Up and Down without Ctrl stop at their own Case and
                ' do nothing.
                Case Is < Keys.A
                    SetFormIs32()

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Mirrors RichTextBox1_KeyUp for RichTextBox2, using TextStr2, the formerebce list,
    ''' FormErebBashan and Panelshow2.
    ''' </summary>
    Private Sub RichTextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RichTextBox2.KeyUp

        On Error Resume Next

        If e.KeyCode > Keys.A Then
            If AutoHideList = True And FormErebgu = False Then
                If FormErebBashan = True Then

                    Findint1 = formerebce.ListBox1.FindString(TextStr2.Trim())

                    If Not Findint1 = -1 Then
                        formerebce.ListBox1.SelectedIndex = Findint1
                        FormErebgu = True
                        formerebce.Show(Me)
                        SetFormIs32()
                        RichTextBox2.Focus()
                    End If

                Else
                    If ErebcesozlerAvtomatikToolStripMenuItem.Checked = True Then
                        Panelshow2()
                    End If
                End If

            End If

        End If
        If e.KeyCode = Keys.Space And e.Control = True Then Panelshow2()
    End Sub



    ''' <summary>
    ''' Unlike RichTextBox1's handler, this one does not check hecarenlemekde. It writes the same
    ''' two status labels, so they show whichever box moved its caret last.
    ''' </summary>
    Private Sub RichTextBox2_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox2.SelectionChanged

        On Error Resume Next

        TextStr2 = selecttext2

        TextDeyish2(TextStr2)
        ToolStripStatusLabel2.Text = RichTextBox2.GetLineFromCharIndex(RichTextBox2.SelectionStart) + 1
        ToolStripStatusLabel5.Text = RichTextBox2.SelectionStart - RichTextBox2.GetFirstCharIndexFromLine(RichTextBox2.GetLineFromCharIndex(RichTextBox2.SelectionStart))

        setAg()
        ' SelectionFont is Nothing when the selection mixes fonts, so the toolbar is only updated
        ' when a single font is selected.
        If Not RichTextBox2.SelectionFont Is Nothing Then
            ToolStripButton24.Checked = RichTextBox2.SelectionFont.Bold
            ToolStripButton25.Checked = RichTextBox2.SelectionFont.Italic

            ToolStripComboBox3.Text = RichTextBox2.SelectionFont.FontFamily.Name
            ToolStripComboBox4.Text = RichTextBox2.SelectionFont.Size
        End If


        If FormErebgu = True Then SetFormIs32()

    End Sub

    ''' <summary>
    ''' Any change to the text, typed or set by code, clears Nsave2, the same way RichTextBox1
    ''' clears Nsave.
    ''' </summary>
    Private Sub RichTextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox2.TextChanged
        On Error Resume Next
        Nsave2 = False
    End Sub

    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        On Error Resume Next
        ' The test is on the control's Name, not its type, and it is case-insensitive under Option
        ' Compare Text.
        If Me.ActiveControl.Name = "TextBox" Then Exit Sub
        Rich.Redo()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        On Error Resume Next
        If Me.ActiveControl.Name = "TextBox" Then Exit Sub
        Rich.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        On Error Resume Next
        If Me.ActiveControl.Name = "TextBox" Then Exit Sub
        Rich.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        On Error Resume Next
        If Me.ActiveControl.Name = "TextBox" Then Exit Sub
        Rich.Paste()
    End Sub

    ''' <summary>
    ''' Unlike the other Edit commands, SelectAll has no TextBox check.
    ''' </summary>
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        On Error Resume Next
        Rich.SelectAll()
    End Sub

    ''' <summary>
    ''' These context menu commands always act on RichTextBox1, whatever Rich points to.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        On Error Resume Next
        RichTextBox1.Undo()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        On Error Resume Next
        RichTextBox1.Redo()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        On Error Resume Next
        RichTextBox1.Cut()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        On Error Resume Next
        RichTextBox1.Copy()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        On Error Resume Next
        ' Replaces all of RichTextBox1's text with the clipboard's plain text; nothing is inserted
        ' at the caret and the existing formatting is lost.
        RichTextBox1.Text = Clipboard.GetText()
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        On Error Resume Next
        RichTextBox1.SelectAll()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        On Error Resume Next
        AboutBox1.Show(Me)
    End Sub

    ''' <summary>
    ''' Rebuilds RichTextBox1's selection font from the toolbar. st starts as Regular and Bold and
    ''' Italic are OR-ed in, so with both checked it becomes Bold Or Italic.
    ''' </summary>
    Public Sub setfont()
        On Error Resume Next
        Dim st As FontStyle
        If ToolStripButton27.Checked = True Then st = FontStyle.Bold
        If ToolStripButton28.Checked = True Then st = st Or FontStyle.Italic
        ' The size text is converted with CSng, so a non-numeric entry raises an error and the
        ' selection font stays as it was.
        RichTextBox1.SelectionFont = New Font(ToolStripComboBox5.Text, CSng(ToolStripComboBox6.Text), st)
    End Sub

    ''' <summary>
    ''' Works like setfont for RichTextBox2, reading buttons 24 and 25 and combo boxes 3 and 4.
    ''' </summary>
    Public Sub setfont2()
        On Error Resume Next
        Dim st As FontStyle
        If ToolStripButton24.Checked = True Then st = FontStyle.Bold
        If ToolStripButton25.Checked = True Then st = st Or FontStyle.Italic
        RichTextBox2.SelectionFont = New Font(ToolStripComboBox3.Text, CSng(ToolStripComboBox4.Text), st)
    End Sub

    ''' <summary>
    ''' These two menu handlers call the converters directly, without showing ToolStripProgressBar1
    ''' the way the toolbar handlers below do.
    ''' </summary>
    Private Sub KochurfontikToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KochurfontikToolStripMenuItem.Click
        On Error Resume Next
        KIstandard2(RichTextBox1, RichTextBox2, ToolStripProgressBar1, ByfontToolStripMenuItem.Checked, ListBox1, ListBox2, ListBox3)
    End Sub

    Private Sub KochorbutunToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KochorbutunToolStripMenuItem.Click
        On Error Resume Next
        KIstandard1(RichTextBox1, RichTextBox2, ToolStripProgressBar1, ByfontToolStripMenuItem.Checked, ListBox1, ListBox2, ListBox3)
    End Sub

    ''' <summary>
    ''' Places the panels one above the other with the splitter halfway down. Orientation is set
    ''' first so the distance is checked against the new layout. Height / 2 is a Double rounded to
    ''' Integer, so a height of 401 gives 200, since 200.5 rounds to even.
    ''' </summary>
    Private Sub AshagiustToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AshagiustToolStripMenuItem.Click
        On Error Resume Next
        SplitContainer1.Orientation = Orientation.Horizontal
        AshagiustToolStripMenuItem.Checked = True
        YanYanaToolStripMenuItem.Checked = False
        SplitContainer1.SplitterDistance = SplitContainer1.Height / 2
        My.Settings.yanyana = False
    End Sub

    ''' <summary>
    ''' Places the panels side by side with the splitter at half the width, and stores the choice in
    ''' My.Settings.yanyana as the handler above does.
    ''' </summary>
    Private Sub YanYanaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YanYanaToolStripMenuItem.Click
        On Error Resume Next
        AshagiustToolStripMenuItem.Checked = False
        YanYanaToolStripMenuItem.Checked = True
        SplitContainer1.Orientation = Orientation.Vertical
        SplitContainer1.SplitterDistance = SplitContainer1.Width / 2
        My.Settings.yanyana = True
    End Sub


    ''' <summary>
    ''' The bar is shown before the converter runs and hidden after it, and DoEvents lets pending
    ''' paints run in between. Because errors are resumed, a failure inside Knormal still reaches
    ''' the line that hides the bar.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click, KocurLatinToolStripMenuItem.Click
        On Error Resume Next
        ToolStripProgressBar1.Visible = True
        Knormal(RichTextBox1, RichTextBox2, ToolStripProgressBar1, ByfontToolStripMenuItem.Checked, ListBox1, ListBox2, ListBox3)
        Application.DoEvents()
        ToolStripProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Follows the same pattern as ToolStripButton7_Click, calling KIstandard2.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click, KocurLatinFontikToolStripMenuItem.Click
        On Error Resume Next

        ToolStripProgressBar1.Visible = True
        KIstandard2(RichTextBox1, RichTextBox2, ToolStripProgressBar1, ByfontToolStripMenuItem.Checked, ListBox1, ListBox2, ListBox3)
        Application.DoEvents()
        ToolStripProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Follows the same pattern as ToolStripButton7_Click, calling KIstandard1.
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click, KocurbutunFontikToolStripMenuItem.Click
        On Error Resume Next
        ToolStripProgressBar1.Visible = True
        KIstandard1(RichTextBox1, RichTextBox2, ToolStripProgressBar1, ByfontToolStripMenuItem.Checked, ListBox1, ListBox2, ListBox3)
        Application.DoEvents()
        ToolStripProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Both boxes zoom to half the trackbar value: 2 gives 1.0, normal size, and 5 gives 2.5. A
    ''' value of 0 would give a zoom RichTextBox rejects; the error is skipped and the old zoom
    ''' stays.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        On Error Resume Next
        RichTextBox1.ZoomFactor = TrackBar1.Value / 2
        RichTextBox2.ZoomFactor = TrackBar1.Value / 2

    End Sub

    ''' <summary>
    ''' Selects the first entry in formlatince's ListBox1 that starts with TextStr1, and only when
    ''' ListBox1 has none does it search ListBox2. Unlike the KeyUp search, the word is not trimmed
    ''' here.
    ''' </summary>
    Public Sub FindText1()
        On Error Resume Next
        If FormLatinegu Then

            Findint1 = formlatince.ListBox1.FindString(TextStr1)
            If Findint1 > -1 Then
                formlatince.ListBox1.SelectedIndex = Findint1
            Else
                Findint2 = formlatince.ListBox2.FindString(TextStr1)
                If Findint2 > -1 Then formlatince.ListBox2.SelectedIndex = Findint2


            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs its checks only while Rich is RichTextBox1, compared by Name. The word is classified as
    ''' getqalin does it: chrince and chrQalin characters together give "düz deyil" on a red label
    ''' with sehvkod 1, chrince alone gives "incə", and neither gives "Qalın".
    ''' </summary>
    Public Sub TextDeyish1(ByVal t As String)
        On Error Resume Next
        If t = "" Then ToolStripStatusLabel8.Text = ""


        If Rich.Name = "RichTextBox1" Then
            FindText1()
            err1 = ""
            err2 = ""
            ' The chrince test uses the argument t and the chrQalin test reads TextStr1;
            ' SelectionChanged passes TextStr1, so both tests see the same word.
            If Not t.IndexOfAny(chrince) = -1 Then
                If TextStr1.IndexOfAny(chrQalin) > -1 Then
                    err2 = "düz deyil" : sehvkod = 1
                    ToolStripStatusLabel8.BackColor = Color.Red
                Else
                    ' Copying label 7's colour undoes any red left by an earlier word.
                    ToolStripStatusLabel8.BackColor = ToolStripStatusLabel7.BackColor
                    err2 = "incə"

                End If

            Else
                ToolStripStatusLabel8.BackColor = ToolStripStatusLabel7.BackColor
                err2 = "Qalın"
            End If

            ' Only the first ncevir2 character is considered. It is reported when it has a
            ' neighbour on each side and both neighbours are in sesliler. In a five-character word
            ' with the match at index 2, indices 1 and 3 are tested, while a match at index 0 or 4
            ' is never reported.
            bcevir = TextStr1.IndexOfAny(ncevir2)

            If bcevir > 0 Then
                If bcevir + 1 < TextStr1.Length Then
                    If sesliler.IndexOf(TextStr1.Substring(bcevir - 1, 1)) > -1 And sesliler.IndexOf(TextStr1.Substring(bcevir + 1, 1)) > -1 Then

                        ' Under Option Compare Text these cases also match upper-case letters.
                        ' sehvkod is set only when a rule matches, so otherwise it keeps its
                        ' earlier value.
                        Select Case TextStr1.Substring(bcevir, 1)

                            Case "k"
                                err1 = "(K) -> (Y) çeviriliməlidir" : sehvkod = 2
                            Case "q"
                                err1 = "(Q) -> (Ğ) çeviriliməlidir" : sehvkod = 3
                            Case "ç"
                                err1 = "(Ç) -> (C) çeviriliməlidir" : sehvkod = 4
                            Case "p"
                                err1 = "(P) -> (B) çeviriliməlidir" : sehvkod = 5
                            Case "t"
                                err1 = "(T) -> (D) çeviriliməlidir" : sehvkod = 6
                        End Select

                    End If
                End If
            End If


            ToolStripStatusLabel8.Text = err2
            ' getyanlisherfler clears err1 and recomputes it with its own rules, so after this
            ' line err1 holds its result rather than the one from the block above.
            ToolStripStatusLabel9.Text = getyanlisherfler(TextStr1)


        Else
            ToolStripStatusLabel8.Text = ""
        End If

    End Sub


    ''' <summary>
    ''' Returns a message for the first ncevir2 character in St when it has sesliler characters on
    ''' both sides, but only for k and q and only when at least three characters come before it: a
    ''' match at index 3 qualifies and one at index 2 does not. It writes the shared err1 field, so
    ''' calling it replaces whatever TextDeyish1 stored there.
    ''' </summary>
    Public Function getyanlisherfler(ByVal St As String) As String
        On Error Resume Next
        err1 = ""
        bcevir = St.IndexOfAny(ncevir2)

        If bcevir > 2 Then
            If bcevir + 1 < St.Length Then
                If sesliler.IndexOf(St.Substring(bcevir - 1, 1)) > -1 And sesliler.IndexOf(St.Substring(bcevir + 1, 1)) > -1 Then

                    Select Case St.Substring(bcevir, 1)

                        Case "k"
                            err1 = "(K) -> (Y) çeviriliməlidir"
                        Case "q"
                            err1 = "(Q) -> (Ğ) çeviriliməlidir"

                    End Select

                End If
            End If
        End If

        Return err1


    End Function

    ''' <summary>
    ''' Classifies a word: 1 when it has no chrince character, 2 when it has chrince but no chrQalin
    ''' characters, and 3 when it has both. An empty string gives 1. The underline pass marks words
    ''' that score 3.
    ''' </summary>
    Public Function getqalin(ByVal t As String) As Integer
        On Error Resume Next

        If Not t.IndexOfAny(chrince) = -1 Then

            If Not t.IndexOfAny(chrQalin) = -1 Then

                Return 3
            Else
                Return 2
            End If

        Else
            Return 1

        End If
    End Function

    ''' <summary>
    ''' Colours the word gt, which starts at offset ns1 in RichTextBox1, in groups. One- and
    ''' two-character words get hec1. A three-character word gets hec1 on its first character and
    ''' hec2 on the other two when that first character is in sesliler, otherwise hec1 on all three.
    ''' Longer words go through the loop below. Because it moves RichTextBox1's selection, callers
    ''' set hecarenlemekde first.
    ''' </summary>
    Public Sub colorid(ByVal gt As String, ByVal ns1 As Integer)

        On Error Resume Next
        Select Case gt.Length - 1

            Case 0
                RichTextBox1.Select(ns1, 1)
                RichTextBox1.SelectionColor = hec1


            Case 1

                RichTextBox1.Select(ns1, 2)
                RichTextBox1.SelectionColor = hec1

            Case 2

                If Not sesliler.IndexOf(gt.Substring(0, 1)) = -1 Then
                    RichTextBox1.Select(ns1, 1)
                    RichTextBox1.SelectionColor = hec1
                    RichTextBox1.Select(ns1 + 1, 2)
                    RichTextBox1.SelectionColor = hec2
                Else

                    RichTextBox1.Select(ns1, 3)
                    RichTextBox1.SelectionColor = hec1
                End If

            Case Else

                ' sd1 is the group of the current character and sd2 the group of the run being
                ' built in tx, which started at st1. When the two differ, the finished run is
                ' painted and a new one begins. With C outside and V inside sesliler, CVCV works
                ' out like this: index 1 stays in group 1, index 2 moves to group 2 because the
                ' next character is in sesliler, so CV is painted hec1 at offset 0 and the final
                ' CV hec2 at offset 2.
                Dim tx As String = ""
                Dim st1 As Integer = 0
                Dim sd2 As Integer = 0
                Dim sd1 As Integer = 0

                For sd As Integer = 0 To gt.Length - 1
                    Select Case sd

                        Case 0
                            ' At the first character tx is still empty, so the paint call below
                            ' gets length 0 and group 0, which hecarenle ignores.
                            sd1 = 1

                        Case 20
                            If Not sesliler.IndexOf(gt(sd)) = -1 Then
                                sd1 = 2
                            Else
                                If Not sesliler.IndexOf(gt(0)) = -1 And Not sesliler.IndexOf(gt(2)) = -1 Then sd1 = 2

                            End If
                        Case Else
                            If sesliler.IndexOf(gt(sd)) = -1 And sesliler.IndexOf(gt(sd - 1)) = -1 Then
                                sd1 += 1
                            End If

                            ' This guard makes sure gt(sd + 1) exists: it holds while sd + 1 is at
                            ' most the last index.
                            If Not sd + 2 > gt.Length Then
                                If Not sesliler.IndexOf(gt(sd + 1)) = -1 Then
                                    sd1 += 1
                                    If Not sesliler.IndexOf(gt(sd)) = -1 Then sd1 = sd2
                                End If
                                If Not sesliler.IndexOf(gt(sd)) = -1 Then
                                    If sesliler.IndexOf(gt(sd - 1)) = -1 And sesliler.IndexOf(gt(sd + 1)) = -1 Then sd1 = sd2


                                Else
                                    If sesliler.IndexOf(gt(sd + 1)) = -1 Then sd1 = sd2
                                End If
                            End If

                            If sd = gt.Length Then
                                sd1 += 1
                            End If

                    End Select


                    If Not sd1 = sd2 Then
                        ' The finished run is painted with sd1 - 1, one below the group number
                        ' that was just reached.
                        hecarenle(ns1 + st1, tx.Length, sd1 - 1)
                        tx = ""
                        sd2 = sd1
                        st1 = sd

                    End If
                    tx += gt(sd)

                    ' After the last character, the remaining run is painted with the current
                    ' group.
                    If sd + 1 = gt.Length Then
                        hecarenle(ns1 + st1, tx.Length, sd1)
                    End If
                Next

        End Select
    End Sub


    ''' <summary>
    ''' Selects e1 characters from i1 in RichTextBox1 and colours them with one of hec1 to hec7,
    ''' chosen by he5. Any other he5, including 0, does nothing and leaves the selection as it was.
    ''' </summary>
    Public Sub hecarenle(ByVal i1 As Integer, ByVal e1 As Integer, ByVal he5 As Integer)

        On Error Resume Next

        Select Case he5
            Case 1
                RichTextBox1.Select(i1, e1)
                RichTextBox1.SelectionColor = hec1
            Case 2
                RichTextBox1.Select(i1, e1)
                RichTextBox1.SelectionColor = hec2

            Case 3
                RichTextBox1.Select(i1, e1)
                RichTextBox1.SelectionColor = hec3
            Case 4
                RichTextBox1.Select(i1, e1)
                RichTextBox1.SelectionColor = hec4
            Case 5
                RichTextBox1.Select(i1, e1)
                RichTextBox1.SelectionColor = hec5
            Case 6
                RichTextBox1.Select(i1, e1)
                RichTextBox1.SelectionColor = hec6
            Case 7
                RichTextBox1.Select(i1, e1)
                RichTextBox1.SelectionColor = hec7

        End Select

    End Sub

    ''' <summary>
    ''' Underlines every word of RichTextBox1 that getqalin rates 3 or that getyanlisherfler
    ''' reports. The box is disabled and hecarenlemekde is set for the whole pass; because errors
    ''' are resumed, the lines that enable the box again and clear the flag are still reached.
    ''' </summary>
    Private Sub QaliIcnelerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QaliIcnelerToolStripMenuItem.Click
        On Error Resume Next
        hecarenlemekde = True
        RichTextBox1.HideSelection = True
        RichTextBox2.SelectionStart = 0
        RichTextBox1.Enabled = False

        Dic1 = ""
        Dic2 = ""
        Dim kv As String
        ' The trailing space ends the last word too, so it is checked like the others.
        Dim tx As String = RichTextBox1.Text & " "
        Dim n As Long
        For n = 0 To tx.Length - 1
            kv = tx.Substring(n, 1)
            ' A character not in ndy extends the current word, and one in ndy ends it, which puts
            ' the word at n - Dic2.Length.
            If ndy.IndexOf(kv) = -1 Then
                Dic2 += kv

            Else

                ' Runs of consecutive delimiters leave Dic2 empty and are skipped.
                If Not Dic2.Trim = "" Then

                    ' For "ab cd" the space at n = 2 ends "ab", which is selected with Select(0,
                    ' 2). The new Font keeps the family and size, but its style becomes Underline
                    ' alone, replacing any bold or italic on that word.
                    If getqalin(Dic2) = 3 Or Not getyanlisherfler(Dic2) = "" Then RichTextBox1.Select(n - Dic2.Length, Dic2.Length) : RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Underline)

                End If
                Dic2 = ""
            End If

        Next
        RichTextBox1.HideSelection = False
        RichTextBox1.Enabled = True
        hecarenlemekde = False
    End Sub

    ''' <summary>
    ''' Colours every word of RichTextBox1 by groups through colorid, splitting words on ndy as the
    ''' underline pass does. Errors are resumed, so hecarenlemekde is still cleared at the end.
    ''' </summary>
    Private Sub HecalarenleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HecalarenleToolStripMenuItem.Click, ToolStripMenuItem36.Click

        On Error Resume Next
        hecarenlemekde = True
        RichTextBox1.HideSelection = True
        Application.DoEvents()
        RichTextBox2.SelectionStart = 0
        ' Focusing RichTextBox2 runs its GotFocus handler, so afterwards Rich points to
        ' RichTextBox2 and the keyboard layout may change.
        RichTextBox2.Focus()
        Dic1 = ""
        Dic2 = ""


        Dim v1 As String

        ' The copy is lowered so that colorid compares lower-case letters, while the offsets are
        ' still applied to RichTextBox1. The trailing space ends the last word too.
        Dim tx As String = RichTextBox1.Text.ToLower() & " "
        Dim n As Long
        For n = 0 To tx.Length - 1

            v1 = tx.Substring(n, 1)
            If ndy.IndexOf(v1) = -1 Then
                Dic2 += v1

            Else

                If Not Dic2.Trim = "" Then

                    ' In "ab cd " the second word is ended by the space at n = 5, so colorid gets
                    ' offset 3.
                    colorid(Dic2, n - Dic2.Length)
                End If

                Dic2 = ""
            End If

        Next
        RichTextBox1.HideSelection = False
        RichTextBox1.SelectionStart = RichTextBox1.SelectionStart
        hecarenlemekde = False
    End Sub

    ''' <summary>
    ''' Toggles GroupBox1 and keeps the toolbar button and the menu item checked to match;
    ''' ToolStripButton10_Click below does the same.
    ''' </summary>
    Private Sub KeybordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeybordToolStripMenuItem.Click
        On Error Resume Next
        If GroupBox1.Visible = True Then
            GroupBox1.Visible = False
            ToolStripButton10.Checked = False
            KeybordToolStripMenuItem.Checked = False
        Else
            GroupBox1.Visible = True
            ToolStripButton10.Checked = True
            KeybordToolStripMenuItem.Checked = True
        End If

    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        On Error Resume Next
        If GroupBox1.Visible = True Then
            GroupBox1.Visible = False
            ToolStripButton10.Checked = False
            KeybordToolStripMenuItem.Checked = False
        Else
            GroupBox1.Visible = True
            ToolStripButton10.Checked = True
            KeybordToolStripMenuItem.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Appends each line of RichTextBox1, passed through tebdilede, to RichTextBox2 followed by a
    ''' line break, keeping the text already there. Each += replaces the whole Text, so every line
    ''' rewrites everything added so far.
    ''' </summary>
    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        On Error Resume Next
        Dim st As String
        For Each st In RichTextBox1.Lines

            RichTextBox2.Text += tebdilede(st) & Environment.NewLine

        Next
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        ' When RichLatince is True the Latin letter is inserted, otherwise the Arabic-script form.
        ' Shift picks the second form, which in Arabic script is two characters.
        If RichLatince = True Then
            If My.Computer.Keyboard.ShiftKeyDown Then
                Rich.SelectedText = "Ş"
            Else
                Rich.SelectedText = "ş"
            End If
        Else
            If My.Computer.Keyboard.ShiftKeyDown Then
                Rich.SelectedText = "اۇ"
            Else
                Rich.SelectedText = "ۇ"
            End If
        End If
        ' Clicking the button takes focus, so it is handed back to the box that received the
        ' character and typing continues there.
        Rich.Focus()
    End Sub



    ''' <summary>
    ''' Switches the input layout; the handler below sets the identifier that RichTextBox2_GotFocus
    ''' also uses.
    ''' </summary>
    Private Sub LatinƏlifbasıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LatinƏlifbasıToolStripMenuItem.Click
        On Error Resume Next
        SetKbLayout("0000042C")
    End Sub


    Private Sub ƏrəbƏlifbasıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ƏrəbƏlifbasıToolStripMenuItem.Click
        On Error Resume Next
        SetKbLayout("00000429")
    End Sub


End Class
