' Event handlers for the form's four image-list regions, their hover-revealed buttons, window
' dragging and fade-in, an embedded browser and a media player. Each region follows one path: a
' list selection or click builds a full path from a base folder field, the model combo's item and
' the list item. It then either loads that path into the region's picture box or opens it with its
' associated program, and records it in lblFS. lblFS is shared by every region, so each
' full-screen button acts on whichever path any region stored last and does nothing while it is
' empty. User closes are blocked and routed through closebtn, and a drag flag set on mouse down
' and cleared on mouse up lets PBorder and pbSidePanel move the window.
Partial Public Class MainForm

#Region "Sony"
    Private Sub lstbSony_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstbSony.MouseDoubleClick
        ' If no model is chosen or no image is selected, SelectedItem is Nothing and ToString
        ' throws. The empty Catch drops that, so the handler then only refreshes the picture box.
        ' A file that can't be opened shows the system's reason instead.
        Try
            ' The model folder path is rebuilt on every call and kept in the region's onlyfilerun
            ' field, even when the Select All branch ignores it. Nothing is inserted between the
            ' parts except the trailing separator. Example: with a base field of C:\Pics\ and
            ' model X1, the field becomes C:\Pics\X1\ and item a.jpg resolves to C:\Pics\X1\a.jpg;
            ' a base without its own trailing separator would give C:\PicsX1\.
            onlyfilerunSony = ModselSony + CBSelModSony.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            ' With Select All chosen, the list item is appended straight to the base folder and
            ' the model folder is left out, so the item text has to be a path relative to that
            ' base.
            If CBSelModSony.SelectedItem.ToString = "Select All" Then
                ' Process.Start with a file path asks the shell to open it with the program
                ' associated with its extension.
                Process.Start(ModselSony + lstbSony.SelectedItem.ToString)
                ' lblFS is set only after Process.Start returns, so a start that throws leaves the
                ' label holding the earlier path.
                lblFS.Text = ModselSony + lstbSony.SelectedItem.ToString
            Else
                Process.Start(onlyfilerunSony + lstbSony.SelectedItem.ToString)
                lblFS.Text = onlyfilerunSony + lstbSony.SelectedItem.ToString
            End If
        Catch ex As System.ComponentModel.Win32Exception
            MsgBox(ex.Message)
        Catch ex As Exception

        End Try
        PBSony.Refresh()
    End Sub

    ''' <summary>
    ''' Builds the same path as the double-click handler but previews it in the picture box instead
    ''' of opening it. Every exception is swallowed, so a press with no model or no list item
    ''' selected changes nothing but the refresh.
    ''' </summary>
    Private Sub lstbSony_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstbSony.MouseDown
        Try
            onlyfilerunSony = ModselSony + CBSelModSony.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            If CBSelModSony.SelectedItem.ToString = "Select All" Then
                ' ImageLocation hands loading of the file to the PictureBox; the label gets the
                ' same full path for the full-screen button.
                PBSony.ImageLocation = ModselSony + lstbSony.SelectedItem.ToString
                lblFS.Text = ModselSony + lstbSony.SelectedItem.ToString
            Else
                PBSony.ImageLocation = onlyfilerunSony + lstbSony.SelectedItem.ToString
                lblFS.Text = onlyfilerunSony + lstbSony.SelectedItem.ToString
            End If
        Catch ex As Exception

        End Try
        PBSony.Refresh()
    End Sub

    ''' <summary>
    ''' The sound plays before the Try, so it plays even when no path can be built. This event also
    ''' fires for selection changes made with the keyboard, so arrow keys preview images as well.
    ''' </summary>
    Private Sub lstbSony_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstbSony.SelectedIndexChanged
        startplay.Play()
        Try
            onlyfilerunSony = ModselSony + CBSelModSony.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            If CBSelModSony.SelectedItem.ToString = "Select All" Then
                PBSony.ImageLocation = ModselSony + lstbSony.SelectedItem.ToString
                lblFS.Text = ModselSony + lstbSony.SelectedItem.ToString
            Else
                PBSony.ImageLocation = onlyfilerunSony + lstbSony.SelectedItem.ToString
                lblFS.Text = onlyfilerunSony + lstbSony.SelectedItem.ToString
            End If
        Catch ex As Exception
        End Try
        PBSony.Refresh()
    End Sub
    ''' <summary>
    ''' Opens the same path as a double-click but leaves lblFS untouched, so the full-screen button
    ''' keeps using the path from the last preview or double-click.
    ''' </summary>
    Private Sub btnOISony_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOISony.Click
        Try
            onlyfilerunSony = ModselSony + CBSelModSony.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            If CBSelModSony.SelectedItem.ToString = "Select All" Then
                Process.Start(ModselSony + lstbSony.SelectedItem.ToString)
            Else
                Process.Start(onlyfilerunSony + lstbSony.SelectedItem.ToString)
            End If
        Catch ex As System.ComponentModel.Win32Exception
            MsgBox(ex.Message)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The sound plays before the check, so a click with nothing recorded still makes it. Any
    ''' region can have filled lblFS, not only this one.
    ''' </summary>
    Private Sub btnFSSony_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFSSony.Click
        dingplay.Play()
        If lblFS.Text = "" Then
            Exit Sub
        Else
            ' Shows the FullScreen form non-modally; this form stays open behind it.
            FullScreen.Show()
        End If
    End Sub

#End Region

#Region "Samsung"
    ''' <summary>
    ''' Same steps as the first region's double-click handler, using this region's base folder
    ''' field, model combo, list box and picture box.
    ''' </summary>
    Private Sub lstbSamsung_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstbSamsung.MouseDoubleClick
        Try
            onlyfilerunSam = ModselSam + CBSelModSam.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            If CBSelModSam.SelectedItem.ToString = "Select All" Then
                Process.Start(ModselSam + lstbSamsung.SelectedItem.ToString)
                lblFS.Text = ModselSam + lstbSamsung.SelectedItem.ToString
            Else
                Process.Start(onlyfilerunSam + lstbSamsung.SelectedItem.ToString)
                lblFS.Text = onlyfilerunSam + lstbSamsung.SelectedItem.ToString
            End If
        Catch ex As System.ComponentModel.Win32Exception
            MsgBox(ex.Message)
        Catch ex As Exception
        End Try
        PBSam.Refresh()
    End Sub

    ''' <summary>
    ''' Preview on mouse press, built the same way as the double-click path; failures are dropped
    ''' silently.
    ''' </summary>
    Private Sub lstbSamsung_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstbSamsung.MouseDown
        Try
            onlyfilerunSam = ModselSam + CBSelModSam.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            If CBSelModSam.SelectedItem.ToString = "Select All" Then
                PBSam.ImageLocation = ModselSam + lstbSamsung.SelectedItem.ToString
                lblFS.Text = ModselSam + lstbSamsung.SelectedItem.ToString
            Else
                PBSam.ImageLocation = onlyfilerunSam + lstbSamsung.SelectedItem.ToString
                lblFS.Text = onlyfilerunSam + lstbSamsung.SelectedItem.ToString
            End If
        Catch ex As Exception

        End Try
        PBSam.Refresh()
    End Sub

    ''' <summary>
    ''' Plays the start sound, then previews the newly selected item; also reached through keyboard
    ''' selection.
    ''' </summary>
    Private Sub lstbSamsung_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstbSamsung.SelectedIndexChanged
        startplay.Play()
        Try
            onlyfilerunSam = ModselSam + CBSelModSam.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            If CBSelModSam.SelectedItem.ToString = "Select All" Then
                PBSam.ImageLocation = ModselSam + lstbSamsung.SelectedItem.ToString
                lblFS.Text = ModselSam + lstbSamsung.SelectedItem.ToString
            Else
                PBSam.ImageLocation = onlyfilerunSam + lstbSamsung.SelectedItem.ToString
                lblFS.Text = onlyfilerunSam + lstbSamsung.SelectedItem.ToString
            End If
        Catch ex As Exception
        End Try
        PBSam.Refresh()
    End Sub

    ''' <summary>
    ''' Opens the file externally without recording it in lblFS; only a missing file association or
    ''' unopenable file reaches the message box.
    ''' </summary>
    Private Sub btnOISam_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOISam.Click
        startplay.Play()
        Try
            onlyfilerunSam = ModselSam + CBSelModSam.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            If CBSelModSam.SelectedItem.ToString = "Select All" Then
                Process.Start(ModselSam + lstbSamsung.SelectedItem.ToString)
            Else
                Process.Start(onlyfilerunSam + lstbSamsung.SelectedItem.ToString)
            End If
        Catch ex As System.ComponentModel.Win32Exception
            MsgBox(ex.Message)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Acts on the shared lblFS path, whichever region last wrote it.
    ''' </summary>
    Private Sub btnsamfs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnsamfs.Click
        dingplay.Play()
        If lblFS.Text = "" Then
            Exit Sub
        Else
            FullScreen.Show()
        End If

    End Sub

