<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmtj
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmtj))
        Me.xgzd = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.zh = New System.Windows.Forms.RadioButton()
        Me.zq = New System.Windows.Forms.RadioButton()
        Me.qd = New System.Windows.Forms.Button()
        Me.fh = New System.Windows.Forms.Button()
        Me.zj = New System.Windows.Forms.RadioButton()
        Me.qzd = New System.Windows.Forms.TextBox()
        Me.hzd = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'xgzd
        '
        Me.xgzd.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.xgzd.Location = New System.Drawing.Point(17, 48)
        Me.xgzd.Name = "xgzd"
        Me.xgzd.Size = New System.Drawing.Size(213, 29)
        Me.xgzd.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 19)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "添加字段："
        '
        'zh
        '
        Me.zh.AutoSize = True
        Me.zh.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.zh.Location = New System.Drawing.Point(90, 97)
        Me.zh.Name = "zh"
        Me.zh.Size = New System.Drawing.Size(67, 23)
        Me.zh.TabIndex = 19
        Me.zh.TabStop = True
        Me.zh.Text = "最后"
        Me.zh.UseVisualStyleBackColor = True
        '
        'zq
        '
        Me.zq.AutoSize = True
        Me.zq.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.zq.Location = New System.Drawing.Point(17, 97)
        Me.zq.Name = "zq"
        Me.zq.Size = New System.Drawing.Size(67, 23)
        Me.zq.TabIndex = 18
        Me.zq.TabStop = True
        Me.zq.Text = "最前"
        Me.zq.UseVisualStyleBackColor = True
        '
        'qd
        '
        Me.qd.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.qd.Location = New System.Drawing.Point(29, 214)
        Me.qd.Name = "qd"
        Me.qd.Size = New System.Drawing.Size(73, 29)
        Me.qd.TabIndex = 21
        Me.qd.Text = "确 定"
        Me.qd.UseVisualStyleBackColor = True
        '
        'fh
        '
        Me.fh.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.fh.Location = New System.Drawing.Point(144, 214)
        Me.fh.Name = "fh"
        Me.fh.Size = New System.Drawing.Size(73, 29)
        Me.fh.TabIndex = 22
        Me.fh.Text = "返 回"
        Me.fh.UseVisualStyleBackColor = True
        '
        'zj
        '
        Me.zj.AutoSize = True
        Me.zj.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.zj.Location = New System.Drawing.Point(163, 97)
        Me.zj.Name = "zj"
        Me.zj.Size = New System.Drawing.Size(67, 23)
        Me.zj.TabIndex = 23
        Me.zj.TabStop = True
        Me.zj.Text = "中间"
        Me.zj.UseVisualStyleBackColor = True
        '
        'qzd
        '
        Me.qzd.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.qzd.Location = New System.Drawing.Point(17, 165)
        Me.qzd.Name = "qzd"
        Me.qzd.Size = New System.Drawing.Size(89, 29)
        Me.qzd.TabIndex = 26
        '
        'hzd
        '
        Me.hzd.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.hzd.Location = New System.Drawing.Point(142, 165)
        Me.hzd.Name = "hzd"
        Me.hzd.Size = New System.Drawing.Size(89, 29)
        Me.hzd.TabIndex = 27
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 134)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 19)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "前字段："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(138, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 19)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "后字段："
        '
        'frmtj
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(246, 255)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.hzd)
        Me.Controls.Add(Me.qzd)
        Me.Controls.Add(Me.zj)
        Me.Controls.Add(Me.fh)
        Me.Controls.Add(Me.qd)
        Me.Controls.Add(Me.zh)
        Me.Controls.Add(Me.zq)
        Me.Controls.Add(Me.xgzd)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(262, 293)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(262, 293)
        Me.Name = "frmtj"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "添加字段"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents xgzd As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents zh As System.Windows.Forms.RadioButton
    Friend WithEvents zq As System.Windows.Forms.RadioButton
    Friend WithEvents qd As System.Windows.Forms.Button
    Friend WithEvents fh As System.Windows.Forms.Button
    Friend WithEvents zj As System.Windows.Forms.RadioButton
    Friend WithEvents qzd As System.Windows.Forms.TextBox
    Friend WithEvents hzd As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
