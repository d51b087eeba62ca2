''' <summary>
''' Date inserter. The caller sets elifbasi (1 the Latin pane, 0 the Arabic-script pane) before
''' each ShowDialog and inserts Strtarix on OK.
''' </summary>
Public Class Tarixsal
    Public elifbasi As Integer
    Public Strtarix As String
    Dim aylar() As String = {"yanvar", "fevral", "mart", "aprel", "may", "iyun", "iyul", "avqust", "sentyabr", "oktyabr", "noyabr", "dekabr"}

    Private Sub Tarixsal_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        On Error Resume Next
        ' Read at each showing, since the default instance is shown again and again.
        If Me.Visible = False Then Return
        Strtarix = ""
        If elifba = 1 Then
            Me.Text = "Tarix"
            Button2.Text = "Ləğv et"
        Else
            Me.Text = "تاریخ"
            Button2.Text = "لغو ائت"
        End If
    End Sub

    ''' <summary>
    ''' Writes the picked date out in Azerbaijani, e.g. "15 dekabr 2026", in the Arabic script
    ''' through KnormalByText when elifbasi is 0.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        Dim d As Date = DateTimePicker1.Value
        Strtarix = d.Day & " " & aylar(d.Month - 1) & " " & d.Year
        If elifbasi = 0 Then Strtarix = KnormalByText(Strtarix).Trim
    End Sub
End Class
