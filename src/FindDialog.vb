''' <summary>
''' The find window of the two "Axtar" buttons. RichTextBox1 is the pane to search, assigned by the
''' caller before each showing.
''' </summary>
Public Class FindDialog
    Public RichTextBox1 As RichTextBox

    ''' <summary>
    ''' Selects the next occurrence of text after the caret and scrolls to it, starting again from
    ''' the top at the end. An empty text finds nothing; a text that is not there is reported in
    ''' Label1.
    ''' </summary>
    Public Sub FindText(ByVal text As String)
        On Error Resume Next
        If text = "" Then Return
        Dim i As Integer = RichTextBox1.Find(text, RichTextBox1.SelectionStart + RichTextBox1.SelectionLength, RichTextBoxFinds.None)
        If i = -1 Then i = RichTextBox1.Find(text, 0, RichTextBoxFinds.None)
        If i = -1 Then
            Label1.Text = IIf(elifba = 1, "Tapılmadı: ", "تاپیلمادی: ") & text
        Else
            Label1.Text = ""
            ' Mono's Find returns the place without selecting it.
            RichTextBox1.Select(i, text.Length)
            RichTextBox1.ScrollToCaret()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        FindText(TextBox1.Text)
    End Sub
End Class
