Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ƏrəbToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LatinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ErbcesozlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LatincesozlrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripSeparator
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel9 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel10 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ƏrəbƏlifbasıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LatinƏlifbasıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TanitimSehifesiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator
        Me.BöyükHərfEtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BalaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripSeparator
        Me.BuSozKochmeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BuXətKöçürülməsinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.KochurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KochurnormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KochurfontikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KochorbutunToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripSeparator
        Me.ErebceLatinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EreblatinFontikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripSeparator
        Me.KiriltolatinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ByfontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.YanYanaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AshagiustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator
        Me.EsliGorunsunToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ErebceGorunsunToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator
        Me.KeybordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripSeparator
        Me.ElifbaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ErebceToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.LatinceToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripSeparator
        Me.AvtomatikkocurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AvtomatikKocreuldenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AvtomaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripSeparator
        Me.LarinErebNorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LatinErbDitatinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LatinebButnDiyarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EreBlatinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ErebLatinFontikToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripSeparator
        Me.SenedlerbirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DilImkalariToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QaliIcnelerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HecalarenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SerfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Form3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripSeparator
        Me.EdelerkocurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SeclinenEDecevirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripSeparator
        Me.TarixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LatinElifbasinaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ErebElifbasinaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripSeparator
        Me.ErebecesozlistiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LatincesozlitsiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DilYardımıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.FonetikaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FonetikTehlilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LeksikaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SozunTerkibHisseleriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SozYaradiciliğiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MorfologiyaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İsimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İsimlerinHallanmasiVeMorfolojToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IsminMensubiyyetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SifetSifetinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EvezlikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SifetinMuqayiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FelinQuruluscaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FelinQrammatikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BeziSaitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ButtwnlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SekilciAlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FormSozlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SozAlListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YenidenListiYenileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Form6showToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Form4sToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SozlistiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripSeparator
        Me.KocurLatinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KocurLatinFontikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KocurbutunFontikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripSeparator
        Me.TarixSalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.NewToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.CopyToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.PasteToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripComboBox5 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripComboBox6 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripButton27 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton28 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton31 = New System.Windows.Forms.ToolStripButton
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.ListBox12 = New System.Windows.Forms.ListBox
        Me.ListBox11 = New System.Windows.Forms.ListBox
        Me.ListBox10 = New System.Windows.Forms.ListBox
        Me.ListBox9 = New System.Windows.Forms.ListBox
        Me.ListBox8 = New System.Windows.Forms.ListBox
        Me.ListBox7 = New System.Windows.Forms.ListBox
        Me.ListBox6 = New System.Windows.Forms.ListBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Sozlisti2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripSeparator
        Me.LatinceyeKocurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LatinceyeFontikdenKocurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripSeparator
        Me.TarixSalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.NewToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.CopyToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.PasteToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripComboBox3 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripComboBox4 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripButton24 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton25 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton29 = New System.Windows.Forms.ToolStripButton
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button12 = New System.Windows.Forms.Button
        Me.SozlargusterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ErebcesozlerAvtomatikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LatincesozlerAvtomatikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AvtomatikDməkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SozlistiAvtomatikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ToolStrip4.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.background
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton10, Me.ToolStripButton11, Me.ToolStripSeparator21, Me.ToolStripMenuItem36, Me.ToolStripSeparator22, Me.ToolStripDropDownButton2, Me.ToolStripSeparator23, Me.ToolStripDropDownButton3})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(851, 25)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.Checked = True
        Me.ToolStripButton10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripButton10.Image = My.Resources.Resources.keybordimg
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(109, 22)
        Me.ToolStripButton10.Text = "Türkcə keybord"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton11.Image = My.Resources.Resources.Number_2_icon
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripButton11.Text = "Ədədləri Çevir"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Image = My.Resources.Resources.hecareng
        Me.ToolStripMenuItem36.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(122, 22)
        Me.ToolStripMenuItem36.Text = "Heca ilə rəngləmə"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ƏrəbToolStripMenuItem, Me.LatinToolStripMenuItem})
        Me.ToolStripDropDownButton2.Image = CType(resources.GetObject("ToolStripDropDownButton2.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(109, 22)
        Me.ToolStripDropDownButton2.Text = "Proqram Əlifbası"
        '
        'ƏrəbToolStripMenuItem
        '
        Me.ƏrəbToolStripMenuItem.Name = "ƏrəbToolStripMenuItem"
        Me.ƏrəbToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.ƏrəbToolStripMenuItem.Text = "Ərəb"
        '
        'LatinToolStripMenuItem
        '
        Me.LatinToolStripMenuItem.Name = "LatinToolStripMenuItem"
        Me.LatinToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.LatinToolStripMenuItem.Text = "Latin"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ErbcesozlerToolStripMenuItem, Me.LatincesozlrToolStripMenuItem, Me.ToolStripMenuItem47, Me.SozlargusterToolStripMenuItem, Me.ErebcesozlerAvtomatikToolStripMenuItem, Me.LatincesozlerAvtomatikToolStripMenuItem})
        Me.ToolStripDropDownButton3.Image = My.Resources.Resources.list_icon
        Me.ToolStripDropDownButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripDropDownButton3.Text = "solListisi"
        '
        'ErbcesozlerToolStripMenuItem
        '
        Me.ErbcesozlerToolStripMenuItem.Name = "ErbcesozlerToolStripMenuItem"
        Me.ErbcesozlerToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ErbcesozlerToolStripMenuItem.Text = "erbcesozler"
        '
        'LatincesozlrToolStripMenuItem
        '
        Me.LatincesozlrToolStripMenuItem.Name = "LatincesozlrToolStripMenuItem"
        Me.LatincesozlrToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.LatincesozlrToolStripMenuItem.Text = "latincesozlr"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(194, 6)
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ContentsToolStripMenuItem.Text = "&Əlaqə bağlamaq"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.IndexToolStripMenuItem.Text = "&Index"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.SearchToolStripMenuItem.Text = "&Search"
        Me.SearchToolStripMenuItem.Visible = False
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(158, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.AboutToolStripMenuItem.Text = "&Bizə Görə"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.StatusStrip1.BackgroundImage = My.Resources.Resources.Untitled___22
        Me.StatusStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.ToolStripProgressBar1, Me.ToolStripStatusLabel6, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.ToolStripStatusLabel9, Me.ToolStripStatusLabel10, Me.ToolStripDropDownButton1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 524)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(851, 26)
        Me.StatusStrip1.TabIndex = 6
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(30, 21)
        Me.ToolStripStatusLabel1.Text = "Sətir"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(13, 21)
        Me.ToolStripStatusLabel2.Text = "0"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(10, 21)
        Me.ToolStripStatusLabel3.Text = "|"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(38, 21)
        Me.ToolStripStatusLabel4.Text = "Sütun"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(13, 21)
        Me.ToolStripStatusLabel5.Text = "0"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(250, 20)
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(0, 21)
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(68, 21)
        Me.ToolStripStatusLabel7.Text = "Səs qanunu"
        Me.ToolStripStatusLabel7.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(0, 21)
        '
        'ToolStripStatusLabel9
        '
        Me.ToolStripStatusLabel9.BackColor = System.Drawing.Color.Gold
        Me.ToolStripStatusLabel9.Name = "ToolStripStatusLabel9"
        Me.ToolStripStatusLabel9.Size = New System.Drawing.Size(0, 21)
        '
        'ToolStripStatusLabel10
        '
        Me.ToolStripStatusLabel10.BackColor = System.Drawing.SystemColors.Info
        Me.ToolStripStatusLabel10.Name = "ToolStripStatusLabel10"
        Me.ToolStripStatusLabel10.Size = New System.Drawing.Size(45, 21)
        Me.ToolStripStatusLabel10.Text = "Yardım"
        Me.ToolStripStatusLabel10.Visible = False
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ƏrəbƏlifbasıToolStripMenuItem, Me.LatinƏlifbasıToolStripMenuItem, Me.AvtomatikDməkToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(92, 24)
        Me.ToolStripDropDownButton1.Text = "Yazılış əlifbası"
        '
        'ƏrəbƏlifbasıToolStripMenuItem
        '
        Me.ƏrəbƏlifbasıToolStripMenuItem.Name = "ƏrəbƏlifbasıToolStripMenuItem"
        Me.ƏrəbƏlifbasıToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.ƏrəbƏlifbasıToolStripMenuItem.Text = "ərəb əlifbası"
        '
        'LatinƏlifbasıToolStripMenuItem
        '
        Me.LatinƏlifbasıToolStripMenuItem.Name = "LatinƏlifbasıToolStripMenuItem"
        Me.LatinƏlifbasıToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.LatinƏlifbasıToolStripMenuItem.Text = "Latin əlifbası"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.toolStripSeparator5, Me.AboutToolStripMenuItem, Me.TanitimSehifesiToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.HelpToolStripMenuItem.Text = "Yardım"
        '
        'TanitimSehifesiToolStripMenuItem
        '
        Me.TanitimSehifesiToolStripMenuItem.Name = "TanitimSehifesiToolStripMenuItem"
        Me.TanitimSehifesiToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.TanitimSehifesiToolStripMenuItem.Text = "Tanitim sehifesi"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        Me.OptionsToolStripMenuItem.Visible = False
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.toolStripSeparator3, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.toolStripSeparator4, Me.SelectAllToolStripMenuItem, Me.ToolStripMenuItem9, Me.BöyükHərfEtToolStripMenuItem, Me.BalaToolStripMenuItem, Me.ToolStripMenuItem23, Me.BuSozKochmeToolStripMenuItem, Me.BuXətKöçürülməsinToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.EditToolStripMenuItem.Text = "Redaktə"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.UndoToolStripMenuItem.Text = "Qaytar"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.RedoToolStripMenuItem.Text = "&Qabağa"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(205, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.CutToolStripMenuItem.Text = "Kəs"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.CopyToolStripMenuItem.Text = "Götür"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.PasteToolStripMenuItem.Text = "Əlavə et"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(205, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.SelectAllToolStripMenuItem.Text = "Hamısını seç"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(205, 6)
        '
        'BöyükHərfEtToolStripMenuItem
        '
        Me.BöyükHərfEtToolStripMenuItem.Name = "BöyükHərfEtToolStripMenuItem"
        Me.BöyükHərfEtToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.BöyükHərfEtToolStripMenuItem.Text = "Böyük hərf et"
        '
        'BalaToolStripMenuItem
        '
        Me.BalaToolStripMenuItem.Name = "BalaToolStripMenuItem"
        Me.BalaToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.BalaToolStripMenuItem.Text = "Kiçik hərf et"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(205, 6)
        '
        'BuSozKochmeToolStripMenuItem
        '
        Me.BuSozKochmeToolStripMenuItem.Name = "BuSozKochmeToolStripMenuItem"
        Me.BuSozKochmeToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.BuSozKochmeToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.BuSozKochmeToolStripMenuItem.Text = "Bu söz köçürülməsin"
        '
        'BuXətKöçürülməsinToolStripMenuItem
        '
        Me.BuXətKöçürülməsinToolStripMenuItem.Name = "BuXətKöçürülməsinToolStripMenuItem"
        Me.BuXətKöçürülməsinToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.BuXətKöçürülməsinToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.BuXətKöçürülməsinToolStripMenuItem.Text = "Bu Sətir köçürülməsin"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Menu
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem10, Me.EditToolStripMenuItem, Me.KochurToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.DilImkalariToolStripMenuItem, Me.HelpToolStripMenuItem, Me.DilYardımıToolStripMenuItem, Me.ButtwnlarToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(851, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripSeparator15, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripSeparator16, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripSeparator17, Me.ToolStripMenuItem17})
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(40, 20)
        Me.ToolStripMenuItem10.Text = "Fayl"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem18.Image = CType(resources.GetObject("ToolStripMenuItem18.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem18.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem18.Text = "&Yeni Latincə"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem19.Image = CType(resources.GetObject("ToolStripMenuItem19.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem19.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem19.Text = "&Latincə Aç"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem11.Image = CType(resources.GetObject("ToolStripMenuItem11.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem11.Text = "&Yeni Ərəbcə"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem12.Image = CType(resources.GetObject("ToolStripMenuItem12.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem12.Text = "&Ərəbcə  Aç"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(193, 6)
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem20.Image = CType(resources.GetObject("ToolStripMenuItem20.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem20.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem20.Text = "&Saxla"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem21.Text = "Yeni adla saxla"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem13.Image = CType(resources.GetObject("ToolStripMenuItem13.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem13.Text = "&Saxla(Ərəbcə)"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem14.Text = "Yeni adla saxla(Ərəbcə)"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(193, 6)
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem15.Image = CType(resources.GetObject("ToolStripMenuItem15.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem15.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem15.Text = "&Çap"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem16.Image = CType(resources.GetObject("ToolStripMenuItem16.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem16.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem16.Text = "Çap görünüşü"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(193, 6)
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem17.Text = "Çı&x"
        '
        'KochurToolStripMenuItem
        '
        Me.KochurToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KochurnormalToolStripMenuItem, Me.KochurfontikToolStripMenuItem, Me.KochorbutunToolStripMenuItem, Me.ToolStripMenuItem24, Me.ErebceLatinToolStripMenuItem, Me.EreblatinFontikToolStripMenuItem, Me.ToolStripMenuItem25, Me.KiriltolatinToolStripMenuItem, Me.ByfontToolStripMenuItem})
        Me.KochurToolStripMenuItem.Name = "KochurToolStripMenuItem"
        Me.KochurToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.KochurToolStripMenuItem.Text = "Köcür..."
        '
        'KochurnormalToolStripMenuItem
        '
        Me.KochurnormalToolStripMenuItem.Name = "KochurnormalToolStripMenuItem"
        Me.KochurnormalToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.KochurnormalToolStripMenuItem.Size = New System.Drawing.Size(385, 22)
        Me.KochurnormalToolStripMenuItem.Text = "Latindən Ərəbcəyə (Normal Köçür)"
        '
        'KochurfontikToolStripMenuItem
        '
        Me.KochurfontikToolStripMenuItem.Name = "KochurfontikToolStripMenuItem"
        Me.KochurfontikToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.KochurfontikToolStripMenuItem.Size = New System.Drawing.Size(385, 22)
        Me.KochurfontikToolStripMenuItem.Text = "Latindən Ərəbcəyə (Diyakritik Əlamətlərlə Köçür)"
        '
        'KochorbutunToolStripMenuItem
        '
        Me.KochorbutunToolStripMenuItem.Name = "KochorbutunToolStripMenuItem"
        Me.KochorbutunToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.KochorbutunToolStripMenuItem.Size = New System.Drawing.Size(385, 22)
        Me.KochorbutunToolStripMenuItem.Text = "Latindən Ərəbcəyə (Bütün Diyakritik Əlamətlərlə Köçür)"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(382, 6)
        '
        'ErebceLatinToolStripMenuItem
        '
        Me.ErebceLatinToolStripMenuItem.Name = "ErebceLatinToolStripMenuItem"
        Me.ErebceLatinToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.ErebceLatinToolStripMenuItem.Size = New System.Drawing.Size(385, 22)
        Me.ErebceLatinToolStripMenuItem.Text = "Ərəbcədən Latincəyə(normaldan köçür)"
        '
        'EreblatinFontikToolStripMenuItem
        '
        Me.EreblatinFontikToolStripMenuItem.Name = "EreblatinFontikToolStripMenuItem"
        Me.EreblatinFontikToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.EreblatinFontikToolStripMenuItem.Size = New System.Drawing.Size(385, 22)
        Me.EreblatinFontikToolStripMenuItem.Text = "Ərəbcədən Latincəyə(Diyakritik Əlamətlərlə)"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(382, 6)
        '
        'KiriltolatinToolStripMenuItem
        '
        Me.KiriltolatinToolStripMenuItem.Name = "KiriltolatinToolStripMenuItem"
        Me.KiriltolatinToolStripMenuItem.Size = New System.Drawing.Size(385, 22)
        Me.KiriltolatinToolStripMenuItem.Text = "Kirildən Latinə"
        '
        'ByfontToolStripMenuItem
        '
        Me.ByfontToolStripMenuItem.Checked = True
        Me.ByfontToolStripMenuItem.CheckOnClick = True
        Me.ByfontToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ByfontToolStripMenuItem.Name = "ByfontToolStripMenuItem"
        Me.ByfontToolStripMenuItem.Size = New System.Drawing.Size(385, 22)
        Me.ByfontToolStripMenuItem.Text = "byfont"
        Me.ByfontToolStripMenuItem.Visible = False
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomizeToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.ToolStripSeparator13, Me.YanYanaToolStripMenuItem, Me.AshagiustToolStripMenuItem, Me.ToolStripMenuItem7, Me.EsliGorunsunToolStripMenuItem, Me.ErebceGorunsunToolStripMenuItem, Me.ToolStripMenuItem8, Me.KeybordToolStripMenuItem, Me.ToolStripMenuItem27, Me.ElifbaToolStripMenuItem, Me.ToolStripMenuItem37, Me.AvtomatikkocurToolStripMenuItem, Me.AvtomatikKocreuldenToolStripMenuItem, Me.ToolStripMenuItem42, Me.SenedlerbirToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.ToolsToolStripMenuItem.Text = "İmkanlar"
        '
        'CustomizeToolStripMenuItem
        '
        Me.CustomizeToolStripMenuItem.Name = "CustomizeToolStripMenuItem"
        Me.CustomizeToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.CustomizeToolStripMenuItem.Text = "&Customize"
        Me.CustomizeToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(227, 6)
        Me.ToolStripSeparator13.Visible = False
        '
        'YanYanaToolStripMenuItem
        '
        Me.YanYanaToolStripMenuItem.Name = "YanYanaToolStripMenuItem"
        Me.YanYanaToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.YanYanaToolStripMenuItem.Text = "Yan Yana"
        '
        'AshagiustToolStripMenuItem
        '
        Me.AshagiustToolStripMenuItem.Name = "AshagiustToolStripMenuItem"
        Me.AshagiustToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.AshagiustToolStripMenuItem.Text = "Aşağı üst"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(227, 6)
        '
        'EsliGorunsunToolStripMenuItem
        '
        Me.EsliGorunsunToolStripMenuItem.Checked = True
        Me.EsliGorunsunToolStripMenuItem.CheckOnClick = True
        Me.EsliGorunsunToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EsliGorunsunToolStripMenuItem.Name = "EsliGorunsunToolStripMenuItem"
        Me.EsliGorunsunToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.EsliGorunsunToolStripMenuItem.Text = "Latincə görünsün"
        '
        'ErebceGorunsunToolStripMenuItem
        '
        Me.ErebceGorunsunToolStripMenuItem.Checked = True
        Me.ErebceGorunsunToolStripMenuItem.CheckOnClick = True
        Me.ErebceGorunsunToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ErebceGorunsunToolStripMenuItem.Name = "ErebceGorunsunToolStripMenuItem"
        Me.ErebceGorunsunToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.ErebceGorunsunToolStripMenuItem.Text = "Ərəbcə görünsün"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(227, 6)
        '
        'KeybordToolStripMenuItem
        '
        Me.KeybordToolStripMenuItem.Checked = True
        Me.KeybordToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.KeybordToolStripMenuItem.Name = "KeybordToolStripMenuItem"
        Me.KeybordToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.KeybordToolStripMenuItem.Text = "Türkcə Keybord"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(227, 6)
        '
        'ElifbaToolStripMenuItem
        '
        Me.ElifbaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ErebceToolStripMenuItem3, Me.LatinceToolStripMenuItem3})
        Me.ElifbaToolStripMenuItem.Name = "ElifbaToolStripMenuItem"
        Me.ElifbaToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.ElifbaToolStripMenuItem.Text = "Proqramın Əlifbası"
        '
        'ErebceToolStripMenuItem3
        '
        Me.ErebceToolStripMenuItem3.Name = "ErebceToolStripMenuItem3"
        Me.ErebceToolStripMenuItem3.Size = New System.Drawing.Size(112, 22)
        Me.ErebceToolStripMenuItem3.Text = "Ərəbcə"
        '
        'LatinceToolStripMenuItem3
        '
        Me.LatinceToolStripMenuItem3.Name = "LatinceToolStripMenuItem3"
        Me.LatinceToolStripMenuItem3.Size = New System.Drawing.Size(112, 22)
        Me.LatinceToolStripMenuItem3.Text = "Latincə"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(227, 6)
        '
        'AvtomatikkocurToolStripMenuItem
        '
        Me.AvtomatikkocurToolStripMenuItem.CheckOnClick = True
        Me.AvtomatikkocurToolStripMenuItem.Name = "AvtomatikkocurToolStripMenuItem"
        Me.AvtomatikkocurToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.AvtomatikkocurToolStripMenuItem.Text = "Avtomatik köcürülsün"
        '
        'AvtomatikKocreuldenToolStripMenuItem
        '
        Me.AvtomatikKocreuldenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AvtomaToolStripMenuItem, Me.ToolStripMenuItem38, Me.LarinErebNorToolStripMenuItem, Me.LatinErbDitatinToolStripMenuItem, Me.LatinebButnDiyarkToolStripMenuItem, Me.EreBlatinToolStripMenuItem, Me.ErebLatinFontikToolStripMenuItem1})
        Me.AvtomatikKocreuldenToolStripMenuItem.Name = "AvtomatikKocreuldenToolStripMenuItem"
        Me.AvtomatikKocreuldenToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.AvtomatikKocreuldenToolStripMenuItem.Text = "Avtomatik köcürün Ayrıntıları"
        '
        'AvtomaToolStripMenuItem
        '
        Me.AvtomaToolStripMenuItem.Checked = True
        Me.AvtomaToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AvtomaToolStripMenuItem.Name = "AvtomaToolStripMenuItem"
        Me.AvtomaToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.AvtomaToolStripMenuItem.Text = "Avtomatik seçsin"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(321, 6)
        '
        'LarinErebNorToolStripMenuItem
        '
        Me.LarinErebNorToolStripMenuItem.Checked = True
        Me.LarinErebNorToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LarinErebNorToolStripMenuItem.Name = "LarinErebNorToolStripMenuItem"
        Me.LarinErebNorToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.LarinErebNorToolStripMenuItem.Text = "Normal Köçür(Latin-Ərəb)"
        '
        'LatinErbDitatinToolStripMenuItem
        '
        Me.LatinErbDitatinToolStripMenuItem.Name = "LatinErbDitatinToolStripMenuItem"
        Me.LatinErbDitatinToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.LatinErbDitatinToolStripMenuItem.Text = "Diyakritik Əlamətlərlə Köçür(Latin-Ərəb)"
        '
        'LatinebButnDiyarkToolStripMenuItem
        '
        Me.LatinebButnDiyarkToolStripMenuItem.Name = "LatinebButnDiyarkToolStripMenuItem"
        Me.LatinebButnDiyarkToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.LatinebButnDiyarkToolStripMenuItem.Text = " Bütün Diyakritik Əlamətlərlə Köçür(Latin-Ərəb)"
        '
        'EreBlatinToolStripMenuItem
        '
        Me.EreBlatinToolStripMenuItem.Name = "EreBlatinToolStripMenuItem"
        Me.EreBlatinToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.EreBlatinToolStripMenuItem.Text = "Ərəbdən Latinə(Normal)"
        '
        'ErebLatinFontikToolStripMenuItem1
        '
        Me.ErebLatinFontikToolStripMenuItem1.Name = "ErebLatinFontikToolStripMenuItem1"
        Me.ErebLatinFontikToolStripMenuItem1.Size = New System.Drawing.Size(324, 22)
        Me.ErebLatinFontikToolStripMenuItem1.Text = "Ərəbdən Latinə(Diyakritik Əlamətlərlə)"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(227, 6)
        '
        'SenedlerbirToolStripMenuItem
        '
        Me.SenedlerbirToolStripMenuItem.Name = "SenedlerbirToolStripMenuItem"
        Me.SenedlerbirToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.SenedlerbirToolStripMenuItem.Text = "senedlerbir"
        '
        'DilImkalariToolStripMenuItem
        '
        Me.DilImkalariToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QaliIcnelerToolStripMenuItem, Me.HecalarenleToolStripMenuItem, Me.SerfToolStripMenuItem, Me.Form3ToolStripMenuItem, Me.ToolStripMenuItem22, Me.EdelerkocurToolStripMenuItem, Me.SeclinenEDecevirToolStripMenuItem, Me.ToolStripMenuItem39, Me.TarixToolStripMenuItem, Me.ToolStripMenuItem45, Me.SozlistiAvtomatikToolStripMenuItem, Me.ErebecesozlistiToolStripMenuItem, Me.LatincesozlitsiToolStripMenuItem})
        Me.DilImkalariToolStripMenuItem.Name = "DilImkalariToolStripMenuItem"
        Me.DilImkalariToolStripMenuItem.Size = New System.Drawing.Size(78, 20)
        Me.DilImkalariToolStripMenuItem.Text = "Dil imkaları"
        '
        'QaliIcnelerToolStripMenuItem
        '
        Me.QaliIcnelerToolStripMenuItem.Name = "QaliIcnelerToolStripMenuItem"
        Me.QaliIcnelerToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.QaliIcnelerToolStripMenuItem.Text = "Qalın incə yalınışların tapmaq"
        '
        'HecalarenleToolStripMenuItem
        '
        Me.HecalarenleToolStripMenuItem.Name = "HecalarenleToolStripMenuItem"
        Me.HecalarenleToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.HecalarenleToolStripMenuItem.Text = "Heca ilə rəngləmə"
        '
        'SerfToolStripMenuItem
        '
        Me.SerfToolStripMenuItem.Name = "SerfToolStripMenuItem"
        Me.SerfToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.SerfToolStripMenuItem.Text = "serf"
        Me.SerfToolStripMenuItem.Visible = False
        '
        'Form3ToolStripMenuItem
        '
        Me.Form3ToolStripMenuItem.Name = "Form3ToolStripMenuItem"
        Me.Form3ToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.Form3ToolStripMenuItem.Text = "form3"
        Me.Form3ToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(227, 6)
        '
        'EdelerkocurToolStripMenuItem
        '
        Me.EdelerkocurToolStripMenuItem.Name = "EdelerkocurToolStripMenuItem"
        Me.EdelerkocurToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.EdelerkocurToolStripMenuItem.Text = "Sayıları Çevir"
        '
        'SeclinenEDecevirToolStripMenuItem
        '
        Me.SeclinenEDecevirToolStripMenuItem.Name = "SeclinenEDecevirToolStripMenuItem"
        Me.SeclinenEDecevirToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.SeclinenEDecevirToolStripMenuItem.Text = "Seçilən sayını Çevir"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(227, 6)
        '
        'TarixToolStripMenuItem
        '
        Me.TarixToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LatinElifbasinaToolStripMenuItem, Me.ErebElifbasinaToolStripMenuItem})
        Me.TarixToolStripMenuItem.Name = "TarixToolStripMenuItem"
        Me.TarixToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TarixToolStripMenuItem.Text = "Tarix"
        '
        'LatinElifbasinaToolStripMenuItem
        '
        Me.LatinElifbasinaToolStripMenuItem.Name = "LatinElifbasinaToolStripMenuItem"
        Me.LatinElifbasinaToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.LatinElifbasinaToolStripMenuItem.Text = "Latin elifbasina"
        '
        'ErebElifbasinaToolStripMenuItem
        '
        Me.ErebElifbasinaToolStripMenuItem.Name = "ErebElifbasinaToolStripMenuItem"
        Me.ErebElifbasinaToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.ErebElifbasinaToolStripMenuItem.Text = "ereb elifbasina"
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(227, 6)
        '
        'ErebecesozlistiToolStripMenuItem
        '
        Me.ErebecesozlistiToolStripMenuItem.Name = "ErebecesozlistiToolStripMenuItem"
        Me.ErebecesozlistiToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.ErebecesozlistiToolStripMenuItem.Text = "erebecesozlisti"
        '
        'LatincesozlitsiToolStripMenuItem
        '
        Me.LatincesozlitsiToolStripMenuItem.Name = "LatincesozlitsiToolStripMenuItem"
        Me.LatincesozlitsiToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.LatincesozlitsiToolStripMenuItem.Text = "latincesozlitsi"
        '
        'DilYardımıToolStripMenuItem
        '
        Me.DilYardımıToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem26, Me.ToolStripSeparator8, Me.FonetikaToolStripMenuItem, Me.FonetikTehlilToolStripMenuItem, Me.LeksikaToolStripMenuItem, Me.SozunTerkibHisseleriToolStripMenuItem, Me.SozYaradiciliğiToolStripMenuItem, Me.MorfologiyaToolStripMenuItem, Me.İsimToolStripMenuItem, Me.İsimlerinHallanmasiVeMorfolojToolStripMenuItem, Me.IsminMensubiyyetToolStripMenuItem, Me.SifetSifetinToolStripMenuItem, Me.SayToolStripMenuItem, Me.EvezlikToolStripMenuItem, Me.FelToolStripMenuItem, Me.SifetinMuqayiseToolStripMenuItem, Me.FelinQuruluscaToolStripMenuItem, Me.FelinQrammatikToolStripMenuItem, Me.BeziSaitToolStripMenuItem})
        Me.DilYardımıToolStripMenuItem.Name = "DilYardımıToolStripMenuItem"
        Me.DilYardımıToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.DilYardımıToolStripMenuItem.Text = "Dil yardımı"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(278, 22)
        Me.ToolStripMenuItem26.Text = "Dilimizin dərsləri"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(275, 6)
        '
        'FonetikaToolStripMenuItem
        '
        Me.FonetikaToolStripMenuItem.Name = "FonetikaToolStripMenuItem"
        Me.FonetikaToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.FonetikaToolStripMenuItem.Text = "Fonetika(dilimizin əsas qaydaları)"
        '
        'FonetikTehlilToolStripMenuItem
        '
        Me.FonetikTehlilToolStripMenuItem.Name = "FonetikTehlilToolStripMenuItem"
        Me.FonetikTehlilToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.FonetikTehlilToolStripMenuItem.Text = "Fonetik təhlil"
        '
        'LeksikaToolStripMenuItem
        '
        Me.LeksikaToolStripMenuItem.Name = "LeksikaToolStripMenuItem"
        Me.LeksikaToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.LeksikaToolStripMenuItem.Text = "Leksika"
        '
        'SozunTerkibHisseleriToolStripMenuItem
        '
        Me.SozunTerkibHisseleriToolStripMenuItem.Name = "SozunTerkibHisseleriToolStripMenuItem"
        Me.SozunTerkibHisseleriToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.SozunTerkibHisseleriToolStripMenuItem.Text = "Sözün tərkib hissələri"
        '
        'SozYaradiciliğiToolStripMenuItem
        '
        Me.SozYaradiciliğiToolStripMenuItem.Name = "SozYaradiciliğiToolStripMenuItem"
        Me.SozYaradiciliğiToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.SozYaradiciliğiToolStripMenuItem.Text = "Söz yaradıcılığı"
        '
        'MorfologiyaToolStripMenuItem
        '
        Me.MorfologiyaToolStripMenuItem.Name = "MorfologiyaToolStripMenuItem"
        Me.MorfologiyaToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.MorfologiyaToolStripMenuItem.Text = "Morfologiya"
        '
        'İsimToolStripMenuItem
        '
        Me.İsimToolStripMenuItem.Name = "İsimToolStripMenuItem"
        Me.İsimToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.İsimToolStripMenuItem.Text = "İsim"
        '
        'İsimlerinHallanmasiVeMorfolojToolStripMenuItem
        '
        Me.İsimlerinHallanmasiVeMorfolojToolStripMenuItem.Name = "İsimlerinHallanmasiVeMorfolojToolStripMenuItem"
        Me.İsimlerinHallanmasiVeMorfolojToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.İsimlerinHallanmasiVeMorfolojToolStripMenuItem.Text = "İsimlərin hallanması və morfoloji təhlili"
        '
        'IsminMensubiyyetToolStripMenuItem
        '
        Me.IsminMensubiyyetToolStripMenuItem.Name = "IsminMensubiyyetToolStripMenuItem"
        Me.IsminMensubiyyetToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.IsminMensubiyyetToolStripMenuItem.Text = "ismin mənsubiyyətə görə dəyişməsi"
        '
        'SifetSifetinToolStripMenuItem
        '
        Me.SifetSifetinToolStripMenuItem.Name = "SifetSifetinToolStripMenuItem"
        Me.SifetSifetinToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.SifetSifetinToolStripMenuItem.Text = "Sifət,sifətin quruluşca növləri"
        '
        'SayToolStripMenuItem
        '
        Me.SayToolStripMenuItem.Name = "SayToolStripMenuItem"
        Me.SayToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.SayToolStripMenuItem.Text = "Say"
        '
        'EvezlikToolStripMenuItem
        '
        Me.EvezlikToolStripMenuItem.Name = "EvezlikToolStripMenuItem"
        Me.EvezlikToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.EvezlikToolStripMenuItem.Text = "Əvəzlik"
        '
        'FelToolStripMenuItem
        '
        Me.FelToolStripMenuItem.Name = "FelToolStripMenuItem"
        Me.FelToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.FelToolStripMenuItem.Text = "Fel"
        '
        'SifetinMuqayiseToolStripMenuItem
        '
        Me.SifetinMuqayiseToolStripMenuItem.Name = "SifetinMuqayiseToolStripMenuItem"
        Me.SifetinMuqayiseToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.SifetinMuqayiseToolStripMenuItem.Text = "Sifətin müqayisə dərəcələri"
        '
        'FelinQuruluscaToolStripMenuItem
        '
        Me.FelinQuruluscaToolStripMenuItem.Name = "FelinQuruluscaToolStripMenuItem"
        Me.FelinQuruluscaToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.FelinQuruluscaToolStripMenuItem.Text = "Felin quruluşca növləri"
        '
        'FelinQrammatikToolStripMenuItem
        '
        Me.FelinQrammatikToolStripMenuItem.Name = "FelinQrammatikToolStripMenuItem"
        Me.FelinQrammatikToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.FelinQrammatikToolStripMenuItem.Text = "Felin qrammatik məna növləri"
        '
        'BeziSaitToolStripMenuItem
        '
        Me.BeziSaitToolStripMenuItem.Name = "BeziSaitToolStripMenuItem"
        Me.BeziSaitToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.BeziSaitToolStripMenuItem.Text = "Bəzi sait səslərin tələffüzü"
        '
        'ButtwnlarToolStripMenuItem
        '
        Me.ButtwnlarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SekilciAlToolStripMenuItem, Me.FormSozlerToolStripMenuItem, Me.SozAlListToolStripMenuItem, Me.SaveToolStripMenuItem, Me.YenidenListiYenileToolStripMenuItem, Me.Form6showToolStripMenuItem, Me.Form4sToolStripMenuItem})
        Me.ButtwnlarToolStripMenuItem.Name = "ButtwnlarToolStripMenuItem"
        Me.ButtwnlarToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.ButtwnlarToolStripMenuItem.Text = "buttwnlar"
        Me.ButtwnlarToolStripMenuItem.Visible = False
        '
        'SekilciAlToolStripMenuItem
        '
        Me.SekilciAlToolStripMenuItem.Name = "SekilciAlToolStripMenuItem"
        Me.SekilciAlToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.SekilciAlToolStripMenuItem.Text = "sekilci al"
        '
        'FormSozlerToolStripMenuItem
        '
        Me.FormSozlerToolStripMenuItem.Name = "FormSozlerToolStripMenuItem"
        Me.FormSozlerToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.FormSozlerToolStripMenuItem.Text = "form sozler"
        '
        'SozAlListToolStripMenuItem
        '
        Me.SozAlListToolStripMenuItem.Name = "SozAlListToolStripMenuItem"
        Me.SozAlListToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.SozAlListToolStripMenuItem.Text = "soz Al List"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.SaveToolStripMenuItem.Text = "save"
        '
        'YenidenListiYenileToolStripMenuItem
        '
        Me.YenidenListiYenileToolStripMenuItem.Name = "YenidenListiYenileToolStripMenuItem"
        Me.YenidenListiYenileToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.YenidenListiYenileToolStripMenuItem.Text = "yeniden listi yenile"
        '
        'Form6showToolStripMenuItem
        '
        Me.Form6showToolStripMenuItem.Name = "Form6showToolStripMenuItem"
        Me.Form6showToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.Form6showToolStripMenuItem.Text = "form6show"
        '
        'Form4sToolStripMenuItem
        '
        Me.Form4sToolStripMenuItem.Name = "Form4sToolStripMenuItem"
        Me.Form4sToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.Form4sToolStripMenuItem.Text = "form4s"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.SystemColors.MenuBar
        Me.ToolStrip2.BackgroundImage = My.Resources.Resources.background
        Me.ToolStrip2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(33, 33)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripSeparator2, Me.ToolStripButton13, Me.ToolStripButton14})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 49)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(851, 40)
        Me.ToolStrip2.TabIndex = 7
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Image = My.Resources.Resources.kocur02
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(118, 37)
        Me.ToolStripButton7.Text = "Normal Köçür"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = My.Resources.Resources.kocur02
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(191, 37)
        Me.ToolStripButton8.Text = "Diyakritik Əlamətlərlə Köçür"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = My.Resources.Resources.kocur02
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(229, 37)
        Me.ToolStripButton9.Text = " Bütün Diyakritik Əlamətlərlə Köçür"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.Image = My.Resources.Resources.kocur07
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(107, 37)
        Me.ToolStripButton13.Text = "Ərəb> Latin"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.Image = My.Resources.Resources.kocur07
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(192, 37)
        Me.ToolStripButton14.Text = "Ərəb >Latin Diyakritik köçür"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.SlateGray
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 89)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ListBox3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ListBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ListBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.RichTextBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ToolStrip4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ListBox5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ListBox4)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ListBox12)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ListBox11)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ListBox10)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ListBox9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ListBox8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ListBox7)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ListBox6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.RichTextBox2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ToolStrip3)
        Me.SplitContainer1.Size = New System.Drawing.Size(851, 435)
        Me.SplitContainer1.SplitterDistance = 432
        Me.SplitContainer1.TabIndex = 9
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(286, 356)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(120, 30)
        Me.ListBox3.TabIndex = 5
        Me.ListBox3.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 25
        Me.ListBox2.Location = New System.Drawing.Point(286, 392)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(120, 29)
        Me.ListBox2.TabIndex = 3
        Me.ListBox2.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(173, 391)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(107, 30)
        Me.ListBox1.TabIndex = 1
        Me.ListBox1.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.HideSelection = False
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 51)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.RichTextBox1.Size = New System.Drawing.Size(432, 384)
        Me.RichTextBox1.TabIndex = 32
        Me.RichTextBox1.Text = My.Resources.Resources.yanyna
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SozlistiToolStripMenuItem, Me.ToolStripMenuItem43, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripSeparator10, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripSeparator11, Me.ToolStripMenuItem6, Me.ToolStripMenuItem34, Me.KocurLatinToolStripMenuItem, Me.KocurLatinFontikToolStripMenuItem, Me.KocurbutunFontikToolStripMenuItem, Me.ToolStripMenuItem40, Me.TarixSalToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(259, 276)
        '
        'SozlistiToolStripMenuItem
        '
        Me.SozlistiToolStripMenuItem.Name = "SozlistiToolStripMenuItem"
        Me.SozlistiToolStripMenuItem.Size = New System.Drawing.Size(258, 22)
        Me.SozlistiToolStripMenuItem.Text = "sozlisti"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(255, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(258, 22)
        Me.ToolStripMenuItem1.Text = "Qaytar"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(258, 22)
        Me.ToolStripMenuItem2.Text = "Geri"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(255, 6)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(258, 22)
        Me.ToolStripMenuItem3.Text = "Kəs"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(258, 22)
        Me.ToolStripMenuItem4.Text = "Götür"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(258, 22)
        Me.ToolStripMenuItem5.Text = "Artır"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(255, 6)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(258, 22)
        Me.ToolStripMenuItem6.Text = "Hamısını seç"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(255, 6)
        '
        'KocurLatinToolStripMenuItem
        '
        Me.KocurLatinToolStripMenuItem.Image = My.Resources.Resources.kocur02
        Me.KocurLatinToolStripMenuItem.Name = "KocurLatinToolStripMenuItem"
        Me.KocurLatinToolStripMenuItem.Size = New System.Drawing.Size(258, 22)
        Me.KocurLatinToolStripMenuItem.Text = "Köçür(Normal Ərəb Əlifbasına)"
        '
        'KocurLatinFontikToolStripMenuItem
        '
        Me.KocurLatinFontikToolStripMenuItem.Image = My.Resources.Resources.kocur02
        Me.KocurLatinFontikToolStripMenuItem.Name = "KocurLatinFontikToolStripMenuItem"
        Me.KocurLatinFontikToolStripMenuItem.Size = New System.Drawing.Size(258, 22)
        Me.KocurLatinFontikToolStripMenuItem.Text = "Köçür(Diyakritik Əlamətlərlə)"
        '
        'KocurbutunFontikToolStripMenuItem
        '
        Me.KocurbutunFontikToolStripMenuItem.Image = My.Resources.Resources.kocur02
        Me.KocurbutunFontikToolStripMenuItem.Name = "KocurbutunFontikToolStripMenuItem"
        Me.KocurbutunFontikToolStripMenuItem.Size = New System.Drawing.Size(258, 22)
        Me.KocurbutunFontikToolStripMenuItem.Text = "Köçür(BütünDiyakritik Əlamətlərlə)"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(255, 6)
        '
        'TarixSalToolStripMenuItem
        '
        Me.TarixSalToolStripMenuItem.Name = "TarixSalToolStripMenuItem"
        Me.TarixSalToolStripMenuItem.Size = New System.Drawing.Size(258, 22)
        Me.TarixSalToolStripMenuItem.Text = "Tarix sal"
        '
        'ToolStrip4
        '
        Me.ToolStrip4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip4.BackgroundImage = My.Resources.Resources.background
        Me.ToolStrip4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip4.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.NewToolStripButton2, Me.OpenToolStripButton2, Me.SaveToolStripButton2, Me.toolStripSeparator19, Me.CutToolStripButton2, Me.CopyToolStripButton2, Me.PasteToolStripButton2, Me.toolStripSeparator20, Me.ToolStripButton15, Me.ToolStripButton20, Me.ToolStripButton21, Me.ToolStripButton22, Me.ToolStripSeparator7, Me.ToolStripComboBox5, Me.ToolStripComboBox6, Me.ToolStripButton27, Me.ToolStripButton28, Me.ToolStripSeparator9, Me.ToolStripTextBox4, Me.ToolStripButton31})
        Me.ToolStrip4.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip4.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Size = New System.Drawing.Size(432, 51)
        Me.ToolStrip4.TabIndex = 31
        Me.ToolStrip4.Text = "ToolStrip4"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripLabel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(96, 20)
        Me.ToolStripLabel1.Text = "Latin Əlifbası"
        '
        'NewToolStripButton2
        '
        Me.NewToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton2.Image = CType(resources.GetObject("NewToolStripButton2.Image"), System.Drawing.Image)
        Me.NewToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton2.Name = "NewToolStripButton2"
        Me.NewToolStripButton2.Size = New System.Drawing.Size(23, 20)
        Me.NewToolStripButton2.Text = "&Yeni Latincə Sənəd"
        '
        'OpenToolStripButton2
        '
        Me.OpenToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton2.Image = CType(resources.GetObject("OpenToolStripButton2.Image"), System.Drawing.Image)
        Me.OpenToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton2.Name = "OpenToolStripButton2"
        Me.OpenToolStripButton2.Size = New System.Drawing.Size(23, 20)
        Me.OpenToolStripButton2.Text = "&Latincə Sənəd Aç"
        '
        'SaveToolStripButton2
        '
        Me.SaveToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton2.Image = CType(resources.GetObject("SaveToolStripButton2.Image"), System.Drawing.Image)
        Me.SaveToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton2.Name = "SaveToolStripButton2"
        Me.SaveToolStripButton2.Size = New System.Drawing.Size(23, 20)
        Me.SaveToolStripButton2.Text = "&Sənədi Saxla"
        '
        'toolStripSeparator19
        '
        Me.toolStripSeparator19.Name = "toolStripSeparator19"
        Me.toolStripSeparator19.Size = New System.Drawing.Size(6, 23)
        '
        'CutToolStripButton2
        '
        Me.CutToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutToolStripButton2.Image = CType(resources.GetObject("CutToolStripButton2.Image"), System.Drawing.Image)
        Me.CutToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripButton2.Name = "CutToolStripButton2"
        Me.CutToolStripButton2.Size = New System.Drawing.Size(23, 20)
        Me.CutToolStripButton2.Text = "Kəs"
        '
        'CopyToolStripButton2
        '
        Me.CopyToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyToolStripButton2.Image = CType(resources.GetObject("CopyToolStripButton2.Image"), System.Drawing.Image)
        Me.CopyToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripButton2.Name = "CopyToolStripButton2"
        Me.CopyToolStripButton2.Size = New System.Drawing.Size(23, 20)
        Me.CopyToolStripButton2.Text = "&Götür"
        '
        'PasteToolStripButton2
        '
        Me.PasteToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PasteToolStripButton2.Image = CType(resources.GetObject("PasteToolStripButton2.Image"), System.Drawing.Image)
        Me.PasteToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripButton2.Name = "PasteToolStripButton2"
        Me.PasteToolStripButton2.Size = New System.Drawing.Size(23, 20)
        Me.PasteToolStripButton2.Text = "&Artır"
        '
        'toolStripSeparator20
        '
        Me.toolStripSeparator20.Name = "toolStripSeparator20"
        Me.toolStripSeparator20.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton15.Image = CType(resources.GetObject("ToolStripButton15.Image"), System.Drawing.Image)
        Me.ToolStripButton15.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton15.Text = "Sol"
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton20.Image = CType(resources.GetObject("ToolStripButton20.Image"), System.Drawing.Image)
        Me.ToolStripButton20.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton20.Text = "Ara"
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton21.Image = CType(resources.GetObject("ToolStripButton21.Image"), System.Drawing.Image)
        Me.ToolStripButton21.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton21.Text = "Sağ"
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.Checked = True
        Me.ToolStripButton22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton22.Image = CType(resources.GetObject("ToolStripButton22.Image"), System.Drawing.Image)
        Me.ToolStripButton22.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton22.Text = "Sağdan Sola"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripComboBox5
        '
        Me.ToolStripComboBox5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ToolStripComboBox5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ToolStripComboBox5.Name = "ToolStripComboBox5"
        Me.ToolStripComboBox5.Size = New System.Drawing.Size(121, 23)
        '
        'ToolStripComboBox6
        '
        Me.ToolStripComboBox6.Items.AddRange(New Object() {"8", "10", "12", "14", "16", "18", "20", "22", "24", "26", "28", "30", "32", "34", "36", "38", "40", "42"})
        Me.ToolStripComboBox6.Name = "ToolStripComboBox6"
        Me.ToolStripComboBox6.Size = New System.Drawing.Size(75, 23)
        Me.ToolStripComboBox6.Text = "12"
        '
        'ToolStripButton27
        '
        Me.ToolStripButton27.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton27.Image = CType(resources.GetObject("ToolStripButton27.Image"), System.Drawing.Image)
        Me.ToolStripButton27.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton27.Name = "ToolStripButton27"
        Me.ToolStripButton27.Size = New System.Drawing.Size(23, 21)
        Me.ToolStripButton27.Text = "B"
        '
        'ToolStripButton28
        '
        Me.ToolStripButton28.CheckOnClick = True
        Me.ToolStripButton28.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton28.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton28.Image = CType(resources.GetObject("ToolStripButton28.Image"), System.Drawing.Image)
        Me.ToolStripButton28.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton28.Name = "ToolStripButton28"
        Me.ToolStripButton28.Size = New System.Drawing.Size(23, 25)
        Me.ToolStripButton28.Text = "I"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(100, 23)
        '
        'ToolStripButton31
        '
        Me.ToolStripButton31.Image = My.Resources.Resources.xmag
        Me.ToolStripButton31.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton31.Name = "ToolStripButton31"
        Me.ToolStripButton31.Size = New System.Drawing.Size(54, 20)
        Me.ToolStripButton31.Text = "Axtar"
        '
        'ListBox5
        '
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Items.AddRange(New Object() {"[لر]=lər", "[لردن]=lərdən", "[لنمک]=lənmək", "[مک]=mək", "[جک]=cək", "[دن]=dən", "[سن]=sən", "[مز]=məz", "[لش]=ləş", "[رم]=rəm", "[شم]=şəm", "[مکلر]=məklər", "[لرده]=lərdə", "[لریم]=lərim", "[لرین]=lərin", "[لریز]=ləriz", "[ده]=də", "[سه]=sə", "[رم]=rəm", "[رر]=rər", "[لنمه]=lənmə", "[نلری]=nləri", "[لنمک]=lənmək", "[لن]=lən", "[لری]=ləri", "[مکله]=məklə", "[لیکله]=liklə", "[لوکله]=lüklə", "[مه" & ChrW(8204) & "لی]=məli", "[دک]=dək", "[در]=dər", "[رن]=rən", "[ه" & ChrW(8204) & "رک]=ərək", "[لتمک]=lətmək", "[کن]=kən", "[چر]=çər", "[لشدی]=ləşdi", "[لتدی]=lətdi", "[یلرر]=ilrər", "[یلرن]=ilrən", "[" & ChrW(8204) & "ییم]=yim", "[لرینی]=lərini", "[لريم]=lərim", "[" & ChrW(8204) & "ير]=yər", "[سک]=sək", "[کر]=kər", "[" & ChrW(8204) & "ين]=yən", "[" & ChrW(8204) & "ین]=yən", "[تک]=tək", "[چن]=çən"})
        Me.ListBox5.Location = New System.Drawing.Point(290, 392)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(85, 69)
        Me.ListBox5.TabIndex = 1
        Me.ListBox5.Visible = False
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Items.AddRange(New Object() {"[I]=bir:بیر :بیر :بیر", "[II]=iki:ایکی :ایکی :ایکی", "[III]=üç:اوچ :اۆچ :اۆچ", "[IV]=dörd:دؤرد :دؤرد :دؤرد", "[V]=beş:بئش :بئش :بئش", "[VI]=altı:آلتی :آلتێ :آلتی", "[VII]=yeddi:يئددی :يئددی :يئددی", "[VIII]=səkkiz:سککیز :سککیز :سککیز", "[IX]=doqquz:دوققوز :دوْققۇز :دوْققوز", "[X]=on:اون :اوْن :اوْن", "[XI]=on bir:اون بیر :اوْن بیر :اوْن بیر", "[XII]=on iki:اون ایکی :اوْن ایکی :اوْن ایکی", "[XIII]=on üç:اون اوچ :اوْن اۆچ :اوْن اۆچ", "[XIV]=on dörd:اون دؤرد :اوْن دؤرد :اوْن دؤرد", "[XV]=on beş:اون بئش :اوْن بئش :اوْن بئش", "[XVI]=on altı:اون آلتی :اوْن آلتێ :اوْن آلتی", "[XVII]=on yeddi:اون يئددی :اوْن يئددی :اوْن يئددی", "[XVIII]=on səkkiz:اون سککیز :اوْن سککیز :اوْن سککیز", "[XIX]=on doqquz:اون دوققوز :اوْن دوْققۇز :اوْن دوْققوز", "[XX]=iyirmi:ایگیرمی :ایگیرمی :ایگیرمی", "[XXI]=iyirmi bir:ایگیرمی بیر :ایگیرمی بیر :ایگیرمی بیر", "[XXII]=iyirmi iki:ایگیرمی ایکی :ایگیرمی ایکی :ایگیرمی ایکی", "[XXIII]=iyirmi üç:ایگیرمی اوچ :ایگیرمی اۆچ :ایگیرمی اۆچ", "[XXIV]=iyirmi dörd:ایگیرمی دؤرد :ایگیرمی دؤرد :ایگیرمی دؤرد", "[XXV]=iyirmi beş:ایگیرمی بئش :ایگیرمی بئش :ایگیرمی بئش", "[XXVI]=iyirmi altı:ایگیرمی آلتی :ایگیرمی آلتێ :ایگیرمی آلتی", "[XXIX]=iyirmi doqquz:ایگیرمی دوققوز :ایگیرمی دوْققۇز :ایگیرمی دوْققوز", "[XXX]=otuz:اوتوز :اوْتۇز :اوْتوز"})
        Me.ListBox4.Location = New System.Drawing.Point(173, 392)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(111, 43)
        Me.ListBox4.TabIndex = 27
        Me.ListBox4.Visible = False
        '
        'ListBox12
        '
        Me.ListBox12.FormattingEnabled = True
        Me.ListBox12.Location = New System.Drawing.Point(273, 403)
        Me.ListBox12.Name = "ListBox12"
        Me.ListBox12.Size = New System.Drawing.Size(86, 43)
        Me.ListBox12.TabIndex = 34
        Me.ListBox12.Visible = False
        '
        'ListBox11
        '
        Me.ListBox11.FormattingEnabled = True
        Me.ListBox11.Location = New System.Drawing.Point(149, 390)
        Me.ListBox11.Name = "ListBox11"
        Me.ListBox11.Size = New System.Drawing.Size(120, 43)
        Me.ListBox11.TabIndex = 33
        Me.ListBox11.Visible = False
        '
        'ListBox10
        '
        Me.ListBox10.FormattingEnabled = True
        Me.ListBox10.Location = New System.Drawing.Point(23, 389)
        Me.ListBox10.Name = "ListBox10"
        Me.ListBox10.Size = New System.Drawing.Size(120, 43)
        Me.ListBox10.TabIndex = 30
        Me.ListBox10.Visible = False
        '
        'ListBox9
        '
        Me.ListBox9.FormattingEnabled = True
        Me.ListBox9.Location = New System.Drawing.Point(23, 354)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.Size = New System.Drawing.Size(120, 30)
        Me.ListBox9.TabIndex = 12
        Me.ListBox9.Visible = False
        '
        'ListBox8
        '
        Me.ListBox8.FormattingEnabled = True
        Me.ListBox8.Location = New System.Drawing.Point(149, 354)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.Size = New System.Drawing.Size(120, 30)
        Me.ListBox8.TabIndex = 11
        Me.ListBox8.Visible = False
        '
        'ListBox7
        '
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.Location = New System.Drawing.Point(149, 305)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(120, 43)
        Me.ListBox7.TabIndex = 4
        Me.ListBox7.Visible = False
        '
        'ListBox6
        '
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.Location = New System.Drawing.Point(23, 305)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(120, 43)
        Me.ListBox6.TabIndex = 2
        Me.ListBox6.Visible = False
        '
        'RichTextBox2
        '
        Me.RichTextBox2.ContextMenuStrip = Me.ContextMenuStrip2
        Me.RichTextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.HideSelection = False
        Me.RichTextBox2.Location = New System.Drawing.Point(0, 51)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RichTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.RichTextBox2.Size = New System.Drawing.Size(415, 384)
        Me.RichTextBox2.TabIndex = 39
        Me.RichTextBox2.Text = My.Resources.Resources.yanyna
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sozlisti2ToolStripMenuItem, Me.ToolStripMenuItem44, Me.ToolStripMenuItem28, Me.ToolStripMenuItem29, Me.ToolStripSeparator1, Me.ToolStripMenuItem30, Me.ToolStripMenuItem31, Me.ToolStripMenuItem32, Me.ToolStripSeparator6, Me.ToolStripMenuItem33, Me.ToolStripMenuItem35, Me.LatinceyeKocurToolStripMenuItem, Me.LatinceyeFontikdenKocurToolStripMenuItem, Me.ToolStripMenuItem41, Me.TarixSalToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(312, 254)
        '
        'Sozlisti2ToolStripMenuItem
        '
        Me.Sozlisti2ToolStripMenuItem.Name = "Sozlisti2ToolStripMenuItem"
        Me.Sozlisti2ToolStripMenuItem.Size = New System.Drawing.Size(311, 22)
        Me.Sozlisti2ToolStripMenuItem.Text = "sozlisti2"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(308, 6)
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(311, 22)
        Me.ToolStripMenuItem28.Text = "Qaytar"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(311, 22)
        Me.ToolStripMenuItem29.Text = "Geri"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(308, 6)
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Image = CType(resources.GetObject("ToolStripMenuItem30.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem30.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(311, 22)
        Me.ToolStripMenuItem30.Text = "Kəs"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Image = CType(resources.GetObject("ToolStripMenuItem31.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem31.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(311, 22)
        Me.ToolStripMenuItem31.Text = "Götür"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Image = CType(resources.GetObject("ToolStripMenuItem32.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem32.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(311, 22)
        Me.ToolStripMenuItem32.Text = "Əlavə et"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(308, 6)
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(311, 22)
        Me.ToolStripMenuItem33.Text = "Hamısını seç"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(308, 6)
        '
        'LatinceyeKocurToolStripMenuItem
        '
        Me.LatinceyeKocurToolStripMenuItem.Name = "LatinceyeKocurToolStripMenuItem"
        Me.LatinceyeKocurToolStripMenuItem.Size = New System.Drawing.Size(311, 22)
        Me.LatinceyeKocurToolStripMenuItem.Text = "Latin Əlifbasına Köçür"
        '
        'LatinceyeFontikdenKocurToolStripMenuItem
        '
        Me.LatinceyeFontikdenKocurToolStripMenuItem.Name = "LatinceyeFontikdenKocurToolStripMenuItem"
        Me.LatinceyeFontikdenKocurToolStripMenuItem.Size = New System.Drawing.Size(311, 22)
        Me.LatinceyeFontikdenKocurToolStripMenuItem.Text = "Latin Əlifbasına Köçür(Diyakritik Əlamətlərlə)"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(308, 6)
        '
        'TarixSalToolStripMenuItem1
        '
        Me.TarixSalToolStripMenuItem1.Name = "TarixSalToolStripMenuItem1"
        Me.TarixSalToolStripMenuItem1.Size = New System.Drawing.Size(311, 22)
        Me.TarixSalToolStripMenuItem1.Text = "Tarix sal"
        '
        'ToolStrip3
        '
        Me.ToolStrip3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip3.BackgroundImage = My.Resources.Resources.background
        Me.ToolStrip3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.NewToolStripButton1, Me.OpenToolStripButton1, Me.SaveToolStripButton1, Me.toolStripSeparator, Me.CutToolStripButton1, Me.CopyToolStripButton1, Me.PasteToolStripButton1, Me.toolStripSeparator18, Me.ToolStripButton18, Me.ToolStripButton17, Me.ToolStripButton16, Me.ToolStripButton19, Me.ToolStripSeparator12, Me.ToolStripComboBox3, Me.ToolStripComboBox4, Me.ToolStripButton24, Me.ToolStripButton25, Me.ToolStripSeparator14, Me.ToolStripTextBox2, Me.ToolStripButton29})
        Me.ToolStrip3.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip3.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStrip3.Size = New System.Drawing.Size(415, 51)
        Me.ToolStrip3.TabIndex = 38
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(80, 20)
        Me.ToolStripLabel2.Text = "عرب الیفباسی"
        '
        'NewToolStripButton1
        '
        Me.NewToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton1.Image = CType(resources.GetObject("NewToolStripButton1.Image"), System.Drawing.Image)
        Me.NewToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton1.Name = "NewToolStripButton1"
        Me.NewToolStripButton1.Size = New System.Drawing.Size(23, 20)
        Me.NewToolStripButton1.Text = "&Yeni Ərəbcə Sənəd Aç"
        '
        'OpenToolStripButton1
        '
        Me.OpenToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton1.Image = CType(resources.GetObject("OpenToolStripButton1.Image"), System.Drawing.Image)
        Me.OpenToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton1.Name = "OpenToolStripButton1"
        Me.OpenToolStripButton1.Size = New System.Drawing.Size(23, 20)
        Me.OpenToolStripButton1.Text = "Ərəbcə Sənəd Aç"
        '
        'SaveToolStripButton1
        '
        Me.SaveToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton1.Image = CType(resources.GetObject("SaveToolStripButton1.Image"), System.Drawing.Image)
        Me.SaveToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton1.Name = "SaveToolStripButton1"
        Me.SaveToolStripButton1.Size = New System.Drawing.Size(23, 20)
        Me.SaveToolStripButton1.Text = "&Ərəbcə Sənədi Saxla"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 23)
        '
        'CutToolStripButton1
        '
        Me.CutToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutToolStripButton1.Image = CType(resources.GetObject("CutToolStripButton1.Image"), System.Drawing.Image)
        Me.CutToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripButton1.Name = "CutToolStripButton1"
        Me.CutToolStripButton1.Size = New System.Drawing.Size(23, 20)
        Me.CutToolStripButton1.Text = "Kəs"
        '
        'CopyToolStripButton1
        '
        Me.CopyToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyToolStripButton1.Image = CType(resources.GetObject("CopyToolStripButton1.Image"), System.Drawing.Image)
        Me.CopyToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripButton1.Name = "CopyToolStripButton1"
        Me.CopyToolStripButton1.Size = New System.Drawing.Size(23, 20)
        Me.CopyToolStripButton1.Text = "Götür"
        '
        'PasteToolStripButton1
        '
        Me.PasteToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PasteToolStripButton1.Image = CType(resources.GetObject("PasteToolStripButton1.Image"), System.Drawing.Image)
        Me.PasteToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripButton1.Name = "PasteToolStripButton1"
        Me.PasteToolStripButton1.Size = New System.Drawing.Size(23, 20)
        Me.PasteToolStripButton1.Text = "Artır"
        '
        'toolStripSeparator18
        '
        Me.toolStripSeparator18.Name = "toolStripSeparator18"
        Me.toolStripSeparator18.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton18.Image = CType(resources.GetObject("ToolStripButton18.Image"), System.Drawing.Image)
        Me.ToolStripButton18.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton18.Text = "Sağ"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton17.Image = CType(resources.GetObject("ToolStripButton17.Image"), System.Drawing.Image)
        Me.ToolStripButton17.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton17.Text = "Ara"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.Image = CType(resources.GetObject("ToolStripButton16.Image"), System.Drawing.Image)
        Me.ToolStripButton16.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton16.Text = "Sol"
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.Checked = True
        Me.ToolStripButton19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton19.Image = CType(resources.GetObject("ToolStripButton19.Image"), System.Drawing.Image)
        Me.ToolStripButton19.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton19.Text = "Sağdan Sola"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripComboBox3
        '
        Me.ToolStripComboBox3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ToolStripComboBox3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ToolStripComboBox3.Name = "ToolStripComboBox3"
        Me.ToolStripComboBox3.Size = New System.Drawing.Size(121, 23)
        '
        'ToolStripComboBox4
        '
        Me.ToolStripComboBox4.Items.AddRange(New Object() {"8", "10", "12", "14", "16", "18", "20", "22", "24", "26", "28", "30", "32", "34", "36", "38", "40", "42"})
        Me.ToolStripComboBox4.Name = "ToolStripComboBox4"
        Me.ToolStripComboBox4.Size = New System.Drawing.Size(75, 23)
        Me.ToolStripComboBox4.Text = "12"
        '
        'ToolStripButton24
        '
        Me.ToolStripButton24.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton24.Image = CType(resources.GetObject("ToolStripButton24.Image"), System.Drawing.Image)
        Me.ToolStripButton24.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.Size = New System.Drawing.Size(23, 21)
        Me.ToolStripButton24.Text = "B"
        '
        'ToolStripButton25
        '
        Me.ToolStripButton25.CheckOnClick = True
        Me.ToolStripButton25.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton25.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton25.Image = CType(resources.GetObject("ToolStripButton25.Image"), System.Drawing.Image)
        Me.ToolStripButton25.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton25.Name = "ToolStripButton25"
        Me.ToolStripButton25.Size = New System.Drawing.Size(23, 25)
        Me.ToolStripButton25.Text = "I"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(100, 23)
        '
        'ToolStripButton29
        '
        Me.ToolStripButton29.Image = My.Resources.Resources.xmag
        Me.ToolStripButton29.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton29.Name = "ToolStripButton29"
        Me.ToolStripButton29.Size = New System.Drawing.Size(54, 20)
        Me.ToolStripButton29.Text = "Axtar"
        '
        'TrackBar1
        '
        Me.TrackBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TrackBar1.BackColor = System.Drawing.Color.LightSlateGray
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(690, 524)
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(149, 45)
        Me.TrackBar1.TabIndex = 10
        Me.TrackBar1.Value = 2
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Document files (*.rtf)|*.rtf|All files (*.*)|*.*"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Document files (*.rtf)|*.rtf|All files (*.*)|*.*"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.DodgerBlue
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(348, 243)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(206, 42)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Yardım düməlik"
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(172, 14)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(25, 25)
        Me.Button7.TabIndex = 12
        Me.Button7.Text = "Ə"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(115, 14)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(25, 25)
        Me.Button6.TabIndex = 11
        Me.Button6.Text = "Ü"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(145, 14)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(25, 25)
        Me.Button5.TabIndex = 10
        Me.Button5.Text = "I"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(86, 14)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(25, 25)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Ö"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(60, 14)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(25, 25)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Ğ"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(33, 15)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(25, 25)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Ç"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(6, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 25)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Ş"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(610, 0)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 23)
        Me.Button12.TabIndex = 13
        Me.Button12.Text = "Button12"
        Me.Button12.UseVisualStyleBackColor = True
        Me.Button12.Visible = False
        '
        'SozlargusterToolStripMenuItem
        '
        Me.SozlargusterToolStripMenuItem.Checked = My.MySettings.Default.sozAvtoDol
        Me.SozlargusterToolStripMenuItem.Name = "SozlargusterToolStripMenuItem"
        Me.SozlargusterToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.SozlargusterToolStripMenuItem.Text = "sozlarguster"
        '
        'ErebcesozlerAvtomatikToolStripMenuItem
        '
        Me.ErebcesozlerAvtomatikToolStripMenuItem.Checked = My.MySettings.Default.ErbcesozBashanDol
        Me.ErebcesozlerAvtomatikToolStripMenuItem.Name = "ErebcesozlerAvtomatikToolStripMenuItem"
        Me.ErebcesozlerAvtomatikToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ErebcesozlerAvtomatikToolStripMenuItem.Text = "erebcesozlerAvtomatik"
        '
        'LatincesozlerAvtomatikToolStripMenuItem
        '
        Me.LatincesozlerAvtomatikToolStripMenuItem.Checked = My.MySettings.Default.LAtincsozBashalandol
        Me.LatincesozlerAvtomatikToolStripMenuItem.Name = "LatincesozlerAvtomatikToolStripMenuItem"
        Me.LatincesozlerAvtomatikToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.LatincesozlerAvtomatikToolStripMenuItem.Text = "LatincesozlerAvtomatik"
        '
        'AvtomatikDməkToolStripMenuItem
        '
        Me.AvtomatikDməkToolStripMenuItem.Checked = My.MySettings.Default.avtomatikdeyis
        Me.AvtomatikDməkToolStripMenuItem.Name = "AvtomatikDməkToolStripMenuItem"
        Me.AvtomatikDməkToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.AvtomatikDməkToolStripMenuItem.Text = "Avtomatik dəyişmək"
        '
        'SozlistiAvtomatikToolStripMenuItem
        '
        Me.SozlistiAvtomatikToolStripMenuItem.Checked = My.MySettings.Default.sozAvtoDol
        Me.SozlistiAvtomatikToolStripMenuItem.Name = "SozlistiAvtomatikToolStripMenuItem"
        Me.SozlistiAvtomatikToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.SozlistiAvtomatikToolStripMenuItem.Text = "sozlistiAvtomatik"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(851, 550)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Türkcə yazaq"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
