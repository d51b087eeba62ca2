' Wraps Windows API calls for a form-based program: it reads and switches the active keyboard
' layout through user32, and it opens links, mail addresses, folders and files through shell32's
' ShellExecute. Every routine runs under On Error Resume Next, and what ShellExecute returns is
' ignored, so callers receive no errors from these routines.
Option Compare Text
Option Strict Off
Option Explicit On
Module Module3
    ''' <summary>
    ''' Failure codes ShellExecute can return, since it gives 32 or less on failure, followed by
    ''' show-window commands for its last argument.
    ''' </summary>
    Private Const ERROR_BAD_FORMAT As Int32 = 11
    Private Const SE_ERR_ACCESSDENIED As Int32 = 5
    Private Const SE_ERR_DLLNOTFOUND As Int32 = 32
    Private Const SE_ERR_FNF As Int32 = 2
    Private Const SE_ERR_NOASSOC As Int32 = 31
    Private Const SE_ERR_PNF As Int32 = 3
    Private Const SW_HIDE As Int32 = 0
    Private Const SW_MAX As Int32 = 10
    Private Const SW_MAXIMIZE As Int32 = 3
    Private Const SW_MINIMIZE As Int32 = 6
    Private Const SW_NORMAL As Int32 = 1
    Private Const SW_RESTORE As Int32 = 9
    Private Const SW_SHOW As Int32 = 5
    Private Const SW_SHOWDEFAULT As Int32 = 10
    Private Const SW_SHOWMAXIMIZED As Int32 = 3
    Private Const SW_SHOWMINIMIZED As Int32 = 2
    Private Const SW_SHOWMINNOACTIVE As Int32 = 7
    Private Const SW_SHOWNA As Int32 = 8
    Private Const SW_SHOWNOACTIVATE As Int32 = 4
    Private Const SW_SHOWNORMAL As Int32 = 1

    ''' <summary>
    ''' A layout name is eight hex digits, so a buffer of nine characters leaves room for the
    ''' terminating null.
    ''' </summary>
    Private Const KL_NAMELENGTH As Int32 = 9
    Private Const KT_TYPE As Int32 = &H0
    Private Const KT_SUBTYPE As Int32 = &H1
    Private Const KT_FUNCTIONKEYS As Int32 = &H2
    ''' <summary>
    ''' Flag asking LoadKeyboardLayout to make the loaded layout active.
    ''' </summary>
    Private Const KLF_ACTIVATE As Int64 = 1
    ' LangID values for keyboard layouts available on Windows. For
    ' the complete set of Windows LangIDs, go to:
    ' msdn.microsoft.com/library/default.asp?url=/library/en-us/intl/nls_238z.asp
    Private Const LANG_NL_STD = "00000413" ' Netherlands Standard
    Private Const LANG_EN_US = "00000409"  ' English United States
    Private Const LANG_DU_STD = "00000407"  ' German Standard
    Private Const LANG_FR_STD = "0000040C"  ' French Standard

    ''' <summary>
    ''' ANSI entry points; hwnd is declared as a 32-bit integer, so callers convert the form handle
    ''' with CInt.
    ''' </summary>
    Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Int32, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Int32) As Int32
    Private Declare Function GetKeyboardLayoutName Lib "user32" Alias "GetKeyboardLayoutNameA" (ByVal pwszKLID As String) As Long
    Private Declare Function LoadKeyboardLayout Lib "user32" Alias "LoadKeyboardLayoutA" (ByVal pwszKLID As String, ByVal flags As Integer) As Long

    ''' <summary>
    ''' Makes the layout named by strLocaleId, such as LANG_EN_US, active and reports whether the
    ''' active layout now has that name. Names are compared with the trailing null added, and Option
    ''' Compare Text makes the comparison ignore case, so "0000040c" matches "0000040C".
    ''' </summary>
    Function SetKbLayout(ByVal strLocaleId As String) As Boolean
        On Error Resume Next
        Dim strCurrentKB As String

        strCurrentKB = New String(Chr(0), KL_NAMELENGTH)

        Call GetKeyboardLayoutName(strCurrentKB)

        ' The layout is already active, so nothing is loaded.
        If strCurrentKB = strLocaleId & Chr(0) Then
            SetKbLayout = True
            Exit Function
        End If

        strCurrentKB = New String(Chr(0), KL_NAMELENGTH)
        strCurrentKB = LoadKeyboardLayout(strLocaleId & Chr(0), KLF_ACTIVATE)

        If strCurrentKB = vbNullString Then
            SetKbLayout = False
            Exit Function
        End If

        ' The buffer is reset before the name is read again, so the final check compares against
        ' the layout that is active after loading.
        strCurrentKB = New String(Chr(0), KL_NAMELENGTH)

        Call GetKeyboardLayoutName(strCurrentKB)

        SetKbLayout = strCurrentKB = strLocaleId & Chr(0)
    End Function

    ''' <summary>
    ''' Returns the active layout name as the raw nine-character buffer with its trailing null, so a
    ''' comparison with an eight-character name needs that null added or removed.
    ''' </summary>
    Function getkeybord() As String
        On Error Resume Next
        Dim strCurrentKB As String
        strCurrentKB = New String(Chr(0), KL_NAMELENGTH)
        Call GetKeyboardLayoutName(strCurrentKB)
        getkeybord = strCurrentKB

    End Function
    Public Sub OpenLinkHttp(ByVal LinkName As String, ByVal FormHu As Form)
        On Error Resume Next
        ' The link opens with its default handler. The working directory is C:\.
        Call ShellExecute(CInt(FormHu.Handle), "open", LinkName, Nothing, "C:\", SW_SHOWNORMAL)
    End Sub
    Public Sub SendMail(ByVal F As Form, ByVal m As String)
        On Error Resume Next
        ' The "mailto:" prefix makes the shell pass m as the address to the default mail handler.
        m = "mailto:" & m
        Call ShellExecute(CInt(F.Handle), "open", m, Nothing, "C:\", SW_SHOWNORMAL)
    End Sub
    Public Sub OpenFolder(ByVal F As Form, ByVal m As String)
        On Error Resume Next
        ' The "explore" verb opens m in a folder window; no working directory is given.
        Call ShellExecute(CInt(F.Handle), "explore", m, Nothing, "", SW_SHOWNORMAL)
    End Sub
    Public Sub OpenOtherFile(ByVal F As Form, ByVal m As String)
        On Error Resume Next
        ' Opens m with the program the shell associates with it, passing no parameters and using
        ' C:\ as the working directory.
        Call ShellExecute(CInt(F.Handle), "open", m, "", "C:\", SW_SHOWNORMAL)
    End Sub
End Module
