''' <summary>
''' Saving a pane as an RTF file under Mono. Mono's RichTextBox.SaveFile writes a character above
''' 127 as \' and its code in hex, which no RTF reader, Mono's own included, reads back for a code
''' above FF, so the Azerbaijani and Arabic-script letters of a saved file came back as other
''' characters. RtfSaxla writes each such character as \uN? instead, the RTF form for Unicode.
''' </summary>
Module RtfFayl
    Sub RtfSaxla(ByVal rich As RichTextBox, ByVal fayl As String)
        Dim rtf As String = rich.Rtf
        Dim yeni As New Text.StringBuilder
        Dim p As Integer = 0
        ' The escapes stand in the RTF in the order of their characters in the text.
        For Each c As Char In rich.Text
            Dim n As Integer = AscW(c)
            If n < 128 Then Continue For
            Dim kod As String = "\'" & Hex(n)
            Dim i As Integer = rtf.IndexOf(kod, p, StringComparison.Ordinal)
            If i = -1 Then Continue For
            ' \u takes a signed 16-bit number.
            yeni.Append(rtf, p, i - p).Append("\u").Append(If(n > 32767, n - 65536, n)).Append("?")
            p = i + kod.Length
        Next
        yeni.Append(rtf, p, rtf.Length - p)
        IO.File.WriteAllText(fayl, yeni.ToString(), Text.Encoding.GetEncoding(28591))
    End Sub
End Module
