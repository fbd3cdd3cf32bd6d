<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addsub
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SvdDataSet = New LantaVik.svdDataSet
        Me.Sub1TableAdapter = New LantaVik.svdDataSetTableAdapters.sub1TableAdapter
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubTableAdapter = New LantaVik.svdDataSetTableAdapters.subTableAdapter
        Me.Label2 = New System.Windows.Forms.Label
        Me.sefr = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.eshahno = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.adadno = New System.Windows.Forms.Label
        Me.nas = New System.Windows.Forms.TextBox
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SvdDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font("Arabic Transparent", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.Location = New System.Drawing.Point(505, 167)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(51, 34)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "إضافة"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "sub1"
        Me.BindingSource1.DataSource = Me.SvdDataSet
        '
        'SvdDataSet
        '
        Me.SvdDataSet.DataSetName = "svdDataSet"
        Me.SvdDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Sub1TableAdapter
        '
        Me.Sub1TableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(154, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 19)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "المواضيع :"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ComboBox1.DataSource = Me.BindingSource2
        Me.ComboBox1.DisplayMember = "sub"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(225, 2)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(220, 27)
        Me.ComboBox1.TabIndex = 2
        Me.ComboBox1.ValueMember = "subid"
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "sub"
        Me.BindingSource2.DataSource = Me.SvdDataSet
        '
        'SubTableAdapter
        '
        Me.SubTableAdapter.ClearBeforeFill = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(40, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "السفر :"
        '
        'sefr
        '
        Me.sefr.AutoSize = True
        Me.sefr.Location = New System.Drawing.Point(107, 46)
        Me.sefr.Name = "sefr"
        Me.sefr.Size = New System.Drawing.Size(0, 19)
        Me.sefr.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label4.Location = New System.Drawing.Point(288, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 19)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "الإصحاح :"
        '
        'eshahno
        '
        Me.eshahno.AutoSize = True
        Me.eshahno.Location = New System.Drawing.Point(351, 46)
        Me.eshahno.Name = "eshahno"
        Me.eshahno.Size = New System.Drawing.Size(0, 19)
        Me.eshahno.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(484, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 19)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "العدد :"
        '
        'adadno
        '
        Me.adadno.AutoSize = True
        Me.adadno.Location = New System.Drawing.Point(526, 46)
        Me.adadno.Name = "adadno"
        Me.adadno.Size = New System.Drawing.Size(0, 19)
        Me.adadno.TabIndex = 1
        '
        'nas
        '
        Me.nas.BackColor = System.Drawing.Color.NavajoWhite
        Me.nas.Location = New System.Drawing.Point(0, 84)
        Me.nas.Multiline = True
        Me.nas.Name = "nas"
        Me.nas.ReadOnly = True
        Me.nas.Size = New System.Drawing.Size(556, 76)
        Me.nas.TabIndex = 3
        '
        'addsub
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(556, 201)
        Me.Controls.Add(Me.nas)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.sefr)
        Me.Controls.Add(Me.eshahno)
        Me.Controls.Add(Me.adadno)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Arabic Transparent", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "addsub"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "إضافة نص"
        Me.TopMost = True
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SvdDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SvdDataSet As LantaVik.svdDataSet
    Friend WithEvents Sub1TableAdapter As LantaVik.svdDataSetTableAdapters.sub1TableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents SubTableAdapter As LantaVik.svdDataSetTableAdapters.subTableAdapter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sefr As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents eshahno As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents adadno As System.Windows.Forms.Label
    Friend WithEvents nas As System.Windows.Forms.TextBox
End Class
