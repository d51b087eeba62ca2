' Prints the main form's Rich text across as many pages as needed and lets the user change page
' setup first. PrintPage draws whatever fits in the printable area from a saved character
' position, then advances that position. It asks for another page until the whole text is used up.
' Page settings chosen in the setup dialog feed straight into the margins and orientation that
' PrintPage reads.
Imports System.Drawing.Printing
Public Class Form2

    Private Sub PrintPreviewControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewControl1.Click

    End Sub
    ''' <summary>
    ''' Holds the position in Rich.Text across PrintPage calls, so each page continues where the
    ''' last one stopped.
    ''' </summary>
    Dim LastCharIndex As Integer

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        'ast xetalar qaytarmasin diye
        On Error Resume Next

        Dim printFont As Font = Form1.Rich.Font
        Dim PrintStringFormat As New StringFormat(StringFormatFlags.LineLimit)

        With PrintDocument1.DefaultPageSettings
            ' The margins are taken off the paper size to get the area left for text.
            Dim PrintableHeight As Integer = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            Dim PrintableWidth As Integer = .PaperSize.Width - .Margins.Left - .Margins.Right
            Dim PageLeftMargin As Integer = .Margins.Left
            Dim PageTopMargin As Integer = .Margins.Top

            ' This check is here to counteract the situation where printing
            ' is done in landscape mode with a smaller area being used for text
            ' than in portrait.
            If PrintDocument1.DefaultPageSettings.Landscape Then
                Dim Temp As Integer = PrintableHeight
                PrintableHeight = PrintableWidth
                PrintableWidth = Temp
            End If

            Dim PrintableArea As New RectangleF(PageLeftMargin, PageTopMargin, PrintableWidth, PrintableHeight)

            Dim CharsFitted As Integer
            Dim LinesFilled As Integer
            ' Mid is 1-based, so the +1 starts just after the last printed character. With
            ' LineLimit, CharsFitted counts only characters on whole lines that fit, so no line is
            ' cut in half at the page bottom.
            e.Graphics.MeasureString(Mid(Form1.Rich.Text, LastCharIndex + 1), printFont, New SizeF(PrintableWidth, PrintableHeight), PrintStringFormat, CharsFitted, LinesFilled)
            e.Graphics.DrawString(Mid(Form1.Rich.Text, LastCharIndex + 1), printFont, Brushes.Black, PrintableArea, PrintStringFormat)

            ' For example, with 5000 characters and 3000 fitting on the first page, the position
            ' becomes 3000. The next page then starts at character 3001.
            LastCharIndex = LastCharIndex + CharsFitted

            If LastCharIndex < Form1.Rich.Text.Length Then

                e.HasMorePages = True
            Else
                e.HasMorePages = False
                ' Resetting to zero means the next print job starts from the beginning of the text
                ' again.
                LastCharIndex = 0

            End If
        End With

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        ' Errors such as a missing printer are ignored without any message.
        ' Mono's PrintPreviewControl leaves its preview controller on the document, so the
        ' printer's own is set again first.
        PrintDocument1.PrintController = New StandardPrintController
        PrintDocument1.Print()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        With PageSetupDialog1
            .Document = PrintDocument1
            ' The dialog opens showing the current settings, so cancelling leaves them as they
            ' were.
            .PageSettings = PrintDocument1.DefaultPageSettings
        End With
        If PageSetupDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The new settings are kept only on OK.
            PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
        End If
    End Sub
End Class
