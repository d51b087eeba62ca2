' Holds a Windows Forms window's setup and teardown, plus fields: a flag that starts False, seven
' preset colors, a ten-character string and a two-character array.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim hecarenlemekde As Boolean = False
    Dim hec1 As Color = Drawing.Color.Blue
    Dim hec2 As Color = Drawing.Color.Orange
    Dim hec3 As Color = Drawing.Color.Green
    Dim hec4 As Color = Drawing.Color.Red
    Dim hec5 As Color = Drawing.Color.Purple
    Dim hec6 As Color = Drawing.Color.YellowGreen
    Dim hec7 As Color = Drawing.Color.Plum
    Dim sesliler As String = "üuöoaeıiəǝ"
    ''' <summary>
    ''' The string "kq" is split into the characters 'k' and 'q'.
    ''' </summary>
    Dim ncevir2() As Char = "kq".ToCharArray

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, this base disposal still runs when components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
