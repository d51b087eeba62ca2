Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripButton31 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripStatusLabel10 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripMenuItem34 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KocurLatinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KocurLatinFontikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KocurbutunFontikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LatinceyeKocurToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LatinceyeFontikdenKocurToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem36 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ƏrəbToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LatinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AvtomatikDməkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AvtomatikkocurToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AvtomatikKocreuldenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LarinErebNorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LatinErbDitatinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LatinebButnDiyarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EreBlatinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErebLatinFontikToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem38 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AvtomaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem39 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TarixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LatinElifbasinaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErebElifbasinaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem40 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TarixSalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
