''' <summary>
''' Lets the user type a key and see a value computed from it and the first word list on the main
''' form; on Button1 the "[key]=value" entry is filed into one of that form's lists by key length
''' and also appended to m1.txt beside the executable.
''' </summary>
Public Class Form10

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        On Error Resume Next
        TextBox1.Text = Erebcelatincebytetrx(TextBox2.Text, Form1.ListBox6)
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dt As String
        dt = "[" & TextBox2.Text.Trim & "]" & "=" & TextBox1.Text.Trim
        ' The list is chosen by key length minus two: 2 goes to ListBox6, 3 to ListBox7, up to 6
        ' to ListBox10; 7 or 8 go to ListBox11, and anything else goes to ListBox12, including
        ' lengths under 2. For example, "abcd" gives 4 - 2 = 2 and goes to ListBox8.
        If TextBox2.TextLength - 2 = 0 Then
            Form1.ListBox6.Items.Add(dt)
        ElseIf TextBox2.TextLength - 2 = 1 Then
            Form1.ListBox7.Items.Add(dt)
        ElseIf TextBox2.TextLength - 2 = 2 Then
            Form1.ListBox8.Items.Add(dt)
        ElseIf TextBox2.TextLength - 2 = 3 Then
            Form1.ListBox9.Items.Add(dt)
        ElseIf TextBox2.TextLength - 2 = 4 Then
            Form1.ListBox10.Items.Add(dt)
        ElseIf TextBox2.TextLength - 2 = 5 Or TextBox2.TextLength - 2 = 6 Then
            Form1.ListBox11.Items.Add(dt)
        Else
            Form1.ListBox12.Items.Add(dt)
        End If

        ' The file is appended to, not overwritten, and the line break comes before the entry, so
        ' each entry lands on its own line.
        My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\m1.txt", vbCrLf & dt, True)
    End Sub

    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
