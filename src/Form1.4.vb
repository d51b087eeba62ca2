' Restores saved settings into menu check marks, the split layout and font pickers, then fills
' word list boxes from system.pnf and system2.pnf beside the executable. Each non-blank line of
' those files goes to a list box chosen by the trimmed length of its text before the first "=",
' minus two. The title reads "Loadin" until loading ends. Option Compare Text makes string
' comparisons here ignore case.
Option Compare Text


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A failing statement, such as a read of a missing file, is skipped and the load goes on
        ' with the next one.
        On Error Resume Next

        FormLatinegu = False
        FormLatinBashlan = False

        AutoHideList = My.Settings.sozAvtoDol

        FormErebgu = False
        FormErebBashan = False

        Dim derey As String
        Dim parcala() As String

        elifba = My.Settings.elifbaBoo

        dileset()

        ' A value of 0 checks the Ereb menu items; any other value checks the Latin ones.
        If elifba = 0 Then
            ErebceToolStripMenuItem3.Checked = True
            LatinceToolStripMenuItem3.Checked = False
            ƏrəbToolStripMenuItem.Checked = True
            LatinToolStripMenuItem.Checked = False
        Else
            ErebceToolStripMenuItem3.Checked = False
            LatinceToolStripMenuItem3.Checked = True
            ƏrəbToolStripMenuItem.Checked = False
            LatinToolStripMenuItem.Checked = True
        End If

        avtokocurint(My.Settings.avtokocurIngi)

        If My.Settings.avtosechsin = True Then
            kilidlerchele(False)
            AvtomaToolStripMenuItem.Checked = True
        Else
            kilidlerchele(True)
            AvtomaToolStripMenuItem.Checked = False
        End If

        If My.Settings.gelenseri = True Then
            Dialog2.Show(Me)
        End If

        Me.Text = "Loadin"

        If My.Settings.yanyana = True Then
            AshagiustToolStripMenuItem.Checked = False
            YanYanaToolStripMenuItem.Checked = True
            ' Half the width is passed through CInt, which rounds to even, so a width of 801 gives
            ' 400.5 and then 400.
            SplitContainer1.SplitterDistance = CInt(SplitContainer1.Width / 2)
            SplitContainer1.Orientation = Orientation.Vertical
        Else
            SplitContainer1.Orientation = Orientation.Horizontal
            AshagiustToolStripMenuItem.Checked = True
            YanYanaToolStripMenuItem.Checked = False
            ' The distance is set after the switch to horizontal, so it is half the height.
            SplitContainer1.SplitterDistance = CInt(SplitContainer1.Height / 2)
        End If


        ' Lets pending messages run, such as the repaint for the new title and layout, before the
        ' files are read.
        Application.DoEvents()

        ToolStripComboBox5.Text = RichTextBox1.Font.FontFamily.Name
        ToolStripComboBox3.Text = RichTextBox2.Font.FontFamily.Name

        FaylErebce = ""
        FaylLatince = ""
        Nsave = True
        Nsave2 = True
        Rich = RichTextBox1
        dildeyish()
        derey = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\system.pnf")

        ' Passing vbCrLf here splits on its first character, the carriage return, only. Every line
        ' after the first keeps a leading line feed, which the Trim calls below remove, and a piece
        ' that is only that line feed is skipped.
        parcala = derey.Split(vbCrLf)

        Dim parcala2() As String
        Dim stre As String
        Dim pp As Integer

        For Each stre In parcala
            If stre.Trim <> "" Then
                parcala2 = stre.Split("=")
                ' For example, "abcde=x" has a five-character key, so pp is 3 and the line goes to
                ' ListBox1. Keys of 7 or 8 characters go to ListBox2 and all others to ListBox3. A
                ' line without "=" measures its whole text.
                pp = parcala2(0).Trim.Length - 2
                Select Case pp
                    Case 3, 4
                        ListBox1.Items.Add(stre.Trim.ToLower)
                    Case 5, 6
                        ListBox2.Items.Add(stre.Trim.ToLower)
                    Case Else
                        ListBox3.Items.Add(stre.Trim.ToLower)
                End Select
            End If
        Next

        Dim oFam As System.Drawing.FontFamily

        For Each oFam In System.Drawing.FontFamily.Families
            ToolStripComboBox3.Items.Add(oFam.Name)
            ToolStripComboBox5.Items.Add(oFam.Name)
        Next

        derey = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\system2.pnf")

        parcala = derey.Split(vbCrLf)

        For Each stre In parcala
            If stre.Trim <> "" Then
                parcala2 = stre.Split("=")
                ' Keys of 4 characters go to ListBox6, and each longer key goes one box further up
                ' to 8 characters. Keys of 9 or 10 go to ListBox11 and the rest to ListBox12. Only
                ' ListBox6 and ListBox7 keep the line's original case.
                pp = parcala2(0).Trim.Length - 2
                Select Case pp
                    Case 2
                        ListBox6.Items.Add(stre.Trim)
                    Case 3
                        ListBox7.Items.Add(stre.Trim)
                    Case 4
                        ListBox8.Items.Add(stre.Trim.ToLower)
                    Case 5
                        ListBox9.Items.Add(stre.Trim.ToLower)
                    Case 6
                        ListBox10.Items.Add(stre.Trim.ToLower)
                    Case 7, 8
                        ListBox11.Items.Add(stre.Trim.ToLower)
                    Case Else
                        ListBox12.Items.Add(stre.Trim.ToLower)
                End Select
            End If
        Next

        Application.DoEvents()

        Me.Text = "Turkce yazaq"

    End Sub

End Class
