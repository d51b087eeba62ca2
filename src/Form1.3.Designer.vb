Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox9 As System.Windows.Forms.ListBox
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ListBox10 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox11 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox12 As System.Windows.Forms.ListBox
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtwnlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SekilciAlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormSozlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SozAlListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YenidenListiYenileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EreblatinFontikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DilYardımıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FonetikaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FonetikTehlilToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeksikaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SozunTerkibHisseleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SozYaradiciliğiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MorfologiyaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İsimToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İsimlerinHallanmasiVeMorfolojToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IsminMensubiyyetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SifetSifetinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EvezlikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SifetinMuqayiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FelinQuruluscaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FelinQrammatikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeziSaitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Form6showToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
