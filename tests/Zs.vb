<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' 测试助手：新建主窗口和临时文件夹，像用户一样选取文件，并回答弹出的提示框。
''' </summary>
Module Zs

    ''' <summary>程序的默认窗体实例（My.Forms）。</summary>
    ReadOnly Property Ck As 批量改文件名.My.MyProject.MyForms
        Get
            Return 批量改文件名.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>关掉上一个测试留下的窗口，打开新的主窗口；在临时文件夹中建好文件，返回其路径。</summary>
    Function Xin(ByVal ParamArray wj() As String) As String
        ' Assigning Nothing to a My.Forms default instance disposes it, so the next access builds
        ' a fresh window.
        Ck.frmzck = Nothing
        Ck.frmtj = Nothing
        Ck.frmxg = Nothing
        Ck.frmsc = Nothing
        Ck.frmsm = Nothing
        Ck.frmabout = Nothing
        ' A GUID folder for each call keeps tests from seeing each other's files.
        Dim lj As String = Path.Combine(Path.GetTempPath(), "批量改文件名测试", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(lj)
        For Each m In wj
            File.WriteAllText(Path.Combine(lj, m), m)
        Next
        Ck.frmzck.Show()
        Return lj
    End Function

    ''' <summary>文件夹中现有的文件名，按名排序。</summary>
    Function Wjm(ByVal lj As String) As String()
        ' Ordinal order fixes the expected arrays. For example, b.txt sorts before xa.txt.
        Return Directory.GetFiles(lj).Select(Function(p) Path.GetFileName(p)).OrderBy(Function(m) m, StringComparer.Ordinal).ToArray()
    End Function

    ''' <summary>执行 dz；其间弹出的提示框都以 jg 回答，返回各提示框的文字。</summary>
    Function Dd(ByVal jg As DialogResult, ByVal dz As Action, Optional ByVal xz As String = Nothing) As List(Of String)
        Dim ts As New List(Of String)
        ' The dialog is fetched once, before the timer starts, so the tick handler can fill it in.
        Dim dhk = Ck.frmzck.OpenFileDialog1
        ' A Windows Forms timer still ticks while a modal box runs its own message loop, so every
        ' 50 ms it can answer whatever box is open.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               ' The copy is needed because closing a form changes OpenForms
                               ' during the loop.
                               For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
                                   If Not f.Modal Then Continue For
                                   ' A modal form with a private msgbox_text field counts as a
                                   ' message box: its text is recorded and it is closed with jg.
                                   Dim wb = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                   If wb IsNot Nothing Then
                                       ts.Add(wb.GetValue(f))
                                       f.DialogResult = jg
                                   ElseIf xz IsNot Nothing Then
                                       ' 文件对话框：在文件名框中填入所选文件，点击打开。
                                       Zd(dhk, "fileNameComboBox").Text = xz
                                       ' Clearing xz means the file dialog is filled only once for
                                       ' each Dd call.
                                       xz = Nothing
                                       ' 在计时器之外点击，打开时弹出的提示框才能由计时器回答。
                                       Dim dk = CType(Zd(dhk, "openSaveButton"), Button)
                                       f.BeginInvoke(Sub() dk.PerformClick())
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            dz()
        Finally
            ' Stopping the timer in Finally keeps it from answering later tests' boxes even if dz
            ' throws.
            t.Stop()
            t.Dispose()
        End Try
        Return ts
    End Function

    Private Function Zd(ByVal dhk As FileDialog, ByVal mc As String) As Control
        Return GetType(FileDialog).GetField(mc, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dhk)
    End Function

    ''' <summary>点击 添加文件，在文件对话框中选取 lj 中的这些文件；返回其间的提示。</summary>
    Function Xq(ByVal lj As String, ByVal ParamArray wj() As String) As List(Of String)
        ' Each full path is quoted and the paths are joined by spaces, for example "/t/a.txt"
        ' "/t/b.txt", which is the form a file name box accepts for several files.
        Dim xz = String.Join(" ", wj.Select(Function(m) """" & Path.Combine(lj, m) & """"))
        Return Dd(DialogResult.OK, Sub() Ck.frmzck.tjwj.PerformClick(), xz)
    End Function

    Function Xm(ByVal lb As ListBox) As String()
        Return lb.Items.Cast(Of Object)().Select(Function(o) CStr(o)).ToArray()
    End Function
End Module
