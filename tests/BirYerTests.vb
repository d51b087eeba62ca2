''' <summary>
''' Drives the batch conversion window end to end. It writes a plain-text and an RTF source into a
''' fresh temp folder, lists them around a file that does not exist, and converts everything into a
''' subfolder. It then checks the Arabic-script text of each RTF written, that the missing file left
''' no output, and the status texts of the first two rows.
''' </summary>
Public Class BirYerTests
    <Fact>
    Public Sub DocumentsAreConvertedIntoOneFolderAndAnUnreadableOneIsReported()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Dim source = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
                   Dim target = Directory.CreateDirectory(Path.Combine(source, "hedef")).FullName
                   File.WriteAllText(Path.Combine(source, "bir.txt"), "kitab")
                   Using r As New RichTextBox With {.Text = "ana"}
                       ' Saved through RtfSaxla, so this source goes down the LoadFile branch of
                       ' Button3_Click.
                       RtfSaxla(r, Path.Combine(source, "iki.rtf"))
                   End Using
                   f.SenedlerbirToolStripMenuItem.PerformClick()
                   Dim window = Ui.Forms.BirYer
                   ' Rows are added directly in place of OpenFileDialog1, each with the empty
                   ' status column Button3_Click fills.
                   window.ListView1.Items.Clear()
                   For Each name In {"bir.txt", "yoxdur.txt", "iki.rtf"}
                       window.ListView1.Items.Add(Path.Combine(source, name)).SubItems.Add("")
                   Next
                   window.TextBox1.Text = target
                   window.Button3.PerformClick()
                   Using r As New RichTextBox
                       r.LoadFile(Path.Combine(target, "bir.rtf"), RichTextBoxStreamType.RichText)
                       Assert.Equal("کتاب", r.Text.Trim())
                       r.LoadFile(Path.Combine(target, "iki.rtf"), RichTextBoxStreamType.RichText)
                       Assert.Equal("آنا", r.Text.Trim())
                   End Using
                   Assert.False(File.Exists(Path.Combine(target, "yoxdur.rtf")))
                   Assert.Equal("köçürüldü", window.ListView1.Items(0).SubItems(1).Text)
                   Assert.Contains("yoxdur.txt", window.ListView1.Items(1).SubItems(1).Text)
                   window.Close()
               End Sub)
    End Sub
End Class
