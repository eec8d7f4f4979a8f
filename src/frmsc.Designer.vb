<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmsc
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sczd = New System.Windows.Forms.TextBox()
        Me.qd = New System.Windows.Forms.Button()
        Me.fh = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 19)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "删除字段："
        '
        'sczd
        '
        Me.sczd.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sczd.Location = New System.Drawing.Point(17, 48)
        Me.sczd.Name = "sczd"
        Me.sczd.Size = New System.Drawing.Size(213, 29)
        Me.sczd.TabIndex = 5
        '
        'qd
        '
        Me.qd.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.qd.Location = New System.Drawing.Point(29, 100)
        Me.qd.Name = "qd"
        Me.qd.Size = New System.Drawing.Size(73, 29)
        Me.qd.TabIndex = 21
        Me.qd.Text = "确 定"
        Me.qd.UseVisualStyleBackColor = True
        '
        'fh
        '
        Me.fh.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.fh.Location = New System.Drawing.Point(144, 100)
        Me.fh.Name = "fh"
        Me.fh.Size = New System.Drawing.Size(73, 29)
        Me.fh.TabIndex = 22
        Me.fh.Text = "返 回"
        Me.fh.UseVisualStyleBackColor = True
        '
        'frmsc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(246, 145)
        Me.Controls.Add(Me.fh)
        Me.Controls.Add(Me.qd)
        Me.Controls.Add(Me.sczd)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmsc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "删除字段"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sczd As System.Windows.Forms.TextBox
    Friend WithEvents qd As System.Windows.Forms.Button
    Friend WithEvents fh As System.Windows.Forms.Button

End Class
