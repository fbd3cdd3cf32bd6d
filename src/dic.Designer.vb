<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dic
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dic))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage30 = New System.Windows.Forms.TabPage
        Me.TabPage31 = New System.Windows.Forms.TabPage
        Me.TabPage57 = New System.Windows.Forms.TabPage
        Me.TabPage58 = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.TabPage19 = New System.Windows.Forms.TabPage
        Me.TabPage20 = New System.Windows.Forms.TabPage
        Me.TabPage21 = New System.Windows.Forms.TabPage
        Me.TabPage22 = New System.Windows.Forms.TabPage
        Me.TabPage23 = New System.Windows.Forms.TabPage
        Me.TabPage24 = New System.Windows.Forms.TabPage
        Me.TabPage25 = New System.Windows.Forms.TabPage
        Me.TabPage26 = New System.Windows.Forms.TabPage
        Me.TabPage27 = New System.Windows.Forms.TabPage
        Me.TabPage28 = New System.Windows.Forms.TabPage
        Me.TabPage29 = New System.Windows.Forms.TabPage
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage32 = New System.Windows.Forms.TabPage
        Me.TabPage59 = New System.Windows.Forms.TabPage
        Me.TabPage33 = New System.Windows.Forms.TabPage
        Me.TabPage34 = New System.Windows.Forms.TabPage
        Me.TabPage35 = New System.Windows.Forms.TabPage
        Me.TabPage36 = New System.Windows.Forms.TabPage
        Me.TabPage37 = New System.Windows.Forms.TabPage
        Me.TabPage38 = New System.Windows.Forms.TabPage
        Me.TabPage39 = New System.Windows.Forms.TabPage
        Me.TabPage40 = New System.Windows.Forms.TabPage
        Me.TabPage41 = New System.Windows.Forms.TabPage
        Me.TabPage42 = New System.Windows.Forms.TabPage
        Me.TabPage43 = New System.Windows.Forms.TabPage
        Me.TabPage44 = New System.Windows.Forms.TabPage
        Me.TabPage45 = New System.Windows.Forms.TabPage
        Me.TabPage46 = New System.Windows.Forms.TabPage
        Me.TabPage47 = New System.Windows.Forms.TabPage
        Me.TabPage48 = New System.Windows.Forms.TabPage
        Me.TabPage49 = New System.Windows.Forms.TabPage
        Me.TabPage50 = New System.Windows.Forms.TabPage
        Me.TabPage51 = New System.Windows.Forms.TabPage
        Me.TabPage52 = New System.Windows.Forms.TabPage
        Me.TabPage53 = New System.Windows.Forms.TabPage
        Me.TabPage54 = New System.Windows.Forms.TabPage
        Me.TabPage55 = New System.Windows.Forms.TabPage
        Me.TabPage56 = New System.Windows.Forms.TabPage
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CathenDataSet = New LantaVik.cathenDataSet
        Me.CathoTableAdapter = New LantaVik.cathenDataSetTableAdapters.cathoTableAdapter
        Me.Button1 = New System.Windows.Forms.Button
        Me.encyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DicDataSet = New LantaVik.dicDataSet
        Me.EncyTableAdapter = New LantaVik.dicDataSetTableAdapters.encyTableAdapter
        Me.kamousBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KamousTableAdapter = New LantaVik.dicDataSetTableAdapters.kamousTableAdapter
        Me.lahotBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LahotTableAdapter = New LantaVik.dicDataSetTableAdapters.lahotTableAdapter
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MoheetTableAdapter = New LantaVik.dicDataSetTableAdapters.moheetTableAdapter
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.IsbeTableAdapter = New LantaVik.dicDataSetTableAdapters.isbeTableAdapter
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DictDataSet = New LantaVik.dictDataSet
        Me.ArabicTableAdapter = New LantaVik.dictDataSetTableAdapters.arabicTableAdapter
        Me.BindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.EnglishTableAdapter = New LantaVik.dictDataSetTableAdapters.englishTableAdapter
        Me.TabControl1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CathenDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.encyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DicDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kamousBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lahotBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DictDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage30)
        Me.TabControl1.Controls.Add(Me.TabPage31)
        Me.TabControl1.Controls.Add(Me.TabPage57)
        Me.TabControl1.Controls.Add(Me.TabPage58)
        Me.TabControl1.Font = New System.Drawing.Font("Arabic Transparent", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(600, 25)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(592, 0)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "دائرة المعارف الكتابية"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(592, -6)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "قاموس الكتاب المقدس"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage30
        '
        Me.TabPage30.Location = New System.Drawing.Point(4, 27)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Size = New System.Drawing.Size(592, -6)
        Me.TabPage30.TabIndex = 2
        Me.TabPage30.Text = "المعجم اللاهوتي"
        Me.TabPage30.UseVisualStyleBackColor = True
        '
        'TabPage31
        '
        Me.TabPage31.Location = New System.Drawing.Point(4, 27)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Size = New System.Drawing.Size(592, -6)
        Me.TabPage31.TabIndex = 3
        Me.TabPage31.Text = "المحيط الجامع"
        Me.TabPage31.UseVisualStyleBackColor = True
        '
        'TabPage57
        '
        Me.TabPage57.Location = New System.Drawing.Point(4, 27)
        Me.TabPage57.Name = "TabPage57"
        Me.TabPage57.Size = New System.Drawing.Size(592, -6)
        Me.TabPage57.TabIndex = 4
        Me.TabPage57.Text = "الموسوعة الكاثوليكية"
        Me.TabPage57.UseVisualStyleBackColor = True
        '
        'TabPage58
        '
        Me.TabPage58.Location = New System.Drawing.Point(4, 27)
        Me.TabPage58.Name = "TabPage58"
        Me.TabPage58.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage58.Size = New System.Drawing.Size(592, -6)
        Me.TabPage58.TabIndex = 5
        Me.TabPage58.Text = "ISBE"
        Me.TabPage58.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Controls.Add(Me.TabPage14)
        Me.TabControl2.Controls.Add(Me.TabPage15)
        Me.TabControl2.Controls.Add(Me.TabPage16)
        Me.TabControl2.Controls.Add(Me.TabPage17)
        Me.TabControl2.Controls.Add(Me.TabPage18)
        Me.TabControl2.Controls.Add(Me.TabPage19)
        Me.TabControl2.Controls.Add(Me.TabPage20)
        Me.TabControl2.Controls.Add(Me.TabPage21)
        Me.TabControl2.Controls.Add(Me.TabPage22)
        Me.TabControl2.Controls.Add(Me.TabPage23)
        Me.TabControl2.Controls.Add(Me.TabPage24)
        Me.TabControl2.Controls.Add(Me.TabPage25)
        Me.TabControl2.Controls.Add(Me.TabPage26)
        Me.TabControl2.Controls.Add(Me.TabPage27)
        Me.TabControl2.Controls.Add(Me.TabPage28)
        Me.TabControl2.Controls.Add(Me.TabPage29)
        Me.TabControl2.Font = New System.Drawing.Font("Arabic Transparent", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TabControl2.ItemSize = New System.Drawing.Size(29, 21)
        Me.TabControl2.Location = New System.Drawing.Point(0, 24)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.RightToLeftLayout = True
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(794, 25)
        Me.TabControl2.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl2.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(786, 0)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "أ"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(786, -4)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "ب"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(786, -4)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "ت"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(786, -4)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "ث"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(786, -4)
        Me.TabPage7.TabIndex = 4
        Me.TabPage7.Text = "ج"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(786, -4)
        Me.TabPage8.TabIndex = 5
        Me.TabPage8.Text = "ح"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(786, -4)
        Me.TabPage9.TabIndex = 6
        Me.TabPage9.Text = "خ"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Location = New System.Drawing.Point(4, 25)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(786, -4)
        Me.TabPage10.TabIndex = 7
        Me.TabPage10.Text = "د"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Location = New System.Drawing.Point(4, 25)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(786, -4)
        Me.TabPage11.TabIndex = 8
        Me.TabPage11.Text = "ذ"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Location = New System.Drawing.Point(4, 25)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(786, -4)
        Me.TabPage12.TabIndex = 9
        Me.TabPage12.Text = "ر"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Location = New System.Drawing.Point(4, 25)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(786, -4)
        Me.TabPage13.TabIndex = 10
        Me.TabPage13.Text = "ز"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.Location = New System.Drawing.Point(4, 25)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(786, -4)
        Me.TabPage14.TabIndex = 11
        Me.TabPage14.Text = "س"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'TabPage15
        '
        Me.TabPage15.Location = New System.Drawing.Point(4, 25)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(786, -4)
        Me.TabPage15.TabIndex = 12
        Me.TabPage15.Text = "ش"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'TabPage16
        '
        Me.TabPage16.Location = New System.Drawing.Point(4, 25)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(786, -4)
        Me.TabPage16.TabIndex = 13
        Me.TabPage16.Text = "ص"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'TabPage17
        '
        Me.TabPage17.Location = New System.Drawing.Point(4, 25)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(786, -4)
        Me.TabPage17.TabIndex = 14
        Me.TabPage17.Text = "ض"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'TabPage18
        '
        Me.TabPage18.Location = New System.Drawing.Point(4, 25)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(786, -4)
        Me.TabPage18.TabIndex = 15
        Me.TabPage18.Text = "ط"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'TabPage19
        '
        Me.TabPage19.Location = New System.Drawing.Point(4, 25)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(786, -4)
        Me.TabPage19.TabIndex = 16
        Me.TabPage19.Text = "ظ"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'TabPage20
        '
        Me.TabPage20.Location = New System.Drawing.Point(4, 25)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(786, -4)
        Me.TabPage20.TabIndex = 17
        Me.TabPage20.Text = "ع"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'TabPage21
        '
        Me.TabPage21.Location = New System.Drawing.Point(4, 25)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Size = New System.Drawing.Size(786, -4)
        Me.TabPage21.TabIndex = 18
        Me.TabPage21.Text = "غ"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'TabPage22
        '
        Me.TabPage22.Location = New System.Drawing.Point(4, 25)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(786, -4)
        Me.TabPage22.TabIndex = 19
        Me.TabPage22.Text = "ف"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'TabPage23
        '
        Me.TabPage23.Location = New System.Drawing.Point(4, 25)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Size = New System.Drawing.Size(786, -4)
        Me.TabPage23.TabIndex = 20
        Me.TabPage23.Text = "ق"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'TabPage24
        '
        Me.TabPage24.Location = New System.Drawing.Point(4, 25)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(786, -4)
        Me.TabPage24.TabIndex = 21
        Me.TabPage24.Text = "ك"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'TabPage25
        '
        Me.TabPage25.Location = New System.Drawing.Point(4, 25)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Size = New System.Drawing.Size(786, -4)
        Me.TabPage25.TabIndex = 22
        Me.TabPage25.Text = "ل"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'TabPage26
        '
        Me.TabPage26.Location = New System.Drawing.Point(4, 25)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Size = New System.Drawing.Size(786, -4)
        Me.TabPage26.TabIndex = 23
        Me.TabPage26.Text = "م"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'TabPage27
        '
        Me.TabPage27.Location = New System.Drawing.Point(4, 25)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Size = New System.Drawing.Size(786, -4)
        Me.TabPage27.TabIndex = 24
        Me.TabPage27.Text = "ن"
        Me.TabPage27.UseVisualStyleBackColor = True
        '
        'TabPage28
        '
        Me.TabPage28.Location = New System.Drawing.Point(4, 25)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Size = New System.Drawing.Size(786, -4)
        Me.TabPage28.TabIndex = 25
        Me.TabPage28.Text = "ه"
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'TabPage29
        '
        Me.TabPage29.Location = New System.Drawing.Point(4, 25)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Size = New System.Drawing.Size(786, -4)
        Me.TabPage29.TabIndex = 26
        Me.TabPage29.Text = "ي"
        Me.TabPage29.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.Font = New System.Drawing.Font("Arabic Transparent", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 19
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(216, 479)
        Me.ListBox1.TabIndex = 1
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(2, 49)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ListBox1)
        Me.SplitContainer1.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SplitContainer1.Size = New System.Drawing.Size(790, 487)
        Me.SplitContainer1.SplitterDistance = 216
        Me.SplitContainer1.TabIndex = 2
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.RichTextBox1)
        Me.SplitContainer2.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.RichTextBox2)
        Me.SplitContainer2.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SplitContainer2.Panel2Collapsed = True
        Me.SplitContainer2.Size = New System.Drawing.Size(570, 487)
        Me.SplitContainer2.SplitterDistance = 381
        Me.SplitContainer2.TabIndex = 1
        '
        'RichTextBox1
        '
        Me.RichTextBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("Arabic Transparent", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RichTextBox1.HideSelection = False
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(570, 487)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = ""
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(156, 26)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Enabled = False
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.ToolStripMenuItem1.Text = "ترجمة إلى العربية"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.Color.Wheat
        Me.RichTextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox2.Font = New System.Drawing.Font("Arabic Transparent", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(150, 46)
        Me.RichTextBox2.TabIndex = 0
        Me.RichTextBox2.Text = ""
        '
        'TabControl3
        '
        Me.TabControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl3.Controls.Add(Me.TabPage32)
        Me.TabControl3.Controls.Add(Me.TabPage59)
        Me.TabControl3.Controls.Add(Me.TabPage33)
        Me.TabControl3.Controls.Add(Me.TabPage34)
        Me.TabControl3.Controls.Add(Me.TabPage35)
        Me.TabControl3.Controls.Add(Me.TabPage36)
        Me.TabControl3.Controls.Add(Me.TabPage37)
        Me.TabControl3.Controls.Add(Me.TabPage38)
        Me.TabControl3.Controls.Add(Me.TabPage39)
        Me.TabControl3.Controls.Add(Me.TabPage40)
        Me.TabControl3.Controls.Add(Me.TabPage41)
        Me.TabControl3.Controls.Add(Me.TabPage42)
        Me.TabControl3.Controls.Add(Me.TabPage43)
        Me.TabControl3.Controls.Add(Me.TabPage44)
        Me.TabControl3.Controls.Add(Me.TabPage45)
        Me.TabControl3.Controls.Add(Me.TabPage46)
        Me.TabControl3.Controls.Add(Me.TabPage47)
        Me.TabControl3.Controls.Add(Me.TabPage48)
        Me.TabControl3.Controls.Add(Me.TabPage49)
        Me.TabControl3.Controls.Add(Me.TabPage50)
        Me.TabControl3.Controls.Add(Me.TabPage51)
        Me.TabControl3.Controls.Add(Me.TabPage52)
        Me.TabControl3.Controls.Add(Me.TabPage53)
        Me.TabControl3.Controls.Add(Me.TabPage54)
        Me.TabControl3.Controls.Add(Me.TabPage55)
        Me.TabControl3.Controls.Add(Me.TabPage56)
        Me.TabControl3.Font = New System.Drawing.Font("Arabic Transparent", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TabControl3.ItemSize = New System.Drawing.Size(29, 21)
        Me.TabControl3.Location = New System.Drawing.Point(0, 24)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.RightToLeftLayout = True
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(730, 24)
        Me.TabControl3.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl3.TabIndex = 2
        '
        'TabPage32
        '
        Me.TabPage32.Location = New System.Drawing.Point(4, 25)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage32.Size = New System.Drawing.Size(722, 0)
        Me.TabPage32.TabIndex = 0
        Me.TabPage32.Text = "A"
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'TabPage59
        '
        Me.TabPage59.Location = New System.Drawing.Point(4, 25)
        Me.TabPage59.Name = "TabPage59"
        Me.TabPage59.Size = New System.Drawing.Size(722, -5)
        Me.TabPage59.TabIndex = 25
        Me.TabPage59.Text = "J"
        Me.TabPage59.UseVisualStyleBackColor = True
        '
        'TabPage33
        '
        Me.TabPage33.Location = New System.Drawing.Point(4, 25)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage33.Size = New System.Drawing.Size(722, -5)
        Me.TabPage33.TabIndex = 1
        Me.TabPage33.Text = "B"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'TabPage34
        '
        Me.TabPage34.Location = New System.Drawing.Point(4, 25)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Size = New System.Drawing.Size(722, -5)
        Me.TabPage34.TabIndex = 2
        Me.TabPage34.Text = "C"
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'TabPage35
        '
        Me.TabPage35.Location = New System.Drawing.Point(4, 25)
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.Size = New System.Drawing.Size(722, -5)
        Me.TabPage35.TabIndex = 3
        Me.TabPage35.Text = "D"
        Me.TabPage35.UseVisualStyleBackColor = True
        '
        'TabPage36
        '
        Me.TabPage36.Location = New System.Drawing.Point(4, 25)
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.Size = New System.Drawing.Size(722, -5)
        Me.TabPage36.TabIndex = 4
        Me.TabPage36.Text = "E"
        Me.TabPage36.UseVisualStyleBackColor = True
        '
        'TabPage37
        '
        Me.TabPage37.Location = New System.Drawing.Point(4, 25)
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.Size = New System.Drawing.Size(722, -5)
        Me.TabPage37.TabIndex = 5
        Me.TabPage37.Text = "F"
        Me.TabPage37.UseVisualStyleBackColor = True
        '
        'TabPage38
        '
        Me.TabPage38.Location = New System.Drawing.Point(4, 25)
        Me.TabPage38.Name = "TabPage38"
        Me.TabPage38.Size = New System.Drawing.Size(722, -5)
        Me.TabPage38.TabIndex = 6
        Me.TabPage38.Text = "G"
        Me.TabPage38.UseVisualStyleBackColor = True
        '
        'TabPage39
        '
        Me.TabPage39.Location = New System.Drawing.Point(4, 25)
        Me.TabPage39.Name = "TabPage39"
        Me.TabPage39.Size = New System.Drawing.Size(722, -5)
        Me.TabPage39.TabIndex = 7
        Me.TabPage39.Text = "H"
        Me.TabPage39.UseVisualStyleBackColor = True
        '
        'TabPage40
        '
        Me.TabPage40.Location = New System.Drawing.Point(4, 25)
        Me.TabPage40.Name = "TabPage40"
        Me.TabPage40.Size = New System.Drawing.Size(722, -5)
        Me.TabPage40.TabIndex = 8
        Me.TabPage40.Text = "I"
        Me.TabPage40.UseVisualStyleBackColor = True
        '
        'TabPage41
        '
        Me.TabPage41.Location = New System.Drawing.Point(4, 25)
        Me.TabPage41.Name = "TabPage41"
        Me.TabPage41.Size = New System.Drawing.Size(722, -5)
        Me.TabPage41.TabIndex = 9
        Me.TabPage41.Text = "K"
        Me.TabPage41.UseVisualStyleBackColor = True
        '
        'TabPage42
        '
        Me.TabPage42.Location = New System.Drawing.Point(4, 25)
        Me.TabPage42.Name = "TabPage42"
        Me.TabPage42.Size = New System.Drawing.Size(722, -5)
        Me.TabPage42.TabIndex = 10
        Me.TabPage42.Text = "L"
        Me.TabPage42.UseVisualStyleBackColor = True
        '
        'TabPage43
        '
        Me.TabPage43.Location = New System.Drawing.Point(4, 25)
        Me.TabPage43.Name = "TabPage43"
        Me.TabPage43.Size = New System.Drawing.Size(722, -5)
        Me.TabPage43.TabIndex = 11
        Me.TabPage43.Text = "M"
        Me.TabPage43.UseVisualStyleBackColor = True
        '
        'TabPage44
        '
        Me.TabPage44.Location = New System.Drawing.Point(4, 25)
        Me.TabPage44.Name = "TabPage44"
        Me.TabPage44.Size = New System.Drawing.Size(722, -5)
        Me.TabPage44.TabIndex = 12
        Me.TabPage44.Text = "N"
        Me.TabPage44.UseVisualStyleBackColor = True
        '
        'TabPage45
        '
        Me.TabPage45.Location = New System.Drawing.Point(4, 25)
        Me.TabPage45.Name = "TabPage45"
        Me.TabPage45.Size = New System.Drawing.Size(722, -5)
        Me.TabPage45.TabIndex = 13
        Me.TabPage45.Text = "O"
        Me.TabPage45.UseVisualStyleBackColor = True
        '
        'TabPage46
        '
        Me.TabPage46.Location = New System.Drawing.Point(4, 25)
        Me.TabPage46.Name = "TabPage46"
        Me.TabPage46.Size = New System.Drawing.Size(722, -5)
        Me.TabPage46.TabIndex = 14
        Me.TabPage46.Text = "P"
        Me.TabPage46.UseVisualStyleBackColor = True
        '
        'TabPage47
        '
        Me.TabPage47.Location = New System.Drawing.Point(4, 25)
        Me.TabPage47.Name = "TabPage47"
        Me.TabPage47.Size = New System.Drawing.Size(722, -5)
        Me.TabPage47.TabIndex = 15
        Me.TabPage47.Text = "Q"
        Me.TabPage47.UseVisualStyleBackColor = True
        '
        'TabPage48
        '
        Me.TabPage48.Location = New System.Drawing.Point(4, 25)
        Me.TabPage48.Name = "TabPage48"
        Me.TabPage48.Size = New System.Drawing.Size(722, -5)
        Me.TabPage48.TabIndex = 16
        Me.TabPage48.Text = "R"
        Me.TabPage48.UseVisualStyleBackColor = True
        '
        'TabPage49
        '
        Me.TabPage49.Location = New System.Drawing.Point(4, 25)
        Me.TabPage49.Name = "TabPage49"
        Me.TabPage49.Size = New System.Drawing.Size(722, -5)
        Me.TabPage49.TabIndex = 17
        Me.TabPage49.Text = "S"
        Me.TabPage49.UseVisualStyleBackColor = True
        '
        'TabPage50
        '
        Me.TabPage50.Location = New System.Drawing.Point(4, 25)
        Me.TabPage50.Name = "TabPage50"
        Me.TabPage50.Size = New System.Drawing.Size(722, -5)
        Me.TabPage50.TabIndex = 18
        Me.TabPage50.Text = "T"
        Me.TabPage50.UseVisualStyleBackColor = True
        '
        'TabPage51
        '
        Me.TabPage51.Location = New System.Drawing.Point(4, 25)
        Me.TabPage51.Name = "TabPage51"
        Me.TabPage51.Size = New System.Drawing.Size(722, -5)
        Me.TabPage51.TabIndex = 19
        Me.TabPage51.Text = "U"
        Me.TabPage51.UseVisualStyleBackColor = True
        '
        'TabPage52
        '
        Me.TabPage52.Location = New System.Drawing.Point(4, 25)
        Me.TabPage52.Name = "TabPage52"
        Me.TabPage52.Size = New System.Drawing.Size(722, -5)
        Me.TabPage52.TabIndex = 20
        Me.TabPage52.Text = "V"
        Me.TabPage52.UseVisualStyleBackColor = True
        '
        'TabPage53
        '
        Me.TabPage53.Location = New System.Drawing.Point(4, 25)
        Me.TabPage53.Name = "TabPage53"
        Me.TabPage53.Size = New System.Drawing.Size(722, -5)
        Me.TabPage53.TabIndex = 21
        Me.TabPage53.Text = "W"
        Me.TabPage53.UseVisualStyleBackColor = True
        '
        'TabPage54
        '
        Me.TabPage54.Location = New System.Drawing.Point(4, 25)
        Me.TabPage54.Name = "TabPage54"
        Me.TabPage54.Size = New System.Drawing.Size(722, -5)
        Me.TabPage54.TabIndex = 22
        Me.TabPage54.Text = "X"
        Me.TabPage54.UseVisualStyleBackColor = True
        '
        'TabPage55
        '
        Me.TabPage55.Location = New System.Drawing.Point(4, 25)
        Me.TabPage55.Name = "TabPage55"
        Me.TabPage55.Size = New System.Drawing.Size(722, -5)
        Me.TabPage55.TabIndex = 23
        Me.TabPage55.Text = "Y"
        Me.TabPage55.UseVisualStyleBackColor = True
        '
        'TabPage56
        '
        Me.TabPage56.Location = New System.Drawing.Point(4, 25)
        Me.TabPage56.Name = "TabPage56"
        Me.TabPage56.Size = New System.Drawing.Size(722, -5)
        Me.TabPage56.TabIndex = 24
        Me.TabPage56.Text = "Z"
        Me.TabPage56.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Font = New System.Drawing.Font("Arabic Transparent", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(657, -1)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(101, 25)
        Me.TextBox1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arabic Transparent", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(592, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "كلمة البحث"
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "catho"
        Me.BindingSource2.DataSource = Me.CathenDataSet
        '
        'CathenDataSet
        '
        Me.CathenDataSet.DataSetName = "cathenDataSet"
        Me.CathenDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CathoTableAdapter
        '
        Me.CathoTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.Location = New System.Drawing.Point(764, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(27, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.UseVisualStyleBackColor = True
        '
        'encyBindingSource
        '
        Me.encyBindingSource.DataMember = "ency"
        Me.encyBindingSource.DataSource = Me.DicDataSet
        '
        'DicDataSet
        '
        Me.DicDataSet.DataSetName = "dicDataSet"
        Me.DicDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EncyTableAdapter
        '
        Me.EncyTableAdapter.ClearBeforeFill = True
        '
        'kamousBindingSource
        '
        Me.kamousBindingSource.DataMember = "kamous"
        Me.kamousBindingSource.DataSource = Me.DicDataSet
        '
        'KamousTableAdapter
        '
        Me.KamousTableAdapter.ClearBeforeFill = True
        '
        'lahotBindingSource
        '
        Me.lahotBindingSource.DataMember = "lahot"
        Me.lahotBindingSource.DataSource = Me.DicDataSet
        '
        'LahotTableAdapter
        '
        Me.LahotTableAdapter.ClearBeforeFill = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "moheet"
        Me.BindingSource1.DataSource = Me.DicDataSet
        '
        'MoheetTableAdapter
        '
        Me.MoheetTableAdapter.ClearBeforeFill = True
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = "isbe"
        Me.BindingSource3.DataSource = Me.DicDataSet
        '
        'IsbeTableAdapter
        '
        Me.IsbeTableAdapter.ClearBeforeFill = True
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
        'dic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 537)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TabControl3)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "dic"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "القواميس الكتابية"
        Me.TabControl1.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CathenDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.encyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DicDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kamousBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lahotBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DictDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage23 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage25 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage26 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage27 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage28 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage29 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage30 As System.Windows.Forms.TabPage
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents DicDataSet As LantaVik.dicDataSet
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents encyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EncyTableAdapter As LantaVik.dicDataSetTableAdapters.encyTableAdapter
    Friend WithEvents kamousBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KamousTableAdapter As LantaVik.dicDataSetTableAdapters.kamousTableAdapter
    Friend WithEvents lahotBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LahotTableAdapter As LantaVik.dicDataSetTableAdapters.lahotTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MoheetTableAdapter As LantaVik.dicDataSetTableAdapters.moheetTableAdapter
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage32 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage33 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage34 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage35 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage36 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage37 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage38 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage39 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage40 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage41 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage42 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage43 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage44 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage45 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage46 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage47 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage48 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage49 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage50 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage51 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage52 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage53 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage54 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage55 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage56 As System.Windows.Forms.TabPage
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents CathenDataSet As LantaVik.cathenDataSet
    Friend WithEvents CathoTableAdapter As LantaVik.cathenDataSetTableAdapters.cathoTableAdapter
    Friend WithEvents TabPage31 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage57 As System.Windows.Forms.TabPage
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage58 As System.Windows.Forms.TabPage
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents IsbeTableAdapter As LantaVik.dicDataSetTableAdapters.isbeTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabPage59 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents DictDataSet As LantaVik.dictDataSet
    Friend WithEvents ArabicTableAdapter As LantaVik.dictDataSetTableAdapters.arabicTableAdapter
    Friend WithEvents BindingSource5 As System.Windows.Forms.BindingSource
    Friend WithEvents EnglishTableAdapter As LantaVik.dictDataSetTableAdapters.englishTableAdapter

End Class
