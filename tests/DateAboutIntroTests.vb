''' <summary>
''' Tests the date inserter, the intro page and the about box, all reached through Form1's menu
''' items. Windows shown modally are answered by Ui helpers that press or act on a given control
''' once the window appears.
''' </summary>
Public Class DateAboutIntroTests
    ''' <summary>
    ''' Fixes the picker to 15 December 2026 and empties both panes. It then clicks the item while
    ''' Ui.PressWhenShown answers the Tarixsal dialog with the given button, and returns the main
    ''' form.
    ''' </summary>
    Private Shared Function InsertDate(ByVal item As ToolStripMenuItem, ByVal answer As Button) As Form1
        Dim f = Ui.Main()
        Ui.Forms.Tarixsal.DateTimePicker1.Value = New Date(2026, 12, 15)
        f.RichTextBox1.Text = "" : f.RichTextBox2.Text = ""
        Using Ui.PressWhenShown(answer)
            item.PerformClick()
        End Using
        Return f
    End Function

    <Fact>
    Public Sub TheDateIsInsertedInTheScriptOfEachPane()
        Ui.Run(Sub()
                   Dim f = InsertDate(Ui.Main().LatinElifbasinaToolStripMenuItem, Ui.Forms.Tarixsal.Button1)
                   Assert.Equal("15 dekabr 2026", f.RichTextBox1.Text)
                   ' The Arabic-script item writes the month through KnormalByText into
                   ' RichTextBox2 while the digits stay as they are.
                   f = InsertDate(f.ErebElifbasinaToolStripMenuItem, Ui.Forms.Tarixsal.Button1)
                   Assert.Equal("15 دئکابر 2026", f.RichTextBox2.Text)
                   ' InsertDate emptied both panes, so this shows that the Arabic-script item
                   ' wrote nothing to the Latin pane.
                   Assert.Equal("", f.RichTextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelInsertsNothing()
        Ui.Run(Sub()
                   ' Button2 cancels, so Strtarix keeps the value reset when the dialog became
                   ' visible, and nothing reaches the pane.
                   Dim f = InsertDate(Ui.Main().TarixSalToolStripMenuItem1, Ui.Forms.Tarixsal.Button2)
                   Assert.Equal("", f.RichTextBox2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub UncheckingTheIntroPageBoxKeepsItFromOpeningAtStart()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' Form1_Load has shown the page, as at every start; the menu item shows it again.
                   Ui.Forms.Dialog2.Close()
                   ' Set true first, so the assert below can only pass if unchecking the box
                   ' changed it.
                   Global.TurkceYazaq.My.Settings.gelenseri = True
                   Dim page = Ui.Forms.Dialog2
                   Using Ui.WhenShown(page, Sub()
                                                page.CheckBox1.Checked = False
                                                page.Button1.PerformClick()
                                            End Sub)
                       f.TanitimSehifesiToolStripMenuItem.PerformClick()
                   End Using
                   Assert.False(Global.TurkceYazaq.My.Settings.gelenseri)
                   ' Put back to true, so later starts still open the page.
                   Global.TurkceYazaq.My.Settings.gelenseri = True
               End Sub)
    End Sub

    <Fact>
    Public Sub TheAboutBoxShowsTheVersionAndClosesOnOk()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.AboutToolStripMenuItem.PerformClick()
                   Dim about = Ui.Forms.AboutBox1
                   Assert.True(about.Visible)
                   ' The label must contain the version string of Form1's assembly.
                   Assert.Contains(GetType(Form1).Assembly.GetName().Version.ToString(), about.Label1.Text)
                   ' Button1 only closes the box, so it is no longer visible afterwards.
                   about.Button1.PerformClick()
                   Assert.False(about.Visible)
               End Sub)
    End Sub
End Class
