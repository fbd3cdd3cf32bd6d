<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class search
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(search))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.فتحالToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.إضافةالنصإلىالمواضيعToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.نسخالنصToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.إرسالالنصإلىالغرفةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.resultdatagrid = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.mot1 = New System.Windows.Forms.TextBox()
        Me.mot2 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.verseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SvdDataSet = New LantaVik.svdDataSet()
        Me.SvdDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bookBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BookTableAdapter = New LantaVik.svdDataSetTableAdapters.bookTableAdapter()
        Me.VerseTableAdapter = New LantaVik.svdDataSetTableAdapters.verseTableAdapter()
        Me.getsefrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GetsefrnameTableAdapter = New LantaVik.svdDataSetTableAdapters.getsefrnameTableAdapter()
        Me.السفرDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.إصحDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.النصDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BookDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.resultdatagrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.verseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SvdDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SvdDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bookBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.getsefrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.فتحالToolStripMenuItem, Me.إضافةالنصإلىالمواضيعToolStripMenuItem, Me.نسخالنصToolStripMenuItem, Me.إرسالالنصإلىالغرفةToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(190, 92)
        '
        'فتحالToolStripMenuItem
        '
        Me.فتحالToolStripMenuItem.Image = CType(resources.GetObject("فتحالToolStripMenuItem.Image"), System.Drawing.Image)
        Me.فتحالToolStripMenuItem.Name = "فتحالToolStripMenuItem"
        Me.فتحالToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.فتحالToolStripMenuItem.Text = "عرض النص"
        '
        'إضافةالنصإلىالمواضيعToolStripMenuItem
        '
        Me.إضافةالنصإلىالمواضيعToolStripMenuItem.Image = CType(resources.GetObject("إضافةالنصإلىالمواضيعToolStripMenuItem.Image"), System.Drawing.Image)
        Me.إضافةالنصإلىالمواضيعToolStripMenuItem.Name = "إضافةالنصإلىالمواضيعToolStripMenuItem"
        Me.إضافةالنصإلىالمواضيعToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.إضافةالنصإلىالمواضيعToolStripMenuItem.Text = "إضافة النص إلى المواضيع"
        '
        'نسخالنصToolStripMenuItem
        '
        Me.نسخالنصToolStripMenuItem.Image = CType(resources.GetObject("نسخالنصToolStripMenuItem.Image"), System.Drawing.Image)
        Me.نسخالنصToolStripMenuItem.Name = "نسخالنصToolStripMenuItem"
        Me.نسخالنصToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.نسخالنصToolStripMenuItem.Text = "نسخ النص"
        '
        'إرسالالنصإلىالغرفةToolStripMenuItem
        '
        Me.إرسالالنصإلىالغرفةToolStripMenuItem.Name = "إرسالالنصإلىالغرفةToolStripMenuItem"
        Me.إرسالالنصإلىالغرفةToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.إرسالالنصإلىالغرفةToolStripMenuItem.Text = "إرسال النص إلى الغرفة"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.resultdatagrid, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(792, 567)
        Me.TableLayoutPanel1.TabIndex = 7
        '
        'resultdatagrid
        '
        Me.resultdatagrid.AllowUserToAddRows = False
        Me.resultdatagrid.AllowUserToDeleteRows = False
        Me.resultdatagrid.AllowUserToResizeColumns = False
        Me.resultdatagrid.AllowUserToResizeRows = False
        Me.resultdatagrid.AutoGenerateColumns = False
        Me.resultdatagrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.resultdatagrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Arabic Transparent", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.resultdatagrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.resultdatagrid.ColumnHeadersHeight = 40
        Me.resultdatagrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.resultdatagrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.السفرDataGridViewTextBoxColumn, Me.إصحDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1, Me.النصDataGridViewTextBoxColumn, Me.BookDataGridViewTextBoxColumn})
        Me.resultdatagrid.ContextMenuStrip = Me.ContextMenuStrip1
        Me.resultdatagrid.DataSource = Me.verseBindingSource
        Me.resultdatagrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.resultdatagrid.Location = New System.Drawing.Point(1, 41)
        Me.resultdatagrid.Margin = New System.Windows.Forms.Padding(1)
        Me.resultdatagrid.MultiSelect = False
        Me.resultdatagrid.Name = "resultdatagrid"
        Me.resultdatagrid.ReadOnly = True
        Me.resultdatagrid.RowTemplate.Height = 40
        Me.resultdatagrid.RowHeadersVisible = False
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Arabic Transparent", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.resultdatagrid.RowsDefaultCellStyle = DataGridViewCellStyle15
        Me.resultdatagrid.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.resultdatagrid.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.resultdatagrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.resultdatagrid.Size = New System.Drawing.Size(790, 525)
        Me.resultdatagrid.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.mot1)
        Me.Panel1.Controls.Add(Me.mot2)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(786, 34)
        Me.Panel1.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(274, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 19)
        Me.Label3.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(333, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 19)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "عدد النتائج:"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(681, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 19)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "كلمات البحث"
        '
        'mot1
        '
        Me.mot1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mot1.Font = New System.Drawing.Font("Arabic Transparent", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.mot1.Location = New System.Drawing.Point(563, 5)
        Me.mot1.Name = "mot1"
        Me.mot1.Size = New System.Drawing.Size(118, 25)
        Me.mot1.TabIndex = 0
        '
        'mot2
        '
        Me.mot2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mot2.Enabled = False
        Me.mot2.Font = New System.Drawing.Font("Arabic Transparent", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.mot2.Location = New System.Drawing.Point(432, 5)
        Me.mot2.Name = "mot2"
        Me.mot2.Size = New System.Drawing.Size(125, 25)
        Me.mot2.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(3, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(108, 23)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "إضافة إلى المواضيع"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(171, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(43, 23)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "عرض الإصحاح"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(117, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "إرسال"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'verseBindingSource
        '
        Me.verseBindingSource.DataMember = "verse"
        Me.verseBindingSource.DataSource = Me.SvdDataSet
        '
        'SvdDataSet
        '
        Me.SvdDataSet.DataSetName = "svdDataSet"
        Me.SvdDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SvdDataSetBindingSource
        '
        Me.SvdDataSetBindingSource.DataSource = Me.SvdDataSet
        Me.SvdDataSetBindingSource.Position = 0
        '
        'bookBindingSource
        '
        Me.bookBindingSource.DataMember = "book"
        Me.bookBindingSource.DataSource = Me.SvdDataSet
        '
        'BookTableAdapter
        '
        Me.BookTableAdapter.ClearBeforeFill = True
        '
        'VerseTableAdapter
        '
        Me.VerseTableAdapter.ClearBeforeFill = True
        '
        'getsefrBindingSource
        '
        Me.getsefrBindingSource.DataMember = "getsefrname"
        Me.getsefrBindingSource.DataSource = Me.SvdDataSet
        '
        'GetsefrnameTableAdapter
        '
        Me.GetsefrnameTableAdapter.ClearBeforeFill = True
        '
        'السفرDataGridViewTextBoxColumn
        '
        Me.السفرDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.السفرDataGridViewTextBoxColumn.DataPropertyName = "السفر"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.السفرDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.السفرDataGridViewTextBoxColumn.FillWeight = 162.4366!
        Me.السفرDataGridViewTextBoxColumn.Frozen = True
        Me.السفرDataGridViewTextBoxColumn.HeaderText = "السفر"
        Me.السفرDataGridViewTextBoxColumn.Name = "السفرDataGridViewTextBoxColumn"
        Me.السفرDataGridViewTextBoxColumn.ReadOnly = True
        Me.السفرDataGridViewTextBoxColumn.Width = 120
        '
        'إصحDataGridViewTextBoxColumn
        '
        Me.إصحDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.إصحDataGridViewTextBoxColumn.DataPropertyName = "إصح"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.إصحDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.إصحDataGridViewTextBoxColumn.FillWeight = 81.21828!
        Me.إصحDataGridViewTextBoxColumn.Frozen = True
        Me.إصحDataGridViewTextBoxColumn.HeaderText = "إصح"
        Me.إصحDataGridViewTextBoxColumn.Name = "إصحDataGridViewTextBoxColumn"
        Me.إصحDataGridViewTextBoxColumn.ReadOnly = True
        Me.إصحDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.إصحDataGridViewTextBoxColumn.Width = 40
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "العدد"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn1.FillWeight = 78.17258!
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "العدد"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'النصDataGridViewTextBoxColumn
        '
        Me.النصDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.النصDataGridViewTextBoxColumn.DataPropertyName = "النص"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.النصDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.النصDataGridViewTextBoxColumn.HeaderText = "النص"
        Me.النصDataGridViewTextBoxColumn.Name = "النصDataGridViewTextBoxColumn"
        Me.النصDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BookDataGridViewTextBoxColumn
        '
        Me.BookDataGridViewTextBoxColumn.DataPropertyName = "Book"
        Me.BookDataGridViewTextBoxColumn.HeaderText = "Book"
        Me.BookDataGridViewTextBoxColumn.Name = "BookDataGridViewTextBoxColumn"
        Me.BookDataGridViewTextBoxColumn.ReadOnly = True
        Me.BookDataGridViewTextBoxColumn.Visible = False
        Me.BookDataGridViewTextBoxColumn.Width = 77
        '
        'search
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 567)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "search"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "البحث في النصوص"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.resultdatagrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.verseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SvdDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SvdDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bookBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.getsefrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bookBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SvdDataSet As LantaVik.svdDataSet
    Friend WithEvents BookTableAdapter As LantaVik.svdDataSetTableAdapters.bookTableAdapter
    Friend WithEvents verseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VerseTableAdapter As LantaVik.svdDataSetTableAdapters.verseTableAdapter
    Friend WithEvents getsefrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetsefrnameTableAdapter As LantaVik.svdDataSetTableAdapters.getsefrnameTableAdapter
    Friend WithEvents SvdDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents الإصحاحDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents العددDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents النصوصDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents فتحالToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents إضافةالنصإلىالمواضيعToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents نسخالنصToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents إرسالالنصإلىالغرفةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents resultdatagrid As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents mot1 As System.Windows.Forms.TextBox
    Friend WithEvents mot2 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents السفرDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents إصحDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents النصDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BookDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