#End Region

#Region "LG"
    ''' <summary>
    ''' Same double-click steps again for the third region: open externally, record in lblFS, then
    ''' refresh its picture box.
    ''' </summary>
    Private Sub lstbLG_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstbLG.MouseDoubleClick
        Try
            onlyfilerunLG = ModselLG + CBSelModLG.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            If CBSelModLG.SelectedItem.ToString = "Select All" Then
                Process.Start(ModselLG + lstbLG.SelectedItem.ToString)
                lblFS.Text = ModselLG + lstbLG.SelectedItem.ToString
            Else
                Process.Start(onlyfilerunLG + lstbLG.SelectedItem.ToString)
                lblFS.Text = onlyfilerunLG + lstbLG.SelectedItem.ToString
            End If
        Catch ex As System.ComponentModel.Win32Exception
            MsgBox(ex.Message)
        Catch ex As Exception
        End Try
        PBLG.Refresh()
    End Sub

    ''' <summary>
    ''' Preview on mouse press; exceptions from an unselected combo or list are swallowed.
    ''' </summary>
    Private Sub lstbLG_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstbLG.MouseDown
        Try
            onlyfilerunLG = ModselLG + CBSelModLG.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            If CBSelModLG.SelectedItem.ToString = "Select All" Then
                PBLG.ImageLocation = ModselLG + lstbLG.SelectedItem.ToString
                lblFS.Text = ModselLG + lstbLG.SelectedItem.ToString
            Else
                PBLG.ImageLocation = onlyfilerunLG + lstbLG.SelectedItem.ToString
                lblFS.Text = onlyfilerunLG + lstbLG.SelectedItem.ToString
            End If
        Catch ex As Exception

        End Try
        PBLG.Refresh()
    End Sub

    ''' <summary>
    ''' Selection-change preview with the start sound, the same as the other regions.
    ''' </summary>
    Private Sub lstbLG_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstbLG.SelectedIndexChanged
        startplay.Play()
        Try
            onlyfilerunLG = ModselLG + CBSelModLG.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            If CBSelModLG.SelectedItem.ToString = "Select All" Then
                PBLG.ImageLocation = ModselLG + lstbLG.SelectedItem.ToString
                lblFS.Text = ModselLG + lstbLG.SelectedItem.ToString
            Else
                PBLG.ImageLocation = onlyfilerunLG + lstbLG.SelectedItem.ToString
                lblFS.Text = onlyfilerunLG + lstbLG.SelectedItem.ToString
            End If
        Catch ex As Exception
        End Try
        PBLG.Refresh()
    End Sub

    ''' <summary>
    ''' External open without updating lblFS; the start sound plays even if nothing opens.
    ''' </summary>
    Private Sub BtnIOLG_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnIOLG.Click
        startplay.Play()
        Try
            onlyfilerunLG = ModselLG + CBSelModLG.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            If CBSelModLG.SelectedItem.ToString = "Select All" Then
                Process.Start(ModselLG + lstbLG.SelectedItem.ToString)
            Else
                Process.Start(onlyfilerunLG + lstbLG.SelectedItem.ToString)
            End If
        Catch ex As System.ComponentModel.Win32Exception
            MsgBox(ex.Message)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens full screen only when some region has recorded a path.
    ''' </summary>
    Private Sub btnFSLG_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFSLG.Click
        dingplay.Play()
        If lblFS.Text = "" Then
            Exit Sub
        Else
            FullScreen.Show()
        End If

    End Sub

