''' <summary>
''' Checks, with one picture laid out under Nokia/N95, that the full-screen button opens no
''' FullScreen form while no model and no list item are chosen, even after a hover on the preview
''' box. Once N95 and its first item are selected, the FullScreen form shows that picture by its
''' full path under the program folder. Its three buttons then switch the size mode to stretch,
''' center and zoom in turn.
''' </summary>
Public Class FullScreenTests

    <Fact>
    Public Sub OpensOnlyOnAPreviewedPictureAndItsButtonsSetTheSizeMode()
        Run({"Nokia/N95/Mic Fault.png"},
            Sub(form)
                form.btn_nokia.PerformClick()
                Raise(form.PBNokia, "MouseHover", EventArgs.Empty)
                form.btnFSNokia.PerformClick()
                Assert.Empty(Application.OpenForms.OfType(Of FullScreen)())
                form.CBSelModNokia.SelectedItem = "N95"
                form.lstbNokia.SelectedIndex = 0
                form.btnFSNokia.PerformClick()
                Dim screen = Forms.FullScreen
                Assert.True(screen.Visible)
                Assert.Equal(IO.Path.Combine(Guides, "Nokia", "N95", "Mic Fault.png"), screen.pbfs.ImageLocation)
                screen.btnStr.PerformClick()
                Assert.Equal(PictureBoxSizeMode.StretchImage, screen.pbfs.SizeMode)
                screen.btncenter.PerformClick()
                Assert.Equal(PictureBoxSizeMode.CenterImage, screen.pbfs.SizeMode)
                screen.btnos.PerformClick()
                Assert.Equal(PictureBoxSizeMode.Zoom, screen.pbfs.SizeMode)
            End Sub)
    End Sub

End Class
