''' <summary>
''' Removes a typed piece of text from the name of each file queued on the main window, then empties
''' that queue.
''' </summary>
Public Class frmsc

    Private Sub fh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fh.Click
        ' Hides instead of closing, so the window keeps its typed text and the main window's lists
        ' stay as they are.
        Me.Hide()
    End Sub

    '确定
    Private Sub qd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qd.Click
        Dim strKzm, strNewfirstfilename, strFilename, strNewfilename As String
        Dim i, intCount As Integer
        ' ListBox1 的文件名与 ListBox2 的完整路径按序号一一对应。
        intCount = frmzck.ListBox1.Items.Count

        ' An upper bound of intCount gives one spare slot: CopyTo fills slots 0 to intCount-1, and
        ' the loop never reads the spare one.
        Dim aryNewName(intCount) As String
        Dim aryOldName(intCount) As String

        frmzck.ListBox1.Items.CopyTo(aryNewName, 0)
        frmzck.ListBox2.Items.CopyTo(aryOldName, 0)
        For i = 0 To intCount - 1
            ' Cutting the name's length off the full path keeps the folder part. For example,
            ' C:\d\tat.txt minus tat.txt gives C:\d\.
            strNewfirstfilename = Microsoft.VisualBasic.Left(aryOldName(i), Microsoft.VisualBasic.Len(aryOldName(i)) - Microsoft.VisualBasic.Len(aryNewName(i)))
            strFilename = System.IO.Path.GetFileNameWithoutExtension(aryNewName(i))
            strKzm = Microsoft.VisualBasic.Right(aryNewName(i), Microsoft.VisualBasic.Len(aryNewName(i)) - Microsoft.VisualBasic.Len(strFilename))
            ' 只删去不带扩展名的文件名中的字段，路径和扩展名不变。
            strNewfilename = strNewfirstfilename & Replace(strFilename, sczd.Text, "") & strKzm
            Microsoft.VisualBasic.Rename(aryOldName(i), strNewfilename)
        Next

        MsgBox("文件名修改成功！", MsgBoxStyle.OkOnly, "提示")

        Me.Hide()
        ' Clearing both lists only after every rename succeeds leaves the main window ready for a
        ' new batch.
        frmzck.ListBox1.Items.Clear()
        frmzck.ListBox2.Items.Clear()
    End Sub
End Class
