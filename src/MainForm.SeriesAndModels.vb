' Lets the user browse a file library by brand, series and model, and narrow it by problem. The
' four top buttons switch which brand panel is visible. Inside each brand region, a series button
' writes a name prefix into a filter label. That label's TextChanged handler rebuilds the model
' combo from a name list (lstFilesNokia and the like), keeping names that start with the prefix.
' Picking a model lists every file under that model's folder, or under the brand root for "Select
' All". For Nokia and Sony, the problem combo is disabled by each series button and enabled again
' only after a model pick, and picking a problem re-searches and keeps only files whose path
' contains it.
Imports System.IO
Partial Public Class MainForm

#Region "Main panal selection"

    ''' <summary>
    ''' Each panel button runs the same sequence: repaint, play the click sound, call MenuColore,
    ''' give itself lime text and the ButtonEnable image, call PanelsVisible, then show its own
    ''' panel. The highlight is set after MenuColore and Visible = True after PanelsVisible, so
    ''' these later assignments are the values this button and panel end with, whatever those calls
    ''' set.
    ''' </summary>
    Private Sub btn_Mot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Mot.Click
        ' Refresh repaints the form at once, before the sound plays and the panels change.
        Refresh()
        notifyplay.Load()
        notifyplay.Play()
        MenuColore()
        btn_Mot.ForeColor = Color.Lime
        btn_Mot.BackgroundImage = My.Resources.ButtonEnable
        PanelsVisible()
        MotorolaPanel.Visible = True
    End Sub

    ''' <summary>
    ''' Same sequence as the Motorola button, ending with PPCPanel shown; keep the highlight after
    ''' MenuColore and the show after PanelsVisible.
    ''' </summary>
    Private Sub btn_ppc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ppc.Click
        Refresh()
        notifyplay.Load()
        notifyplay.Play()
        MenuColore()
        btn_ppc.ForeColor = Color.Lime
        btn_ppc.BackgroundImage = My.Resources.ButtonEnable
        PanelsVisible()
        PPCPanel.Visible = True
    End Sub

    ''' <summary>
    ''' Same sequence again for ChinaPanel, in the same order.
    ''' </summary>
    Private Sub btn_china_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_china.Click
        Refresh()
        notifyplay.Load()
        notifyplay.Play()
        MenuColore()
        btn_china.ForeColor = Color.Lime
        btn_china.BackgroundImage = My.Resources.ButtonEnable
        PanelsVisible()
        ChinaPanel.Visible = True
    End Sub

    ''' <summary>
    ''' Same sequence again for UserPanel, in the same order.
    ''' </summary>
    Private Sub btn_user_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_user.Click
        Refresh()
        notifyplay.Load()
        notifyplay.Play()
        MenuColore()
        btn_user.ForeColor = Color.Lime
        btn_user.BackgroundImage = My.Resources.ButtonEnable
        PanelsVisible()
        UserPanel.Visible = True
    End Sub

#End Region

#Region "Nokia"

    ''' <summary>
    ''' Series buttons only write a prefix into lblnokiafilter, and the Text change raises
    ''' lblnokiafilter_TextChanged, which rebuilds the model combo. The problem combo is disabled
    ''' first, so it stays unusable until CBSelModNokia_SelectedIndexChanged enables it after a
    ''' model pick. Setting the same text a second time raises no TextChanged, so clicking the same
    ''' series twice leaves the model combo as it is.
    ''' </summary>
    Private Sub btn1x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1x.Click
        CBProblemNokia.Enabled = False
        lblnokiafilter.Text = "1"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    ''' <summary>
    ''' Same as the other series buttons; the sound is played before the label is set here, which
    ''' changes only when the click is heard.
    ''' </summary>
    Private Sub btn2x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2x.Click
        CBProblemNokia.Enabled = False
        notifyplay.Load()
        notifyplay.Play()
        lblnokiafilter.Text = "2"
    End Sub

    Private Sub btn3x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3x.Click
        CBProblemNokia.Enabled = False
        lblnokiafilter.Text = "3"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btn4x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4x.Click
        CBProblemNokia.Enabled = False
        lblnokiafilter.Text = "4"
        notifyplay.Load()
        notifyplay.Play()
    End Sub
    Private Sub btn5x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5x.Click
        CBProblemNokia.Enabled = False
        lblnokiafilter.Text = "5"
        notifyplay.Load()
        notifyplay.Play()
    End Sub
    Private Sub btn6x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6x.Click
        CBProblemNokia.Enabled = False
        lblnokiafilter.Text = "6"
        notifyplay.Load()
        notifyplay.Play()
    End Sub
    Private Sub btn7x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7x.Click
        CBProblemNokia.Enabled = False
        lblnokiafilter.Text = "7"
        notifyplay.Load()
        notifyplay.Play()
    End Sub
    Private Sub btn8x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8x.Click
        CBProblemNokia.Enabled = False
        lblnokiafilter.Text = "8"
        notifyplay.Load()
        notifyplay.Play()
    End Sub
    Private Sub btn9x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9x.Click
        CBProblemNokia.Enabled = False
        lblnokiafilter.Text = "9"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    ''' <summary>
    ''' The filter is compared in lower case on both sides, so "n" keeps names starting with either
    ''' n or N.
    ''' </summary>
    Private Sub btnnx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnx.Click
        CBProblemNokia.Enabled = False
        lblnokiafilter.Text = "n"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btnex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnex.Click
        CBProblemNokia.Enabled = False
        lblnokiafilter.Text = "e"
        notifyplay.Load()
        notifyplay.Play()
    End Sub
    ''' <summary>
    ''' An empty filter takes the Else branch of lblnokiafilter_TextChanged, which lists every Nokia
    ''' name and, for Nokia only, adds no "Select All" entry.
    ''' </summary>
    Private Sub btnAllN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllN.Click
        CBProblemNokia.Enabled = False
        lblnokiafilter.Text = ""
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    ''' <summary>
    ''' Fills lstbNokia with the files under the chosen model's folder, or under the whole ModselN
    ''' root for "Select All", searching all subfolders. Each entry shows the path with the searched
    ''' root text removed. For example, with ModselN "D:\Lib\" and a file "D:\Lib\M1\a.txt", Select
    ''' All shows "M1\a.txt". The handler then re-enables the problem combo so a problem search can
    ''' narrow this model.
    ''' </summary>
    Private Sub CBSelModNokia_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBSelModNokia.SelectedIndexChanged
        If CBSelModNokia.SelectedItem.ToString = "Select All" Then
            lstbNokia.Items.Clear()
            For Each foundFile As String In My.Computer.FileSystem.GetFiles _
            (ModselN, FileIO.SearchOption.SearchAllSubDirectories)
                ' Replace removes every occurrence of the root text in the path, not only the
                ' leading one.
                lstbNokia.Items.Add(foundFile.Replace(ModselN, ""))
            Next
        Else
            ' ModselN is joined to the model name with no separator between them, so it must
            ' already end in one to name a subfolder: "D:\Lib\" & "M1" & "\" gives "D:\Lib\M1\".
            ' The trailing separator also keeps a leading backslash off the shown names.
            Dim onlyfilerun As String = ModselN & CBSelModNokia.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            lstbNokia.Items.Clear()
            For Each foundFile As String In My.Computer.FileSystem.GetFiles _
         (onlyfilerun, FileIO.SearchOption.SearchAllSubDirectories)
                lstbNokia.Items.Add(foundFile.Replace(onlyfilerun, ""))
            Next
        End If

        ' Only now has a model been picked, so the problem combo that every Nokia series button
        ' disabled becomes usable again.
        CBProblemNokia.Enabled = True
        Refresh()
    End Sub
    Private Sub CBProblemNokia_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBProblemNokia.SelectedIndexChanged
        ' Built before the "Select All" test but used only in the Else branch, both as the folder
        ' to search and as the prefix cut from each result. Unlike onlyfilerun, it puts a separator
        ' between ModselN and the model name.
        Dim sourceDirectory As String = ModselN + IO.Path.DirectorySeparatorChar + CBSelModNokia.SelectedItem.ToString() + IO.Path.DirectorySeparatorChar
        Dim allFiles() As String
        If CBSelModNokia.SelectedItem.ToString = "Select All" Then
            ' Any exception in this branch, such as a missing or unreadable root folder, empties
            ' the list and shows its reason.
            Try
                ' Searches the whole ModselN tree rather than sourceDirectory.
                allFiles = Directory.GetFiles(ModselN, "*.*", SearchOption.AllDirectories)
                ' And does not short-circuit, so both tests run. When the problem text is empty,
                ' the list is neither cleared nor refilled and keeps its previous contents.
                If allFiles IsNot Nothing And CBProblemNokia.SelectedItem.ToString <> String.Empty Then
                    lstbNokia.Items.Clear()
                    For i As Integer = 0 To allFiles.GetUpperBound(0)
                        ' filePathAndFilename and filePathAndFilenameWithoutSpaces are not
                        ' declared in this method, so they are shared with the other searches and
                        ' overwritten for each file; after the loop they hold the last file's
                        ' values.
                        filePathAndFilename = allFiles(i).ToLower
                        filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                        ' A file matches when the lowercased problem text appears anywhere in its
                        ' lowercased full path, folders included, either as it is or with every
                        ' space removed from the path. Example: the entry "LowSignal" matches
                        ' "...\Low Signal.txt" through "...\lowsignal.txt", and the entry "low"
                        ' matches every file inside a folder named "Low Power". Spaces are removed
                        ' only from the path, so an entry that contains spaces can match only
                        ' through the first form.
                        If filePathAndFilename.Contains(CBProblemNokia.SelectedItem.ToString.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(CBProblemNokia.SelectedItem.ToString.ToLower) Then
                            ' Shown relative to ModselN, the same way the Select All model listing
                            ' shows them.
                            lstbNokia.Items.Add(allFiles(i).Replace(ModselN, ""))
                        End If
                    Next
                End If
            Catch ex As Exception
                lstbNokia.Items.Clear()
                MsgBox(ex.Message)
            End Try
        Else
            Dim fileNames() As String
            ' Searches only the chosen model's folder, named by sourceDirectory.
            fileNames = Directory.GetFiles(sourceDirectory, "*.*", SearchOption.AllDirectories)
            If fileNames IsNot Nothing And CBProblemNokia.SelectedItem.ToString <> String.Empty Then
                lstbNokia.Items.Clear()
                For i As Integer = 0 To fileNames.GetUpperBound(0)
                    filePathAndFilename = fileNames(i).ToLower

                    filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                    If filePathAndFilename.Contains(CBProblemNokia.SelectedItem.ToString.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(CBProblemNokia.SelectedItem.ToString.ToLower) Then
                        ' Cuts the sourceDirectory text from each match, as the model listing cuts
                        ' onlyfilerun.
                        lstbNokia.Items.Add(fileNames(i).Replace(sourceDirectory, ""))
                    End If

                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the Nokia model combo whenever the series label changes. Names from lstFilesNokia
    ''' are kept, in list order, when they start with the filter (compared in lower case), and
    ''' "Select All" is appended after them. Example: filter "6" over "6a", "N6", "6b" gives "6a",
    ''' "6b", "Select All". An empty filter adds every name and no "Select All".
    ''' </summary>
    Private Sub lblnokiafilter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblnokiafilter.TextChanged
        ' Clearing the items also drops the current selection, so a model must be picked again
        ' after each series change.
        CBSelModNokia.Items.Clear()
        If lblnokiafilter.Text <> "" Then
            For i As Integer = 0 To lstFilesNokia.Count - 1
                If lstFilesNokia(i).ToLower.StartsWith(lblnokiafilter.Text.ToLower) Then
                    CBSelModNokia.Items.Add(lstFilesNokia(i))
                End If
            Next
            CBSelModNokia.Items.Add("Select All")
        Else
            CBSelModNokia.Items.AddRange(lstFilesNokia.ToArray)
        End If
    End Sub

#End Region

#Region "Sony"

    ''' <summary>
    ''' Sony series buttons follow the Nokia pattern: disable CBProblemSony, then set the one-letter
    ''' prefix that lblsonyfilter_TextChanged uses to rebuild CBSelModSony.
    ''' </summary>
    Private Sub btnK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnK.Click
        CBProblemSony.Enabled = False
        lblsonyfilter.Text = "K"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btnw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnw.Click
        CBProblemSony.Enabled = False
        lblsonyfilter.Text = "W"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnc.Click
        CBProblemSony.Enabled = False
        lblsonyfilter.Text = "C"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btnz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnz.Click
        CBProblemSony.Enabled = False
        lblsonyfilter.Text = "Z"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btnj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnj.Click
        CBProblemSony.Enabled = False
        lblsonyfilter.Text = "J"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btnp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnp.Click
        CBProblemSony.Enabled = False
        lblsonyfilter.Text = "P"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btns.Click
        CBProblemSony.Enabled = False
        lblsonyfilter.Text = "S"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btnT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnT.Click
        CBProblemSony.Enabled = False
        lblsonyfilter.Text = "T"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    ''' <summary>
    ''' With an empty filter, lblsonyfilter_TextChanged lists every Sony name and still appends
    ''' "Select All".
    ''' </summary>
    Private Sub btnallSony_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnallSony.Click
        CBProblemSony.Enabled = False
        lblsonyfilter.Text = ""
        notifyplay.Load()
        notifyplay.Play()
    End Sub


    ''' <summary>
    ''' Same listing as the Nokia model handler, over ModselSony and lstbSony, with the same need
    ''' for ModselSony to end in a separator.
    ''' </summary>
    Private Sub CBSelModSony_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBSelModSony.SelectedIndexChanged
        If CBSelModSony.SelectedItem.ToString = "Select All" Then
            lstbSony.Items.Clear()
            For Each foundFile As String In My.Computer.FileSystem.GetFiles _
            (ModselSony, FileIO.SearchOption.SearchAllSubDirectories)
                lstbSony.Items.Add(foundFile.Replace(ModselSony, ""))
            Next
        Else
            Dim onlyfilerun As String = ModselSony & CBSelModSony.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            lstbSony.Items.Clear()
            For Each foundFile As String In My.Computer.FileSystem.GetFiles _
         (onlyfilerun, FileIO.SearchOption.SearchAllSubDirectories)
                lstbSony.Items.Add(foundFile.Replace(onlyfilerun, ""))
            Next
        End If

        ' The local onlyfilerun from the Else block is out of scope here, so this writes a
        ' different onlyfilerun at the enclosing level. It is set even for "Select All", giving
        ' ModselSony & "Select All" & separator.
        onlyfilerun = ModselSony & CBSelModSony.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
        Refresh()
        ' Re-enables the problem combo that each Sony series button disabled, after the repaint
        ' rather than before it as Nokia does.
        CBProblemSony.Enabled = True
    End Sub
    ''' <summary>
    ''' Same problem search as CBProblemNokia_SelectedIndexChanged, over ModselSony. sourceDirectory
    ''' puts a separator between the root and the model name, and each match has the text of the
    ''' root it searched cut from it.
    ''' </summary>
    Private Sub CBProblemSony_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBProblemSony.SelectedIndexChanged
        Dim sourceDirectory As String = ModselSony + IO.Path.DirectorySeparatorChar + CBSelModSony.SelectedItem.ToString() + IO.Path.DirectorySeparatorChar
        Dim allFiles() As String

        Dim fileNames() As String

        If CBSelModSony.SelectedItem.ToString = "Select All" Then
            Try
                allFiles = Directory.GetFiles(ModselSony, "*.*", SearchOption.AllDirectories)
                If allFiles IsNot Nothing And CBProblemSony.SelectedItem.ToString <> String.Empty Then
                    lstbSony.Items.Clear()
                    For i As Integer = 0 To allFiles.GetUpperBound(0)
                        filePathAndFilename = allFiles(i).ToLower

                        filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                        ' Same two-form test as the Nokia search: the entry may appear in the path
                        ' as it is, or in the path with spaces removed.
                        If filePathAndFilename.Contains(CBProblemSony.SelectedItem.ToString.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(CBProblemSony.SelectedItem.ToString.ToLower) Then
                            lstbSony.Items.Add(allFiles(i).Replace(ModselSony, ""))
                        End If
                    Next
                End If
            Catch ex As Exception
                lstbSony.Items.Clear()
                MsgBox(ex.Message)
            End Try
        Else
            ' This branch is wrapped as well, so a failed search empties the Sony list and shows
            ' its reason.
            Try
                fileNames = Directory.GetFiles(sourceDirectory, "*.*", SearchOption.AllDirectories)
                If fileNames IsNot Nothing And CBProblemSony.SelectedItem.ToString <> String.Empty Then
                    lstbSony.Items.Clear()
                    For i As Integer = 0 To fileNames.GetUpperBound(0)
                        filePathAndFilename = fileNames(i).ToLower
                        filePathAndFilenameWithoutSpaces = filePathAndFilename.Replace(" ", "")
                        If filePathAndFilename.Contains(CBProblemSony.SelectedItem.ToString.ToLower) Or filePathAndFilenameWithoutSpaces.Contains(CBProblemSony.SelectedItem.ToString.ToLower) Then
                            ' Matches are shown relative to the model folder, not to ModselSony.
                            lstbSony.Items.Add(fileNames(i).Replace(sourceDirectory, ""))
                        End If
                    Next
                End If
            Catch ex As Exception
                lstbSony.Items.Clear()
                MsgBox(ex.Message)

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds CBSelModSony from lstFilesSony, keeping names whose lowercased form starts with the
    ''' lowercased filter. An empty filter lists every name instead.
    ''' </summary>
    Private Sub lblsonyfilter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblsonyfilter.TextChanged
        CBSelModSony.Items.Clear()
        If lblsonyfilter.Text <> "" Then
            CBSelModSony.Items.Clear()
            For i As Integer = 0 To lstFilesSony.Count - 1
                If lstFilesSony(i).ToLower.StartsWith(lblsonyfilter.Text.ToLower) Then
                    CBSelModSony.Items.Add(lstFilesSony(i))
                End If
            Next
        Else
            CBSelModSony.Items.Clear()
            CBSelModSony.Items.AddRange(lstFilesSony.ToArray)
        End If
        ' Appended after both branches, so the Sony combo ends with "Select All" whatever the
        ' filter.
        CBSelModSony.Items.Add("Select All")
    End Sub

#End Region

#Region "Samsung"

    ''' <summary>
    ''' Samsung series buttons only set the prefix; unlike Nokia and Sony, they leave every combo
    ''' enabled.
    ''' </summary>
    Private Sub btnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnd.Click
        lblsamfilter.Text = "D"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btne.Click
        lblsamfilter.Text = "E"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    ''' <summary>
    ''' Same letter as the Sony C button, but it is written to lblsamfilter, so it filters only the
    ''' Samsung names.
    ''' </summary>
    Private Sub btnsamC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsamC.Click
        lblsamfilter.Text = "C"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btnsamZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsamZ.Click
        lblsamfilter.Text = "Z"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btnSamJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSamJ.Click
        lblsamfilter.Text = "J"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub BtnsamP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnsamP.Click
        lblsamfilter.Text = "P"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub BtnSamB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSamB.Click
        lblsamfilter.Text = "B"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btnM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnM.Click
        lblsamfilter.Text = "M"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btnsamU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsamU.Click
        lblsamfilter.Text = "U"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btnsamall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsamall.Click
        lblsamfilter.Text = ""
        notifyplay.Load()
        notifyplay.Play()
    End Sub


    ''' <summary>
    ''' Lists the files for the chosen Samsung model, or for "Select All" the whole ModselSam tree,
    ''' each with the searched root text removed. ModselSam must end in a separator for the model
    ''' path to name a subfolder.
    ''' </summary>
    Private Sub CBSelModSam_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBSelModSam.SelectedIndexChanged
        If CBSelModSam.SelectedItem.ToString = "Select All" Then
            lstbSamsung.Items.Clear()
            For Each foundFile As String In My.Computer.FileSystem.GetFiles _
            (ModselSam, FileIO.SearchOption.SearchAllSubDirectories)
                lstbSamsung.Items.Add(foundFile.Replace(ModselSam, ""))
            Next
        Else
            Dim onlyfilerun As String = ModselSam & CBSelModSam.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            lstbSamsung.Items.Clear()
            For Each foundFile As String In My.Computer.FileSystem.GetFiles _
         (onlyfilerun, FileIO.SearchOption.SearchAllSubDirectories)
                lstbSamsung.Items.Add(foundFile.Replace(onlyfilerun, ""))
            Next
        End If

        ' Writes the enclosing-level onlyfilerun, not the Else block's local; for "Select All" it
        ' holds ModselSam & "Select All" & separator.
        onlyfilerun = ModselSam & CBSelModSam.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
        Refresh()
    End Sub

    ''' <summary>
    ''' Rebuilds CBSelModSam from lstFilesSam by case-insensitive prefix, or with every name when
    ''' the filter is empty, and always ends with "Select All".
    ''' </summary>
    Private Sub lblsamfilter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblsamfilter.TextChanged
        CBSelModSam.Items.Clear()
        If lblsamfilter.Text <> "" Then
            CBSelModSam.Items.Clear()
            For i As Integer = 0 To lstFilesSam.Count - 1
                If lstFilesSam(i).ToLower.StartsWith(lblsamfilter.Text.ToLower) Then
                    CBSelModSam.Items.Add(lstFilesSam(i))
                End If
            Next
        Else
            CBSelModSam.Items.Clear()
            CBSelModSam.Items.AddRange(lstFilesSam.ToArray)
        End If
        CBSelModSam.Items.Add("Select All")
    End Sub

#End Region

#Region "LG"

    ''' <summary>
    ''' LG filters are mostly two-letter prefixes. Because both sides are lowercased, "KG" keeps
    ''' "kg10" and "KG2" but not "K1G".
    ''' </summary>
    Private Sub btn1LG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1LG.Click
        lbllgfilter.Text = "KG"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btn2lg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2lg.Click
        lbllgfilter.Text = "KP"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btn3lg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3lg.Click
        lbllgfilter.Text = "KE"
        notifyplay.Load()
        notifyplay.Play()

    End Sub

    Private Sub btn4lg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4lg.Click
        lbllgfilter.Text = "KF"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btn5lg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5lg.Click
        lbllgfilter.Text = "KU"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btn6lg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6lg.Click
        lbllgfilter.Text = "KS"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btn7lg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7lg.Click
        ' A single-letter prefix, so it keeps every LG name that begins with u in either case.
        lbllgfilter.Text = "U"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btn8lg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8lg.Click
        lbllgfilter.Text = "VX"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btnalllg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnalllg.Click
        lbllgfilter.Text = ""
        notifyplay.Load()
        notifyplay.Play()
    End Sub


    ''' <summary>
    ''' Same listing as the other brands, over ModselLG and lstbLG. ModselLG must end in a separator
    ''' for the model folder path to be right.
    ''' </summary>
    Private Sub CBSelModLG_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBSelModLG.SelectedIndexChanged
        If CBSelModLG.SelectedItem.ToString = "Select All" Then
            lstbLG.Items.Clear()
            For Each foundFile As String In My.Computer.FileSystem.GetFiles _
            (ModselLG, FileIO.SearchOption.SearchAllSubDirectories)
                lstbLG.Items.Add(foundFile.Replace(ModselLG, ""))
            Next
        Else
            Dim onlyfilerun As String = ModselLG & CBSelModLG.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            lstbLG.Items.Clear()
            For Each foundFile As String In My.Computer.FileSystem.GetFiles _
         (onlyfilerun, FileIO.SearchOption.SearchAllSubDirectories)
                lstbLG.Items.Add(foundFile.Replace(onlyfilerun, ""))
            Next
        End If

        ' Sets the enclosing-level onlyfilerun, which for "Select All" holds ModselLG & "Select
        ' All" & separator.
        onlyfilerun = ModselLG & CBSelModLG.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
        Refresh()
    End Sub

    ''' <summary>
    ''' Rebuilds CBSelModLG from lstFilesLG by case-insensitive prefix, or with every name when the
    ''' filter is empty, then appends "Select All".
    ''' </summary>
    Private Sub lbllgfilter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbllgfilter.TextChanged
        CBSelModLG.Items.Clear()
        If lbllgfilter.Text <> "" Then
            CBSelModLG.Items.Clear()
            For i As Integer = 0 To lstFilesLG.Count - 1
                If lstFilesLG(i).ToLower.StartsWith(lbllgfilter.Text.ToLower) Then
                    CBSelModLG.Items.Add(lstFilesLG(i))
                End If
            Next
        Else
            CBSelModLG.Items.Clear()
            CBSelModLG.Items.AddRange(lstFilesLG.ToArray)
        End If
        CBSelModLG.Items.Add("Select All")
    End Sub

#End Region

#Region "Motorola"

    ''' <summary>
    ''' Motorola series buttons set a one-letter prefix in lblmotFilter and leave every combo
    ''' enabled.
    ''' </summary>
    Private Sub btnlmot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlmot.Click
        lblmotFilter.Text = "L"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btnVmot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVmot.Click
        lblmotFilter.Text = "V"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btnWMot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWMot.Click
        lblmotFilter.Text = "W"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub BtnCMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCMod.Click
        lblmotFilter.Text = "C"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btnEmot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmot.Click
        lblmotFilter.Text = "E"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    Private Sub btnAmot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmot.Click
        lblmotFilter.Text = "A"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    ''' <summary>
    ''' Clears the filter so every Motorola name is listed, and unlike the other Motorola buttons it
    ''' plays no click sound.
    ''' </summary>
    Private Sub btnallmot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnallmot.Click
        lblmotFilter.Text = ""
    End Sub

    Private Sub btnIMot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIMot.Click
        lblmotFilter.Text = "I"
        notifyplay.Load()
        notifyplay.Play()
    End Sub

    ''' <summary>
    ''' Same listing as the other brands, over ModselMOT and lstbMot, with files searched in all
    ''' subfolders.
    ''' </summary>
    Private Sub CBSelModMot_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBSelModMot.SelectedIndexChanged
        If CBSelModMot.SelectedItem.ToString = "Select All" Then
            lstbMot.Items.Clear()
            For Each foundFile As String In My.Computer.FileSystem.GetFiles _
            (ModselMOT, FileIO.SearchOption.SearchAllSubDirectories)
                lstbMot.Items.Add(foundFile.Replace(ModselMOT, ""))
            Next
        Else
            Dim onlyfilerun As String = ModselMOT & CBSelModMot.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
            lstbMot.Items.Clear()
            For Each foundFile As String In My.Computer.FileSystem.GetFiles _
         (onlyfilerun, FileIO.SearchOption.SearchAllSubDirectories)
                lstbMot.Items.Add(foundFile.Replace(onlyfilerun, ""))
            Next
        End If

        ' Writes the enclosing-level onlyfilerun, not the Else block's local, so it is set even
        ' when "Select All" was chosen.
        onlyfilerun = ModselMOT & CBSelModMot.SelectedItem.ToString + IO.Path.DirectorySeparatorChar
        Refresh()

    End Sub

    ''' <summary>
    ''' Rebuilds CBSelModMot from LstFilesMot. Names are kept when they start with the filter in
    ''' lower case; for example, "V" keeps "v3" and "V8" but not "AV1". An empty filter adds every
    ''' name. "Select All" is appended last in both cases.
    ''' </summary>
    Private Sub lblmotFilter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblmotFilter.TextChanged
        CBSelModMot.Items.Clear()
        If lblmotFilter.Text <> "" Then
            CBSelModMot.Items.Clear()
            For i As Integer = 0 To LstFilesMot.Count - 1
                If LstFilesMot(i).ToLower.StartsWith(lblmotFilter.Text.ToLower) Then
                    CBSelModMot.Items.Add(LstFilesMot(i))
                End If
            Next
        Else
            CBSelModMot.Items.Clear()
            CBSelModMot.Items.AddRange(LstFilesMot.ToArray)
        End If
        CBSelModMot.Items.Add("Select All")
    End Sub
#End Region

End Class
