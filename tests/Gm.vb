''' <summary>添加字段、修改字段、删除字段三个窗口对真实文件的改名。</summary>
Public Class Gm

    ''' <summary>新开主窗口，选取 lj 中的文件，选定修改方式后点击 下一步。</summary>
    Private Function Dk(ByVal fs As String, ByVal ParamArray wj() As String) As String
        ' Builds the files in a fresh temp folder, reopens the main window and adds the files
        ' through its file dialog.
        Dim lj = Xin(wj)
        Xq(lj, wj)
        ' fs is the name of the main window's radio button for the mode: tj adds, xg modifies and
        ' sc deletes.
        CType(Ck.frmzck.Controls(fs), RadioButton).Checked = True
        Ck.frmzck.xyb.PerformClick()
        Return lj
    End Function

    <Fact>
    Sub 添加字段在最前最后和中间插入()
        Dim lj = Dk("tj", "ab.txt", "cd.txt")
        Ck.frmtj.zq.Checked = True
        Ck.frmtj.xgzd.Text = "X"
        ' Exactly one message box appears and is answered with OK. The window then hides and both
        ' main lists are cleared.
        Assert.Equal({"文件名修改成功！"}, Dd(DialogResult.OK, Sub() Ck.frmtj.qd.PerformClick()))
        Assert.Equal({"Xab.txt", "Xcd.txt"}, Wjm(lj))
        Assert.False(Ck.frmtj.Visible)
        Assert.Empty(Xm(Ck.frmzck.ListBox1))
        Assert.Empty(Xm(Ck.frmzck.ListBox2))

        lj = Dk("tj", "ab.txt")
        Ck.frmtj.zh.Checked = True
        Ck.frmtj.xgzd.Text = "X"
        Dd(DialogResult.OK, Sub() Ck.frmtj.qd.PerformClick())
        Assert.Equal({"abX.txt"}, Wjm(lj))

        ' 没有前后字段的文件名不变。
        lj = Dk("tj", "ab.txt", "cd.txt")
        ' zj inserts xgzd between qzd and hzd. ab has a then b, so it becomes aXb, while cd has
        ' neither and stays as it is.
        Ck.frmtj.zj.Checked = True
        Ck.frmtj.qzd.Text = "a"
        Ck.frmtj.hzd.Text = "b"
        Ck.frmtj.xgzd.Text = "X"
        Assert.Equal({"文件名修改成功！"}, Dd(DialogResult.OK, Sub() Ck.frmtj.qd.PerformClick()))
        Assert.Equal({"aXb.txt", "cd.txt"}, Wjm(lj))
    End Sub

    <Fact>
    Sub 添加字段未选方式时提示且不改名()
        Dim lj = Dk("tj", "ab.txt")
        Ck.frmtj.xgzd.Text = "X"
        Assert.Equal({"请选择修改方式！"}, Dd(DialogResult.OK, Sub() Ck.frmtj.qd.PerformClick()))
        Assert.Equal({"ab.txt"}, Wjm(lj))
        Assert.Equal({"ab.txt"}, Xm(Ck.frmzck.ListBox1))
    End Sub

    <Fact>
    Sub 修改字段按列表顺序改为数字()
        ' Numbering follows list order, not name order. b.txt was added first, so it becomes
        ' 1.txt, and each file keeps its extension.
        Dim lj = Dk("xg", "b.txt", "a.doc")
        Ck.frmxg.xxsz.Checked = True
        Assert.Equal({"文件名修改成功！"}, Dd(DialogResult.OK, Sub() Ck.frmxg.qd.PerformClick()))
        Assert.Equal({"1.txt", "2.doc"}, Wjm(lj))
        Assert.Empty(Xm(Ck.frmzck.ListBox1))
    End Sub

    <Fact>
    Sub 修改字段改扩展名且空扩展名可取消()
        Dim lj = Dk("xg", "a.txt")
        Ck.frmxg.xgkzm.Checked = True
        ' With thzd empty the window warns first, and Cancel leaves a.txt as it is.
        Assert.Equal({"未填写替换的扩展名，将导致文件缺乏扩展名！是否继续？"}, Dd(DialogResult.Cancel, Sub() Ck.frmxg.qd.PerformClick()))
        Assert.Equal({"a.txt"}, Wjm(lj))

        Ck.frmxg.thzd.Text = "md"
        Dd(DialogResult.OK, Sub() Ck.frmxg.qd.PerformClick())
        Assert.Equal({"a.md"}, Wjm(lj))
    End Sub

    <Fact>
    Sub 修改字段替换文字且缺字段时询问()
        Dim lj = Dk("xg", "xa.txt", "b.txt")
        Ck.frmxg.zdyxg.Checked = True
        Ck.frmxg.xgzd.Text = "x"
        Ck.frmxg.thzd.Text = "y"
        ' b.txt lacks x, so the window asks before renaming, and Cancel leaves both files
        ' unchanged.
        Assert.Equal({"有文件未找到要修改的字段，是否继续？"}, Dd(DialogResult.Cancel, Sub() Ck.frmxg.qd.PerformClick()))
        Assert.Equal({"b.txt", "xa.txt"}, Wjm(lj))

        ' The window is still open, so a second click asks again. This time OK renames xa.txt to
        ' ya.txt.
        Assert.Equal({"有文件未找到要修改的字段，是否继续？", "文件名修改成功！"}, Dd(DialogResult.OK, Sub() Ck.frmxg.qd.PerformClick()))
        Assert.Equal({"b.txt", "ya.txt"}, Wjm(lj))
    End Sub

    <Fact>
    Sub 修改字段未选方式时提示且返回回到主窗口()
        Dim lj = Dk("xg", "a.txt")
        Assert.Equal({"请选择修改方式！"}, Dd(DialogResult.OK, Sub() Ck.frmxg.qd.PerformClick()))
        Assert.Equal({"a.txt"}, Wjm(lj))

        ' The return button hides this window, and the main window must be neither disposed nor
        ' emptied.
        Ck.frmxg.fh.PerformClick()
        Assert.False(Ck.frmxg.Visible)
        Assert.False(Ck.frmzck.IsDisposed)
        Assert.True(Ck.frmzck.Visible)
        Assert.Equal({"a.txt"}, Xm(Ck.frmzck.ListBox1))
    End Sub

    <Fact>
    Sub 删除字段去掉文件名中的文字而保留路径和扩展名()
        ' Each t is removed from the name part only: tat gives a, .txt stays, and b.txt keeps its
        ' name.
        Dim lj = Dk("sc", "tat.txt", "b.txt")
        Ck.frmsc.sczd.Text = "t"
        Assert.Equal({"文件名修改成功！"}, Dd(DialogResult.OK, Sub() Ck.frmsc.qd.PerformClick()))
        Assert.Equal({"a.txt", "b.txt"}, Wjm(lj))
        Assert.False(Ck.frmsc.Visible)
        Assert.Empty(Xm(Ck.frmzck.ListBox1))
    End Sub
End Class
