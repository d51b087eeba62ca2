' Wires the toolbar buttons and menu items of a form with two editors, RichTextBox1 and
' RichTextBox2, to formatting, search, editing, settings and clipboard conversion. Toggle buttons
' are kept in step by reading the editor's state first and then setting the button's Checked flag.
' Several choices are written to My.Settings as they change. A timer polls the Clipboard and, when
' its text changes, runs it through a conversion handler in one pane and puts the other pane's
' result back. Option Compare Text makes the = and <> string tests and Select Case on strings here
' ignore letter case.
Option Compare Text
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toggles bold on RichTextBox1's selection. The current font decides the direction, but italic
    ''' is kept or dropped according to ToolStripButton28's checked state, not the font.
    ''' SelectionFont is Nothing when the selection spans more than one font, and then nothing
    ''' changes. Example: a bold italic selection with ToolStripButton28 checked becomes Regular Or
    ''' Italic, which is italic only. With ToolStripButton28 unchecked it becomes plain.
    ''' </summary>
    Private Sub ToolStripButton27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton27.Click
        On Error Resume Next
        If Not RichTextBox1.SelectionFont Is Nothing Then
            Dim currentFont As Font = Me.RichTextBox1.SelectionFont
            Dim newFontStyle As FontStyle
            If Me.RichTextBox1.SelectionFont.Bold = True Then
                newFontStyle = FontStyle.Regular
                ToolStripButton27.Checked = False
            Else
                newFontStyle = FontStyle.Bold
                ToolStripButton27.Checked = True
            End If
            If ToolStripButton28.Checked = True Then
                Me.RichTextBox1.SelectionFont = New Font(currentFont.FontFamily, currentFont.Size, newFontStyle Or FontStyle.Italic)
            Else
                Me.RichTextBox1.SelectionFont = New Font(currentFont.FontFamily, currentFont.Size, newFontStyle)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does for italic on RichTextBox1 what the bold handler does, with ToolStripButton27 supplying
    ''' the bold part. A style that the font has but that is not checked on its button is therefore
    ''' dropped from the new font.
    ''' </summary>
    Private Sub ToolStripButton28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton28.Click
        On Error Resume Next
        If Not RichTextBox1.SelectionFont Is Nothing Then
            Dim currentFont As Font = Me.RichTextBox1.SelectionFont
            Dim newFontStyle As FontStyle
            If Me.RichTextBox1.SelectionFont.Italic = True Then
                newFontStyle = FontStyle.Regular
                ToolStripButton28.Checked = False
            Else
                newFontStyle = FontStyle.Italic
                ToolStripButton28.Checked = True
            End If
            If ToolStripButton27.Checked = True Then
                Me.RichTextBox1.SelectionFont = New Font( _
                   currentFont.FontFamily, _
                   currentFont.Size, _
                   newFontStyle Or FontStyle.Bold)
            Else
                Me.RichTextBox1.SelectionFont = New Font( _
                   currentFont.FontFamily, _
                   currentFont.Size, _
                   newFontStyle)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles italic for RichTextBox2 and pairs with ToolStripButton24 for bold, the same way
    ''' ToolStripButton28 and ToolStripButton27 pair on RichTextBox1.
    ''' </summary>
    Private Sub ToolStripButton25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton25.Click
        On Error Resume Next
        If Not RichTextBox2.SelectionFont Is Nothing Then
            Dim currentFont As Font = Me.RichTextBox2.SelectionFont
            Dim newFontStyle As FontStyle
            If Me.RichTextBox2.SelectionFont.Italic = True Then
                newFontStyle = FontStyle.Regular
                ToolStripButton25.Checked = False
            Else
                newFontStyle = FontStyle.Italic
                ToolStripButton25.Checked = True
            End If
            If ToolStripButton24.Checked = True Then
                Me.RichTextBox2.SelectionFont = New Font(currentFont.FontFamily, currentFont.Size, newFontStyle Or FontStyle.Bold)
            Else
                Me.RichTextBox2.SelectionFont = New Font(currentFont.FontFamily, currentFont.Size, newFontStyle)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Points the shared FindDialog at RichTextBox2 and seeds its search box from ToolStripTextBox2
    ''' before searching. The target must be assigned before FindText runs, because the same dialog
    ''' serves both panes and would otherwise search whichever box was set last.
    ''' </summary>
    Private Sub ToolStripButton29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton29.Click
        On Error Resume Next
        FindDialog.RichTextBox1 = RichTextBox2
        FindDialog.TextBox1.Text = ToolStripTextBox2.Text
        FindDialog.Show(Me)
        FindDialog.FindText(ToolStripTextBox2.Text)
    End Sub

    ''' <summary>
    ''' Runs the same sequence for RichTextBox1, using ToolStripTextBox4 as the search text.
    ''' </summary>
    Private Sub ToolStripButton31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton31.Click
        On Error Resume Next
        FindDialog.RichTextBox1 = RichTextBox1
        FindDialog.TextBox1.Text = ToolStripTextBox4.Text
        FindDialog.Show(Me)
        FindDialog.FindText(ToolStripTextBox4.Text)
    End Sub

    Private Sub ToolStripMenuItem28_Click( _
       ByVal sender As System.Object, ByVal e As System.EventArgs _
       ) Handles ToolStripMenuItem28.Click
        ' Undo the last operation.
        On Error Resume Next
        ' These edit commands all act on RichTextBox2, whatever control has focus. Cut and Copy
        ' fill the same Clipboard that Timer1_Tick polls, so while auto-conversion is on, copied
        ' text is picked up on the next tick.
        RichTextBox2.Undo()
    End Sub

    ' Redo the last operation.
    Private Sub ToolStripMenuItem29_Click( _
       ByVal sender As System.Object, ByVal e As System.EventArgs _
       ) Handles ToolStripMenuItem29.Click
        On Error Resume Next
        RichTextBox2.Redo()
    End Sub

    ' Cut the selected text in the control and paste it into the Clipboard.
    Private Sub ToolStripMenuItem30_Click( _
       ByVal sender As System.Object, ByVal e As System.EventArgs _
       ) Handles ToolStripMenuItem30.Click
        On Error Resume Next
        RichTextBox2.Cut()
    End Sub

    ' Copy the selected text in the control to the Clipboard.
    Private Sub ToolStripMenuItem31_Click( _
       ByVal sender As System.Object, ByVal e As System.EventArgs _
       ) Handles ToolStripMenuItem31.Click
        On Error Resume Next
        RichTextBox2.Copy()
    End Sub

    ' Paste the contents of the Clipboard into the control.
    Private Sub ToolStripMenuItem32_Click( _
       ByVal sender As System.Object, ByVal e As System.EventArgs _
       ) Handles ToolStripMenuItem32.Click
        On Error Resume Next
        RichTextBox2.Paste()
    End Sub
    Private Sub ToolStripMenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem33.Click
        On Error Resume Next
        RichTextBox2.SelectAll()
    End Sub

    ''' <summary>
    ''' Flips word wrap by reading the box's own WordWrap and then setting the button to the new
    ''' state, so the button follows the box even if its flag was out of step.
    ''' </summary>
    Private Sub ToolStripButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton22.Click
        On Error Resume Next
        If RichTextBox1.WordWrap Then
            ToolStripButton22.Checked = False
            RichTextBox1.WordWrap = False
        Else
            ToolStripButton22.Checked = True
            RichTextBox1.WordWrap = True
        End If

    End Sub

    Private Sub ToolStripButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton18.Click
        ' Each alignment button sets the alignment of RichTextBox2's selection and then calls
        ' setAg, which re-reads the alignment to update the button group.
        RichTextBox2.SelectionAlignment = HorizontalAlignment.Right
        setAg()
    End Sub

    Private Sub ToolStripButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton17.Click
        On Error Resume Next
        RichTextBox2.SelectionAlignment = HorizontalAlignment.Center
        setAg()
    End Sub

    Private Sub ToolStripButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton16.Click
        On Error Resume Next
        RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
        setAg()
    End Sub


    ''' <summary>
    ''' Derives the checked state of ToolStripButton16, 17 and 18 from
    ''' RichTextBox2.SelectionAlignment, giving radio-button behaviour. Left checks 16, Center
    ''' checks 17, Right checks 18, and the other two are cleared, so exactly one ends up checked.
    ''' </summary>
    Sub setAg()
        On Error Resume Next
        Select Case RichTextBox2.SelectionAlignment
            Case HorizontalAlignment.Left
                ToolStripButton16.Checked = True
                ToolStripButton17.Checked = False
                ToolStripButton18.Checked = False
            Case HorizontalAlignment.Center
                ToolStripButton16.Checked = False
                ToolStripButton17.Checked = True
                ToolStripButton18.Checked = False
            Case HorizontalAlignment.Right
                ToolStripButton16.Checked = False
                ToolStripButton17.Checked = False
                ToolStripButton18.Checked = True
        End Select

    End Sub
    ''' <summary>
    ''' Does the same for RichTextBox1, using ToolStripButton15 for Left, 20 for Center and 21 for
    ''' Right.
    ''' </summary>
    Sub setAg2()
        On Error Resume Next
        Select Case RichTextBox1.SelectionAlignment
            Case HorizontalAlignment.Left
                ToolStripButton15.Checked = True
                ToolStripButton20.Checked = False
                ToolStripButton21.Checked = False
            Case HorizontalAlignment.Center
                ToolStripButton15.Checked = False
                ToolStripButton20.Checked = True
                ToolStripButton21.Checked = False
            Case HorizontalAlignment.Right
                ToolStripButton15.Checked = False
                ToolStripButton20.Checked = False
                ToolStripButton21.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Toggles word wrap on RichTextBox2 the same way, with ToolStripButton19 showing the state.
    ''' </summary>
    Private Sub ToolStripButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton19.Click
        On Error Resume Next
        If RichTextBox2.WordWrap Then
            ToolStripButton19.Checked = False
            RichTextBox2.WordWrap = False
        Else
            ToolStripButton19.Checked = True
            RichTextBox2.WordWrap = True
        End If
    End Sub

    ''' <summary>
    ''' ToolStripComboBox3 and ToolStripComboBox4 both route to setfont2, and ToolStripComboBox5 and
    ''' ToolStripComboBox6 route to setfont. A change in either box of a pair reapplies through the
    ''' same routine.
    ''' </summary>
    Private Sub ToolStripComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox3.SelectedIndexChanged
        On Error Resume Next

        setfont2()
    End Sub

    Private Sub ToolStripComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox5.SelectedIndexChanged
        setfont()
    End Sub

    Private Sub ToolStripComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox6.SelectedIndexChanged
        setfont()
    End Sub

    Private Sub ToolStripComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox4.SelectedIndexChanged
        On Error Resume Next
        setfont2()
    End Sub

    ''' <summary>
    ''' Records 0 in elifba and saves it through My.Settings.Save before calling dileset, so the
    ''' stored choice is written by the time dileset runs. The two menu pairs are then set so this
    ''' item and ErebceToolStripMenuItem3 are checked and their counterparts cleared.
    ''' </summary>
    Private Sub ƏrəbToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ƏrəbToolStripMenuItem.Click
        On Error Resume Next
        elifba = 0
        My.Settings.elifbaBoo = elifba
        My.Settings.Save()
        dileset()
        ErebceToolStripMenuItem3.Checked = True
        LatinceToolStripMenuItem3.Checked = False

        ƏrəbToolStripMenuItem.Checked = True
        LatinToolStripMenuItem.Checked = False
    End Sub

    ''' <summary>
    ''' Stores 1 with the checks reversed, so these two handlers only ever leave 0 or 1 in elifba.
    ''' </summary>
    Private Sub LatinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LatinToolStripMenuItem.Click
        On Error Resume Next
        elifba = 1
        My.Settings.elifbaBoo = elifba
        My.Settings.Save()
        dileset()
        ErebceToolStripMenuItem3.Checked = False
        LatinceToolStripMenuItem3.Checked = True

        ƏrəbToolStripMenuItem.Checked = False
        LatinToolStripMenuItem.Checked = True
    End Sub

    ''' <summary>
    ''' Whichever branch runs, the Checked flag ends up inverted: unchecked becomes True, and
    ''' checked becomes Not True, which is False. The result goes into My.Settings.avtomatikdeyis.
    ''' </summary>
    Private Sub AvtomatikDməkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AvtomatikDməkToolStripMenuItem.Click
        If Not (AvtomatikDməkToolStripMenuItem.Checked) Then
            AvtomatikDməkToolStripMenuItem.Checked = True
        Else
            AvtomatikDməkToolStripMenuItem.Checked = Not (AvtomatikDməkToolStripMenuItem.Checked)
        End If
        My.Settings.avtomatikdeyis = AvtomatikDməkToolStripMenuItem.Checked

    End Sub

    ''' <summary>
    ''' Starts or stops the polling in Timer1_Tick to match the item's current checked state and
    ''' stores the same flag in My.Settings.Atovkocur. The handler does not change Checked itself.
    ''' </summary>
    Private Sub AvtomatikkocurToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AvtomatikkocurToolStripMenuItem.Click
        On Error Resume Next
        Timer1.Enabled = AvtomatikkocurToolStripMenuItem.Checked
        My.Settings.Atovkocur = AvtomatikkocurToolStripMenuItem.Checked


    End Sub

    ''' <summary>
    ''' Each of the five conversion-mode items stores a code from 1 to 5 in
    ''' My.Settings.avtokocurIngi and passes the same code to avtokocurint, so the saved number
    ''' matches the item that ends up checked.
    ''' </summary>
    Private Sub LarinErebNorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LarinErebNorToolStripMenuItem.Click
        My.Settings.avtokocurIngi = 1
        avtokocurint(1)

    End Sub

    Private Sub LatinErbDitatinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LatinErbDitatinToolStripMenuItem.Click
        On Error Resume Next
        My.Settings.avtokocurIngi = 2
        avtokocurint(2)

    End Sub

    Private Sub LatinebButnDiyarkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LatinebButnDiyarkToolStripMenuItem.Click
        On Error Resume Next
        My.Settings.avtokocurIngi = 3
        avtokocurint(3)

    End Sub

    Private Sub EreBlatinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EreBlatinToolStripMenuItem.Click
        On Error Resume Next
        My.Settings.avtokocurIngi = 4
        avtokocurint(4)

    End Sub

    Private Sub ErebLatinFontikToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErebLatinFontikToolStripMenuItem1.Click
        My.Settings.avtokocurIngi = 5
        avtokocurint(5)

    End Sub

    ''' <summary>
    ''' On each tick chil1 receives the current Clipboard text and chil2 holds the last text
    ''' handled, so work happens only when the text has changed. The text is placed in one pane and
    ''' converted by calling a conversion button's Click handler directly. The other pane's result
    ''' is then put back on the Clipboard.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        chil1 = Clipboard.GetText()
        ' Under Option Compare Text this test ignores case, so new text that differs from the last
        ' only by letter case triggers no conversion.
        If chil1 <> chil2 Then
            chil2 = chil1
            ' With the automatic item unchecked, the checked mode item picks the path. The first
            ' three modes fill RichTextBox1 and read RichTextBox2 through ToolStripButton7, 8 or
            ' 9. The last two fill RichTextBox2 and read RichTextBox1 through ToolStripButton14 or
            ' 13. If no mode item is checked, chil2 still advances but nothing is converted.
            If Not (AvtomaToolStripMenuItem.Checked) Then
                If LarinErebNorToolStripMenuItem.Checked Then
                    RichTextBox1.Text = chil1
                    ToolStripButton7_Click(sender, e)
                    ' Pending window messages are processed before the output pane is read back.
                    Application.DoEvents()
                    chil1 = RichTextBox2.Text
                    ' Setting chil2 to the converted text before writing it out makes the next
                    ' tick see no change. Without this, the program's own output would be
                    ' converted again on the following tick.
                    chil2 = chil1
                    Clipboard.SetText(chil1)

                ElseIf LatinErbDitatinToolStripMenuItem.Checked Then
                    RichTextBox1.Text = chil1
                    ToolStripButton8_Click(sender, e)
                    Application.DoEvents()
                    chil1 = RichTextBox2.Text
                    chil2 = chil1
                    Clipboard.SetText(chil1)

                ElseIf LatinebButnDiyarkToolStripMenuItem.Checked Then
                    RichTextBox1.Text = chil1
                    ToolStripButton9_Click(sender, e)
                    Application.DoEvents()
                    chil1 = RichTextBox2.Text
                    chil2 = chil1
                    Clipboard.SetText(chil1)
                ElseIf ErebLatinFontikToolStripMenuItem1.Checked Then
                    RichTextBox2.Text = chil1
                    ToolStripButton14_Click(sender, e)
                    Application.DoEvents()
                    chil1 = RichTextBox1.Text
                    chil2 = chil1
                    Clipboard.SetText(chil1)
                ElseIf EreBlatinToolStripMenuItem.Checked Then
                    RichTextBox2.Text = chil1
                    ToolStripButton13_Click(sender, e)
                    Application.DoEvents()
                    chil1 = RichTextBox1.Text
                    chil2 = chil1
                    Clipboard.SetText(chil1)

                End If
            Else
                ' In automatic mode the content picks the path. The string literal is converted to
                ' a character array, so any one of these lowercase Latin letters sends the text
                ' through ToolStripButton7. IndexOfAny compares characters exactly, unaffected by
                ' Option Compare Text, so text written only in uppercase does not match here.
                If chil1.IndexOfAny("qüertyuiopöğasdfghjklıəzxcvbnmçş") > -1 Then
                    RichTextBox1.Text = chil1
                    ToolStripButton7_Click(sender, e)
                    Application.DoEvents()
                    chil1 = RichTextBox2.Text
                    chil2 = chil1
                    Clipboard.SetText(chil1)

                ElseIf chil1.IndexOfAny("وْۇێۆ") > -1 Then
                    RichTextBox2.Text = chil1
                    ToolStripButton14_Click(sender, e)
                    Application.DoEvents()
                    chil1 = RichTextBox1.Text
                    chil2 = chil1
                    Clipboard.SetText(chil1)
                Else
                    RichTextBox2.Text = chil1
                    ToolStripButton13_Click(sender, e)
                    Application.DoEvents()
                    chil1 = RichTextBox1.Text
                    chil2 = chil1
                    Clipboard.SetText(chil1)
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Flips automatic mode by hand. While it is on, kilidlerchele(False) disables the five mode
    ''' items, matching Timer1_Tick, which does not consult them in that mode. Turning it off
    ''' re-enables them, and the new state is kept in My.Settings.avtosechsin.
    ''' </summary>
    Private Sub AvtomaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AvtomaToolStripMenuItem.Click
        On Error Resume Next
        If AvtomaToolStripMenuItem.Checked Then
            kilidlerchele(True)
            AvtomaToolStripMenuItem.Checked = False

        Else
            kilidlerchele(False)
            AvtomaToolStripMenuItem.Checked = True
        End If
        My.Settings.avtosechsin = AvtomaToolStripMenuItem.Checked
    End Sub

    ''' <summary>
    ''' Sets Enabled on all five conversion-mode items at once.
    ''' </summary>
    Private Sub kilidlerchele(ByVal t As Boolean)
        On Error Resume Next
        LarinErebNorToolStripMenuItem.Enabled = t
        LatinErbDitatinToolStripMenuItem.Enabled = t
        LatinebButnDiyarkToolStripMenuItem.Enabled = t
        ErebLatinFontikToolStripMenuItem1.Enabled = t
        EreBlatinToolStripMenuItem.Enabled = t

    End Sub

    ''' <summary>
    ''' Clears all five items first, then uses i - 1 to check one. So 1 checks
    ''' LarinErebNorToolStripMenuItem, 4 checks EreBlatinToolStripMenuItem and 5 checks
    ''' ErebLatinFontikToolStripMenuItem1. Any value outside 1 to 5 leaves all unchecked, and the
    ''' manual branch of Timer1_Tick then converts nothing.
    ''' </summary>
    Private Sub avtokocurint(ByVal i As Integer)
        On Error Resume Next
        LarinErebNorToolStripMenuItem.Checked = False
        LatinErbDitatinToolStripMenuItem.Checked = False
        LatinebButnDiyarkToolStripMenuItem.Checked = False
        ErebLatinFontikToolStripMenuItem1.Checked = False
        EreBlatinToolStripMenuItem.Checked = False
        Select Case i - 1
            Case 0
                LarinErebNorToolStripMenuItem.Checked = True
            Case 1
                LatinErbDitatinToolStripMenuItem.Checked = True
            Case 2
                LatinebButnDiyarkToolStripMenuItem.Checked = True
            Case 3
                EreBlatinToolStripMenuItem.Checked = True
            Case 4
                ErebLatinFontikToolStripMenuItem1.Checked = True
        End Select
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        On Error Resume Next

    End Sub

    ''' <summary>
    ''' Serves two menu items that share one state. The first item's flag is inverted and copied to
    ''' the second, so clicking either flips both. The value then drives AutoHideList and
    ''' My.Settings.sozAvtoDol.
    ''' </summary>
    Private Sub SozlistiAvtomatikToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SozlistiAvtomatikToolStripMenuItem.Click, SozlargusterToolStripMenuItem.Click
        On Error Resume Next
        SozlistiAvtomatikToolStripMenuItem.Checked = Not SozlistiAvtomatikToolStripMenuItem.Checked
        SozlargusterToolStripMenuItem.Checked = SozlistiAvtomatikToolStripMenuItem.Checked
        AutoHideList = SozlistiAvtomatikToolStripMenuItem.Checked
        My.Settings.sozAvtoDol = AutoHideList
    End Sub


    ''' <summary>
    ''' Updates list selections and status labels for the word in TextStr1, while t is used only for
    ''' the formerebce lookup. The method returns at once when TextStr1 is empty, and in VB a
    ''' Nothing string also equals "". Because the Else branch exits, the rest runs only while
    ''' FormErebgu is True.
    ''' </summary>
    Sub TextDeyish2(ByVal t As String)
        On Error Resume Next
        If TextStr1 = "" Then Exit Sub
        If FormErebgu Then
            ' FindString does a case-insensitive prefix search and returns -1 when no entry starts
            ' with t, so the selection moves only on a match.
            Findint1 = formerebce.ListBox1.FindString(t)
            If Findint1 > -1 Then formerebce.ListBox1.SelectedIndex = Findint1
        Else
            Exit Sub
        End If
        ' This name test ignores case under Option Compare Text. The checks below run only when
        ' Rich is RichTextBox1; for any other box only ToolStripStatusLabel8's text is cleared.
        If Rich.Name = "RichTextBox1" Then
            If FormLatinegu Then
                Findint1 = formlatince.ListBox1.FindString(TextStr1.Trim)
                If Findint1 > -1 Then formlatince.ListBox1.SelectedIndex = Findint1

            End If
            err1 = ""
            err2 = ""
            ' Classifies TextStr1 by which character sets it contains. A chrince character
            ' together with a chrQalin character gives the first message, sehvkod 1 and a red
            ' label; chrince alone gives the second; no chrince character gives the third. Copying
            ' ToolStripStatusLabel7's colour undoes an earlier red.
            If TextStr1.IndexOfAny(chrince) > -1 Then

                If TextStr1.IndexOfAny(chrQalin) > -1 Then
                    err2 = "düz deyil"
                    sehvkod = 1
                    ToolStripStatusLabel8.BackColor = Color.Red

                Else
                    ToolStripStatusLabel8.BackColor = ToolStripStatusLabel7.BackColor
                    err2 = "incə"
                End If

            Else
                ToolStripStatusLabel8.BackColor = ToolStripStatusLabel7.BackColor
                err2 = "Qalın"
            End If


            ' Only the first character of TextStr1 found in ncevir2 is examined. The tests bcevir
            ' > 0 and bcevir + 1 < Length keep both neighbours in range. For a five-character
            ' word, a match at index 2 compares indexes 1 and 3, while a match at index 0 or 4 is
            ' skipped.
            bcevir = TextStr1.IndexOfAny(ncevir2)
            If bcevir > 0 Then
                If (bcevir + 1) < TextStr1.Length Then
                    If sesliler.IndexOf(TextStr1.Substring(bcevir - 1, 1)) > -1 And sesliler.IndexOf(TextStr1.Substring(bcevir + 1, 1)) > -1 Then
                        ' Select Case on strings also follows Option Compare Text, so uppercase K,
                        ' Q, Ç, P or T match these lowercase cases. Each case sets err1 and a
                        ' sehvkod from 2 to 6, and a character not listed leaves err1 empty.
                        Select Case TextStr1.Substring(bcevir, 1)
                            Case "k"
                                err1 = "(K) -> (Y) çeviriliməlidir"
                                sehvkod = 2
                            Case "q"
                                err1 = "(Q) -> (Ğ) çeviriliməlidir"
                                sehvkod = 3
                            Case "ç"
                                err1 = "(Ç) -> (C) çeviriliməlidir"
                                sehvkod = 4
                            Case "p"
                                err1 = "(P) -> (B) çeviriliməlidir"
                                sehvkod = 5
                            Case "t"
                                err1 = "(T) -> (D) çeviriliməlidir"
                                sehvkod = 6
                        End Select

                    End If
                End If

            End If

            ' err2 is shown in ToolStripStatusLabel8, and getyanlisherfler's result for the same
            ' word goes to ToolStripStatusLabel9.
            ToolStripStatusLabel8.Text = err2
            ToolStripStatusLabel9.Text = getyanlisherfler(TextStr1)
        Else
            ToolStripStatusLabel8.Text = ""

        End If
    End Sub

    ''' <summary>
    ''' Both menu items open Tarixsal modally with elifbasi set to 1 before it appears. On OK,
    ''' Strtarix replaces RichTextBox1's current selection, or is inserted at the caret when nothing
    ''' is selected. Any other result leaves the text untouched.
    ''' </summary>
    Private Sub LatinElifbasinaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LatinElifbasinaToolStripMenuItem.Click, TarixSalToolStripMenuItem.Click
        On Error Resume Next
        Tarixsal.elifbasi = 1
        If Tarixsal.ShowDialog = Windows.Forms.DialogResult.OK Then
            RichTextBox1.SelectedText = Tarixsal.Strtarix
        End If

    End Sub

    ''' <summary>
    ''' Follows the same flow with elifbasi set to 0, inserting into RichTextBox2.
    ''' </summary>
    Private Sub ErebElifbasinaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErebElifbasinaToolStripMenuItem.Click, TarixSalToolStripMenuItem1.Click
        On Error Resume Next
        Tarixsal.elifbasi = 0
        If Tarixsal.ShowDialog = Windows.Forms.DialogResult.OK Then
            RichTextBox2.SelectedText = Tarixsal.Strtarix
        End If

    End Sub

    ''' <summary>
    ''' Shows BirYer modelessly, owned by this form.
    ''' </summary>
    Private Sub SenedlerbirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SenedlerbirToolStripMenuItem.Click
        On Error Resume Next
        BirYer.Show(Me)
    End Sub

    ''' <summary>
    ''' These handlers are shared entry points. SozlistiToolStripMenuItem,
    ''' LatincesozlitsiToolStripMenuItem and LatincesozlrToolStripMenuItem call Panelshow.
    ''' Sozlisti2ToolStripMenuItem, ErebecesozlistiToolStripMenuItem and
    ''' ErbcesozlerToolStripMenuItem call Panelshow2.
    ''' </summary>
    Private Sub SozlistiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SozlistiToolStripMenuItem.Click
        On Error Resume Next
        Panelshow()
    End Sub

    Private Sub Sozlisti2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sozlisti2ToolStripMenuItem.Click
        On Error Resume Next
        Panelshow2()
    End Sub

    Private Sub ErebecesozlistiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErebecesozlistiToolStripMenuItem.Click, ErbcesozlerToolStripMenuItem.Click
        On Error Resume Next
        Panelshow2()
    End Sub

    Private Sub LatincesozlitsiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LatincesozlitsiToolStripMenuItem.Click, LatincesozlrToolStripMenuItem.Click
        On Error Resume Next
        Panelshow()
    End Sub

    ''' <summary>
    ''' Inverts the item's own check and stores it in My.Settings.ErbcesozBashanDol. The handler
    ''' below does the same with LAtincsozBashalandol.
    ''' </summary>
    Private Sub ErebcesozlerAvtomatikToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErebcesozlerAvtomatikToolStripMenuItem.Click
        On Error Resume Next
        ErebcesozlerAvtomatikToolStripMenuItem.Checked = Not ErebcesozlerAvtomatikToolStripMenuItem.Checked
        My.Settings.ErbcesozBashanDol = ErebcesozlerAvtomatikToolStripMenuItem.Checked
    End Sub

    Private Sub LatincesozlerAvtomatikToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LatincesozlerAvtomatikToolStripMenuItem.Click
        On Error Resume Next
        LatincesozlerAvtomatikToolStripMenuItem.Checked = Not LatincesozlerAvtomatikToolStripMenuItem.Checked
        My.Settings.LAtincsozBashalandol = LatincesozlerAvtomatikToolStripMenuItem.Checked
    End Sub


    ''' <summary>
    ''' Opens Dialog2 modally, owned by this form.
    ''' </summary>
    Private Sub TanitimSehifesiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TanitimSehifesiToolStripMenuItem.Click
        On Error Resume Next
        Dialog2.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem15 and ToolStripMenuItem16 both open Form2 modally, without passing an
    ''' owner.
    ''' </summary>
    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        On Error Resume Next
        Form2.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        On Error Resume Next
        Form2.ShowDialog()
    End Sub
End Class
