''' <summary>
''' Checks that showing the main window runs its Load: the help caption, the checked Latin item and
''' both filled list boxes.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub LoadSetsTheCaptionsAndFillsTheDictionaries()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Assert.Equal("Proqıram Yardımı", f.IndexToolStripMenuItem.Text)
                   Assert.True(f.LatinceToolStripMenuItem3.Checked)
                   Assert.True(f.ListBox1.Items.Count > 0)
                   Assert.True(f.ListBox12.Items.Count > 0)
               End Sub)
    End Sub
End Class
