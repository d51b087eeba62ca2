''' <summary>
''' Converts several Latin-script documents through Form1.kochurtext and saves each, as RTF under
''' the same base name, in one folder (TextBox1). ListView1 lists the documents and what became of
''' each.
''' </summary>
Public Class BirYer

    Private Sub BirYer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Only an elifba other than 1 replaces the window's captions, with Arabic-script ones;
        ' with 1 the captions are left as they are.
        If elifba = 1 Then Return
        Me.Text = "کؤچۆرۆلموش سندلری بیر یئره ییغماق"
        Button1.Text = "سندلری سئچ"
        Button2.Text = "قوْولوق سئچ"
        Button3.Text = "کؤچۆر"
        ColumnHeader1.Text = "سند"
        ColumnHeader2.Text = "نتیجه"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        If OpenFileDialog1.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Return
        ' Each new choice replaces the whole list. Every row gets an empty second column, which
        ' Button3_Click writes into through SubItems(1).
        ListView1.Items.Clear()
        For Each f As String In OpenFileDialog1.FileNames
            ListView1.Items.Add(f).SubItems.Add("")
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        If FolderBrowserDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then TextBox1.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Each document has its own Try, so a file that cannot be read or saved gets the exception
        ' message in its row and the remaining rows still run.
        For Each item As ListViewItem In ListView1.Items
            Try
                ' Only a .rtf name, in any letter case, is loaded with its formatting; anything
                ' else is read as plain text.
                If item.Text.EndsWith(".rtf", StringComparison.OrdinalIgnoreCase) Then
                    RichTextBox1.LoadFile(item.Text, RichTextBoxStreamType.RichText)
                Else
                    RichTextBox1.Text = My.Computer.FileSystem.ReadAllText(item.Text)
                End If
                RichTextBox1.Text = Form1.kochurtext(RichTextBox1.Text)
                ' The output keeps only the base name, so bir.txt and bir.rtf in one list both
                ' write bir.rtf, and the later row overwrites the earlier.
                RtfSaxla(RichTextBox1, IO.Path.Combine(TextBox1.Text, IO.Path.GetFileNameWithoutExtension(item.Text) & ".rtf"))
                ' The status word follows the interface script, not the document's script.
                item.SubItems(1).Text = IIf(elifba = 1, "köçürüldü", "کؤچۆرۆلدۆ")
            Catch ex As Exception
                item.SubItems(1).Text = ex.Message
            End Try
        Next
    End Sub
End Class
