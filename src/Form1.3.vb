' Handles the form's editing helpers for two editors: RichTextBox1 for Latin-script text and
' RichTextBox2 for Arabic-script text, with Rich pointing at whichever one is active. RichLatince
' reports which editor that is, and the letter buttons, the button-group layout and the word-list
' popups all branch on it. The popups (formlatince and formerebce) are placed under the caret, and
' only one is visible at a time. When a popup closes, its chosen word is put into the editor in
' place of the typed prefix held in TextStr1 or TextStr2. Option Compare Text makes every string
' "=" here case-insensitive, including the line and prefix matches.
Option Compare Text
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        ' Errors are swallowed, so Undo on an editor with nothing to undo does nothing.
        On Error Resume Next
        Rich.Undo()
    End Sub
    ''' <summary>
    ''' Works on the whole line around the caret in RichTextBox1. The span runs from just after the
    ''' previous carriage return (or the text start) to the next carriage return. The getter returns
    ''' it trimmed and the setter replaces it.
    ''' </summary>
    Public Property GetSelectLine() As String
        Get
            On Error Resume Next
            ' The getter and setter share the same scan, so the text the getter returns is exactly
            ' the span the setter replaces.
            Dim i As Integer
            Dim ee As Integer
            Dim x As Integer
            Dim z As Integer
            Dim u As String = "."
            z = RichTextBox1.SelectionStart
            i = z - 1
            ' The loop runs at most z+2 times, which is enough to walk back from z-1 to index 0.
            ' At caret 0, i starts at -1, the Chars call fails and is skipped, and the loop exits.
            ' The +1 step then lifts i to 0.
            For x = -1 To z
                u = RichTextBox1.Text.Chars(i)
                If i <= 0 Then Exit For
                If u = ChrW(13) Then Exit For
                i -= 1
            Next
            ' If no carriage return follows the caret, ee ends at TextLength, so the span runs to
            ' the end of the text.
            For ee = z To RichTextBox1.TextLength - 1
                u = RichTextBox1.Text.Chars(ee)
                If u = ChrW(13) Then Exit For
            Next
            ' The +1 skips the carriage return that was found. At index 0 there is none to skip,
            ' so the first line keeps its first character.
            If Not i = 0 Then i = i + 1
            ' Example: text "ab"+CR+"cd" with the caret at 4. The back scan stops on CR at 2 and
            ' the forward scan ends at 5, so i becomes 3 and Substring(3, 2) gives "cd".
            Return RichTextBox1.Text.Substring(i, ee - i).Trim
        End Get
        Set(ByVal value As String)
            On Error Resume Next
            Dim i As Integer
            Dim ee As Integer
            Dim x As Integer
            Dim z As Integer
            Dim u As String = "."
            z = RichTextBox1.SelectionStart
            i = z - 1
            For x = -1 To z
                u = RichTextBox1.Text.Chars(i)
                If i <= 0 Then Exit For
                If u = ChrW(13) Then Exit For
                i -= 1
            Next
            For ee = z To RichTextBox1.TextLength - 1
                u = RichTextBox1.Text.Chars(ee)
                If u = ChrW(13) Then Exit For
            Next
            If Not i = 0 Then i = i + 1
            RichTextBox1.Select(i, ee - i)
            RichTextBox1.SelectedText = value
        End Set
    End Property
    ''' <summary>
    ''' True only while Rich is RichTextBox1. The name test ignores case because of Option Compare
    ''' Text. Values assigned to the setter are discarded.
    ''' </summary>
    Public Property RichLatince() As Boolean
        Get
            On Error Resume Next
            If Rich.Name = "RichTextBox1" Then
                RichLatince = True
            Else
                RichLatince = False
            End If
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' Relabels the letter buttons: Latin letters when RichLatince is True, Arabic-script letters
    ''' otherwise. It then repositions the button group.
    ''' </summary>
    Sub dildeyish()
        On Error Resume Next
        If RichLatince Then
            button1.Text = "Ş"
            button2.Text = "Ç"
            button3.Text = "Ğ"
            button4.Text = "Ö"
            button6.Text = "Ü"
            button5.Text = "I"
            button7.Text = "Ə"
        Else
            button1.Text = "ۇ"
            button2.Text = "ۆ"
            button3.Text = "ێ"
            button4.Text = "ٶ"
            button6.Text = "وْ"
            button5.Text = "ئ"
            button7.Text = "ژ"

        End If
        dildeyish2()
    End Sub
    ''' <summary>
    ''' Bottom-aligns GroupBox1 with the active editor and centres it horizontally. Example: editor
    ''' width 600 and group width 200 give Left 200. Integer assignment rounds the halved
    ''' difference.
    ''' </summary>
    Sub dildeyish2()
        On Error Resume Next
        If RichLatince Then
            GroupBox1.Top = SplitContainer1.Top + Me.RichTextBox1.Height + Me.ToolStrip4.Height - GroupBox1.Height
            GroupBox1.Left = (Me.RichTextBox1.Width - GroupBox1.Width) / 2
        Else
            ' With vertical orientation the editors sit side by side, so the Arabic editor's
            ' centre is offset by RichTextBox1.Width. Otherwise the editors are stacked, and the
            ' bottom is measured from the whole SplitContainer1 height.
            If SplitContainer1.Orientation = Orientation.Vertical Then
                GroupBox1.Top = SplitContainer1.Top + Me.RichTextBox1.Height + Me.ToolStrip4.Height - GroupBox1.Height
                GroupBox1.Left = Me.RichTextBox1.Width + (Me.RichTextBox2.Width - GroupBox1.Width) / 2
            Else
                GroupBox1.Top = SplitContainer1.Top + Me.SplitContainer1.Height + Me.ToolStrip3.Height - GroupBox1.Height

                GroupBox1.Left = (Me.RichTextBox2.Width - GroupBox1.Width) / 2
            End If
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        If RichLatince Then
            ' Shift is read at click time. In Latin mode it gives the capital letter. In Arabic
            ' mode it gives the same letter preceded by an alef.
            If My.Computer.Keyboard.ShiftKeyDown Then
                Rich.SelectedText = "Ç"
            Else
                Rich.SelectedText = "ç"
            End If
        Else
            If My.Computer.Keyboard.ShiftKeyDown Then
                Rich.SelectedText = "اۆ"
            Else
                Rich.SelectedText = "ۆ"
            End If
        End If
        ' Returns focus to the editor so typing continues after the button click.
        Rich.Focus()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next
        If RichLatince Then
            If My.Computer.Keyboard.ShiftKeyDown Then
                Rich.SelectedText = "Ğ"
            Else
                Rich.SelectedText = "ğ"
            End If
        Else
            If My.Computer.Keyboard.ShiftKeyDown Then
                Rich.SelectedText = "اێ"
            Else
                Rich.SelectedText = "ێ"
            End If
        End If
        Rich.Focus()
    End Sub
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        On Error Resume Next
        If RichLatince Then
            If My.Computer.Keyboard.ShiftKeyDown Then
                Rich.SelectedText = "Ö"
            Else
                Rich.SelectedText = "ö"
            End If
        Else
            If My.Computer.Keyboard.ShiftKeyDown Then
                Rich.SelectedText = "اٶ"
            Else
                Rich.SelectedText = "ٶ"
            End If
        End If
        Rich.Focus()
    End Sub
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        On Error Resume Next
        If RichLatince Then
            If My.Computer.Keyboard.ShiftKeyDown Then
                Rich.SelectedText = "I"
            Else
                Rich.SelectedText = "ı"
            End If
        Else
            If My.Computer.Keyboard.ShiftKeyDown Then
                Rich.SelectedText = "ائ"
            Else
                Rich.SelectedText = "ئ"
            End If
        End If
        Rich.Focus()
    End Sub
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        On Error Resume Next
        If RichLatince Then
            If My.Computer.Keyboard.ShiftKeyDown Then
                Rich.SelectedText = "Ü"
            Else
                Rich.SelectedText = "ü"
            End If
        Else
            If My.Computer.Keyboard.ShiftKeyDown Then
                Rich.SelectedText = "اوْ"
            Else
                Rich.SelectedText = "وْ"
            End If
        End If
        Rich.Focus()
    End Sub
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        ' The Latin editor is asked about first. Cancel on either prompt stops the close before
        ' settings are saved, so My.Settings.Save runs only when closing goes ahead.
        If Nsave = False Then
            Dim tc = GetSaveLatin()
            If tc = MsgBoxResult.Cancel Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        If Nsave2 = False Then
            Dim tc = GetSaveEreb()
            If tc = MsgBoxResult.Cancel Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        My.Settings.Save()
    End Sub
    Sub SetFormIs3()
        On Error Resume Next
        ' Hides the Arabic popup first, so the two popups are never shown together.
        If FormErebgu = True Then
            FormErebgu = False
            formerebce.Hide()
        End If
        ' The popup is shown only when FormLatinBashlan allows it and it is not already up.
        ' Showing it with Me as owner keeps it above this form.
        If FormLatinBashlan And Not FormLatinegu Then
            formlatince.Show(Me)
            FormLatinegu = True
        End If
        ' st turns caret coordinates into screen Y. The fixed 40 is added on top of the form,
        ' splitter and editor offsets.
        Dim st As Integer = SplitContainer1.Top + Me.RichTextBox1.Top + 40 + Me.Top
        ' Centres the popup on the caret. Example: caret X 300 and popup width 200 give PLeft 200.
        PLeft = RichTextBox1.GetPositionFromCharIndex(RichTextBox1.SelectionStart).X - (formlatince.Width / 2)
        PTop = RichTextBox1.GetPositionFromCharIndex(RichTextBox1.SelectionStart).Y + (RichTextBox1.SelectionFont.Height + 10) + st
        ' The left edge is kept at least 10. If the right edge would pass the form width, the
        ' popup is aligned to the editor's right edge instead.
        If PLeft < 10 Then
            PLeft = 10
        End If
        If PLeft + formlatince.Width > Me.Width Then
            PLeft = RichTextBox1.Width - formlatince.Width
        End If
        ' If the popup would fall below the form, it is flipped to sit above the caret line.
        If PTop + formlatince.Height > Me.Height Then
            PTop = st + RichTextBox1.GetPositionFromCharIndex(RichTextBox1.SelectionStart).Y - (RichTextBox1.Font.Height + 10 + formlatince.Height)
        End If
        formlatince.Top = PTop
        formlatince.Left = PLeft + Me.Left + RichTextBox1.Left
    End Sub

    Sub FormHiedIs3()
        On Error Resume Next
        ' Both branches do the same thing: insert the popup's selected text, hide the popup and
        ' clear FormLatinegu.
        If AutoHideList = True Then
            FazalaWordByForm(formlatince.GetTextList)
            formlatince.Hide()
            FormLatinegu = False
        Else
            FazalaWordByForm(formlatince.GetTextList)
            formlatince.Hide()
            FormLatinegu = False
        End If
        RichTextBox1.Focus()
    End Sub

    Sub FazalaWordByForm(ByVal textb As String)
        On Error Resume Next
        ' Nothing is inserted unless Findint1 is 0 or more and the chosen word is non-empty. It is
        ' also skipped when no prefix was recorded and the editor has focus.
        If Not Findint1 > -1 Then Exit Sub
        If textb = "" Then Exit Sub
        If TextStr1 = "" And RichTextBox1.Focused Then Exit Sub
        ' When the prefix is the whole current line, only the rest of the word is typed. Example:
        ' prefix "kit" and word "kitab" insert "ab". If the word is shorter than the prefix,
        ' Substring fails and nothing is inserted.
        If Not TextStr1 = "" And TextStr1 = Me.GetSelectLine Then
            RichTextBox1.SelectedText = textb.Substring(TextStr1.Length)
            Exit Sub
        End If
        If RichTextBox1.SelectedText = "" Then
            ' With no selection, the prefix is taken as the TextStr1.Length characters before the
            ' caret. It is selected and replaced by the whole word, then cleared so it cannot be
            ' replaced twice.
            RichTextBox1.Select(RichTextBox1.SelectionStart - TextStr1.Length, TextStr1.Length)
            RichTextBox1.SelectedText = textb
            TextStr1 = ""
        Else
            If Not textb = "" Then
                RichTextBox1.SelectedText = textb
                TextStr1 = ""
            End If
        End If
    End Sub
    Sub SetFormIs32()
        On Error Resume Next
        If FormLatinegu = True Then
            FormLatinegu = False
            formlatince.Hide()
        End If
        If FormErebBashan And Not FormErebgu Then
            formerebce.Show(Me)
            FormErebgu = True
        End If
        ' Same as the Latin placement, but it also adds Panel2's offsets because RichTextBox2
        ' lives in the second splitter panel.
        Dim st As Integer = SplitContainer1.Top + Me.RichTextBox2.Top + 40 + Me.Top + SplitContainer1.Panel2.Top
        PLeft = (SplitContainer1.Panel2.Left + RichTextBox2.GetPositionFromCharIndex(RichTextBox2.SelectionStart).X - (formerebce.Width / 2))
        PTop = RichTextBox2.GetPositionFromCharIndex(RichTextBox2.SelectionStart).Y + (RichTextBox2.SelectionFont.Height + 10) + st
        If PLeft < 10 Then
            PLeft = 10
        End If
        If PLeft + formerebce.Width > Me.Width Then
            ' Right-edge clamping aligns the popup to RichTextBox2's right edge within Panel2.
            PLeft = SplitContainer1.Panel2.Left + RichTextBox2.Width - formerebce.Width
        End If
        If PTop + formerebce.Height > Me.Height Then
            PTop = st + RichTextBox2.GetPositionFromCharIndex(RichTextBox2.SelectionStart).Y - (RichTextBox2.Font.Height + 10 + formerebce.Height)
        End If
        formerebce.Top = PTop
        formerebce.Left = PLeft + Me.Left
    End Sub
    Sub FormHiedIs32()
        On Error Resume Next
        ' Mirrors FormHiedIs3 for the Arabic popup and returns focus to RichTextBox2.
        If AutoHideList = True Then
            FazalaWordByForm2(formerebce.GetTextList)
            formerebce.Hide()
            FormErebgu = False
        Else
            FazalaWordByForm2(formerebce.GetTextList)
            formerebce.Hide()
            FormErebgu = False
        End If
        RichTextBox2.Focus()
    End Sub
    Overloads Sub FazalaWordByForm2(ByVal textb As String)
        On Error Resume Next
        If Not Findint1 > -1 Then Exit Sub
        If textb = "" Then Exit Sub
        If TextStr2 = "" And RichTextBox2.Focused Then Exit Sub
        ' The prefix is compared with GetSelectLine, which reads the current line of RichTextBox1.
        ' A match inserts only the remaining characters into RichTextBox2.
        If Not TextStr2 = "" And TextStr2 = Me.GetSelectLine Then
            RichTextBox2.SelectedText = textb.Substring(TextStr2.Length)
            Exit Sub
        End If
        If RichTextBox2.SelectedText = "" Then
            ' Replaces the TextStr2.Length characters before the caret with the chosen word and
            ' then clears the prefix.
            RichTextBox2.Select(RichTextBox2.SelectionStart - TextStr2.Length, TextStr2.Length)
            RichTextBox2.SelectedText = textb
            TextStr2 = ""
        Else
            If Not textb = "" Then
                RichTextBox2.SelectedText = textb
                TextStr2 = ""
            End If
        End If
    End Sub
End Class
