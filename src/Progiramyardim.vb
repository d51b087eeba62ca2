''' <summary>
''' Program help: the ProqramYardim topics in ListBox1 and the chosen topic's text in RichTextBox1,
''' in the Latin columns when elifba is 1 and the Arabic-script columns otherwise.
''' </summary>
Public Class Progiramyardim

    Private Sub Progiramyardim_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.ProqramYardimTableAdapter.Fill(Me.EymdfDataSet.ProqramYardim)
        If elifba = 1 Then
            RichTextBox1.DataBindings.Add("Text", ProqramYardimBindingSource, "YardimAchiqlaLa")
        Else
            Me.Text = "پروْقرام یاردیمی"
            Me.RightToLeft = RightToLeft.Yes
            ListBox1.DisplayMember = "YardimtypeEr"
            RichTextBox1.DataBindings.Add("Text", ProqramYardimBindingSource, "YardimAchiqlaEr")
        End If
    End Sub
End Class
