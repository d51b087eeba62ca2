' Declares the designer-managed half of Form1: the toolbar, menu bar, status strip, split
' container, list box, context menu and track bar fields, plus form-level state fields that the
' rest of the partial class shares. Option Compare Text makes =, <>, <, > and Like on strings in
' this file case-insensitive and text-ordered, and it applies only to this file, so other parts of
' Form1 may compare strings differently. The WithEvents fields let handlers elsewhere in the class
' attach through Handles clauses. The plain fields keep their values between those handlers for as
' long as the form instance lives.
Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means that assigning a new control to any of these fields detaches Handles-bound
    ''' handlers from the old instance and attaches them to the new one, and setting a field to
    ''' Nothing quietly stops its events.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Separators carry no command and only split neighbouring items visually, so they need no
    ''' handler.
    ''' </summary>
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These declarations fix only each field's type; which strip or menu holds an item is decided
    ''' when the controls are created and added to their parents.
    ''' </summary>
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents KochurToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KochurnormalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KochurfontikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KochorbutunToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByfontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' A ContextMenuStrip appears only when it is assigned to a control's ContextMenuStrip property
    ''' or opened with Show.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' ToolStripMenuItem1 through ToolStripMenuItem6 have no descriptive names, so their role is
    ''' visible only from their Handles clauses and the Text values they are given.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents YanYanaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AshagiustToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A TrackBar keeps Value between Minimum and Maximum, and assigning a value outside that range
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Despite its name this field is a ToolStripSeparator, so menu-item members such as Checked or
    ''' DropDownItems do not exist on it; the same holds for ToolStripMenuItem42 through
    ''' ToolStripMenuItem47.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem41 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TarixSalToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SenedlerbirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SozlistiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Sozlisti2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem45 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ErebecesozlistiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LatincesozlitsiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SozlistiAvtomatikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A ToolStripDropDownButton shows its DropDownItems list when clicked, so the commands it
    ''' offers come from its child items.
    ''' </summary>
    Friend WithEvents ToolStripDropDownButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SozlargusterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErbcesozlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LatincesozlrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErebcesozlerAvtomatikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LatincesozlerAvtomatikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem47 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Form4sToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TanitimSehifesiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#Region "Dəyişənlər"
    'hecalara bölmə strigine
    Dim RicFileName As String
    'cevir
    ''' <summary>
    ''' Public field, not a WithEvents control, so no Handles clause can bind to it and any code
    ''' that can see the form can repoint it. It holds Nothing until assigned, so every use needs a
    ''' prior assignment or a Nothing check.
    ''' </summary>
    Public Rich As RichTextBox
    ''' <summary>
    ''' One As clause covers every name in the list, so all seven are Boolean and start as False; a
    ''' class-level Dim makes them Private to Form1 but visible in all of its partial parts.
    ''' </summary>
    Dim Nsave, Nsave2, FormLatinegu, AutoHideList, FormLatinBashlan, FormErebgu, FormErebBashan As Boolean
    ''' <summary>
    ''' Both start as Nothing, so calling a String member such as Length or Trim on either before it
    ''' is assigned throws NullReferenceException.
    ''' </summary>
    Dim FaylLatince, FaylErebce As String
    ''' <summary>
    ''' Under Option Compare Text, = between these strings in this file ignores letter case, so
    ''' "ABC" = "abc" is True.
    ''' </summary>
    Dim err1, err2, chil1, chil2, sstr As String
    Dim TextStr1, TextStr2 As String
    ''' <summary>
    ''' Both are Integer and start at 0, and they keep their values from one event to the next.
    ''' </summary>
    Dim PLeft, PTop As Integer
    ''' <summary>
    ''' All four are Integer and start at 0; where an implicit Double-to-Integer conversion is
    ''' allowed, it rounds half to even, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Dim sehvkod, n1Str, n2Ed, bcevir As Integer
#End Region
End Class
