''' <summary>
''' The intro page. CheckBox1 sets My.Settings.gelenseri, which Form1_Load reads to show
''' this page at start.
''' </summary>
Public Class Dialog2

    Private Sub Dialog2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' The intro text follows the interface script; only the Arabic-script branch turns Label1
        ' right-to-left.
        If elifba = 1 Then
            Label1.Text = "Türkcə Yazaq Azərbaycan türkcəsində yazılan mətni Latin əlifbasından (sol tərəf) ərəb əlifbasına (sağ tərəf) və geri köçürür." & vbCrLf & vbCrLf & _
                "Kiril əlifbasından Latinə köçürmə, sayıları sözlə yazmaq, heca ilə rəngləmə, söz listləri, dil dərsləri, tarix, axtarış, çap və RTF faylları da var." & vbCrLf & vbCrLf & _
                "Köçür menyusundan və alətlər panelindən başlayın."
        Else
            Label1.RightToLeft = RightToLeft.Yes
            Label1.Text = "تۆرکجه یازاق آذربایجان تۆرکجه سینده یازیلان متنی لاتین الیفباسیندان (سول طرف) عرب الیفباسینا (ساغ طرف) و گئری کؤچۆرۆر." & vbCrLf & vbCrLf & _
                "کیریل الیفباسیندان لاتینه کؤچۆرمه، سایلاری سؤزله یازماق، هجا ایله رنگله مه، سؤز لیستلری، دیل درسلری، تاریخ، آختاریش، چاپ و RTF فایللاری دا وار."
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Written on every change rather than on closing, so the setting holds the last state of
        ' the box however the page is closed.
        My.Settings.gelenseri = CheckBox1.Checked
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only closes the page; the box's state is already in My.Settings by this point.
        Me.Close()
    End Sub
End Class
