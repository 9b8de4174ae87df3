Public Class Greating

    Private Sub btnGreating_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGreating.Click
        tmrGreating.Start()
        FadingOut.Start()
        MainForm.WindowState = FormWindowState.Normal
    End Sub

    Private Sub DUDGreating_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUDGreating.SelectedItemChanged
        PBorder.Size = New Size(843, CInt(DUDGreating.SelectedItem))
    End Sub

    ''' <summary>
    ''' A user's close requests are refused, so the shrink timer's Dispose removes this screen. A
    ''' shutdown, log-off or exit request still closes it.
    ''' </summary>
    Private Sub Greating_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then e.Cancel = True
    End Sub

    Private Sub Greating_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each item is a panel height; selecting the last one, 618, starts the panel at full size.
        For i As Integer = 53 To 618
            DUDGreating.Items.Add(i.ToString)
        Next
        DUDGreating.SelectedIndex = DUDGreating.Items.Count - 1
    End Sub

    Private Sub tmrGreating_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrGreating.Tick
        Try
            ' Each tick shrinks the panel by six pixels. From index 565 it reaches index 1 after
            ' 94 ticks; the next step would go below -1, so it throws, and the catch ends the screen.
            If DUDGreating.SelectedIndex - 6 < -1 Then Throw New ArgumentOutOfRangeException("SelectedIndex")
            DUDGreating.SelectedIndex -= 6
            Me.Refresh()
        Catch ex As Exception
            tmrGreating.Stop()
            Me.Dispose()
            Me.Hide()
        End Try
    End Sub

    Private Sub FadingIN_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FadingIN.Tick
        Me.Refresh()
        Me.Opacity += 0.1
        If Me.Opacity >= 1 Then FadingIN.Stop()
    End Sub

    Private Sub FadingOut_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FadingOut.Tick
        Me.Opacity -= 0.1
        If Me.Opacity = 0 Then FadingOut.Stop()
    End Sub

    Private Sub PBorder_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBorder.Paint

    End Sub
End Class
