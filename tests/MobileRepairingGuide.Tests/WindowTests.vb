''' <summary>
''' Tests the main window's own behaviour, each test on a freshly shown main form with empty brand
''' folders. A mouse down at (10,10) on the top border, then a move to (40,30), shifts the form by
''' (30,20). After the button is released, further moves leave the form where it is. The close
''' button hides the main form, shows ClosingForm, and the main form is disposed within thirty
''' seconds of pumped messages. A plain Close call leaves the form visible, yet an exit request is
''' not cancelled and disposes every form. The Greating button sets the main form to Normal, and the
''' splash is disposed within ten seconds.
''' </summary>
Public Class WindowTests

    <Fact>
    Public Sub DraggingTheTopBorderMovesTheWindowUntilRelease()
        Run({}, Sub(form)
                    form.WindowState = FormWindowState.Normal
                    Dim start = form.Location
                    Raise(form.PBorder, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
                    Raise(form.PBorder, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 40, 30, 0))
                    Dim moved = New Point(start.X + 30, start.Y + 20)
                    Assert.Equal(moved, form.Location)
                    Raise(form.PBorder, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 40, 30, 0))
                    Raise(form.PBorder, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 90, 70, 0))
                    Assert.Equal(moved, form.Location)
                End Sub)
    End Sub

    <Fact>
    Public Sub CloseShowsTheFadingThanksAndDisposesTheMainWindowAtItsEnd()
        Run({}, Sub(form)
                    form.closebtn.PerformClick()
                    Assert.True(Forms.ClosingForm.Visible)
                    Assert.False(form.Visible)
                    Assert.True(Pump(Function() form.IsDisposed, 30))
                End Sub)
    End Sub

    <Fact>
    Public Sub OnlyTheUsersCloseIsRefusedAndAnExitRequestClosesEveryWindow()
        Run({}, Sub(form)
                    form.Close()
                    Assert.True(form.Visible)
                    Dim request As New ComponentModel.CancelEventArgs()
                    Application.Exit(request)
                    Assert.False(request.Cancel)
                    Assert.True(form.IsDisposed)
                    Assert.Empty(Application.OpenForms)
                End Sub)
    End Sub

    <Fact>
    Public Sub EnterShrinksTheSplashAwayAndDisposesIt()
        Run({}, Sub(form)
                    Dim splash = Forms.Greating
                    Assert.True(splash.Visible)
                    splash.btnGreating.PerformClick()
                    Assert.Equal(FormWindowState.Normal, form.WindowState)
                    Assert.True(Pump(Function() splash.IsDisposed))
                End Sub)
    End Sub

End Class
