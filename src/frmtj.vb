''' <summary>
''' Renames a set of files by splicing the text of xgzd into each name, then clears the pending
''' lists. The qd handler reads names from frmzck.ListBox1 and matching full paths from
''' frmzck.ListBox2 by index. The checked option among zq, zh and zj picks where the text goes:
''' before the name, before the extension, or between the texts of qzd and hzd. The option and load
''' handlers only toggle whether qzd and hzd are usable, and only the middle option uses them.
''' </summary>
Public Class frmtj

    ''' <summary>
    ''' Only hides the form, so the typed texts and the chosen option remain when it is shown again.
    ''' </summary>
    Private Sub fh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fh.Click
        Me.Hide()
    End Sub

    '确定
    Private Sub qd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qd.Click
        Dim strKzm, strNewfirstfilename, strFilename, strNewfilename As String
        Dim i, intCount As Integer
        ' The two lists are used as parallel arrays: entry i of ListBox2 must be the full path
        ' that ends with entry i of ListBox1.
        intCount = frmzck.ListBox1.Items.Count

        ' VB array bounds are inclusive, so each array has intCount + 1 slots, of which only the
        ' first intCount are used.
        Dim aryNewName(intCount) As String
        Dim aryOldName(intCount) As String

        frmzck.ListBox1.Items.CopyTo(aryNewName, 0)
        frmzck.ListBox2.Items.CopyTo(aryOldName, 0)
        If zq.Checked = True Then
            For i = 0 To intCount - 1
                strNewfirstfilename = Microsoft.VisualBasic.Left(aryOldName(i), Microsoft.VisualBasic.Len(aryOldName(i)) - Microsoft.VisualBasic.Len(aryNewName(i)))
                ' With xgzd holding new_, C:\a\b.txt is renamed to C:\a\new_b.txt.
                strNewfilename = strNewfirstfilename & xgzd.Text & aryNewName(i)
                Microsoft.VisualBasic.Rename(aryOldName(i), strNewfilename)
            Next
        ElseIf zh.Checked = True Then
            For i = 0 To intCount - 1
                strNewfirstfilename = Microsoft.VisualBasic.Left(aryOldName(i), Microsoft.VisualBasic.Len(aryOldName(i)) - Microsoft.VisualBasic.Len(aryNewName(i)))
                strFilename = System.IO.Path.GetFileNameWithoutExtension(aryNewName(i))
                ' The extension is whatever follows the stem, so b.txt gives stem b and strKzm
                ' .txt; a name without an extension gives an empty strKzm and the text is appended
                ' at the end.
                strKzm = Microsoft.VisualBasic.Right(aryNewName(i), Microsoft.VisualBasic.Len(aryNewName(i)) - Microsoft.VisualBasic.Len(strFilename))
                strNewfilename = strNewfirstfilename & strFilename & xgzd.Text & strKzm
                Microsoft.VisualBasic.Rename(aryOldName(i), strNewfilename)
            Next
        ElseIf zj.Checked = True Then
            For i = 0 To intCount - 1
                strNewfirstfilename = Microsoft.VisualBasic.Left(aryOldName(i), Microsoft.VisualBasic.Len(aryOldName(i)) - Microsoft.VisualBasic.Len(aryNewName(i)))
                strFilename = System.IO.Path.GetFileNameWithoutExtension(aryNewName(i))
                strKzm = Microsoft.VisualBasic.Right(aryNewName(i), Microsoft.VisualBasic.Len(aryNewName(i)) - Microsoft.VisualBasic.Len(strFilename))
                ' Inserts the text between each adjacent pair of the two marker texts in the stem,
                ' e.g. stem a12b with markers 1 and 2 and text X becomes a1X2b; a stem without
                ' that pair keeps its name.
                strNewfilename = strNewfirstfilename & Replace(strFilename, qzd.Text & hzd.Text, _
                                                               qzd.Text & xgzd.Text & hzd.Text) & strKzm
                Microsoft.VisualBasic.Rename(aryOldName(i), strNewfilename)
            Next
        Else
            ' With no option checked, no file is renamed and both lists are kept.
            MsgBox("请选择修改方式！", MsgBoxStyle.Information, "提示")
            Exit Sub
        End If


        MsgBox("文件名修改成功！", MsgBoxStyle.OkOnly, "提示")

        Me.Hide()
        ' Clearing is reached only if every Rename returned; an exception stops the loop first,
        ' leaving both lists filled though earlier files are already renamed.
        frmzck.ListBox1.Items.Clear()
        frmzck.ListBox2.Items.Clear()
    End Sub
    '选择最前
    Private Sub zq_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles zq.CheckedChanged
        ' Front placement ignores the markers, so both marker boxes are greyed out and disabled.
        If zq.Checked = True Then
            Label2.ForeColor = Color.DimGray
            With qzd
                .BorderStyle = BorderStyle.FixedSingle
                .BackColor = Color.DimGray
                .Enabled = False
            End With
            Label3.ForeColor = Color.DimGray
            With hzd
                .BorderStyle = BorderStyle.FixedSingle
                .BackColor = Color.DimGray
                .Enabled = False
            End With
        End If
    End Sub
    '选择最后
    Private Sub zh_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles zh.CheckedChanged
        ' End placement also ignores the markers, so the boxes get the same disabled look.
        If zh.Checked = True Then
            Label2.ForeColor = Color.DimGray
            With qzd
                .BorderStyle = BorderStyle.FixedSingle
                .BackColor = Color.DimGray
                .Enabled = False
            End With
            Label3.ForeColor = Color.DimGray
            With hzd
                .BorderStyle = BorderStyle.FixedSingle
                .BackColor = Color.DimGray
                .Enabled = False
            End With
        End If
    End Sub
    '选择中间
    Private Sub zj_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles zj.CheckedChanged
        ' Only the middle placement reads qzd and hzd, so they are re-enabled with their normal
        ' look.
        If zj.Checked = True Then
            Label2.ForeColor = Color.Black
            With qzd
                .BorderStyle = BorderStyle.Fixed3D
                .BackColor = Color.White
                .Enabled = True
            End With
            Label3.ForeColor = Color.Black
            With hzd
                .BorderStyle = BorderStyle.Fixed3D
                .BackColor = Color.White
                .Enabled = True
            End With
        End If
    End Sub

    ''' <summary>
    ''' Starts with the marker boxes disabled, the state the front and end options expect.
    ''' </summary>
    Private Sub frmtj_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.ForeColor = Color.DimGray
        With qzd
            .BorderStyle = BorderStyle.FixedSingle
            .BackColor = Color.DimGray
            .Enabled = False
        End With
        Label3.ForeColor = Color.DimGray
        With hzd
            .BorderStyle = BorderStyle.FixedSingle
            .BackColor = Color.DimGray
            .Enabled = False
        End With
    End Sub
End Class
