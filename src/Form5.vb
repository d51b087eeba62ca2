''' <summary>
''' The lessons of our language: the groups (Table2) in ListBox1, the topics of the current group
''' (the Table1 rows of the relation Table2_Table1) in ListBox2 and the current topic's text in
''' RichTextBox1. Latin columns are shown when elifba is 1, Arabic-script columns otherwise.
''' </summary>
Public Class Form5

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Filled here, so Form1 can set Table2BindingSource.Position as soon as Show returns.
        Me.Table1TableAdapter.Fill(Me.EymdfDataSet.Table1)
        Me.Table2TableAdapter.Fill(Me.EymdfDataSet.Table2)
        If elifba = 1 Then
            RichTextBox1.DataBindings.Add("Text", Table1BindingSource, "Achiqla")
        Else
            Me.Text = "دیلیمیزین درسلری"
            Me.RightToLeft = RightToLeft.Yes
            ListBox1.DisplayMember = "qoruber"
            ListBox2.DisplayMember = "qonuEr"
            RichTextBox1.DataBindings.Add("Text", Table1BindingSource, "AchiqEr")
        End If
    End Sub

    ''' <summary>
    ''' Shows the topics of the current group, the Table1 rows with its qorubkod. Mono's
    ''' BindingSource over the relation itself does not follow the current group.
    ''' </summary>
    Private Sub Table2BindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Table2BindingSource.CurrentChanged
        On Error Resume Next
        Table1BindingSource.Filter = "qorubkod = '" & CType(Table2BindingSource.Current, DataRowView)("qorubkod").ToString.Replace("'", "''") & "'"
    End Sub
End Class
