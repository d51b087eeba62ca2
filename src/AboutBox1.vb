''' <summary>
''' On load, Label1 shows the program's name and, on a second line, the version of this form's
''' assembly; Button1 closes the box.
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Label1.Text = "T" & ChrW(252) & "rkc" & ChrW(601) & " Yazaq" & vbCrLf & Me.GetType().Assembly.GetName().Version.ToString
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
