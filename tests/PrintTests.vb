''' <summary>
''' Print and print preview of Form2 on the cups-pdf printer that .ci/run installs.
''' </summary>
Public Class PrintTests
    Private Shared Sub LongText(ByVal f As Form1)
        ' Builds 150 lines, "sətir 1" to "sətir 150", enough to need more than one page.
        f.RichTextBox1.Text = String.Join(vbCrLf, Enumerable.Range(1, 150).Select(Function(i) "sətir " & i))
        ' Rich is pointed at the pane that holds the long text, and the tests expect that text to
        ' be what gets printed.
        f.Rich = f.RichTextBox1
    End Sub

    <Fact>
    Public Sub ALongTextPreviewsAsSeveralPagesAndStartsAgainAfterwards()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   LongText(f)
                   Using preview As New Form2
                       ' PreviewPrintController renders pages in memory instead of sending them to
                       ' a printer, and GetPreviewPageInfo gives one entry per page.
                       Dim controller As New Printing.PreviewPrintController
                       preview.PrintDocument1.PrintController = controller
                       preview.PrintDocument1.Print()
                       Assert.True(controller.GetPreviewPageInfo().Length >= 2)
                       Dim lastCharIndex = GetType(Form2).GetField("LastCharIndex", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                       ' LastCharIndex is private, so it is read by reflection; 0 after printing
                       ' means a second print starts again from the first character.
                       Assert.Equal(0, lastCharIndex.GetValue(preview))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintLeavesAPdfOnTheStandInPrinter()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   LongText(f)
                   Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
                   ' Counting existing PDFs first keeps an older file from satisfying the check; a
                   ' missing folder counts as 0.
                   Dim before = If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf").Length, 0)
                   Dim window = Ui.Forms.Form2
                   ' The timer presses Button1 and closes Form2 once it is visible, so the menu
                   ' click that opens it can return; Using disposes the timer.
                   Using Ui.WhenShown(window, Sub()
                                                  window.Button1.PerformClick()
                                                  window.Close()
                                              End Sub)
                       f.ToolStripMenuItem15.PerformClick()
                   End Using
                   ' The PDF appears some time after printing, so the folder is polled every 200
                   ' ms for up to 60 seconds before the final assertion.
                   Dim until = Date.Now.AddSeconds(60)
                   Do While Date.Now < until AndAlso (Not Directory.Exists(folder) OrElse Directory.GetFiles(folder, "*.pdf").Length = before)
                       Thread.Sleep(200)
                   Loop
                   Assert.True(Directory.GetFiles(folder, "*.pdf").Length > before)
               End Sub)
    End Sub
End Class
