Namespace My

    Partial Friend Class MyApplication

        '程序启动时以 frmzck 作为主窗体。
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.批量改文件名.frmzck
        End Sub
    End Class
End Namespace
