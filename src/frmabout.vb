''' <summary>
''' Puts the application's version into the label when the window loads, and the confirm button
''' closes the window.
''' </summary>
Public Class frmabout

    Private Sub frmabout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bb.Text = "版本：" & My.Application.Info.Version.ToString
    End Sub

    Private Sub qd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qd.Click
        Me.Close()
    End Sub
End Class
