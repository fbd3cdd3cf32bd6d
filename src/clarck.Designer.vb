<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class clarck
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(clarck))
        Me.Label1 = New System.Windows.Forms.Label
        Me.sefrname = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.eshahno = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.adadno = New System.Windows.Forms.Label
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.الترجمةإلىالعربيةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TafasirDataSet = New LantaVik.tafasirDataSet
        Me.SefrscomTableAdapter = New LantaVik.tafasirDataSetTableAdapters.sefrscomTableAdapter
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.EshahcomTableAdapter = New LantaVik.tafasirDataSetTableAdapters.eshahcomTableAdapter
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdadcomTableAdapter = New LantaVik.tafasirDataSetTableAdapters.adadcomTableAdapter
        Me.Button1 = New System.Windows.Forms.Button
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DictDataSet = New LantaVik.dictDataSet
        Me.ArabicTableAdapter = New LantaVik.dictDataSetTableAdapters.arabicTableAdapter
        Me.BindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.EnglishTableAdapter = New LantaVik.dictDataSetTableAdapters.englishTableAdapter
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TafasirDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DictDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label1.Location = New System.Drawing.Point(739, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "السفر"
        '
        'sefrname
        '
        Me.sefrname.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sefrname.AutoSize = True
        Me.sefrname.Location = New System.Drawing.Point(661, 6)
        Me.sefrname.Name = "sefrname"
        Me.sefrname.Size = New System.Drawing.Size(38, 19)
        Me.sefrname.TabIndex = 0
        Me.sefrname.Text = "السفر"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label2.Location = New System.Drawing.Point(558, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 19)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "الإصحاح"
        '
        'eshahno
        '
        Me.eshahno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eshahno.AutoSize = True
        Me.eshahno.Location = New System.Drawing.Point(499, 6)
        Me.eshahno.Name = "eshahno"
        Me.eshahno.Size = New System.Drawing.Size(53, 19)
        Me.eshahno.TabIndex = 0
        Me.eshahno.Text = "الإصحاح"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label3.Location = New System.Drawing.Point(461, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 19)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "العدد"
        '
        'adadno
        '
        Me.adadno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.adadno.AutoSize = True
        Me.adadno.Location = New System.Drawing.Point(423, 6)
        Me.adadno.Name = "adadno"
        Me.adadno.Size = New System.Drawing.Size(32, 19)
        Me.adadno.TabIndex = 0
        Me.adadno.Text = "العدد"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.RichTextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(3, 55)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RichTextBox1.Size = New System.Drawing.Size(786, 408)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = ""
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.الترجمةإلىالعربيةToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(170, 26)
        '
        'الترجمةإلىالعربيةToolStripMenuItem
        '
        Me.الترجمةإلىالعربيةToolStripMenuItem.Name = "الترجمةإلىالعربيةToolStripMenuItem"
        Me.الترجمةإلىالعربيةToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.الترجمةإلىالعربيةToolStripMenuItem.Text = "الترجمة إلى العربية"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "sefrscom"
        Me.BindingSource1.DataSource = Me.TafasirDataSet
        '
        'TafasirDataSet
        '
        Me.TafasirDataSet.DataSetName = "tafasirDataSet"
        Me.TafasirDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SefrscomTableAdapter
        '
        Me.SefrscomTableAdapter.ClearBeforeFill = True
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "eshahcom"
        Me.BindingSource2.DataSource = Me.TafasirDataSet
        '
        'EshahcomTableAdapter
        '
        Me.EshahcomTableAdapter.ClearBeforeFill = True
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = "adadcom"
        Me.BindingSource3.DataSource = Me.TafasirDataSet
        '
        'AdadcomTableAdapter
        '
        Me.AdadcomTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(9, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(22, 22)
        Me.Button1.TabIndex = 5
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.RichTextBox1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RichTextBox2, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.20219!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 88.79781!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(792, 568)
        Me.TableLayoutPanel1.TabIndex = 7
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.sefrname)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.eshahno)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.adadno)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel1.Size = New System.Drawing.Size(786, 46)
        Me.Panel1.TabIndex = 2
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Desktop
        Me.TextBox1.Font = New System.Drawing.Font("Arabic Transparent", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox1.Location = New System.Drawing.Point(46, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(176, 26)
        Me.TextBox1.TabIndex = 4
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.Color.Wheat
        Me.RichTextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox2.Location = New System.Drawing.Point(3, 469)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(786, 96)
        Me.RichTextBox2.TabIndex = 3
        Me.RichTextBox2.Text = ""
        '
        'BindingSource4
        '
        Me.BindingSource4.DataMember = "arabic"
        Me.BindingSource4.DataSource = Me.DictDataSet
        '
        'DictDataSet
        '
        Me.DictDataSet.DataSetName = "dictDataSet"
        Me.DictDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ArabicTableAdapter
        '
        Me.ArabicTableAdapter.ClearBeforeFill = True
        '
        'BindingSource5
        '
        Me.BindingSource5.DataMember = "english"
        Me.BindingSource5.DataSource = Me.DictDataSet
        '
        'EnglishTableAdapter
        '
        Me.EnglishTableAdapter.ClearBeforeFill = True
        '
        'clarck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 568)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Arabic Transparent", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "clarck"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "تفسير آدم كلارك"
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TafasirDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DictDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sefrname As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents eshahno As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents adadno As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TafasirDataSet As LantaVik.tafasirDataSet
    Friend WithEvents SefrscomTableAdapter As LantaVik.tafasirDataSetTableAdapters.sefrscomTableAdapter
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents EshahcomTableAdapter As LantaVik.tafasirDataSetTableAdapters.eshahcomTableAdapter
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents AdadcomTableAdapter As LantaVik.tafasirDataSetTableAdapters.adadcomTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents DictDataSet As LantaVik.dictDataSet
    Friend WithEvents ArabicTableAdapter As LantaVik.dictDataSetTableAdapters.arabicTableAdapter
    Friend WithEvents BindingSource5 As System.Windows.Forms.BindingSource
    Friend WithEvents EnglishTableAdapter As LantaVik.dictDataSetTableAdapters.englishTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents الترجمةإلىالعربيةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
