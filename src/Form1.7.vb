' Handles the menus, toolbar buttons and dialogs of a two-pane editor: RichTextBox1 and
' RichTextBox2 each have their own New, Open, Save and Save As commands, a remembered path
' (FaylLatince, FaylErebce) and a flag (Nsave, Nsave2), while SaveTest and SaveFileRich work with
' RichTextBox1 through RicFileName instead. The New and Open handlers call GetSaveLatin or
' GetSaveEreb and stop on Cancel, so the save prompt always runs before a pane is cleared or
' reloaded. Other handlers pass the panes, a progress bar, the font check state and list boxes to
' conversion helpers, edit the selected text, switch the interface alphabet through elifba and
' My.Settings, and open Form5 at a chosen record. Option Compare Text makes every string = and <>
' here ignore case.
Option Compare Text
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns OK when there is nothing to save, the user's No or Cancel otherwise, and Cancel when
    ''' the file dialog is dismissed or the save fails, so callers can abort on Cancel.
    ''' </summary>
    Public Function SaveTest() As Windows.Forms.DialogResult

        ' Every failing statement is skipped and the next one runs, so a SaveFile that throws is
        ' caught by the Err check after it.
        On Error Resume Next
        ' A True Nsave is what sends SaveTest down the prompting path; False returns OK at once.
        If Nsave Then
            ' MsgBox returns a MsgBoxResult, and its Yes, No and Cancel values equal those of
            ' DialogResult, so storing it in a DialogResult and comparing with DialogResult.Yes
            ' works.
            Dim r As Windows.Forms.DialogResult = MsgBox("File Is Chanes Are You Save File", MsgBoxStyle.Information Or MsgBoxStyle.YesNoCancel, "File Save")

            If r = Windows.Forms.DialogResult.Yes Then
                ' An empty RicFileName means the text has never been saved, so a path has to be
                ' asked for.
                If RicFileName = "" Then
                    If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        ' The chosen path is saved to but not stored in RicFileName, so the next
                        ' call asks for a path again.
                        RichTextBox1.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.RichText)
                        SaveTest = Windows.Forms.DialogResult.OK
                    Else
                        SaveTest = Windows.Forms.DialogResult.Cancel
                    End If
                Else
                    RichTextBox1.SaveFile(RicFileName, RichTextBoxStreamType.RichText)
                    SaveTest = Windows.Forms.DialogResult.OK
                End If
                ' A save that failed is reported as Cancel, so the caller keeps the text.
                If Err.Number <> 0 Then SaveTest = Windows.Forms.DialogResult.Cancel
            Else

                ' No or Cancel goes back unchanged, so the caller can tell "discard" from "abort".
                SaveTest = r
            End If
        Else
            SaveTest = Windows.Forms.DialogResult.OK
        End If

    End Function
    ''' <summary>
    ''' Saves RichTextBox1 without asking first, asking for a path only when RicFileName is empty.
    ''' On success it records the path, retitles the form and clears Nsave. The one-argument
    ''' SaveFile overload writes rich text format.
    ''' </summary>
    Public Sub SaveFileRich()

        On Error Resume Next

        If RicFileName = "" Then
            ' Pre-fills the dialog with the form title up to its first dot, e.g. a title of
            ' "Notes.rtf" suggests "Notes"; a title without a dot is used whole.
            SaveFileDialog1.FileName = Me.Text.Split(".")(0)
            If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                RichTextBox1.SaveFile(SaveFileDialog1.FileName)
                RicFileName = SaveFileDialog1.FileName
                ' MeTextByFile reads RicFileName, so it has to run after the path is stored on the
                ' line above.
                MeTextByFile()
                Nsave = False
            End If

        Else
            RichTextBox1.SaveFile(RicFileName)
            Nsave = False
            MeTextByFile()

        End If


    End Sub

    ''' <summary>
    ''' Puts the file name, without its folder, in the form title, e.g. a RicFileName of
    ''' "C:\docs\a.rtf" gives "a.rtf"; an empty RicFileName leaves the title unchanged.
    ''' </summary>
    Public Sub MeTextByFile()
        On Error Resume Next
        If RicFileName = "" Then
            Return
        Else
            Dim rfile As System.IO.FileInfo

            rfile = My.Computer.FileSystem.GetFileInfo(RicFileName)
            Me.Text = rfile.Name

        End If


    End Sub

    Private Sub BalaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BalaToolStripMenuItem.Click
        On Error Resume Next
        ' Replacing SelectedText swaps only the selection; with nothing selected an empty string
        ' is inserted and the text stays the same. ToLower uses the current culture's casing
        ' rules.
        RichTextBox1.SelectedText = RichTextBox1.SelectedText.ToLower()

    End Sub

    Private Sub BöyükHərfEtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BöyükHərfEtToolStripMenuItem.Click
        On Error Resume Next
        ' Same as the lower-case command, but upper-cases the selection with the current culture's
        ' rules.
        RichTextBox1.SelectedText = RichTextBox1.SelectedText.ToUpper()
    End Sub

    ''' <summary>
    ''' New for RichTextBox1: when Nsave is False the save prompt runs first, and a Cancel from it
    ''' leaves the pane and its path untouched.
    ''' </summary>
    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click, NewToolStripButton2.Click
        On Error Resume Next

        If Nsave = False Then
            Dim result As MsgBoxResult = GetSaveLatin()

            If result = MsgBoxResult.Cancel Then Return
        End If

        RichTextBox1.Text = ""
        ' Forgetting the path makes the next Save of this pane ask for a file name.
        FaylLatince = ""
        ' The new, empty document has nothing to save yet.
        Nsave = True

    End Sub
    ''' <summary>
    ''' Asks whether to save the Latin pane. Returns the dialog's own result, or Cancel when the
    ''' file dialog is dismissed or the file cannot be written, so New and Open stop on Cancel.
    ''' </summary>
    Public Function GetSaveLatin() As Windows.Forms.DialogResult

        On Error Resume Next
        Dim m1, m2 As String
        ' An elifba of 1 picks the first pair of prompt strings and any other value picks the
        ' second; the alphabet menu handlers below set it to 1 or 0.
        If elifba = 1 Then
            m1 = "Faylda(Latin əflifbasında)dəyişikləri saxlamaq istəyirsiniz?"
            m2 = "Fayl saxlamaq!"
        Else
            m1 = "فایل دا(لاتین الیفباسیندا) کی دَییشیکلری ساخلاماق ایسته ییرسینیزمی؟"
            m2 = "فایل ساخلاماق!"
        End If
        ' The message and caption are handed to MsgboxTr before it is shown modally, with this
        ' form as owner.
        MsgboxTr.MsgboxGoster(m1, m2)

        Dim result As MsgBoxResult = MsgboxTr.ShowDialog(Me)

        ' Only Ok leads to a save; every other result is returned as it came from the dialog.
        If result = MsgBoxResult.Ok Then
            If FaylLatince = "" Then
                If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

                    ' The chosen path is passed to RtfSaxla but not kept in FaylLatince, so a
                    ' later save asks for a path again.
                    RtfSaxla(RichTextBox1, SaveFileDialog1.FileName)
                Else
                    result = MsgBoxResult.Cancel
                End If

            Else
                RtfSaxla(RichTextBox1, FaylLatince)
            End If
            If Err.Number <> 0 Then result = MsgBoxResult.Cancel
        End If
        Return result
    End Function
    ''' <summary>
    ''' Mirrors GetSaveLatin for RichTextBox2: it uses the same prompt flow but saves to FaylErebce
    ''' or a chosen path. It returns Cancel when the file dialog is dismissed or the write raises an
    ''' error.
    ''' </summary>
    Public Function GetSaveEreb() As Windows.Forms.DialogResult

        On Error Resume Next
        Dim m1, m2 As String
        If elifba = 1 Then
            m1 = "Faylda(Ərəb əflifbasında)dəyişikləri saxlamaq istəyirsiniz?"
            m2 = "Fayl saxlamaq!"
        Else
            m1 = "فایل دا(عرب الیفباسیندا) کی دَییشیکلری ساخلاماق ایسته ییرسینیزمی؟"
            m2 = "فایل ساخلاماق!"
        End If
        MsgboxTr.MsgboxGoster(m1, m2)

        Dim result As MsgBoxResult = MsgboxTr.ShowDialog(Me)

        ' Only Ok triggers a save; other dialog results pass straight through to the New and Open
        ' handlers.
        If result = MsgBoxResult.Ok Then
            If FaylErebce = "" Then
                If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

                    RtfSaxla(RichTextBox2, SaveFileDialog1.FileName)
                Else
                    result = MsgBoxResult.Cancel
                End If

            Else
                RtfSaxla(RichTextBox2, FaylErebce)
            End If
            If Err.Number <> 0 Then result = MsgBoxResult.Cancel
        End If
        Return result
    End Function
    ''' <summary>
    ''' Open for RichTextBox1. The file is picked before the save prompt, so cancelling that prompt
    ''' throws away the choice and leaves the current text loaded.
    ''' </summary>
    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click, OpenToolStripButton2.Click
        On Error Resume Next

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            If Nsave = False Then
                Dim result As MsgBoxResult = GetSaveLatin()

                If result = MsgBoxResult.Cancel Then Return
            End If

            ' The file is read as rich text format, and it replaces the whole pane.
            RichTextBox1.LoadFile(OpenFileDialog1.FileName, RichTextBoxStreamType.RichText)
            FaylLatince = OpenFileDialog1.FileName
            ' The loaded text is marked the same way New marks an empty pane.
            Nsave = True


        End If

    End Sub

    ''' <summary>
    ''' New for RichTextBox2, with the same flow as the other New handler but using Nsave2,
    ''' GetSaveEreb and FaylErebce.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click, NewToolStripButton1.Click
        On Error Resume Next

        If Nsave2 = False Then
            Dim result As MsgBoxResult = GetSaveEreb()

            If result = MsgBoxResult.Cancel Then Return
        End If

        RichTextBox2.Text = ""
        FaylErebce = ""
        Nsave2 = True

    End Sub

    ''' <summary>
    ''' Open for RichTextBox2, with the same order as the other Open handler: pick the file, offer a
    ''' save, then load it as rich text.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click, OpenToolStripButton1.Click
        On Error Resume Next
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            If Nsave2 = False Then
                Dim result As MsgBoxResult = GetSaveEreb()

                If result = MsgBoxResult.Cancel Then Return
            End If
            RichTextBox2.LoadFile(OpenFileDialog1.FileName, RichTextBoxStreamType.RichText)
            FaylErebce = OpenFileDialog1.FileName
            Nsave2 = True

        End If

    End Sub

    ''' <summary>
    ''' Save for RichTextBox1 asks for a path only when FaylLatince is empty, then stores the chosen
    ''' path so later saves reuse it.
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click, SaveToolStripButton2.Click
        On Error Resume Next
        If FaylLatince = "" Then

            If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                RtfSaxla(RichTextBox1, SaveFileDialog1.FileName)
                FaylLatince = SaveFileDialog1.FileName
                Nsave = True
            End If

        Else
            RtfSaxla(RichTextBox1, FaylLatince)
            Nsave = True
        End If


    End Sub

    ''' <summary>
    ''' Save As for RichTextBox1 always asks for a path, and the chosen one replaces FaylLatince.
    ''' </summary>
    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        On Error Resume Next
        If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            RtfSaxla(RichTextBox1, SaveFileDialog1.FileName)
            FaylLatince = SaveFileDialog1.FileName
            Nsave = True
        End If

    End Sub

    ''' <summary>
    ''' Save for RichTextBox2 works like the other pane's Save but uses FaylErebce and Nsave2.
    ''' </summary>
    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click, SaveToolStripButton1.Click
        On Error Resume Next
        If FaylErebce = "" Then

            If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                RtfSaxla(RichTextBox2, SaveFileDialog1.FileName)
                FaylErebce = SaveFileDialog1.FileName
                Nsave2 = True
            End If

        Else
            RtfSaxla(RichTextBox2, FaylErebce)
            Nsave2 = True
        End If


    End Sub

    ''' <summary>
    ''' Save As for RichTextBox2 always asks for a path and keeps it in FaylErebce.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click


        On Error Resume Next
        If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            RtfSaxla(RichTextBox2, SaveFileDialog1.FileName)
            FaylErebce = SaveFileDialog1.FileName
            Nsave2 = True
        End If


    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click


        On Error Resume Next
        Me.Close()

    End Sub

    Private Sub EsliGorunsunToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsliGorunsunToolStripMenuItem.Click
        On Error Resume Next
        ' The panel is collapsed exactly when the item is unchecked. SplitContainer expands the
        ' other panel when one is collapsed, so both panes can never be hidden at the same time.
        SplitContainer1.Panel1Collapsed = Not EsliGorunsunToolStripMenuItem.Checked

    End Sub


    Private Sub ErebceGorunsunToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErebceGorunsunToolStripMenuItem.Click
        On Error Resume Next
        ' Same rule for Panel2, driven by the other menu item's check state.
        SplitContainer1.Panel2Collapsed = Not ErebceGorunsunToolStripMenuItem.Checked

    End Sub

    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        On Error Resume Next
        ' dildeyish2 runs again on every size change, including minimize and restore.
        dildeyish2()

    End Sub


    Private Sub ErebceLatinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErebceLatinToolStripMenuItem.Click
        ' This handler has no On Error Resume Next, unlike most here, so an exception from
        ' ErebceKoormal is not swallowed.
        ErebceKoormal(RichTextBox1, RichTextBox2, ToolStripProgressBar1, ByfontToolStripMenuItem.Checked, ListBox6, ListBox7, ListBox8, ListBox9, ListBox10, _
                  ListBox11, ListBox12)

    End Sub


    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    Private Sub EdelerkocurToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EdelerkocurToolStripMenuItem.Click
        On Error Resume Next

        ' Each line of RichTextBox1 goes through tebdilede and is appended to RichTextBox2 with a
        ' CRLF, keeping what RichTextBox2 already held; lines "a" and "b" add two converted lines.
        For Each xet As String In RichTextBox1.Lines.ToArray
            RichTextBox2.Text &= tebdilede(xet) & vbCrLf
        Next


    End Sub

    Private Sub SeclinenEDecevirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeclinenEDecevirToolStripMenuItem.Click
        On Error Resume Next
        ' Converts only the selection of the box that Rich refers to, replacing it in place.
        Rich.SelectedText = tebdilede(Rich.SelectedText)

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub


    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        On Error Resume Next
        MsgBox("bizlə əlaqə bağlamaq  üçün:" & vbCrLf & "sitəmiz : http://blog-one.example/    &     http://blog-two.example/" & vbCrLf & "E-poçt: contact@mail.example" & vbCrLf & "نام نمونه")


    End Sub

    Private Sub KiriltolatinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KiriltolatinToolStripMenuItem.Click
        On Error Resume Next
        KIRILKoormal(RichTextBox1, RichTextBox2, ToolStripProgressBar1, ByfontToolStripMenuItem.Checked, ListBox1)


    End Sub

    Private Sub BuSozKochmeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuSozKochmeToolStripMenuItem.Click
        On Error Resume Next
        Dim b As String
        Dim newtext As String

        If RichTextBox1.SelectedText <> "" Then
            ' The selection is split on the NUL character and "م" is put before each piece. For
            ' example, "abc" becomes "مabc" and "a" & Chr(0) & "b" becomes "مaمb"; the NUL
            ' separators are dropped.
            Dim sozler As String() = RichTextBox1.SelectedText.Split(Chr(0))
            For Each soz As String In sozler
                ' newtext starts as Nothing, which & treats as an empty string, so the first piece
                ' needs no special case.
                newtext &= "م" & soz
            Next
            RichTextBox1.SelectedText = newtext

        Else
            b = selecttext
            ' With no selection the caret moves to one past the form-level n1Str and "م" is
            ' inserted there.
            RichTextBox1.SelectionStart = n1Str + 1
            RichTextBox1.SelectedText = "م"

        End If

    End Sub


    Private Sub BuXətKöçürülməsinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuXətKöçürülməsinToolStripMenuItem.Click
        On Error Resume Next
        ' The local n1Str hides the form-level field of the same name, so only this handler's
        ' saved caret position is used here.
        Dim n1Str As Integer = RichTextBox1.SelectionStart
        RichTextBox1.SelectionStart = RichTextBox1.GetFirstCharIndexOfCurrentLine()
        RichTextBox1.SelectedText = "ن"
        ' Adding 1 makes up for the character inserted at the line start. For example, a caret at
        ' 10 on a line starting at 4 gets "ن" at 4 and lands on 11, which is the same place in the
        ' text.
        RichTextBox1.SelectionStart = n1Str + 1

    End Sub

    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click, LatinceyeKocurToolStripMenuItem.Click
        On Error Resume Next

        ' Under Option Strict Off the string literal becomes a Char array, so this checks whether
        ' any of its characters occur anywhere in RichTextBox2.
        If RichTextBox2.Text.IndexOfAny("وْۇێۆ") > -1 Then
            ' Answering Yes runs ErebceKoStt and returns. No, or text with none of those
            ' characters, falls through to ErebceKoormal.
            If MsgBox("bu yazıda diyakritik əlamətlər var.diyakritik əlamətləri olan formada köçürülsünmi?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ToolStripProgressBar1.Visible = True

                ErebceKoStt(RichTextBox1, RichTextBox2, ToolStripProgressBar1, ByfontToolStripMenuItem.Checked, ListBox6, ListBox7, ListBox8, ListBox9, ListBox10, _
              ListBox11, ListBox12)
                ' DoEvents lets pending paint messages run before the progress bar is hidden.
                Application.DoEvents()
                ToolStripProgressBar1.Visible = False
                Return
            End If
        End If


        ToolStripProgressBar1.Visible = True
        ErebceKoormal(RichTextBox1, RichTextBox2, ToolStripProgressBar1, ByfontToolStripMenuItem.Checked, ListBox6, ListBox7, ListBox8, ListBox9, ListBox10, _
               ListBox11, ListBox12)
        Application.DoEvents()
        ToolStripProgressBar1.Visible = False


    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click, LatinceyeFontikdenKocurToolStripMenuItem.Click, EreblatinFontikToolStripMenuItem.Click
        On Error Resume Next
        ToolStripProgressBar1.Visible = True

        ' Always uses ErebceKoStt, with no check of the text first, unlike the handler above.
        ErebceKoStt(RichTextBox1, RichTextBox2, ToolStripProgressBar1, ByfontToolStripMenuItem.Checked, ListBox6, ListBox7, ListBox8, ListBox9, ListBox10, _
                      ListBox11, ListBox12)
        Application.DoEvents()
        ToolStripProgressBar1.Visible = False

    End Sub

    Private Sub FormSozlerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormSozlerToolStripMenuItem.Click
        On Error Resume Next


    End Sub

    Private Sub SozAlListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SozAlListToolStripMenuItem.Click
        On Error Resume Next

        Form10.Show()


    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        On Error Resume Next
        Application.DoEvents()
        Dim ls As String = ""
        ' Each item is read as a String and followed by CRLF; for example, items "x" and "y" give
        ' "x" & vbCrLf & "y" & vbCrLf.
        For Each item As String In ListBox7.Items
            ls &= item & vbCrLf

        Next
        ' The True argument appends to m10.txt in the program folder instead of overwriting it, so
        ' saving twice writes the list twice.
        My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\m10.txt", ls, True)

    End Sub

    Private Sub YenidenListiYenileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YenidenListiYenileToolStripMenuItem.Click
        On Error Resume Next

        For i As Integer = 0 To ListBox6.Items.Count - 1
            Dim item As String = ListBox6.Items(i)

            If item.Trim <> "" Then

                ' Only the part after the first "=" is used; "k=a=b" gives "a".
                Dim s6() As String = item.Split("=")
                Dim en As String = s6(1)
                ' Replace removes each suffix wherever it occurs in the word, not just at its end,
                ' so "yazmaq" becomes "yaz".
                en = en.Replace("ləşmək", "")
                en = en.Replace("lənmək", "")
                en = en.Replace("ləmək", "")
                en = en.Replace("maq", "")
                en = en.Replace("çılıq", "")
                en = en.Replace("lılıq", "")
                Dim la As String = KnormalByText(en)

                ' Erebcelatincebytetrx is given ListBox7 as it is at that moment, so entries added
                ' earlier in this loop affect later lookups.
                Dim be As String = Erebcelatincebytetrx(la, ListBox7)

                ' A pair "[la]=en" is added only when converting la back does not give the trimmed
                ' stripped word again.
                If be.Trim <> en.Trim Then

                    ListBox7.Items.Add("[" & la.Trim & "]=" & en.Trim)

                End If
                Application.DoEvents()
                ' The title shows i minus the ListBox7 count minus 1, then i; with i = 5 and 3
                ' items it reads "1---5".
                Me.Text = (i - ListBox7.Items.Count - 1) & "---" & i
            End If

        Next

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        On Error Resume Next

        ' Inserts one character at the caret of the box that Rich refers to. When RichLatince is
        ' True, Shift picks the capital letter; when it is False, both branches insert the same
        ' character.
        If RichLatince Then
            If My.Computer.Keyboard.ShiftKeyDown Then
                Rich.SelectedText = "Ə"
            Else
                Rich.SelectedText = "ə"
            End If
        Else
            If My.Computer.Keyboard.ShiftKeyDown Then
                Rich.SelectedText = "ژ"
            Else
                Rich.SelectedText = "ژ"
            End If

        End If
        ' Focus goes back to the text box so typing can go on right after the button press.
        Rich.Focus()
    End Sub

    Private Sub IndexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndexToolStripMenuItem.Click
        On Error Resume Next
        Progiramyardim.Show()


    End Sub

    ''' <summary>
    ''' Overwrites RichTextBox1 with t, converts it into RichTextBox2 with KIstandard2 and returns
    ''' RichTextBox2's text, so both panes are changed as a side effect.
    ''' </summary>
    Public Function kochurtext(ByVal t As String) As String
        On Error Resume Next

        RichTextBox1.Text = t
        KIstandard2(RichTextBox1, RichTextBox2, ToolStripProgressBar1, ByfontToolStripMenuItem.Checked, ListBox1, ListBox2, ListBox3)
        Application.DoEvents()
        Return RichTextBox2.Text

    End Function

    Private Sub SearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchToolStripMenuItem.Click
        Form5.Show(Me)

    End Sub

    ''' <summary>
    ''' Show is given this form as owner, and DoEvents lets Form5 finish loading before its
    ''' BindingSource is moved to record 1.
    ''' </summary>
    Private Sub FonetikTehlilToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FonetikTehlilToolStripMenuItem.Click
        On Error Resume Next
        Form5.Show(Me)
        Application.DoEvents()
        Form5.Table2BindingSource.Position = 1
    End Sub


    ''' <summary>
    ''' Same pattern as the handlers around it, moving Form5's Table2BindingSource to position 11.
    ''' </summary>
    Private Sub EvezlikToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EvezlikToolStripMenuItem.Click
        On Error Resume Next
        Form5.Show(Me)
        Application.DoEvents()
        Form5.Table2BindingSource.Position = 11
    End Sub

    Private Sub ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem26.Click
        On Error Resume Next
        Form5.Show(Me)

    End Sub


    ''' <summary>
    ''' Like its neighbours but without On Error Resume Next, so an exception while moving to
    ''' position 0 is not swallowed.
    ''' </summary>
    Private Sub FonetikaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FonetikaToolStripMenuItem.Click
        Form5.Show(Me)
        Application.DoEvents()
        Form5.Table2BindingSource.Position = 0
    End Sub

    Private Sub LeksikaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeksikaToolStripMenuItem.Click
        On Error Resume Next
        Form5.Show(Me)
        Application.DoEvents()
        Form5.Table2BindingSource.Position = 2
    End Sub

    Private Sub SozunTerkibHisseleriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SozunTerkibHisseleriToolStripMenuItem.Click
        On Error Resume Next
        Form5.Show(Me)
        Application.DoEvents()
        Form5.Table2BindingSource.Position = 3
    End Sub

    Private Sub SozYaradiciliğiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SozYaradiciliğiToolStripMenuItem.Click
        On Error Resume Next
        Form5.Show(Me)
        Application.DoEvents()
        Form5.Table2BindingSource.Position = 4
    End Sub

    Private Sub MorfologiyaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MorfologiyaToolStripMenuItem.Click
        On Error Resume Next
        Form5.Show(Me)
        Application.DoEvents()
        Form5.Table2BindingSource.Position = 5
    End Sub

    Private Sub İsimToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İsimToolStripMenuItem.Click
        On Error Resume Next
        Form5.Show(Me)
        Application.DoEvents()
        Form5.Table2BindingSource.Position = 6
    End Sub

    Private Sub İsimlerinHallanmasiVeMorfolojToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İsimlerinHallanmasiVeMorfolojToolStripMenuItem.Click
        On Error Resume Next
        Form5.Show(Me)
        Application.DoEvents()
        Form5.Table2BindingSource.Position = 7
    End Sub

    Private Sub IsminMensubiyyetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IsminMensubiyyetToolStripMenuItem.Click
        On Error Resume Next
        Form5.Show(Me)
        Application.DoEvents()
        Form5.Table2BindingSource.Position = 8
    End Sub

    Private Sub SifetSifetinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SifetSifetinToolStripMenuItem.Click
        On Error Resume Next
        Form5.Show(Me)
        Application.DoEvents()
        Form5.Table2BindingSource.Position = 9
    End Sub

    Private Sub SayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SayToolStripMenuItem.Click
        On Error Resume Next
        Form5.Show(Me)
        Application.DoEvents()
        Form5.Table2BindingSource.Position = 10
    End Sub

    ''' <summary>
    ''' Also lacks On Error Resume Next; it moves Form5's binding to position 12.
    ''' </summary>
    Private Sub FelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FelToolStripMenuItem.Click
        Form5.Show(Me)
        Application.DoEvents()
        Form5.Table2BindingSource.Position = 12
    End Sub

    Private Sub SifetinMuqayiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SifetinMuqayiseToolStripMenuItem.Click
        On Error Resume Next
        Form5.Show(Me)
        Application.DoEvents()
        Form5.Table2BindingSource.Position = 13
    End Sub

    Private Sub FelinQuruluscaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FelinQuruluscaToolStripMenuItem.Click
        On Error Resume Next
        Form5.Show(Me)
        Application.DoEvents()
        Form5.Table2BindingSource.Position = 14
    End Sub

    Private Sub FelinQrammatikToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FelinQrammatikToolStripMenuItem.Click
        On Error Resume Next
        Form5.Show(Me)
        Application.DoEvents()
        Form5.Table2BindingSource.Position = 15
    End Sub

    Private Sub BeziSaitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeziSaitToolStripMenuItem.Click
        On Error Resume Next
        Form5.Show(Me)
        Application.DoEvents()
        Form5.Table2BindingSource.Position = 16
    End Sub

    Private Sub ErebceToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErebceToolStripMenuItem3.Click
        On Error Resume Next
        ' The choice is saved to My.Settings so it survives a restart, and dileset applies it now.
        elifba = 0
        My.Settings.elifbaBoo = elifba
        My.Settings.Save()
        dileset()
        ' Two pairs of menu items stand for the same choice, so all four check marks are set to
        ' stay in step.
        ErebceToolStripMenuItem3.Checked = True
        LatinceToolStripMenuItem3.Checked = False
        ƏrəbToolStripMenuItem.Checked = True
        LatinToolStripMenuItem.Checked = False

    End Sub

    Private Sub LatinceToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LatinceToolStripMenuItem3.Click
        On Error Resume Next
        ' The counterpart of the handler above: it sets elifba to 1, saves it, reapplies it and
        ' flips all four check marks the other way.
        elifba = 1
        My.Settings.elifbaBoo = elifba
        My.Settings.Save()
        dileset()
        ErebceToolStripMenuItem3.Checked = False
        LatinceToolStripMenuItem3.Checked = True
        ƏrəbToolStripMenuItem.Checked = False
        LatinToolStripMenuItem.Checked = True
    End Sub

    Private Sub ToolStripButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton15.Click
        ' Only the paragraphs in the current selection are aligned, after which setAg2 runs.
        RichTextBox1.SelectionAlignment = System.Windows.Forms.HorizontalAlignment.Left
        setAg2()
    End Sub

    Private Sub ToolStripButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton20.Click
        RichTextBox1.SelectionAlignment = System.Windows.Forms.HorizontalAlignment.Center
        setAg2()
    End Sub

    Private Sub ToolStripButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton21.Click
        RichTextBox1.SelectionAlignment = System.Windows.Forms.HorizontalAlignment.Right
        setAg2()
    End Sub


    Private Sub CutToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripButton2.Click
        On Error Resume Next
        ' Cut, Copy and Paste on the left set of buttons act on RichTextBox1 only, whichever box
        ' has focus.
        RichTextBox1.Cut()


    End Sub

    Private Sub CopyToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripButton2.Click
        On Error Resume Next
        RichTextBox1.Copy()

    End Sub

    Private Sub PasteToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripButton2.Click
        On Error Resume Next
        RichTextBox1.Paste()

    End Sub

    Private Sub CutToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripButton1.Click
        On Error Resume Next
        ' The right set of buttons acts on RichTextBox2 only.
        RichTextBox2.Cut()


    End Sub

    Private Sub CopyToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripButton1.Click
        On Error Resume Next
        RichTextBox2.Copy()


    End Sub

    Private Sub PasteToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripButton1.Click
        On Error Resume Next
        RichTextBox2.Paste()


    End Sub

    Private Sub ToolStripButton24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton24.Click
        On Error Resume Next
        ' SelectionFont is Nothing when the selection mixes fonts, and in that case the button
        ' does nothing.
        If RichTextBox2.SelectionFont IsNot Nothing Then
            Dim currentFont As System.Drawing.Font = RichTextBox2.SelectionFont
            Dim newFontStyle As System.Drawing.FontStyle
            ' Turning bold off sets Regular, which also drops underline or strikeout. Italic comes
            ' back only if ToolStripButton25 is checked; for example, a bold italic selection with
            ' that button checked ends up italic only.
            If RichTextBox2.SelectionFont.Bold Then
                newFontStyle = FontStyle.Regular
                ToolStripButton24.Checked = False
            Else
                newFontStyle = FontStyle.Bold
                ' The button's check state follows the new bold state, not the old one.
                ToolStripButton24.Checked = True
            End If
            If ToolStripButton25.Checked Then

                RichTextBox2.SelectionFont = New Font(currentFont.FontFamily, _
                currentFont.Size, newFontStyle Or FontStyle.Italic)
            Else
                RichTextBox2.SelectionFont = New Font(currentFont.FontFamily, _
                   currentFont.Size, newFontStyle)
            End If
        End If

    End Sub


#Region "programs"




#End Region
End Class
