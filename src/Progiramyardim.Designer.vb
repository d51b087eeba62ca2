<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Progiramyardim
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.EymdfDataSet = New TurkceYazaq.eymdfDataSet()
        Me.ProqramYardimBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProqramYardimTableAdapter = New TurkceYazaq.eymdfDataSetTableAdapters.ProqramYardimTableAdapter()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        CType(Me.EymdfDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProqramYardimBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EymdfDataSet
        '
        Me.EymdfDataSet.DataSetName = "eymdfDataSet"
        Me.EymdfDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProqramYardimBindingSource
        '
        Me.ProqramYardimBindingSource.DataMember = "ProqramYardim"
        Me.ProqramYardimBindingSource.DataSource = Me.EymdfDataSet
        '
        'ProqramYardimTableAdapter
        '
        Me.ProqramYardimTableAdapter.ClearBeforeFill = True
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.ProqramYardimBindingSource
        Me.ListBox1.DisplayMember = "YardimtypeLa"
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ListBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.IntegralHeight = False
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(180, 350)
        Me.ListBox1.TabIndex = 0
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.SeaShell
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(180, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(370, 350)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = ""
        '
        'Progiramyardim
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(550, 350)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "Progiramyardim"
        Me.ShowIcon = False
        Me.Text = "Proqram Yardımı"
        CType(Me.EymdfDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProqramYardimBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EymdfDataSet As TurkceYazaq.eymdfDataSet
    Friend WithEvents ProqramYardimBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProqramYardimTableAdapter As TurkceYazaq.eymdfDataSetTableAdapters.ProqramYardimTableAdapter
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
