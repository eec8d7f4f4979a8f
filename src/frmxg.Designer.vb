<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmxg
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmxg))
        Me.xgzd = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.fh = New System.Windows.Forms.Button()
        Me.qd = New System.Windows.Forms.Button()
        Me.thzd = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.xxsz = New System.Windows.Forms.RadioButton()
        Me.xgkzm = New System.Windows.Forms.RadioButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.zdyxg = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'xgzd
        '
        Me.xgzd.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.xgzd.Location = New System.Drawing.Point(17, 118)
        Me.xgzd.Name = "xgzd"
        Me.xgzd.Size = New System.Drawing.Size(200, 29)
        Me.xgzd.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(13, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 19)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "修改字段："
        '
        'fh
        '
        Me.fh.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.fh.Location = New System.Drawing.Point(129, 227)
        Me.fh.Name = "fh"
        Me.fh.Size = New System.Drawing.Size(77, 30)
        Me.fh.TabIndex = 24
        Me.fh.Text = "返 回"
        Me.fh.UseVisualStyleBackColor = True
        '
        'qd
        '
        Me.qd.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.qd.Location = New System.Drawing.Point(27, 227)
        Me.qd.Name = "qd"
        Me.qd.Size = New System.Drawing.Size(77, 30)
        Me.qd.TabIndex = 23
        Me.qd.Text = "确 定"
        Me.qd.UseVisualStyleBackColor = True
        '
        'thzd
        '
        Me.thzd.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.thzd.Location = New System.Drawing.Point(17, 183)
        Me.thzd.Name = "thzd"
        Me.thzd.Size = New System.Drawing.Size(200, 29)
        Me.thzd.TabIndex = 26
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 161)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 19)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "替换字段："
        '
        'xxsz
        '
        Me.xxsz.AutoSize = True
        Me.xxsz.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.xxsz.Location = New System.Drawing.Point(27, 12)
        Me.xxsz.Name = "xxsz"
        Me.xxsz.Size = New System.Drawing.Size(179, 20)
        Me.xxsz.TabIndex = 28
        Me.xxsz.TabStop = True
        Me.xxsz.Text = "文件名改为数字排序"
        Me.ToolTip1.SetToolTip(Me.xxsz, "将文件名依次改为1,2,3...顺序以添加的文件列表为准")
        Me.xxsz.UseVisualStyleBackColor = True
        '
        'xgkzm
        '
        Me.xgkzm.AutoSize = True
        Me.xgkzm.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.xgkzm.Location = New System.Drawing.Point(27, 37)
        Me.xgkzm.Name = "xgkzm"
        Me.xgkzm.Size = New System.Drawing.Size(111, 20)
        Me.xgkzm.TabIndex = 29
        Me.xgkzm.TabStop = True
        Me.xgkzm.Text = "修改扩展名"
        Me.xgkzm.UseVisualStyleBackColor = True
        '
        'zdyxg
        '
        Me.zdyxg.AutoSize = True
        Me.zdyxg.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.zdyxg.Location = New System.Drawing.Point(27, 61)
        Me.zdyxg.Name = "zdyxg"
        Me.zdyxg.Size = New System.Drawing.Size(111, 20)
        Me.zdyxg.TabIndex = 30
        Me.zdyxg.TabStop = True
        Me.zdyxg.Text = "自定义修改"
        Me.ToolTip1.SetToolTip(Me.zdyxg, "将文件名依次改为1,2,3...顺序以添加的文件列表为准")
        Me.zdyxg.UseVisualStyleBackColor = True
        '
        'frmxg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(246, 278)
        Me.Controls.Add(Me.zdyxg)
        Me.Controls.Add(Me.xgkzm)
        Me.Controls.Add(Me.xxsz)
        Me.Controls.Add(Me.thzd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.fh)
        Me.Controls.Add(Me.qd)
        Me.Controls.Add(Me.xgzd)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(262, 316)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(262, 316)
        Me.Name = "frmxg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "修改字段"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents xgzd As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents fh As System.Windows.Forms.Button
    Friend WithEvents qd As System.Windows.Forms.Button
    Friend WithEvents thzd As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents xxsz As System.Windows.Forms.RadioButton
    Friend WithEvents xgkzm As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents zdyxg As System.Windows.Forms.RadioButton
End Class
