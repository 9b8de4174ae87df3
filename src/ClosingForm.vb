Public Class ClosingForm

    Private Sub tmrClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrClose.Tick

        Me.Refresh()
        ' At 0.01 per 70 ms tick, a full fade takes about 100 ticks, roughly seven seconds.
        Me.Opacity = Me.Opacity - 0.01
        If Me.Opacity = 0 Then
            Me.Dispose()
            FullScreen.Dispose()
            MainForm.Dispose()
            MainForm.Close()
        End If

    End Sub

    Private Sub ClosingForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A user's close is cancelled; this form goes away through Dispose once fully faded, or
        ' with a shutdown, log-off or exit request.
        If e.CloseReason = CloseReason.UserClosing Then e.Cancel = True
    End Sub

    Private Sub ClosingForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.tmrClose.Start()
    End Sub
End Class
