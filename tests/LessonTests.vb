''' <summary>
''' The lessons window and the program help, filled from eymdf.xml.
''' </summary>
Public Class LessonTests
    <Fact>
    Public Sub ATopicItemOpensTheLessonsOnItsGroup()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' The Fel item opens Form5 on its group, so ListBox1 shows that group, ListBox2
                   ' the group's current topic and RichTextBox1 the topic's bound text.
                   f.FelToolStripMenuItem.PerformClick()
                   Dim lessons = Ui.Forms.Form5
                   Assert.True(lessons.Visible)
                   Assert.Equal("Fel", lessons.ListBox1.Text)
                   Assert.Equal("Felin məsdəri", lessons.ListBox2.Text)
                   Assert.Contains("-maq, -mək", lessons.RichTextBox1.Text)
                   ' Another item moves the open window to its group.
                   f.SayToolStripMenuItem.PerformClick()
                   Assert.Equal("Say", lessons.ListBox1.Text)
                   ' The window keeps listing every group after it moves, 17 in the data read from
                   ' eymdf.xml.
                   Assert.Equal(17, lessons.ListBox1.Items.Count)
                   lessons.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub TheHelpWindowShowsTheChosenTopic()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.IndexToolStripMenuItem.PerformClick()
                   Dim help = Ui.Forms.Progiramyardim
                   ' Selecting by index moves the current help row, and RichTextBox1 follows it
                   ' through its binding.
                   help.ListBox1.SelectedIndex = 2
                   Assert.Equal("Fayllar", help.ListBox1.Text)
                   Assert.Contains("RTF", help.RichTextBox1.Text)
                   help.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub TheArabicScriptColumnsAreShownWhenTheInterfaceIsInArabicScript()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' Switches the interface to Arabic script before the windows load, because
                   ' Form5_Load and Progiramyardim_Load choose their columns only while loading.
                   f.ƏrəbToolStripMenuItem.PerformClick()
                   Try
                       f.FelToolStripMenuItem.PerformClick()
                       Assert.Equal("فعل", Ui.Forms.Form5.ListBox1.Text)
                       Assert.StartsWith("فعل حرکت", Ui.Forms.Form5.RichTextBox1.Text)
                       ' Closed, so the next showing loads afresh and chooses its columns from
                       ' elifba again.
                       Ui.Forms.Form5.Close()
                       f.IndexToolStripMenuItem.PerformClick()
                       Ui.Forms.Progiramyardim.ListBox1.SelectedIndex = 0
                       Assert.Equal("کؤچورمه", Ui.Forms.Progiramyardim.ListBox1.Text)
                       Assert.StartsWith("کؤچور منیوسو", Ui.Forms.Progiramyardim.RichTextBox1.Text)
                       Ui.Forms.Progiramyardim.Close()
                   Finally
                       ' Switched back to the Latin interface in Finally, so later tests run with
                       ' the Latin captions and columns.
                       f.LatinToolStripMenuItem.PerformClick()
                   End Try
               End Sub)
    End Sub
End Class
