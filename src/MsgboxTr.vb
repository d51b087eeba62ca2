''' <summary>
''' The "save changes?" prompt of Form1.GetSaveLatin and GetSaveEreb. Button1 saves (OK), Button2
''' discards (No) and Button3 cancels (Cancel); the caller reads the result of ShowDialog.
''' </summary>
Public Class MsgboxTr

    ''' <summary>
    ''' Sets the text and caption only; the caller shows the prompt itself.
    ''' </summary>
    Public Sub MsgboxGoster(ByVal message As String, ByVal title As String)
        On Error Resume Next
        Label1.Text = message
        Me.Text = title
        ' The buttons follow the interface script as the caller's messages do.
        If elifba = 1 Then
            Button1.Text = "Saxla"
            Button2.Text = "Saxlama"
            Button3.Text = "Ləğv et"
        Else
            Button1.Text = "ساخلا"
            Button2.Text = "ساخلاما"
            Button3.Text = "لغو ائت"
        End If
        Label1.RightToLeft = IIf(elifba = 1, RightToLeft.No, RightToLeft.Yes)
    End Sub
End Class
