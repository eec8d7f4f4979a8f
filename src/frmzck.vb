''' <summary>
''' Builds a list of chosen files and opens one of three follow-up forms depending on the selected
''' option. Files come in through the open-file dialog or by dropping them on either list box, and
''' both paths feed tjlb. tjlb keeps ListBox1 (bare names) and ListBox2 (full paths) row-aligned, so
''' row n is the same file in both. Removal and the right-click menu depend on that alignment. The
''' counter i records whether the placeholder rows have been cleared yet.
''' </summary>
Public Class frmzck
    Private Structure OpenFile
        Dim filename As String
        Dim filenames As String
    End Structure
    ''' <summary>
    ''' Counts completed file picks and drops; zero means both lists still hold their placeholder rows.
    ''' </summary>
    Dim i As Integer = 0
    Private Sub xyb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xyb.Click
        ' The empty check must come first, because Items(0) on the next branch would fail on an
        ' empty list.
        If ListBox1.Items.Count = 0 Then
            MsgBox("未添加文件！", MsgBoxStyle.Information, "提示")
        ElseIf ListBox1.Items(0) = "添加文件..." Then
            MsgBox("未添加文件！", MsgBoxStyle.Information, "提示")
        ElseIf tj.Checked = True Then
            frmtj.Show()
            frmtj.TopMost = True
        ElseIf xg.Checked = True Then
            frmxg.Show()
            frmxg.TopMost = True
        ElseIf sc.Checked = True Then
            frmsc.Show()
            frmsc.TopMost = True
        Else
            MsgBox("请选择修改方式！", MsgBoxStyle.Information, "提示")
        End If
    End Sub

    Private Sub TSMItemabout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMItemabout.Click
        frmabout.Show()
        frmabout.TopMost = True
    End Sub

    Private Sub tjwj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tjwj.Click
        ' The chosen files are handled in the FileOk handler, not from ShowDialog's return value.
        OpenFileDialog1.Filter = "所有文件|*.*"
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Dim a() As String
        Dim b() As String
        ' SafeFileNames and FileNames list the same files in the same order, matching the
        ' name/path pair DragDrop builds.
        a = OpenFileDialog1.SafeFileNames
        b = OpenFileDialog1.FileNames
        tjlb(a, b)
    End Sub

    Private Sub ListBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBox1.DragEnter, ListBox2.DragEnter
        ' Only file drops get the Copy effect; anything else keeps the default None, so DragDrop
        ' never fires for it.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub ListBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBox1.DragDrop, ListBox2.DragDrop
        Dim b() As String = e.Data.GetData(DataFormats.FileDrop)
        ' Names are derived from the dropped paths, e.g. "C:\docs\a.txt" gives "a.txt".
        Dim a(b.Length - 1) As String
        For n As Integer = 0 To b.Length - 1
            a(n) = System.IO.Path.GetFileName(b(n))
        Next
        tjlb(a, b)
    End Sub

    ''' <summary>
    ''' 把文件加入列表：a 为文件名，b 为完整路径；选取和拖放都由此加入。
    ''' </summary>
    Private Sub tjlb(ByVal a() As String, ByVal b() As String)
        ' Clears the placeholder rows on the first add only; i is never decreased, so later
        ' removals don't trigger this again.
        If i = 0 Then
            ListBox1.Items.Clear()
            ListBox2.Items.Clear()
        End If
        Dim x As String
        Dim y As String

        ' ListBox1 holds bare names and warns on a repeated name; ListBox2 holds full paths and
        ' takes a path only when its name was just added to the same row of ListBox1.
        For Each x In a
            If ListBox1.Items.Contains(x) = True Then
                MsgBox("已有文件" & x & "在列表中！")
            Else
                ListBox1.Items.Add(x)
            End If
        Next
        For Each y In b
            ' A path is added only if its name sits at the next free ListBox2 row. Example: a new
            ' "a.txt" at row 0 with ListBox2 empty matches index 0 = count 0. A later "D:\y\a.txt"
            ' still finds index 0 while count is 1, so it is skipped.
            If Not ListBox2.Items.Contains(y) = True And ListBox1.Items.IndexOf(System.IO.Path.GetFileName(y)) = ListBox2.Items.Count Then
                ListBox2.Items.Add(y)
            End If
        Next
        i = i + 1
    End Sub

    Private Sub TSMItemyc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMItemyc.Click
        Dim ide As Integer
        ide = ListBox1.SelectedIndex
        ' SelectedIndex is -1 when nothing is selected; the same index is removed from both lists.
        If ide <> -1 Then
            ListBox1.Items.RemoveAt(ide)
            ListBox2.Items.RemoveAt(ide)
        End If
    End Sub

    Private Sub ListBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDown, ListBox2.MouseDown
        ' Any non-right button detaches the menu so it won't pop up.
        If e.Button = MouseButtons.Right Then
            Dim ide As Integer
            ide = CType(sender, ListBox).IndexFromPoint(e.X, e.Y) ' 捕获鼠标点击的分行索引。符合要求返回行索引到 ide 中，
            If ide <> -1 Then ' 如果 ide 不等于 -1，显示快捷菜单
                ' Selects the row under the right-click in ListBox1, whose selection the remove
                ' item acts on; row n is the same file in both lists.
                ListBox1.SelectedIndex = ide
                CType(sender, ListBox).ContextMenuStrip = ContextMenuStrip1 ' 给 ListBox 附加一个快捷菜单
            Else ' 否则就不放置快捷菜单
                CType(sender, ListBox).ContextMenuStrip = Nothing
            End If
        Else
            CType(sender, ListBox).ContextMenuStrip = Nothing
        End If
    End Sub

    Private Sub xslj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xslj.Click
        ' The button's caption holds the toggle state; exactly one list is visible after each
        ' click.
        If xslj.Text = "取消路径显示" Then
            ListBox2.Visible = False
            ListBox1.Visible = True
            xslj.Text = "显示完整路径"
        Else
            ListBox2.Visible = True
            ListBox1.Visible = False
            xslj.Text = "取消路径显示"
        End If
    End Sub

    Private Sub TSMItemsm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMItemsm.Click
        frmsm.Show()
        frmsm.TopMost = True
    End Sub

    Private Sub frmzck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without AllowDrop, the DragEnter and DragDrop handlers never run.
        ListBox1.AllowDrop = True
        ListBox2.AllowDrop = True
    End Sub

End Class
