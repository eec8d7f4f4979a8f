''' <summary>
''' Renames a batch of files chosen on frmzck in one of three modes, picked by radio buttons: give
''' every file the extension typed in thzd, number the files 1, 2, 3 in list order, or replace the
''' text in xgzd with the text in thzd inside each name. File names come from frmzck.ListBox1 and
''' full paths from frmzck.ListBox2, paired by index, so both lists must hold the same count in the
''' same order. The three CheckedChanged handlers enable only the text boxes the chosen mode reads.
''' After a successful run the form hides and both lists are emptied.
''' </summary>
Public Class frmxg

    Private Sub fh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fh.Click
        ' Returns to frmzck without renaming, and the lists there keep their entries.
        Me.Hide()
        frmzck.Show()
    End Sub

    Private Sub qd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qd.Click
        '计算ListBox1项目数
        Dim i As Integer = frmzck.ListBox1.Items.Count '计算ListBox1项目数，赋予变量I
        Dim a As String '结果文件夹及文件名
        Dim n As String '文件所在路径
        Dim c As String '不带扩展名的文件名
        Dim d As String '扩展名
        ' An upper bound of i gives i+1 slots, one more than the items copied, so the loops stop
        ' at i-1.
        Dim CB1(i) As String '定义新数组CB1()
        Dim CB2(i) As String '定义新数组CB2()
        '将ListBox1、ListBox2各项目，复制到数组
        frmzck.ListBox1.Items.CopyTo(CB1, 0)
        frmzck.ListBox2.Items.CopyTo(CB2, 0)
        '--------根据设置选择修改文件名------------------------------------------------
        If xgkzm.Checked = True Then
            '修改文件的扩展名
            If Me.thzd.Text = "" Then
                Dim Doyou1 As String
                ' With an empty extension the new name ends in a bare dot, so "a.txt" becomes
                ' "a.".
                Doyou1 = MsgBox("未填写替换的扩展名，将导致文件缺乏扩展名！是否继续？", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "提示")
                If Doyou1 = vbCancel Then
                    Exit Sub
                End If
            End If
            For x As Integer = 0 To i - 1

                ' The folder is what remains after the file name's length is cut from the end of
                ' the full path, so each CB2 entry must end with its CB1 entry. For example,
                ' "C:\d\a.txt" minus "a.txt" gives "C:\d\", and with thzd set to "jpg" the new
                ' path is "C:\d\a.jpg".
                n = Microsoft.VisualBasic.Left(CB2(x), Len(CB2(x)) - Len(CB1(x))) '取得文件所在路径
                c = System.IO.Path.GetFileNameWithoutExtension(CB1(x))
                d = Me.thzd.Text '将替换的字段
                a = n + c + "." + d
                Rename(CB2(x), a)
            Next x
        ElseIf xxsz.Checked = True Then
            '修改文件名为序列排序
            For x As Integer = 0 To i - 1
                n = Microsoft.VisualBasic.Left(CB2(x), Len(CB2(x)) - Len(CB1(x))) '取得文件所在路径
                c = System.IO.Path.GetFileNameWithoutExtension(CB1(x))
                ' The characters after the base name include the dot, so "a.txt" gives ".txt", and
                ' the third file in the list becomes "3.txt" in its own folder.
                d = Microsoft.VisualBasic.Right(CB1(x), Len(CB1(x)) - Len(c)) '获得扩展名
                a = n + (x + 1).ToString + d
                Rename(CB2(x), a) '修改文件名
            Next x
        ElseIf zdyxg.Checked = True Then
            For x As Integer = 0 To i - 1
                c = System.IO.Path.GetFileNameWithoutExtension(CB2(x))
                Dim b As Boolean
                ' InStr returns a 1-based position or 0, and 0 converts to False, so b is False
                ' only when the search text is absent from the name.
                b = InStr(c, xgzd.Text)
                If b = False Then
                    Dim Doyou1 As String
                    Doyou1 = MsgBox("有文件未找到要修改的字段，是否继续？", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "提示")
                    ' OK skips checking the remaining files and renames all of them, while Cancel
                    ' leaves every file untouched.
                    If Doyou1 = vbOK Then
                        Exit For
                    Else
                        Exit Sub
                    End If
                End If
            Next x
            For x As Integer = 0 To i - 1
                n = Microsoft.VisualBasic.Left(CB2(x), Len(CB2(x)) - Len(CB1(x))) '取得文件所在路径
                c = System.IO.Path.GetFileNameWithoutExtension(CB1(x)) '取得不带扩展名文件名
                d = Microsoft.VisualBasic.Right(CB1(x), Len(CB1(x)) - Len(c)) '获得扩展名
                ' Only the base name is searched, never the extension, and every match is
                ' replaced, so "old_a_old.txt" with "old" to "new" gives "new_a_new.txt".
                a = n + Replace(c, xgzd.Text, thzd.Text) + d
                Rename(CB2(x), a)
            Next x
        Else
            MsgBox("请选择修改方式！", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
            ' With no mode chosen, nothing is renamed and the lists stay filled.
            Exit Sub
        End If
        MsgBox("文件名修改成功！", MsgBoxStyle.OkOnly, "提示")
        Me.Hide()
        frmzck.ListBox1.Items.Clear()
        frmzck.ListBox2.Items.Clear()
    End Sub

    Private Sub xxsz_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xxsz.CheckedChanged
        ' Numbering reads neither text box, so both are greyed and disabled. Unchecking does
        ' nothing here, because the newly checked option's handler sets the boxes.
        If xxsz.Checked = True Then
            Label1.ForeColor = System.Drawing.Color.DimGray
            With xgzd
                .BorderStyle = BorderStyle.FixedSingle
                .BackColor = Color.DimGray
                .Enabled = False
            End With
            Label2.ForeColor = System.Drawing.Color.DimGray
            With thzd
                .BorderStyle = BorderStyle.FixedSingle
                .BackColor = Color.DimGray
                .Enabled = False
            End With
        End If
    End Sub

    Private Sub xgkzm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xgkzm.CheckedChanged
        ' The new extension comes only from thzd, so the search box is disabled.
        If xgkzm.Checked = True Then
            Label1.ForeColor = System.Drawing.Color.DimGray
            With xgzd
                .BorderStyle = BorderStyle.FixedSingle
                .BackColor = Color.DimGray
                .Enabled = False
            End With
            Label2.ForeColor = System.Drawing.Color.Black
            With thzd
                .BorderStyle = BorderStyle.Fixed3D
                .BackColor = Color.White
                .Enabled = True
            End With
        End If
    End Sub

    Private Sub zdyxg_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zdyxg.CheckedChanged
        ' Find and replace reads both boxes, so both are enabled with their normal look.
        If zdyxg.Checked = True Then
            Label1.ForeColor = System.Drawing.Color.Black
            With xgzd
                .BorderStyle = BorderStyle.Fixed3D
                .BackColor = Color.White
                .Enabled = True
            End With
            Label2.ForeColor = System.Drawing.Color.Black
            With thzd
                .BorderStyle = BorderStyle.Fixed3D
                .BackColor = Color.White
                .Enabled = True
            End With
        End If
    End Sub
End Class
