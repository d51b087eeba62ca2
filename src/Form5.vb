''' <summary>
''' The lessons of our language: the groups (Table2) in ListBox1, the topics of the current group
''' (Table1 through Table2_Table1) in ListBox2 and the current topic's text in RichTextBox1.
''' Latin columns are shown when elifba is 1, Arabic-script columns otherwise.
''' </summary>
Public Class Form5

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Filled here, so Form1 can set Table2BindingSource.Position as soon as Show returns.
        Me.Table2TableAdapter.Fill(Me.EymdfDataSet.Table2)
        Me.Table1TableAdapter.Fill(Me.EymdfDataSet.Table1)
        If elifba = 1 Then
            RichTextBox1.DataBindings.Add("Text", Table2Table1BindingSource, "Achiqla")
        Else
            Me.Text = "دیلیمیزین درسلری"
            Me.RightToLeft = RightToLeft.Yes
            ListBox1.DisplayMember = "qoruber"
            ListBox2.DisplayMember = "qonuEr"
            RichTextBox1.DataBindings.Add("Text", Table2Table1BindingSource, "AchiqEr")
        End If
    End Sub
End Class
