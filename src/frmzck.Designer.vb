<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmzck
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmzck))
        Me.sc = New System.Windows.Forms.RadioButton
        Me.xg = New System.Windows.Forms.RadioButton
        Me.tj = New System.Windows.Forms.RadioButton
        Me.xyb = New System.Windows.Forms.Button
        Me.tjwj = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMItemyc = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.TSMItemsm = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMItemabout = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.xslj = New System.Windows.Forms.Button
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'sc
        '
        Me.sc.AutoSize = True
        Me.sc.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sc.Location = New System.Drawing.Point(20, 216)
        Me.sc.Name = "sc"
        Me.sc.Size = New System.Drawing.Size(107, 23)
        Me.sc.TabIndex = 4
        Me.sc.TabStop = True
        Me.sc.Text = "删除字段"
        Me.sc.UseVisualStyleBackColor = True
        '
        'xg
        '
        Me.xg.AutoSize = True
        Me.xg.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.xg.Location = New System.Drawing.Point(20, 127)
        Me.xg.Name = "xg"
        Me.xg.Size = New System.Drawing.Size(107, 23)
        Me.xg.TabIndex = 2
        Me.xg.TabStop = True
        Me.xg.Text = "修改字段"
        Me.xg.UseVisualStyleBackColor = True
        '
        'tj
        '
        Me.tj.AutoSize = True
        Me.tj.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.tj.Location = New System.Drawing.Point(20, 170)
        Me.tj.Name = "tj"
        Me.tj.Size = New System.Drawing.Size(107, 23)
        Me.tj.TabIndex = 3
        Me.tj.TabStop = True
        Me.tj.Text = "添加字段"
        Me.tj.UseVisualStyleBackColor = True
        '
        'xyb
        '
        Me.xyb.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.xyb.Location = New System.Drawing.Point(20, 258)
        Me.xyb.Name = "xyb"
        Me.xyb.Size = New System.Drawing.Size(94, 33)
        Me.xyb.TabIndex = 5
        Me.xyb.Text = "下一步"
        Me.xyb.UseVisualStyleBackColor = True
        '
        'tjwj
        '
        Me.tjwj.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.tjwj.Location = New System.Drawing.Point(20, 41)
        Me.tjwj.Name = "tjwj"
        Me.tjwj.Size = New System.Drawing.Size(98, 30)
        Me.tjwj.TabIndex = 1
        Me.tjwj.Text = "添加文件"
        Me.tjwj.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Items.AddRange(New Object() {"添加文件..."})
        Me.ListBox1.Location = New System.Drawing.Point(133, 41)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(362, 260)
        Me.ListBox1.TabIndex = 11
        Me.ListBox1.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMItemyc})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(101, 26)
        '
        'TSMItemyc
        '
        Me.TSMItemyc.Name = "TSMItemyc"
        Me.TSMItemyc.Size = New System.Drawing.Size(100, 22)
        Me.TSMItemyc.Text = "移除"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Gray
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMItemsm, Me.TSMItemabout})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(507, 27)
        Me.MenuStrip1.TabIndex = 13
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TSMItemsm
        '
        Me.TSMItemsm.BackColor = System.Drawing.Color.Gray
        Me.TSMItemsm.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TSMItemsm.Name = "TSMItemsm"
        Me.TSMItemsm.Size = New System.Drawing.Size(49, 23)
        Me.TSMItemsm.Text = "说明"
        '
        'TSMItemabout
        '
        Me.TSMItemabout.BackColor = System.Drawing.Color.Gray
        Me.TSMItemabout.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TSMItemabout.Name = "TSMItemabout"
        Me.TSMItemabout.Size = New System.Drawing.Size(49, 23)
        Me.TSMItemabout.Text = "关于"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Multiselect = True
        '
        'ListBox2
        '
        Me.ListBox2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.HorizontalScrollbar = True
        Me.ListBox2.ItemHeight = 16
        Me.ListBox2.Items.AddRange(New Object() {"还未添加文件！..."})
        Me.ListBox2.Location = New System.Drawing.Point(133, 41)
        Me.ListBox2.MaximumSize = New System.Drawing.Size(362, 260)
        Me.ListBox2.MinimumSize = New System.Drawing.Size(362, 260)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(362, 260)
        Me.ListBox2.TabIndex = 14
        Me.ListBox2.TabStop = False
        Me.ListBox2.Visible = False
        '
        'xslj
        '
        Me.xslj.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.xslj.Location = New System.Drawing.Point(24, 87)
        Me.xslj.Name = "xslj"
        Me.xslj.Size = New System.Drawing.Size(94, 21)
        Me.xslj.TabIndex = 15
        Me.xslj.Text = "显示完整路径"
        Me.xslj.UseVisualStyleBackColor = True
        '
        'frmzck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(507, 313)
        Me.Controls.Add(Me.xslj)
        Me.Controls.Add(Me.xyb)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.tjwj)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.sc)
        Me.Controls.Add(Me.xg)
        Me.Controls.Add(Me.tj)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(523, 351)
        Me.MinimumSize = New System.Drawing.Size(523, 351)
        Me.Name = "frmzck"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "更改文件名"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sc As System.Windows.Forms.RadioButton
    Friend WithEvents xg As System.Windows.Forms.RadioButton
    Friend WithEvents tj As System.Windows.Forms.RadioButton
    Friend WithEvents xyb As System.Windows.Forms.Button
    Friend WithEvents tjwj As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TSMItemsm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMItemabout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSMItemyc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents xslj As System.Windows.Forms.Button
End Class
