''' <summary>
''' Hosts WebBrowser1 behind navigation buttons, an address box (cbn, used by Button5) and two combo
''' boxes whose selection navigates at once. Panel1 is a collapsible pane: Button1 hides it and
''' shows Button2, Button2 reverses that, and every navigation start also hides it. On load the
''' start address is taken from MainForm's Label16, and closebtn is the window's own way to close.
''' </summary>
Public Class Browser
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        WebBrowser1.Navigate(cbn.Text)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        WebBrowser1.Navigate("www.homepage.example")
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        ' Picking an entry navigates immediately, without Button5.
        WebBrowser1.Navigate(ComboBox7.SelectedItem.ToString)
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        WebBrowser1.Navigate(ComboBox8.SelectedItem.ToString)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Same hidden state that WebBrowser1_Navigating sets; Button2 is the only way back to the
        ' open pane.
        Panel1.Visible = False
        Button2.Visible = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Panel1.Visible = True
        Button2.Visible = False
    End Sub

    Private Sub closebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebtn.Click
        ' Close would raise FormClosing with UserClosing and be cancelled there, so the form is
        ' disposed instead.
        Me.Dispose()
        Me.Hide()
    End Sub

    Private Sub Browser_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Every close request by the user is cancelled, so the window never closes through the
        ' usual routes such as Alt+F4; closebtn disposes it instead. A shutdown, log-off or exit
        ' request still closes it.
        If e.CloseReason = CloseReason.UserClosing Then e.Cancel = True
    End Sub

    Private Sub WebBrowser1_Navigating(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating
        ' Runs for every navigation, whether from buttons, combo boxes, load or links, so the pane
        ' collapses whenever a page starts loading.
        Panel1.Visible = False
        Button2.Visible = True
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Browser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The start address is whatever Label16 on MainForm's default instance shows at the moment
        ' this form loads.
        WebBrowser1.Navigate(My.Forms.MainForm.Label16.Text)
    End Sub
End Class
