<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIParent1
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
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.البحثفيالنصوصToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.الإرسالالسريعToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.القواميسالكتابيةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.القاموسToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.الكتابالمقدسToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.openroom = New System.Windows.Forms.ToolStripTextBox
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.البحثفيالنصوصToolStripMenuItem, Me.الإرسالالسريعToolStripMenuItem, Me.القواميسالكتابيةToolStripMenuItem, Me.الكتابالمقدسToolStripMenuItem, Me.القاموسToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(792, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'البحثفيالنصوصToolStripMenuItem
        '
        Me.البحثفيالنصوصToolStripMenuItem.Name = "البحثفيالنصوصToolStripMenuItem"
        Me.البحثفيالنصوصToolStripMenuItem.Size = New System.Drawing.Size(105, 20)
        Me.البحثفيالنصوصToolStripMenuItem.Text = "البحث في النصوص"
        '
        'الإرسالالسريعToolStripMenuItem
        '
        Me.الإرسالالسريعToolStripMenuItem.Name = "الإرسالالسريعToolStripMenuItem"
        Me.الإرسالالسريعToolStripMenuItem.Size = New System.Drawing.Size(95, 20)
        Me.الإرسالالسريعToolStripMenuItem.Text = "الإرسال السريع"
        '
        'القواميسالكتابيةToolStripMenuItem
        '
        Me.القواميسالكتابيةToolStripMenuItem.Name = "القواميسالكتابيةToolStripMenuItem"
        Me.القواميسالكتابيةToolStripMenuItem.Size = New System.Drawing.Size(110, 20)
        Me.القواميسالكتابيةToolStripMenuItem.Text = "القواميس الكتابية"
        '
        'الكتابالمقدسToolStripMenuItem
        '
        Me.الكتابالمقدسToolStripMenuItem.Name = "الكتابالمقدسToolStripMenuItem"
        Me.الكتابالمقدسToolStripMenuItem.Size = New System.Drawing.Size(95, 20)
        Me.الكتابالمقدسToolStripMenuItem.Text = "الكتاب المقدس"
        '
        'القاموسToolStripMenuItem
        '
        Me.القاموسToolStripMenuItem.Name = "القاموسToolStripMenuItem"
        Me.القاموسToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.القاموسToolStripMenuItem.Text = "القاموس"
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.openroom})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(792, 25)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(40, 22)
        Me.ToolStripLabel1.Text = "الغرفة:"
        '
        'openroom
        '
        Me.openroom.Name = "openroom"
        Me.openroom.TextBox.MinimumSize = New System.Drawing.Size(200, 0)
        Me.openroom.Size = New System.Drawing.Size(200, 25)
        '
        'MDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MDIParent1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "برنامج النصوص"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents البحثفيالنصوصToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents الإرسالالسريعToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents القواميسالكتابيةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents الكتابالمقدسToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents القاموسToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents openroom As System.Windows.Forms.ToolStripTextBox

End Class
