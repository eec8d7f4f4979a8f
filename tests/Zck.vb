''' <summary>主窗口 更改文件名：启动、添加文件、拖放、显示路径、移除、下一步、说明和关于。</summary>
Public Class Zck

    <Fact>
    Sub 启动时主窗体是frmzck且显示添加文件行()
        ' No files are needed here, so Xin only resets the forms.
        Xin()
        Dim cx As New 批量改文件名.My.MyApplication()
        ' Calls the protected OnCreateMainForm and reads the protected MainForm by reflection,
        ' which checks the startup form without running the application.
        GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cx, Nothing)
        Dim zck As Form = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(cx)
        ' The startup form must be the same default instance that the other tests drive.
        Assert.Same(Ck.frmzck, zck)
        Assert.Equal("更改文件名", zck.Text)
        Assert.NotNull(zck.Icon)
        ' An empty list shows this placeholder row instead of nothing.
        Assert.Equal({"添加文件..."}, Xm(Ck.frmzck.ListBox1))
    End Sub

    <Fact>
    Sub 添加文件进入两个列表且重名时提示()
        Dim lj = Xin("a.txt", "b.txt")
        ' No message box during the add means neither file was rejected.
        Assert.Empty(Xq(lj, "a.txt", "b.txt"))
        Assert.Equal({"a.txt", "b.txt"}, Xm(Ck.frmzck.ListBox1))
        Assert.Equal({Path.Combine(lj, "a.txt"), Path.Combine(lj, "b.txt")}, Xm(Ck.frmzck.ListBox2))

        ' Adding a.txt again shows one message and leaves both lists at two rows.
        Assert.Equal({"已有文件a.txt在列表中！"}, Xq(lj, "a.txt"))
        Assert.Equal(2, Ck.frmzck.ListBox1.Items.Count)
        Assert.Equal(2, Ck.frmzck.ListBox2.Items.Count)

        ' 别的文件夹中的同名文件：提示，且路径也不加入，两个列表逐行对应。
        Directory.CreateDirectory(Path.Combine(lj, "c"))
        File.WriteAllText(Path.Combine(lj, "c", "a.txt"), "")
        ' Xq combines the relative path with lj, so the dialog receives the full path of the a.txt
        ' inside c.
        Assert.Equal({"已有文件a.txt在列表中！"}, Xq(lj, Path.Combine("c", "a.txt")))
        Assert.Equal({Path.Combine(lj, "a.txt"), Path.Combine(lj, "b.txt")}, Xm(Ck.frmzck.ListBox2))
    End Sub

    <Fact>
    Sub 拖放的文件进入两个列表()
        Dim lj = Xin("a.txt", "b.txt")
        Dim lb = Ck.frmzck.ListBox1
        Dim sj As New DataObject(DataFormats.FileDrop, {Path.Combine(lj, "a.txt"), Path.Combine(lj, "b.txt")})
        Dim fs = GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' Invoking the protected OnDragDrop with FileDrop data replaces a real drag onto the list.
        fs.Invoke(lb, {New DragEventArgs(sj, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)})
        Assert.Equal({"a.txt", "b.txt"}, Xm(Ck.frmzck.ListBox1))
        Assert.Equal({Path.Combine(lj, "a.txt"), Path.Combine(lj, "b.txt")}, Xm(Ck.frmzck.ListBox2))
    End Sub

    <Fact>
    Sub 显示完整路径来回切换()
        Xin()
        Dim zck = Ck.frmzck
        ' Each click swaps which list is visible and changes the button's text.
        zck.xslj.PerformClick()
        Assert.True(zck.ListBox2.Visible)
        Assert.False(zck.ListBox1.Visible)
        Assert.Equal("取消路径显示", zck.xslj.Text)
        zck.xslj.PerformClick()
        Assert.False(zck.ListBox2.Visible)
        Assert.True(zck.ListBox1.Visible)
        Assert.Equal("显示完整路径", zck.xslj.Text)
    End Sub

    <Fact>
    Sub 右键移除从两个列表中去掉该行()
        Dim lj = Xin("a.txt", "b.txt", "c.txt")
        Xq(lj, "a.txt", "b.txt", "c.txt")
        Dim lb = Ck.frmzck.ListBox1
        Dim hw = lb.GetItemRectangle(1)
        Dim fs = GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' A right press 2 pixels inside row 1's rectangle selects b.txt, so the menu's remove acts
        ' on that row.
        fs.Invoke(lb, {New MouseEventArgs(MouseButtons.Right, 1, hw.X + 2, hw.Y + 2, 0)})
        ' Removing drops the row from both lists, which keeps them aligned by index.
        Ck.frmzck.TSMItemyc.PerformClick()
        Assert.Equal({"a.txt", "c.txt"}, Xm(lb))
        Assert.Equal({Path.Combine(lj, "a.txt"), Path.Combine(lj, "c.txt")}, Xm(Ck.frmzck.ListBox2))

        ' 显示完整路径时在路径列表中右键，移除的是该行。
        Ck.frmzck.xslj.PerformClick()
        hw = Ck.frmzck.ListBox2.GetItemRectangle(0)
        ' Row 0 of the path list is a.txt, so only c.txt is left in each list.
        fs.Invoke(Ck.frmzck.ListBox2, {New MouseEventArgs(MouseButtons.Right, 1, hw.X + 2, hw.Y + 2, 0)})
        Ck.frmzck.TSMItemyc.PerformClick()
        Assert.Equal({"c.txt"}, Xm(lb))
        Assert.Equal({Path.Combine(lj, "c.txt")}, Xm(Ck.frmzck.ListBox2))
    End Sub

    <Fact>
    Sub 下一步先查文件再查方式然后打开对应窗口()
        Dim lj = Xin("a.txt")
        Dim zck = Ck.frmzck
        ' With no files, the file check comes first, even though no mode is chosen either.
        Assert.Equal({"未添加文件！"}, Dd(DialogResult.OK, Sub() zck.xyb.PerformClick()))
        Xq(lj, "a.txt")
        Assert.Equal({"请选择修改方式！"}, Dd(DialogResult.OK, Sub() zck.xyb.PerformClick()))
        zck.xg.Checked = True
        ' Each mode opens its own window once the main window's checks pass.
        zck.xyb.PerformClick()
        Assert.True(Ck.frmxg.Visible)
        zck.tj.Checked = True
        zck.xyb.PerformClick()
        Assert.True(Ck.frmtj.Visible)
        zck.sc.Checked = True
        zck.xyb.PerformClick()
        Assert.True(Ck.frmsc.Visible)
    End Sub

    <Fact>
    Sub 说明和关于从菜单打开()
        Xin()
        Ck.frmzck.TSMItemsm.PerformClick()
        Assert.True(Ck.frmsm.Visible)
        Ck.frmzck.TSMItemabout.PerformClick()
        Assert.True(Ck.frmabout.Visible)
        ' The about label must contain the program assembly's version string.
        Assert.Contains(GetType(批量改文件名.frmabout).Assembly.GetName().Version.ToString(), Ck.frmabout.bb.Text)
    End Sub
End Class
