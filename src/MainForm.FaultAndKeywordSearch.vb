' Searches per-brand folder trees for files whose path contains a chosen problem or a typed
' keyword, and lists the matches in that brand's list box. Each search reads the model box first:
' "Select All" searches the whole brand root, and any other value searches the root plus that
' model. It then compares lowercased paths and stores each match with the searched prefix removed.
' The Samsung, LG and Motorola problem dropdowns search as soon as a problem is selected, while
' the Nokia, Sony, Samsung, LG and Motorola keyword buttons search when clicked. For Nokia, the
' search and the list events keep the shared onlyfilerun prefix current, so selecting,
' double-clicking or the open button can rebuild a full path, preview it in PBNokia and record it
' in lblFS for the full-screen button. The scratch strings filePathAndFilename and
' filePathAndFilenameWithoutSpaces are declared outside these methods and are overwritten by each
' search.
Option Infer On

Imports System.IO

Partial Public Class MainForm

    '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$ Samsung Start $$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$
    Private Sub CBProblemSam_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBProblemSam.SelectedIndexChanged
        ' The model path is built before any Try, so CBSelModSam must already hold a selection
        ' when this fires. Here a separator goes both before and after the model name, unlike the
        ' keyword buttons.
        Dim CurrentPath = ModselSam + IO.Path.DirectorySeparatorChar + CBSelModSam.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
        ' "Select All" widens the search from one model folder to the whole Samsung root.
        If CBSelModSam.SelectedItem.ToString = "Select All" Then
            Try
                Dim foundFiles As String()
                ' Every file in every subfolder is searched, not only images. Any failure here,
                ' such as a missing or unreadable folder, empties the list and shows its reason.
                foundFiles = Directory.GetFiles(ModselSam, "*.*", SearchOption.AllDirectories)
                ' If the problem text is empty, the list is not touched and earlier results stay
                ' visible. Otherwise the list is cleared before it is refilled.
                If foundFiles IsNot Nothing And CBProblemSam.SelectedItem.ToString <> String.Empty Then
                    lstbSamsung.Items.Clear()
                    For i = 0 To foundFiles.GetUpperBound(0)
                        filePathAndFilename = foundFiles(i).ToLower
                        filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                        ' The path and the problem text are both lowercased, so case never
                        ' matters. Spaces are removed from the path copy only, so a problem
                        ' written without spaces still matches. For example, "nodisplay" finds a
                        ' file named "No Display.jpg" through the spaceless copy, and "no display"
                        ' finds it through the plain copy.
                        If filePathAndFilename.Contains(CBProblemSam.SelectedItem.ToString.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(CBProblemSam.SelectedItem.ToString.ToLower) Then
                            ' Every occurrence of the root text is cut out, so the list shows
                            ' paths relative to ModselSam rather than full paths.
                            lstbSamsung.Items.Add(foundFiles(i).Replace(ModselSam, ""))
                        End If
                    Next i
                End If
            Catch ex As Exception
                lstbSamsung.Items.Clear()
                MsgBox(ex.Message)
            End Try
        Else
            Try
                ' Only the selected model's folder is searched here, and matches are stored
                ' relative to CurrentPath instead of the brand root.
                Dim foundFiles As String() = Directory.GetFiles(CurrentPath, "*.*", SearchOption.AllDirectories)
                If foundFiles IsNot Nothing And CBProblemSam.SelectedItem.ToString <> String.Empty Then
                    lstbSamsung.Items.Clear()
                    For i = 0 To foundFiles.GetUpperBound(0)
                        filePathAndFilename = foundFiles(i).ToLower
                        filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                        If filePathAndFilename.Contains(CBProblemSam.SelectedItem.ToString.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(CBProblemSam.SelectedItem.ToString.ToLower) Then
                            lstbSamsung.Items.Add(foundFiles(i).Replace(CurrentPath, ""))
                        End If
                    Next i
                End If
            Catch ex As Exception
                ' As in the whole-root branch, a failed search ends with an empty list rather than
                ' partial results, and the exception text is shown.
                lstbSamsung.Items.Clear()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$ END $$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$
    '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$ LG Start $$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$
    Private Sub CBProblemLG_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBProblemLG.SelectedIndexChanged
        ' LG problem search, with the same two branches, matching and error handling as the
        ' Samsung handler, applied to ModselLG, CBSelModLG, CBProblemLG and lstbLG.
        Dim CurrentPath = ModselLG + IO.Path.DirectorySeparatorChar + CBSelModLG.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
        If CBSelModLG.SelectedItem.ToString = "Select All" Then
            Try
                Dim foundFiles As String() = Directory.GetFiles(ModselLG, "*.*", SearchOption.AllDirectories)
                If foundFiles IsNot Nothing And CBProblemLG.SelectedItem.ToString <> String.Empty Then
                    lstbLG.Items.Clear()
                    For i = 0 To foundFiles.GetUpperBound(0)
                        filePathAndFilename = foundFiles(i).ToLower
                        filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                        If filePathAndFilename.Contains(CBProblemLG.SelectedItem.ToString.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(CBProblemLG.SelectedItem.ToString.ToLower) Then
                            lstbLG.Items.Add(foundFiles(i).Replace(ModselLG, ""))
                        End If
                    Next i
                End If
            Catch ex As Exception
                lstbLG.Items.Clear()
                MsgBox(ex.Message)
            End Try
        Else
            Try
                ' If the selected model has no folder under ModselLG, GetFiles throws here and the
                ' Catch below clears lstbLG.
                Dim foundFiles As String() = Directory.GetFiles(CurrentPath, "*.*", SearchOption.AllDirectories)
                If foundFiles IsNot Nothing And CBProblemLG.SelectedItem.ToString <> String.Empty Then
                    lstbLG.Items.Clear()
                    For i = 0 To foundFiles.GetUpperBound(0)
                        filePathAndFilename = foundFiles(i).ToLower
                        filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                        If filePathAndFilename.Contains(CBProblemLG.SelectedItem.ToString.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(CBProblemLG.SelectedItem.ToString.ToLower) Then
                            ' Entries stay relative to the model folder, so rebuilding a full path
                            ' needs this same CurrentPath prefix.
                            lstbLG.Items.Add(foundFiles(i).Replace(CurrentPath, ""))
                        End If
                    Next i
                End If
            Catch ex As Exception
                lstbLG.Items.Clear()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$ END $$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$
    '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$ MOTOROLA Start $$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$
    Private Sub CBProblemMot_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBProblemMot.SelectedIndexChanged
        ' Motorola problem search, following the same flow as the Samsung and LG handlers but
        ' using ModselMOT, CBSelModMot, CBProblemMot and lstbMot.
        Dim CurrentPath = ModselMOT + IO.Path.DirectorySeparatorChar + CBSelModMot.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
        If CBSelModMot.SelectedItem.ToString = "Select All" Then
            Try
                Dim foundFiles As String() = Directory.GetFiles(ModselMOT, "*.*", SearchOption.AllDirectories)
                If foundFiles IsNot Nothing And CBProblemMot.SelectedItem.ToString <> String.Empty Then
                    lstbMot.Items.Clear()
                    For i = 0 To foundFiles.GetUpperBound(0)
                        filePathAndFilename = foundFiles(i).ToLower
                        filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                        If filePathAndFilename.Contains(CBProblemMot.SelectedItem.ToString.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(CBProblemMot.SelectedItem.ToString.ToLower) Then
                            lstbMot.Items.Add(foundFiles(i).Replace(ModselMOT, ""))
                        End If
                    Next i
                End If
            Catch ex As Exception
                lstbMot.Items.Clear()
                MsgBox(ex.Message)
            End Try
        Else
            Try
                ' A missing or unreadable model folder throws here; the list is then emptied and
                ' the reason shown.
                Dim foundFiles As String() = Directory.GetFiles(CurrentPath, "*.*", SearchOption.AllDirectories)
                If foundFiles IsNot Nothing And CBProblemMot.SelectedItem.ToString <> String.Empty Then
                    lstbMot.Items.Clear()
                    For i = 0 To foundFiles.GetUpperBound(0)
                        filePathAndFilename = foundFiles(i).ToLower
                        filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                        If filePathAndFilename.Contains(CBProblemMot.SelectedItem.ToString.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(CBProblemMot.SelectedItem.ToString.ToLower) Then
                            lstbMot.Items.Add(foundFiles(i).Replace(CurrentPath, ""))
                        End If
                    Next i
                End If
            Catch ex As Exception
                lstbMot.Items.Clear()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    '$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$ END $$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$$
    Private Sub btnNokiaSearch_Click(sender As Object, e As EventArgs) Handles btnNokiaSearch.Click
        ' The sound plays on every click, before the model is checked, so it plays even when the
        ' search fails or finds nothing.
        tadaPlay.Play()


        Try
            ' Reading SelectedItem throws when no model is chosen. The outer Catch turns that into
            ' the "Check Model" prompt.
            If CBSelModNokia.SelectedItem.ToString = "Select All" Then

                ' onlyfilerun is still assigned here, as the root followed by the text "Select
                ' All". The Nokia list handlers do not use it in this mode; they prefix ModselN
                ' instead.
                onlyfilerun = ModselN + Me.CBSelModNokia.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
                Dim foundFiles As String()
                Dim CurrentPath = ModselN
                Try
                ' The inner Try swallows any error, so an unreadable root leaves the previous list
                ' in place and shows no message.
                foundFiles = Directory.GetFiles(CurrentPath, "*.*", SearchOption.AllDirectories)
                ' With an empty keyword nothing is cleared or added, so the old results remain.
                If foundFiles IsNot Nothing And TBKeywordNokia.Text <> String.Empty Then
                    lstbNokia.Items.Clear()
                        For i = 0 To foundFiles.GetUpperBound(0)
                            filePathAndFilename = foundFiles(i).ToLower
                            filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                        If filePathAndFilename.Contains(TBKeywordNokia.Text.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(TBKeywordNokia.Text.ToLower) Then
                            ' Entries are stored relative to ModselN, matching the prefix the list
                            ' handlers add back in "Select All" mode.
                            lstbNokia.Items.Add(foundFiles(i).Replace(CurrentPath, ""))
                        End If
                    Next i
                End If
                Catch ex As Exception
                End Try
            Else
                Dim foundFiles As String()
                ' Two prefixes are built. CurrentPath, with a separator before the model, is the
                ' folder searched and the text stripped from each match. onlyfilerun, without that
                ' separator, is the prefix the preview and open handlers later place before each
                ' entry.
                Dim CurrentPath = ModselN + IO.Path.DirectorySeparatorChar + Me.CBSelModNokia.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
                onlyfilerun = ModselN + Me.CBSelModNokia.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
                Try
                ' Errors in the model search are swallowed, so a missing model folder leaves
                ' lstbNokia unchanged without any message.
                foundFiles = Directory.GetFiles(CurrentPath, "*.*", SearchOption.AllDirectories)
                If foundFiles IsNot Nothing And TBKeywordNokia.Text <> String.Empty Then
                    lstbNokia.Items.Clear()
                        For i = 0 To foundFiles.GetUpperBound(0)
                            filePathAndFilename = foundFiles(i).ToLower
                            filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                        If filePathAndFilename.Contains(TBKeywordNokia.Text.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(TBKeywordNokia.Text.ToLower) Then
                            lstbNokia.Items.Add(foundFiles(i).Replace(CurrentPath, ""))
                        End If
                    Next i
                End If
                Catch ex As Exception

                End Try
                    End If
        Catch ex As Exception
            ' This is reached only through failures outside the inner Try blocks, mainly when no
            ' model is selected.
            MsgBox("Please! Check Model First From 'Set Model' Dropdown option.")
            Exit Sub
        End Try
    End Sub
    'SONY
    Private Sub btnSonySearch_Click(sender As Object, e As EventArgs) Handles btnSonySearch.Click
        ' Sony keyword search, played with the same sound as the Nokia button.
        tadaPlay.Play()

        Try
            If CBSelModSony.SelectedItem.ToString = "Select All" Then
                Try
                    ' Failures while searching the whole Sony root are ignored, and the list keeps
                    ' its previous contents.
                    Dim foundFiles As String() = Directory.GetFiles(ModselSony, "*.*", SearchOption.AllDirectories)
                    If foundFiles IsNot Nothing And TBKeywordSony.Text <> String.Empty Then
                        lstbSony.Items.Clear()
                        For i = 0 To foundFiles.GetUpperBound(0)

                            filePathAndFilename = foundFiles(i).ToLower
                            filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                            If filePathAndFilename.Contains(TBKeywordSony.Text.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(TBKeywordSony.Text.ToLower) Then
                                lstbSony.Items.Add(foundFiles(i).Replace(ModselSony, ""))
                            End If
                        Next i
                    End If
                Catch ex As Exception

                End Try
            Else
                Dim foundFiles As String()
                ' The model name is appended directly to ModselSony, with only a trailing
                ' separator added. Listed entries have this whole prefix removed.
                Dim CurrentPath = ModselSony + Me.CBSelModSony.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
                ' This branch has no inner Try, so a missing model folder reaches the outer Catch
                ' and produces the "Check Model" prompt.
                foundFiles = Directory.GetFiles(CurrentPath, "*.*", SearchOption.AllDirectories)
                If foundFiles IsNot Nothing And TBKeywordSony.Text <> String.Empty Then
                    lstbSony.Items.Clear()
                    For i = 0 To foundFiles.GetUpperBound(0)

                        filePathAndFilename = foundFiles(i).ToLower
                        filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                        ' The match uses the same lowercase and spaceless comparison as the other
                        ' searches, with TBKeywordSony as the keyword.
                        If filePathAndFilename.Contains(TBKeywordSony.Text.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(TBKeywordSony.Text.ToLower) Then
                            lstbSony.Items.Add(foundFiles(i).Replace(CurrentPath, ""))
                        End If
                    Next i
                End If
            End If
        Catch ex As Exception
            MsgBox("Please! Check Model First From 'Set Model' Dropdown option.")
            Exit Sub
        End Try
    End Sub
    'samsung
    Private Sub btnsamsearch_Click(sender As Object, e As EventArgs) Handles btnsamsearch.Click
        tadaPlay.Play()
        Try
            ' Samsung keyword search, with the same two branches as the Sony button; the keyword
            ' comes from TBKeywordSam instead of the problem dropdown.
            If CBSelModSam.SelectedItem.ToString = "Select All" Then
                Try
                    ' Errors in the whole-root search are caught and dropped without a message.
                    Dim foundFiles As String() = Directory.GetFiles(ModselSam, "*.*", SearchOption.AllDirectories)
                    ' An empty keyword leaves lstbSamsung as it was.
                    If foundFiles IsNot Nothing And TBKeywordSam.Text <> String.Empty Then
                        Me.lstbSamsung.Items.Clear()
                        For i = 0 To foundFiles.GetUpperBound(0)
                            filePathAndFilename = foundFiles(i).ToLower
                            filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                            If filePathAndFilename.Contains(TBKeywordSam.Text.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(TBKeywordSam.Text.ToLower) Then
                                lstbSamsung.Items.Add(foundFiles(i).Replace(ModselSam, ""))
                            End If
                        Next i
                    End If
                Catch ex As Exception

                End Try
            Else
                Dim foundFiles As String()
                ' The model name is appended directly to ModselSam, with only a trailing separator
                ' added. A failure here shows the "Check Model" message.
                Dim CurrentPath = ModselSam + Me.CBSelModSam.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
                foundFiles = Directory.GetFiles(CurrentPath, "*.*", SearchOption.AllDirectories)
                If foundFiles IsNot Nothing And TBKeywordSam.Text <> String.Empty Then
                    Me.lstbSamsung.Items.Clear()
                    For i = 0 To foundFiles.GetUpperBound(0)
                        filePathAndFilename = foundFiles(i).ToLower
                        filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                        If filePathAndFilename.Contains(TBKeywordSam.Text.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(TBKeywordSam.Text.ToLower) Then
                            lstbSamsung.Items.Add(foundFiles(i).Replace(CurrentPath, ""))
                        End If
                    Next i
                End If
            End If
        Catch ex As Exception
            MsgBox("Please! Check Model First From 'Set Model' Dropdown option.")
            Exit Sub
        End Try
    End Sub
    'LG
    Private Sub btnLGSearch_Click(sender As Object, e As EventArgs) Handles btnLGSearch.Click
        tadaPlay.Play()
        Try
            ' LG keyword search. A missing selection throws on this line and leads to the "Check
            ' Model" prompt below.
            If CBSelModLG.SelectedItem.ToString = "Select All" Then
                Try
                    ' Failures while searching the whole LG root are silently ignored.
                    Dim foundFiles As String() = Directory.GetFiles(ModselLG, "*.*", SearchOption.AllDirectories)
                    If foundFiles IsNot Nothing And TBKeywordLG.Text <> String.Empty Then
                        Me.lstbLG.Items.Clear()
                        For i = 0 To foundFiles.GetUpperBound(0)
                            filePathAndFilename = foundFiles(i).ToLower
                            filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                            If filePathAndFilename.Contains(TBKeywordLG.Text.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(TBKeywordLG.Text.ToLower) Then
                                lstbLG.Items.Add(foundFiles(i).Replace(ModselLG, ""))
                            End If
                        Next i
                    End If
                Catch ex As Exception
                 End Try
            Else
                Dim foundFiles As String()
                ' The model name is appended directly to ModselLG, with only a trailing separator
                ' added. A failure here shows the "Check Model" message.
                Dim CurrentPath = ModselLG + Me.CBSelModLG.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
                foundFiles = Directory.GetFiles(CurrentPath, "*.*", SearchOption.AllDirectories)
                If foundFiles IsNot Nothing And TBKeywordLG.Text <> String.Empty Then
                    Me.lstbLG.Items.Clear()
                    For i = 0 To foundFiles.GetUpperBound(0)
                        filePathAndFilename = foundFiles(i).ToLower
                        filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                        If filePathAndFilename.Contains(TBKeywordLG.Text.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(TBKeywordLG.Text.ToLower) Then
                            ' Matches are listed relative to the model folder built above.
                            lstbLG.Items.Add(foundFiles(i).Replace(CurrentPath, ""))
                        End If
                    Next i
                End If
            End If
        Catch ex As Exception
            MsgBox("Please! Check Model First From 'Set Model' Dropdown option.")
            Exit Sub
        End Try

    End Sub
    'Motorola
    Private Sub btnMotSearch_Click(sender As Object, e As EventArgs) Handles btnMotSearch.Click
        tadaPlay.Play()
        Try
            ' Motorola keyword search, with the same structure as the Samsung and LG buttons.
            If CBSelModMot.SelectedItem.ToString = "Select All" Then
                Try
                    ' Errors in the whole-root search are swallowed, leaving lstbMot unchanged.
                    Dim foundFiles As String() = Directory.GetFiles(ModselMOT, "*.*", SearchOption.AllDirectories)
                    If foundFiles IsNot Nothing And TBKeywordMot.Text <> String.Empty Then
                        Me.lstbMot.Items.Clear()
                        For i = 0 To foundFiles.GetUpperBound(0)
                            filePathAndFilename = foundFiles(i).ToLower
                            filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                            If filePathAndFilename.Contains(TBKeywordMot.Text.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(TBKeywordMot.Text.ToLower) Then
                                lstbMot.Items.Add(foundFiles(i).Replace(ModselMOT, ""))
                            End If
                        Next i
                    End If
                Catch ex As Exception

                End Try
            Else
                Dim foundFiles As String()
                ' The model name is appended directly to ModselMOT, with only a trailing separator
                ' added. A failure here shows the "Check Model" message.
                Dim CurrentPath = ModselMOT + Me.CBSelModMot.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
                foundFiles = Directory.GetFiles(CurrentPath, "*.*", SearchOption.AllDirectories)
                If foundFiles IsNot Nothing And TBKeywordMot.Text <> String.Empty Then
                    Me.lstbMot.Items.Clear()
                    For i = 0 To foundFiles.GetUpperBound(0)
                        filePathAndFilename = foundFiles(i).ToLower
                        filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                        If filePathAndFilename.Contains(TBKeywordMot.Text.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(TBKeywordMot.Text.ToLower) Then
                            lstbMot.Items.Add(foundFiles(i).Replace(CurrentPath, ""))
                        End If
                    Next i
                End If
            End If
        Catch ex As Exception
            ' This prompt's wording differs slightly from the other brands' prompts.
            MsgBox("Please! Check Your Model First From 'Set Model' Dropdown option.")
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Opens the double-clicked entry by passing its rebuilt full path to Process.Start, and
    ''' records the same path in lblFS for the full-screen button.
    ''' </summary>
    Private Sub lstbNokia_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles lstbNokia.MouseDoubleClick
        Try

            If CBSelModNokia.SelectedItem.ToString = "Select All" Then
                ' In "Select All" mode, entries are relative to ModselN, so only the root is
                ' placed in front of them.
                System.Diagnostics.Process.Start(ModselN + lstbNokia.SelectedItem.ToString())
                lblFS.Text = ModselN + lstbNokia.SelectedItem.ToString()
            Else
                ' For a single model, the prefix is onlyfilerun, as last set by a search or by the
                ' mouse-down or selection handlers.
                System.Diagnostics.Process.Start(onlyfilerun + lstbNokia.SelectedItem.ToString())
                lblFS.Text = onlyfilerun + lstbNokia.SelectedItem.ToString()
            End If

        Catch ex As System.ComponentModel.Win32Exception
            ' A Win32Exception from Process.Start, raised when the path cannot be opened, is
            ' shown. Other failures, such as having no selected entry, are ignored.
            MsgBox(ex.Message)
        Catch ex As Exception

        End Try
        ' The preview box is redrawn after the attempt, whatever the outcome.
        PBNokia.Refresh()
    End Sub


    ''' <summary>
    ''' Previews the entry under the mouse. PBNokia loads whatever file ImageLocation names, and
    ''' lblFS keeps that path for the open and full-screen buttons.
    ''' </summary>
    Private Sub lstbNokia_MouseDown(sender As Object, e As MouseEventArgs) Handles lstbNokia.MouseDown
        Try
            ' onlyfilerun is recomputed from the current model on each mouse press, so a model
            ' change after the last search is picked up here.
            onlyfilerun = ModselN + CBSelModNokia.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            If CBSelModNokia.SelectedItem.ToString = "Select All" Then
                Me.PBNokia.ImageLocation = ModselN + lstbNokia.SelectedItem.ToString()
                lblFS.Text = ModselN + lstbNokia.SelectedItem.ToString()
            Else

                ' If the path cannot be loaded or nothing is selected, the Catch below drops the
                ' error and the preview stays as it was.
                Me.PBNokia.ImageLocation = onlyfilerun + lstbNokia.SelectedItem.ToString()
                lblFS.Text = onlyfilerun + lstbNokia.SelectedItem.ToString()
            End If
        Catch ex As Exception

        End Try
        PBNokia.Refresh()
    End Sub
    ''' <summary>
    ''' Repeats the mouse-down preview after playing a sound, so selecting by keyboard also updates
    ''' PBNokia and lblFS.
    ''' </summary>
    Private Sub lstbNokia_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstbNokia.SelectedIndexChanged
        startplay.Play()
        Try
            ' The prefix is rebuilt here as well, so onlyfilerun always matches the model shown
            ' when the selection changed.
            onlyfilerun = ModselN + CBSelModNokia.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            If CBSelModNokia.SelectedItem.ToString = "Select All" Then
                Me.PBNokia.ImageLocation = ModselN + lstbNokia.SelectedItem.ToString()
                lblFS.Text = ModselN + lstbNokia.SelectedItem.ToString()
            Else

                Me.PBNokia.ImageLocation = onlyfilerun + lstbNokia.SelectedItem.ToString()
                lblFS.Text = onlyfilerun + lstbNokia.SelectedItem.ToString()
            End If
        Catch ex As Exception

        End Try
        PBNokia.Refresh()
    End Sub
    ''' <summary>
    ''' Opens the selected entry without touching lblFS or the preview. It relies on onlyfilerun
    ''' having been set by an earlier search or list event.
    ''' </summary>
    Private Sub btnOINokia_Click(sender As Object, e As EventArgs) Handles btnOINokia.Click
        startplay.Play()
        Try
            If CBSelModNokia.SelectedItem.ToString = "Select All" Then
                System.Diagnostics.Process.Start(ModselN + lstbNokia.SelectedItem.ToString())
            Else

                System.Diagnostics.Process.Start(onlyfilerun + lstbNokia.SelectedItem.ToString())

            End If
        Catch ex As System.ComponentModel.Win32Exception
            ' Failures to start the file are shown. Any other error, including an empty selection,
            ' is ignored.
            MsgBox(ex.Message)
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Shows the FullScreen form only once a selection or double-click has put a path in lblFS.
    ''' </summary>
    Private Sub btnFSNokia_Click(sender As Object, e As EventArgs) Handles btnFSNokia.Click
        dingplay.Play()

        ' An empty label means no entry has been chosen yet, so nothing is shown.
        If Me.lblFS.Text = "" Then
            Exit Sub
        End If

        FullScreen.Show()
    End Sub
End Class
