Public Class FullScreen

    ''' <summary>
    ''' A user's close request is cancelled, so the user closes this window through the FSClose
    ''' button. A shutdown, log-off or exit request still closes it.
    ''' </summary>
    Private Sub FullScreen_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then e.Cancel = True
    End Sub

    Private Sub FullScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A path that cannot be loaded shows the ErrorImage set in the designer instead.
        pbfs.ImageLocation = MainForm.lblFS.Text
    End Sub

    Private Sub btncenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncenter.Click
        pbfs.SizeMode = PictureBoxSizeMode.CenterImage
    End Sub

    Private Sub btnStr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStr.Click
        pbfs.SizeMode = PictureBoxSizeMode.StretchImage
    End Sub

    Private Sub FSClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSClose.Click
        Me.Refresh()
        Me.Dispose()
        Me.Hide()
    End Sub

    Private Sub btnos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnos.Click
        ' Zoom fits the whole picture while keeping its aspect ratio.
        pbfs.SizeMode = PictureBoxSizeMode.Zoom

    End Sub
End Class
