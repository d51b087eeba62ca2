''' <summary>
''' Drives the main window's menus with PerformClick inside Ui.Run, so every body runs on the shared
''' thread against the program's single default Form1. Each test asserts the Checked states,
''' converted text or list visibility that a click leaves behind. State carries over between tests
''' because the same Form1 is reused, so tests reset what they depend on, such as the auto-convert
''' switch and open list forms.
''' </summary>
Public Class MenuTests
    <Fact>
    Public Sub ChoosingLatinChecksOnlyTheLatinItems()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' Choosing the Ərəb item first means the later Latin click has to move the
                   ' checks, not just find them already set.
                   f.ƏrəbToolStripMenuItem.PerformClick()
                   Assert.True(f.ErebceToolStripMenuItem3.Checked)
                   f.LatinToolStripMenuItem.PerformClick()
                   Assert.True(f.LatinceToolStripMenuItem3.Checked)
                   ' The Erebce item losing its check shows that the two script choices exclude
                   ' each other.
                   Assert.False(f.ErebceToolStripMenuItem3.Checked)
                   Assert.True(f.LatinToolStripMenuItem.Checked)
                   Assert.False(f.ƏrəbToolStripMenuItem.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachAutoConvertDirectionChecksItself()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' The directions can be chosen only while "Avtomatik seçsin" is off.
                   If f.AvtomaToolStripMenuItem.Checked Then f.AvtomaToolStripMenuItem.PerformClick()
                   Dim items = {f.LarinErebNorToolStripMenuItem, f.LatinErbDitatinToolStripMenuItem, f.LatinebButnDiyarkToolStripMenuItem, f.EreBlatinToolStripMenuItem, f.ErebLatinFontikToolStripMenuItem1}
                   For Each item In items
                       item.PerformClick()
                       ' Comparing against the one-element array proves exactly one direction is
                       ' checked; a check left on the previous item would give two.
                       Assert.Equal({item}, items.Where(Function(i) i.Checked).ToArray())
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub F9ConvertsTheRightPaneWithDiacritics()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.RichTextBox2.Text = "اوْخۇ کتاب"
                   ' The click converts RichTextBox2 into RichTextBox1, and Trim ignores
                   ' surrounding whitespace in the output.
                   f.EreblatinFontikToolStripMenuItem.PerformClick()
                   Assert.Equal("oxu kitab", f.RichTextBox1.Text.Trim())
               End Sub)
    End Sub

    <Fact>
    Public Sub TheToolbarWordListItemsOpenTheirLists()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.LatincesozlrToolStripMenuItem.PerformClick()
                   Assert.True(Ui.Forms.formlatince.Visible)
                   f.ErbcesozlerToolStripMenuItem.PerformClick()
                   Assert.True(Ui.Forms.formerebce.Visible)
                   ' Both lists are hidden so later tests sharing these default instances start
                   ' with them closed.
                   Ui.Forms.formlatince.Hide()
                   Ui.Forms.formerebce.Hide()
               End Sub)
    End Sub
End Class
