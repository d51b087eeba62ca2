' Spells digit strings as number words and gives the value of single Roman numeral letters. TabDe
' picks a grouping by the string's length and passes each group to OnGt1, OnGt2 or OnGt3. Those
' functions read single digits through Nuberf and build words from CaseOne, CaseTow, CaseTree and
' CaseFor. tebdilede reaches the same word tables another way: it formats the number with comma
' separators and walks the groups from the right. All these functions keep their partial results
' in the module's shared fields, so each call overwrites what the previous one left there.
Option Compare Text
Module Module2
    ''' <summary>
    ''' Shared by the functions below: Nub holds TabDe's numeric value and D holds the tens digit of
    ''' the group being spelled.
    ''' </summary>
    Private Nub, D As Single
    ''' <summary>
    ''' Scratch results of the word and group functions; a Select with no matching case leaves the
    ''' value from the previous call in place, so these fields carry over between calls.
    ''' </summary>
    Private Oi, tebce, ot, it1, it3, it2 As String
    ''' <summary>
    ''' Spells out a digit string by its length, 1 to 18 characters. The leading group takes the
    ''' length mod 3 digits and is handled by OnGt1, OnGt2 or OnGt3; every later group has three
    ''' digits. The second argument is the zero-based offset of the group's first character. The
    ''' fourth picks the scale word: 0 none, 1 Trilyon, 2 milyard, 3 milyon, 4 min, 5 tilyard.
    ''' </summary>
    Public Function TabDe(ByVal Nuber As String) As String
        On Error Resume Next
        Dim T As Integer

        ' Nub is used only for the one-digit case; longer strings are read one character at a time
        ' through Nuberf.
        Nub = Val(Nuber)
        ' Scale index 0 means the last group never gets a scale word.
        Const Ta As Integer = 0
        T = Len(Nuber)

        ' An empty string or one longer than 18 characters matches no case and gives "".
        tebce = ""
        ' For "1234", T - 1 is 3: OnGt1 reads "1" and adds " min" to give "bir min", then OnGt3 at
        ' offset 1 spells "234" as "iki yüz otuz dörd" with a leading space, giving "bir min iki
        ' yüz otuz dörd".
        Select Case T - 1
            Case 0
                tebce = CaseOne(Nub)
            Case 1
                tebce = OnGt2(Nuber, 0, 0, Ta)
            Case 2
                tebce = OnGt3(Nuber, 0, 0, Ta)
            Case 3
                tebce = OnGt1(Nuber, 0, 1, 4) & OnGt3(Nuber, 1, 2, Ta)
            Case 4
                tebce = OnGt2(Nuber, 0, 1, 4) & OnGt3(Nuber, 2, 2, Ta)
            Case 5
                tebce = OnGt3(Nuber, 0, 1, 4) & OnGt3(Nuber, 3, 2, Ta)
            Case 6
                ' For "1000000", the middle group "000" spells to an empty string, so its " min"
                ' is dropped and the result is "bir milyon " alone.
                tebce = OnGt1(Nuber, 0, 1, 3) & OnGt3(Nuber, 1, 2, 4) & OnGt3(Nuber, 4, 2, Ta)
            Case 7
                tebce = OnGt2(Nuber, 0, 1, 3) & OnGt3(Nuber, 2, 2, 4) & OnGt3(Nuber, 5, 2, Ta)
            Case 8
                tebce = OnGt3(Nuber, 0, 1, 3) & OnGt3(Nuber, 3, 2, 4) & OnGt3(Nuber, 6, 2, Ta)
            Case 9
                tebce = OnGt1(Nuber, 0, 1, 2) & OnGt3(Nuber, 1, 2, 3) & OnGt3(Nuber, 4, 2, 4) & OnGt3(Nuber, 7, 2, Ta)
            Case 10
                tebce = OnGt2(Nuber, 0, 1, 2) & OnGt3(Nuber, 2, 2, 3) & OnGt3(Nuber, 5, 2, 4) & OnGt3(Nuber, 8, 2, Ta)
            Case 11
                tebce = OnGt3(Nuber, 0, 1, 2) & OnGt3(Nuber, 3, 2, 3) & OnGt3(Nuber, 6, 2, 4) & OnGt3(Nuber, 9, 2, Ta)
            Case 12
                tebce = OnGt1(Nuber, 0, 1, 1) & OnGt3(Nuber, 1, 2, 2) & OnGt3(Nuber, 4, 2, 3) & OnGt3(Nuber, 7, 2, 4) & OnGt3(Nuber, 10, 2, Ta)
            Case 13
                tebce = OnGt2(Nuber, 0, 1, 1) & OnGt3(Nuber, 2, 2, 2) & OnGt3(Nuber, 5, 2, 3) & OnGt3(Nuber, 8, 2, 4) & OnGt3(Nuber, 11, 2, Ta)
            Case 14
                tebce = OnGt3(Nuber, 0, 1, 1) & OnGt3(Nuber, 3, 2, 2) & OnGt3(Nuber, 6, 2, 3) & OnGt3(Nuber, 9, 2, 4) & OnGt3(Nuber, 12, 2, Ta)
            Case 15
                tebce = OnGt1(Nuber, 0, 1, 5) & OnGt3(Nuber, 1, 2, 1) & OnGt3(Nuber, 4, 2, 2) & OnGt3(Nuber, 7, 2, 3) & OnGt3(Nuber, 10, 2, 4) & OnGt3(Nuber, 13, 2, Ta)
            Case 16
                tebce = OnGt2(Nuber, 0, 1, 5) & OnGt3(Nuber, 2, 2, 1) & OnGt3(Nuber, 5, 2, 2) & OnGt3(Nuber, 8, 2, 3) & OnGt3(Nuber, 11, 2, 4) & OnGt3(Nuber, 14, 2, Ta)
            Case 17
                tebce = OnGt3(Nuber, 0, 1, 5) & OnGt3(Nuber, 3, 2, 1) & OnGt3(Nuber, 6, 2, 2) & OnGt3(Nuber, 9, 2, 3) & OnGt3(Nuber, 12, 2, 4) & OnGt3(Nuber, 15, 2, Ta)
        End Select

        Return tebce
    End Function
    ''' <summary>
    ''' Ones word with no trailing space, since it ends a group; 0 gives an empty string so zero
    ''' digits add nothing, and any value other than 0 to 9 returns whatever Oi last held.
    ''' </summary>
    Public Function CaseOne(ByVal Nub As Single) As String
        On Error Resume Next
        Select Case Nub
            Case 1
                Oi = "bir"
            Case 2
                Oi = "iki"
            Case 3
                Oi = "üç"
            Case 4
                Oi = "dörd"
            Case 5
                Oi = "beş"
            Case 6
                Oi = "altı"
            Case 7
                Oi = "yeddi"
            Case 8
                Oi = "səkkiz"
            Case 9
                Oi = "doqquz"
            Case 0
                Oi = ""
        End Select
        Return Oi
    End Function
    ''' <summary>
    ''' Words for 10 to 19, chosen by the ones digit when the tens digit is 1; 0 gives "on" with no
    ''' trailing space, while the others end in a space.
    ''' </summary>
    Public Function CaseTow(ByVal Nub As Single) As String
        On Error Resume Next
        Select Case Nub
            Case 0
                Oi = "on"
            Case 1
                Oi = "on bir "
            Case 2
                Oi = "on iki "
            Case 3
                Oi = "on üç "
            Case 4
                Oi = "on dörd "
            Case 5
                Oi = "on beş "
            Case 6
                Oi = "on altı "
            Case 7
                Oi = "on yeddi "
            Case 8
                Oi = "on səkkiz "
            Case 9
                Oi = "on doqquz "
        End Select
        Return Oi
    End Function
    ''' <summary>
    ''' Tens word with a trailing space so a ones word can follow; the group functions skip the 1
    ''' entry in favour of CaseTow, but tebdilede uses it, so "12" there becomes "on " plus "iki".
    ''' </summary>
    Public Function CaseTree(ByVal Nub As Single) As String
        On Error Resume Next
        Select Case Nub
            Case 0
                Oi = ""
            Case 1
                Oi = "on "
            Case 2
                Oi = "iyirmi "
            Case 3
                Oi = "otuz "
            Case 4
                Oi = "qırx "
            Case 5
                Oi = "əlli "
            Case 6
                Oi = "altmış "
            Case 7
                Oi = "yetmiş "
            Case 8
                Oi = "səksən "
            Case 9
                Oi = "doxsan "
        End Select
        Return Oi
    End Function

    ''' <summary>
    ''' Hundreds word with a trailing space; 1 gives plain "yüz" with no "bir" before it.
    ''' </summary>
    Public Function CaseFor(ByVal Nub As Single) As String
        On Error Resume Next

        Select Case Nub
            Case 0
                Oi = ""
            Case 1
                Oi = "yüz "
            Case 2
                Oi = "iki yüz "
            Case 3
                Oi = "üç yüz "
            Case 4
                Oi = "dörd yüz "
            Case 5
                Oi = "beş yüz "
            Case 6
                Oi = "altı yüz "
            Case 7
                Oi = "yeddi yüz "
            Case 8
                Oi = "səkkiz yüz "
            Case 9
                Oi = "doqquz yüz "
        End Select
        Return Oi
    End Function
    ''' <summary>
    ''' Digit at 1-based position BY: Left keeps the first BY characters and Right takes the last of
    ''' them, so Nuberf("1234", 3) is 3. A BY past the end gives the last digit, and a non-digit
    ''' character gives 0 through Val.
    ''' </summary>
    Public Function Nuberf(ByVal oNub As String, ByVal BY As Integer) As Integer
        On Error Resume Next
        Nuberf = Val(Right(Left(oNub, BY), 1))
    End Function
    Public Function OnGt3(ByVal Nut As String, ByVal f As Integer, ByVal I As Integer, ByVal M As Integer) As String
        On Error Resume Next

        Select Case M
            Case 0
                ot = ""
            Case 1
                ot = " Trilyon "
            Case 2
                ot = " milyard "
            Case 3
                ot = " milyon "
            Case 4
                ot = " min"
            Case 5
                ot = " tilyard "
            Case Else
        End Select
        it1 = CaseFor(Nuberf(Nut, 1 + f))
        D = Nuberf(Nut, 2 + f)

        ' A tens digit of 1 switches to the teen word with an extra space after the hundreds, so
        ' "112" gives "yüz " + " " + "on iki ".
        If D = 1 Then
            OnGt3 = it1 & " " & CaseTow(Nuberf(Nut, 3 + f))
        Else
            it2 = CaseTree(D)
            it3 = CaseOne(Nuberf(Nut, 3 + f))

            OnGt3 = it1 & it2 & it3
        End If

        ' An all-zero group yields "" here, so it gets no scale word or leading space.
        If OnGt3 <> "" Then
            If I = 1 Then OnGt3 = OnGt3 & ot
            If I = 2 Then OnGt3 = " " & OnGt3 & ot
        End If
    End Function
    ''' <summary>
    ''' Works like OnGt3 for a leading group of two digits at positions f+1 and f+2; "15" gives
    ''' CaseTow(5), "on beş ".
    ''' </summary>
    Public Function OnGt2(ByVal Nut As String, ByVal f As Integer, ByVal I As Integer, ByVal M As Integer) As String
        On Error Resume Next

        Select Case M
            Case 0
                ot = ""
            Case 1
                ot = " Trilyon "
            Case 2
                ot = " milyard "
            Case 3
                ot = " milyon "
            Case 4
                ot = " min"
            Case 5
                ot = " tilyard "
            Case Else
        End Select
        D = Nuberf(Nut, 1 + f)

        If D = 1 Then
            OnGt2 = CaseTow(Nuberf(Nut, 2 + f))
        Else
            it2 = CaseTree(D)
            it3 = CaseOne(Nuberf(Nut, 2 + f))

            OnGt2 = it2 & it3
        End If
        If OnGt2 <> "" Then
            If I = 1 Then OnGt2 = OnGt2 & ot
            If I = 2 Then OnGt2 = " " & OnGt2 & ot
        End If

    End Function
    ''' <summary>
    ''' Leading group of one digit; unlike the other two functions, I = 2 adds no leading space, and
    ''' a 0 digit gives "" with no scale word.
    ''' </summary>
    Public Function OnGt1(ByVal Nut As String, ByVal f As Integer, ByVal I As Integer, ByVal M As Integer) As String
        On Error Resume Next

        Select Case M
            Case 0
                ot = ""
            Case 1
                ot = " Trilyon "
            Case 2
                ot = " milyard "
            Case 3
                ot = " milyon "
            Case 4
                ot = " min"
            Case 5
                ot = " tilyard "
            Case Else
        End Select
        OnGt1 = CaseOne(Nuberf(Nut, 1 + f))
        If OnGt1 <> "" Then
            If I = 1 Or I = 2 Then OnGt1 = OnGt1 & ot
        End If

    End Function

    ''' <summary>
    ''' Value of one Roman numeral letter; Option Compare Text makes the match ignore case, so "x"
    ''' gives 10, and any other string, including one of several letters, leaves the default 0.
    ''' </summary>
    Public Function GetRomani(ByVal s As String) As Integer
        Select Case s
            Case "I"
                GetRomani = 1
            Case "V"
                GetRomani = 5
            Case "X"
                GetRomani = 10
            Case "L"
                GetRomani = 50
            Case "C"
                GetRomani = 100
            Case "D"
                GetRomani = 500
            Case "M"
                GetRomani = 1000
        End Select
    End Function
    ''' <summary>
    ''' Spells a number with the same word tables, but splits it into three-digit groups by
    ''' formatting rather than by length; input whose Val is 0, such as "0", "" or text with no
    ''' leading number, is returned unchanged.
    ''' </summary>
    Public Function tebdilede(ByVal st As String) As String
        On Error Resume Next
        If Val(st) = 0 Then
            tebdilede = st
            Exit Function
        End If

        ' Val returns a Double, and this format rounds away any fraction, so "12.7" becomes "13".
        ' The invariant culture's group separator is the comma that the Split below looks for.
        Dim str As String = String.Format(Globalization.CultureInfo.InvariantCulture, "{0:###,###}", Val(st))

        Dim ss() As String
        Dim t, e, y As Integer
        Dim ttt, Wb As String

        ' Split gives the groups from left to right; t starts at the last index, so the loop walks
        ' them from the right while y counts their places from 0.
        ss = str.Split(",")

        t = ss.Length - 1
        y = 0
        ttt = ""

        Dim p As String
        Dim tt As String

        p = ""
        Wb = ""
        ' For "1234" the groups are "1" and "234": the first pass gives "iki yüz otuz dörd" with
        ' no scale word, and the second puts "bir" and " min " in front, giving "bir min iki yüz
        ' otuz dörd".
        For e = 0 To ss.Length - 1
            tt = ss(t)
            ' Only the leftmost group can be shorter than three digits; a value that rounds to
            ' zero formats as "", matches no case and gives no words.
            Select Case tt.Length - 1
                Case 2
                    p = CaseFor(tt.Substring(0, 1)) & _
                    CaseTree(tt.Substring(1, 1)) & _
                    CaseOne(tt.Substring(2, 1))
                Case 1
                    p = CaseTree(tt.Substring(0, 1)) & _
                    CaseOne(tt.Substring(1, 1))
                Case 0
                    p = CaseOne(tt.Substring(0, 1))
            End Select
            ' y picks the scale word by the group's place from the right: 1 min, 2 milyon, 3
            ' milyard, 4 Trilyon, 5 tilyard; at 0 ttt is still the empty string set above.
            Select Case y
                Case 4
                    ttt = " Trilyon "
                Case 3
                    ttt = " milyard "
                Case 2
                    ttt = " milyon "
                Case 1
                    ttt = " min"
                Case 5
                    ttt = " tilyard "
            End Select

            ' Adds the space that separates a scale word from the group that follows, turning "
            ' min" into " min ".
            If ttt.Trim <> "" Then
                ttt = ttt & " "
            End If
            ' A group of zeros gives no words, and so no scale word either.
            If p <> "" Then Wb = p & ttt & Wb

            t = t - 1
            y = y + 1
            p = ""
        Next
        tebdilede = Wb


    End Function

End Module
