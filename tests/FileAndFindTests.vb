''' <summary>
''' Tests the save prompt that New raises on a changed pane, opening and saving an RTF file, and the
''' find window. Form1's private fields FaylLatince, FaylErebce, Nsave and Nsave2 are read and set
''' through Ui.Field, to point a pane at a temp file and to check whether the pane counts as
''' changed. Every save is checked by loading the file back into a fresh RichTextBox.
''' </summary>
Public Class FileAndFindTests
    ''' <summary>
    ''' Returns a new .rtf path in the temp folder; the file itself is not created here.
    ''' </summary>
    Private Shared Function TempFile() As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".rtf")
    End Function

    ''' <summary>
    ''' Loads the RTF file into a throwaway RichTextBox and returns its plain text.
    ''' </summary>
    Private Shared Function RtfText(ByVal file As String) As String
        Using r As New RichTextBox
            r.LoadFile(file, RichTextBoxStreamType.RichText)
            Return r.Text
        End Using
    End Function

    <Fact>
    Public Sub NewOnAChangedPaneSavesDiscardsOrCancelsAsAnswered()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Dim prompt = Ui.Forms.MsgboxTr
                   Dim file = TempFile()
                   ' Points the Latin pane at a file that does not exist yet, so Save writes there
                   ' without asking for a name.
                   Ui.Field("FaylLatince").SetValue(f, file)
                   ' Cancel: nothing changes.
                   f.RichTextBox1.Text = "birinci"
                   Using Ui.PressWhenShown(prompt.Button3)
                       f.ToolStripMenuItem18.PerformClick()
                   End Using
                   Assert.Equal("birinci", f.RichTextBox1.Text)
                   ' Cancel also left the file unwritten.
                   Assert.False(IO.File.Exists(file))
                   ' Save: the text is written to the pane's file, then cleared.
                   Using Ui.PressWhenShown(prompt.Button1)
                       f.ToolStripMenuItem18.PerformClick()
                   End Using
                   Assert.Equal("", f.RichTextBox1.Text)
                   Assert.Equal("birinci", RtfText(file).Trim())
                   ' The new, empty document is not asked about.
                   Assert.True(Ui.Field("Nsave").GetValue(f))
                   ' Don't save: the text is cleared and the file is left as it was.
                   f.RichTextBox1.Text = "ikinci"
                   Using Ui.PressWhenShown(prompt.Button2)
                       f.ToolStripMenuItem18.PerformClick()
                   End Using
                   Assert.Equal("", f.RichTextBox1.Text)
                   Assert.Equal("birinci", RtfText(file).Trim())
                   ' Save, to a folder that is gone: the save fails, so nothing is cleared.
                   Ui.Field("FaylLatince").SetValue(f, Path.Combine(file & ".yox", "a.rtf"))
                   f.RichTextBox1.Text = "üçüncü"
                   Using Ui.PressWhenShown(prompt.Button1)
                       f.ToolStripMenuItem18.PerformClick()
                   End Using
                   Assert.Equal("üçüncü", f.RichTextBox1.Text)
                   ' Nsave stays false, so the pane still counts as changed after the failed save.
                   Assert.False(Ui.Field("Nsave").GetValue(f))
                   ' Clears the pane and marks it unchanged, so the form is not left with a
                   ' pending prompt.
                   f.RichTextBox1.Text = ""
                   Ui.Field("Nsave").SetValue(f, True)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenedAndSavedPanesAreNotAskedAboutAgain()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Dim opened = TempFile()
                   Using r As New RichTextBox With {.Text = "açılan"}
                       ' Written with RtfSaxla, so the letters of açılan read back unchanged.
                       RtfSaxla(r, opened)
                   End Using
                   f.RichTextBox2.Text = ""
                   ' Starts the Arabic-script pane empty and unchanged, so opening a file does not
                   ' first ask to save.
                   Ui.Field("Nsave2").SetValue(f, True)
                   f.OpenFileDialog1.FileName = opened
                   ' Ui.WhenReady waits until the file dialog's button exists and then clicks it,
                   ' which accepts the FileName preset above.
                   Using Ui.WhenReady(Function() Ui.FileDialogButton() IsNot Nothing, Sub() Ui.FileDialogButton().PerformClick())
                       f.ToolStripMenuItem12.PerformClick()
                   End Using
                   Assert.Equal("açılan", f.RichTextBox2.Text.Trim())
                   ' Opening records the file as the pane's own file, which the later Save writes
                   ' to.
                   Assert.Equal(opened, Ui.Field("FaylErebce").GetValue(f))
                   Assert.True(Ui.Field("Nsave2").GetValue(f))
                   ' Save writes the opened file, with no dialog, and marks the pane unchanged.
                   f.RichTextBox2.Text = "dəyişən"
                   ' Editing the text alone turns Nsave2 false.
                   Assert.False(Ui.Field("Nsave2").GetValue(f))
                   ' Save writes to FaylErebce and sets Nsave2 back to true.
                   f.ToolStripMenuItem13.PerformClick()
                   Assert.Equal("dəyişən", RtfText(opened).Trim())
                   Assert.True(Ui.Field("Nsave2").GetValue(f))
               End Sub)
    End Sub

    <Fact>
    Public Sub FindSelectsTheNextOccurrenceAndWrapsAround()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.RichTextBox2.Text = "bir iki bir üç"
                   f.RichTextBox2.Select(0, 0)
                   f.ToolStripTextBox2.Text = "bir"
                   ' With the caret at 0, the first search selects bir at 0; the next one starts
                   ' after that selection, at 3, and finds the bir at 8.
                   f.ToolStripButton29.PerformClick()
                   Assert.Equal(0, f.RichTextBox2.SelectionStart)
                   f.ToolStripButton29.PerformClick()
                   Assert.Equal(8, f.RichTextBox2.SelectionStart)
                   Assert.Equal(3, f.RichTextBox2.SelectionLength)
                   ' The window's own button searches on, from the top again after the last one.
                   Ui.Forms.FindDialog.Button1.PerformClick()
                   ' The search from the end of the selection at 11 finds no further bir, so
                   ' FindText starts again from 0.
                   Assert.Equal(0, f.RichTextBox2.SelectionStart)
               End Sub)
    End Sub

    <Fact>
    Public Sub FindReportsATextThatIsNotThere()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.RichTextBox1.Text = "bir iki"
                   ' Caret at 2 with nothing selected.
                   f.RichTextBox1.Select(2, 0)
                   f.ToolStripTextBox4.Text = "beş"
                   f.ToolStripButton31.PerformClick()
                   Assert.Contains("beş", Ui.Forms.FindDialog.Label1.Text)
                   ' A miss leaves the caret and the selection exactly where they were.
                   Assert.Equal(2, f.RichTextBox1.SelectionStart)
                   Assert.Equal(0, f.RichTextBox1.SelectionLength)
               End Sub)
    End Sub
End Class