#End Region

#Region "Motorola"
    ''' <summary>
    ''' Same double-click steps for the fourth region, with ModselMOT as its base folder field.
    ''' </summary>
    Private Sub lstbMot_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstbMot.MouseDoubleClick
        Try
            onlyfilerunMot = ModselMOT + CBSelModMot.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            If CBSelModMot.SelectedItem.ToString = "Select All" Then
                Process.Start(ModselMOT + lstbMot.SelectedItem.ToString)
                lblFS.Text = ModselMOT + lstbMot.SelectedItem.ToString
            Else
                Process.Start(onlyfilerunMot + lstbMot.SelectedItem.ToString)
                lblFS.Text = onlyfilerunMot + lstbMot.SelectedItem.ToString
            End If
        Catch ex As System.ComponentModel.Win32Exception
            MsgBox(ex.Message)
        Catch ex As Exception

        End Try
        PBMot.Refresh()
    End Sub

    ''' <summary>
    ''' Preview on mouse press; a blank combo or list throws inside the Try and is ignored.
    ''' </summary>
    Private Sub lstbMot_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstbMot.MouseDown
        Try
            onlyfilerunMot = ModselMOT + CBSelModMot.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            If CBSelModMot.SelectedItem.ToString = "Select All" Then
                PBMot.ImageLocation = ModselMOT + lstbMot.SelectedItem.ToString
                lblFS.Text = ModselMOT + lstbMot.SelectedItem.ToString
            Else
                PBMot.ImageLocation = onlyfilerunMot + lstbMot.SelectedItem.ToString
                lblFS.Text = onlyfilerunMot + lstbMot.SelectedItem.ToString
            End If
        Catch ex As Exception

        End Try
        PBMot.Refresh()
    End Sub

    ''' <summary>
    ''' Selection-change preview; the sound plays first, whatever the outcome.
    ''' </summary>
    Private Sub lstbMot_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstbMot.SelectedIndexChanged
        startplay.Play()

        Try
            onlyfilerunMot = ModselMOT + CBSelModMot.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            If CBSelModMot.SelectedItem.ToString = "Select All" Then
                PBMot.ImageLocation = ModselMOT + lstbMot.SelectedItem.ToString
                lblFS.Text = ModselMOT + lstbMot.SelectedItem.ToString
            Else
                PBMot.ImageLocation = onlyfilerunMot + lstbMot.SelectedItem.ToString
                lblFS.Text = onlyfilerunMot + lstbMot.SelectedItem.ToString
            End If
        Catch ex As Exception
        End Try
        PBMot.Refresh()
    End Sub

    ''' <summary>
    ''' External open; lblFS keeps its previous value.
    ''' </summary>
    Private Sub btnOIMOT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOIMOT.Click
        startplay.Play()
        Try
            onlyfilerunMot = ModselMOT + CBSelModMot.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            If CBSelModMot.SelectedItem.ToString = "Select All" Then
                Process.Start(ModselMOT + lstbMot.SelectedItem.ToString)
            Else
                Process.Start(onlyfilerunMot + lstbMot.SelectedItem.ToString)
            End If
        Catch ex As System.ComponentModel.Win32Exception
            MsgBox(ex.Message)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same empty check on the shared label as the other full-screen buttons.
    ''' </summary>
    Private Sub btnFSmot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFSmot.Click
        dingplay.Play()
        If lblFS.Text = "" Then
            Exit Sub
        Else
            FullScreen.Show()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' MouseHover fires once the pointer rests on the picture box; the two buttons then stay
    ''' visible until a hover on one of the controls listed in the hide handler below.
    ''' </summary>
    Private Sub PBNokia_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBNokia.MouseHover
        btnFSNokia.Visible = True
        btnOINokia.Visible = True
    End Sub

    ''' <summary>
    ''' The picture box is left out of this list, so resting on it never hides the buttons again.
    ''' Me.MouseHover is included, so resting on the form's bare surface hides them as well.
    ''' </summary>
    Private Sub NokiaPanel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover, lblNokia1.MouseHover, lstbNokia.MouseHover, lblNokia3.MouseHover, NokiaPanel.MouseHover, btnNokiaSearch.MouseHover, lblNokia2.MouseHover, NokiaSP.MouseHover, NokiaSP2.MouseHover
        btnFSNokia.Visible = False
        btnOINokia.Visible = False
    End Sub
    ''' <summary>
    ''' Reveals this region's open and full-screen buttons while the pointer rests on its picture
    ''' box.
    ''' </summary>
    Private Sub PBSony_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBSony.MouseHover
        btnFSSony.Visible = True
        btnOISony.Visible = True
    End Sub
    ''' <summary>
    ''' Hides the pair again when the pointer rests on the region's labels, list, panels, search
    ''' button or the form itself.
    ''' </summary>
    Private Sub SonyPanel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover, lbl.MouseHover, lstbSony.MouseHover, lbl0.MouseHover, P3Sony.MouseHover, lbl4.MouseHover, btnSonySearch.MouseHover, P1Sony.MouseHover, P2Sony.MouseHover, SonyPanel.MouseHover
        btnFSSony.Visible = False
        btnOISony.Visible = False
    End Sub

    ''' <summary>
    ''' Shows the region's two picture buttons on hover over its image.
    ''' </summary>
    Private Sub PBSam_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBSam.MouseHover
        btnsamfs.Visible = True
        btnOISam.Visible = True
    End Sub

    ''' <summary>
    ''' The hide list again includes Me.MouseHover and every listed control except the picture box.
    ''' </summary>
    Private Sub SamsungPanel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles p0.MouseHover, lstbSamsung.MouseHover, p2.MouseHover, p1.MouseHover, Lblsam3.MouseHover, btnsamsearch.MouseHover, lblsam1.MouseHover, lblsam2.MouseHover, SamsungPanel.MouseHover, Me.MouseHover

        btnsamfs.Visible = False
        btnOISam.Visible = False
    End Sub

    ''' <summary>
    ''' Reveals the open and full-screen buttons for this region's picture box.
    ''' </summary>
    Private Sub PBLG_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBLG.MouseHover
        BtnIOLG.Visible = True
        btnFSLG.Visible = True
    End Sub

    ''' <summary>
    ''' Unlike the other hide handlers, this list leaves out Me.MouseHover, so resting on the form's
    ''' own surface does not hide these two buttons.
    ''' </summary>
    Private Sub lstbLG_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstbLG.MouseHover, CBProblemLG.MouseHover, btnLGSearch.MouseHover, lbllg1.MouseHover, p2lg.MouseHover, lbllg2.MouseHover, p1lg.MouseHover, lbllg3.MouseHover, CBSelModLG.MouseHover, LGPanel.MouseHover
        BtnIOLG.Visible = False
        btnFSLG.Visible = False
    End Sub


    ''' <summary>
    ''' Shows this region's two buttons when the pointer rests on its picture box.
    ''' </summary>
    Private Sub PBMot_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBMot.MouseHover
        btnFSmot.Visible = True
        btnOIMOT.Visible = True
    End Sub

    ''' <summary>
    ''' Hides the pair on hover over the region's other controls or the form surface.
    ''' </summary>
    Private Sub lstbMot_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstbMot.MouseHover, pmot1.MouseHover, lblmot1.MouseHover, CBProblemMot.MouseHover, btnMotSearch.MouseHover, Me.MouseHover, pmot2.MouseHover, lblmot2.MouseHover, lblmot3.MouseHover, CBSelModMot.MouseHover, pmot3.MouseHover
        btnFSmot.Visible = False
        btnOIMOT.Visible = False
    End Sub

    ''' <summary>
    ''' The form is hidden rather than closed, so its controls and fields keep their state; what
    ''' follows is left to ClosingForm.
    ''' </summary>
    Private Sub closebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebtn.Click
        ClosingForm.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Each tick raises Opacity by 0.1 and repaints. Starting from 0, ten ticks reach 1. A
    ''' floating-point sum can land just short, so the &gt;= check may need one more tick before the
    ''' timer stops, and the form caps Opacity at 1.
    ''' </summary>
    Private Sub FadingIN_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FadingIN.Tick
        Refresh()
        Opacity = Opacity + 0.1
        If Opacity >= 1 Then
            FadingIN.Stop()
        End If

    End Sub

    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Every close request by the user is cancelled, including Alt+F4 and the title bar
        ' button. Closing goes through closebtn, which hides the form and shows ClosingForm
        ' instead. A shutdown, log-off or exit request still closes the form.
        If e.CloseReason = CloseReason.UserClosing Then e.Cancel = True
    End Sub
    ''' <summary>
    ''' e.X and e.Y are relative to the dragged control, and so is mouseD, so their difference is
    ''' how far the pointer has moved since the press. Example: grabbed at (10,5) and now at (14,8),
    ''' the window is placed 4 right and 3 down from the screen position of the form's client
    ''' origin. If the client area starts at the window's corner, that is a plain 4,3 shift.
    ''' </summary>
    Private Sub PBorder_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBorder.MouseMove, pbSidePanel.MouseMove
        If drag Then
            Dim newPos As Point = PointToScreen(New Point(e.X, e.Y))
            newPos.Offset(-mouseD.X, -mouseD.Y)
            Location = newPos
        End If
    End Sub
    Private Sub PBorder_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBorder.MouseDown, pbSidePanel.MouseDown
        ' Starts the drag and keeps the grab point, the offset that PBorder_MouseMove subtracts.
        drag = True
        mouseD = New Point(e.X, e.Y)
    End Sub
    ''' <summary>
    ''' Clearing the flag makes later MouseMove events leave the window where it is.
    ''' </summary>
    Private Sub PBorder_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBorder.MouseUp, pbSidePanel.MouseUp
        drag = False
    End Sub

    ''' <summary>
    ''' The shell opens the address with the default browser; a Win32Exception, such as when no
    ''' handler is registered, is shown in a message box.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Try
            Process.Start("http://www.vendor.example")
        Catch ex As System.ComponentModel.Win32Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' Same external open as the link above, with a different page.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            Process.Start("http://www.vendor.example/updatesMRA.htm")
        Catch ex As System.ComponentModel.Win32Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Greating.Show()
    End Sub

    ''' <summary>
    ''' Navigates the embedded browser to whatever text is in cbn, typed or picked.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        WebBrowser1.Navigate(cbn.Text)
    End Sub

    ''' <summary>
    ''' WebBrowser.GoBack returns False instead of throwing when there is no earlier page; the
    ''' result is ignored.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        WebBrowser1.GoBack()


    End Sub

    ''' <summary>
    ''' Reloads the current page in the embedded browser.
    ''' </summary>
    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        WebBrowser1.Refresh()

    End Sub

    ''' <summary>
    ''' Returns the embedded browser to its fixed start address.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        WebBrowser1.Navigate("www.vendor.example")
    End Sub

    ''' <summary>
    ''' Like GoBack, GoForward just returns False when there is no later page.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        WebBrowser1.GoForward()

    End Sub

    ''' <summary>
    ''' Each pick navigates at once, using the item's text as the address.
    ''' </summary>
    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged

        WebBrowser1.Navigate(ComboBox7.SelectedItem.ToString)
    End Sub

    ''' <summary>
    ''' Works like ComboBox7: the selected item's text is the address.
    ''' </summary>
    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        WebBrowser1.Navigate(ComboBox8.SelectedItem.ToString)
    End Sub


    ''' <summary>
    ''' One filter entry whose patterns are separated by semicolons, so the dialog shows all these
    ''' audio and video types together. With Multiselect off, FileName is the single chosen file.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim openDialog As New OpenFileDialog
        openDialog.Multiselect = False
        openDialog.Filter = "Audio Or Video|*.mp3;*.wma;*.mpg;*.wmv;*.avi;*.asf;"
        If openDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Cancelling the dialog leaves the current MPlayer URL unchanged.
            MPlayer.URL = openDialog.FileName
        End If

    End Sub


    ''' <summary>
    ''' Enter in the keyword box runs the same handler as the search button. The KeyEventArgs is
    ''' passed where EventArgs is expected, and the text box, not the button, is the sender.
    ''' </summary>
    Private Sub TBKeywordNokia_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBKeywordNokia.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnNokiaSearch_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Enter starts this region's search through its button handler.
    ''' </summary>
    Private Sub TBKeywordSony_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBKeywordSony.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnSonySearch_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Enter forwards to the region's search click handler.
    ''' </summary>
    Private Sub TBKeywordSam_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBKeywordSam.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnsamsearch_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Enter forwards to the region's search click handler.
    ''' </summary>
    Private Sub TBKeywordLG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBKeywordLG.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnLGSearch_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Enter forwards to the region's search click handler.
    ''' </summary>
    Private Sub TBKeywordMot_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBKeywordMot.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnMotSearch_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Shows the Browser form and halts any load still running in the embedded WebBrowser1.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Browser.Show()
        WebBrowser1.Stop()
    End Sub



    ''' <summary>
    ''' After each navigation the label shows the full address actually loaded, which can differ
    ''' from what was typed in cbn or picked in a combo box.
    ''' </summary>
    Private Sub WebBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        Label16.Text = WebBrowser1.Url.ToString

    End Sub
End Class
