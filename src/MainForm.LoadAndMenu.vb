' Runs the main form's startup and its category menu. On load it plays a sound, sets the cursor
' and shows Greating. It then fills five model combo boxes from the subfolders of their base
' paths, copies each combo's names into a matching list, and selects "Select All" in each.
' getdirectoryinfo must run before the list copies and the selection, because both read the items
' it adds. Each shown category click resets every menu button, highlights its own button, hides
' the named panels and shows its own, so afterwards only that button and panel look active.
Partial Public Class MainForm

    ''' <summary>
    ''' Puts all ten menu buttons back to the disabled image and black text. The click handlers call
    ''' it before highlighting one button, which clears the previous highlight.
    ''' </summary>
    Private Sub MenuColore()
        btn_nokia.BackgroundImage = My.Resources.buttonDisable
        btn_sony.BackgroundImage = My.Resources.buttonDisable
        btn_sam.BackgroundImage = My.Resources.buttonDisable
        Btn_LG.BackgroundImage = My.Resources.buttonDisable
        btn_Mot.BackgroundImage = My.Resources.buttonDisable
        btn_iphone.BackgroundImage = My.Resources.buttonDisable
        btn_RIM.BackgroundImage = My.Resources.buttonDisable
        btn_china.BackgroundImage = My.Resources.buttonDisable
        btn_user.BackgroundImage = My.Resources.buttonDisable
        btn_ppc.BackgroundImage = My.Resources.buttonDisable

        btn_nokia.ForeColor = Color.Black
        btn_sony.ForeColor = Color.Black
        btn_sam.ForeColor = Color.Black
        Btn_LG.ForeColor = Color.Black
        btn_Mot.ForeColor = Color.Black
        btn_iphone.ForeColor = Color.Black
        btn_RIM.ForeColor = Color.Black
        btn_china.ForeColor = Color.Black
        btn_ppc.ForeColor = Color.Black
        btn_user.ForeColor = Color.Black
    End Sub 'Colore
    ''' <summary>
    ''' Hides the eight panels it names. Click handlers call it before making their own panel
    ''' visible; reversing that order would hide the panel just shown.
    ''' </summary>
    Private Sub PanelsVisible()
        NokiaPanel.Visible = False
        SonyPanel.Visible = False
        SamsungPanel.Visible = False
        LGPanel.Visible = False
        MotorolaPanel.Visible = False
        ChinaPanel.Visible = False
        UserPanel.Visible = False
        PPCPanel.Visible = False

    End Sub ' Panels Visibility
    ''' <summary>
    ''' Fills five combo boxes, one per base path field, with each subfolder's name. All five scans
    ''' share one Try, so the first missing or unreadable folder skips the remaining scans, while
    ''' combos already filled keep their items. The Catch then shows a message, opens ClosingForm
    ''' and hides this form and Greating.
    ''' </summary>
    Private Sub getdirectoryinfo()
        Try
            Dim filesN As String()
            Dim nokiaFolder As String
            filesN = IO.Directory.GetDirectories(ModselN)
            For Each nokiaFolder In filesN
                ' Replace strips the base path to leave the folder name, e.g. base
                ' "C:\Guides\Nokia\" turns "C:\Guides\Nokia\N95" into "N95". Without a trailing
                ' separator on the base, each name keeps a leading separator. Replace removes
                ' every match, not just the leading one.
                CBSelModNokia.Items.Add(nokiaFolder.Replace(ModselN, ""))
            Next
            Dim filesS As String()
            Dim sonyFolder As String
            filesS = IO.Directory.GetDirectories(ModselSony)
            For Each sonyFolder In filesS
                CBSelModSony.Items.Add(sonyFolder.Replace(ModselSony, ""))
            Next
            Dim filesSa As String()
            Dim samFolder As String
            filesSa = IO.Directory.GetDirectories(ModselSam)
            For Each samFolder In filesSa
                CBSelModSam.Items.Add(samFolder.Replace(ModselSam, ""))
            Next
            Dim filesLG As String()
            Dim lgFolder As String
            filesLG = IO.Directory.GetDirectories(ModselLG)
            For Each lgFolder In filesLG
                CBSelModLG.Items.Add(lgFolder.Replace(ModselLG, ""))
            Next
            Dim filesMOT As String()
            Dim motFolder As String
            filesMOT = IO.Directory.GetDirectories(ModselMOT)
            For Each motFolder In filesMOT
                CBSelModMot.Items.Add(motFolder.Replace(ModselMOT, ""))
            Next
        Catch ex As Exception
            MsgBox("Please Check All Catagory Folders OR Send Error Report to Me... support@mail.example")
            ClosingForm.Show()
            Me.Hide()
            Greating.Hide()
        End Try
    End Sub 'Directory Search
    ''' <summary>
    ''' Copies the combo's model names as strings, leaving out the "Select All" that the filter
    ''' labels put in first, so it must run after getdirectoryinfo. It appends, so a second call
    ''' duplicates every entry.
    ''' </summary>
    Private Sub listofstringNokia()
        Dim model As String
        ' The loop variable is a String, so each combo item is converted to String; the items
        ' added by getdirectoryinfo are already strings.
        For Each model In CBSelModNokia.Items
            If model <> "Select All" Then lstFilesNokia.Add(model)
        Next
    End Sub 'List
    ''' <summary>
    ''' Same filtering as listofstringNokia, reading CBSelModSony into lstFilesSony; the three that
    ''' follow do the same for their own combo and list.
    ''' </summary>
    Private Sub listofstringSony()
        Dim model As String
        For Each model In CBSelModSony.Items
            If model <> "Select All" Then lstFilesSony.Add(model)
        Next
    End Sub 'List
    Private Sub listofstringSam()
        Dim model As String
        For Each model In CBSelModSam.Items
            If model <> "Select All" Then lstFilesSam.Add(model)
        Next
    End Sub 'List
    Private Sub listofstringLG()
        Dim model As String
        For Each model In CBSelModLG.Items
            If model <> "Select All" Then lstFilesLG.Add(model)
        Next
    End Sub 'List
    Private Sub listofstringMot()
        Dim model As String
        For Each model In CBSelModMot.Items
            If model <> "Select All" Then LstFilesMot.Add(model)
        Next
    End Sub 'List
    ''' <summary>
    ''' Sets each combo's selection to "Select All". The single Try means an exception on one
    ''' assignment skips the assignments after it, and the exception is discarded.
    ''' </summary>
    Private Sub getlastitems()
        Try
            CBSelModNokia.SelectedItem = "Select All"
            CBSelModSony.SelectedItem = "Select All"
            CBSelModSam.SelectedItem = "Select All"
            CBSelModMot.SelectedItem = "Select All"
            CBSelModLG.SelectedItem = "Select All"
        Catch ex As Exception
        End Try
    End Sub 'Last Search Combobox Selection

    ''' <summary>
    ''' Uses the cursor file at Anifile when it exists, wrapping the handle from LoadCursorFromFile
    ''' in a Cursor. Otherwise it falls back to the default cursor, so a missing file never reaches
    ''' the load call.
    ''' </summary>
    Public Sub animatedCur()
        If IO.File.Exists(Anifile) Then
            Dim cur As IntPtr
            cur = LoadCursorFromFile(Anifile)
            Me.Cursor = New Cursor(cur)
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub 'Animated cursor

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tadaPlay.Load()
        tadaPlay.Play()
        animatedCur()
        ' Greating is shown and the form repainted before the folder scan, so something is on
        ' screen while the scan runs.
        Greating.Show()
        Me.Refresh()
        ' Order matters: the list copies read the combo items this call adds, and getlastitems
        ' selects among them.
        Call getdirectoryinfo()
        Call listofstringNokia()
        Call listofstringSony()
        Call listofstringSam()
        Call listofstringLG()
        Call listofstringMot()
        Call getlastitems()
    End Sub

    ''' <summary>
    ''' Each menu click follows the same steps: repaint, play the notify sound, clear all button
    ''' highlights, highlight this button, hide the panels and show this one. The reset must come
    ''' before the highlight, or it would overwrite it.
    ''' </summary>
    Private Sub btn_nokia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_nokia.Click
        Me.Refresh()
        notifyplay.Load()
        notifyplay.Play()
        MenuColore()
        btn_nokia.ForeColor = Color.Lime
        btn_nokia.BackgroundImage = My.Resources.ButtonEnable
        PanelsVisible()
        NokiaPanel.Visible = True
    End Sub

    ''' <summary>
    ''' Same sequence as btn_nokia_Click, targeting btn_sony and SonyPanel.
    ''' </summary>
    Private Sub btn_sony_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sony.Click
        Me.Refresh()
        notifyplay.Load()
        notifyplay.Play()
        MenuColore()
        btn_sony.ForeColor = Color.Lime
        btn_sony.BackgroundImage = My.Resources.ButtonEnable

        PanelsVisible()
        SonyPanel.Visible = True
    End Sub

    ''' <summary>
    ''' Same sequence as btn_nokia_Click, targeting btn_sam and SamsungPanel.
    ''' </summary>
    Private Sub btn_sam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sam.Click
        Me.Refresh()
        notifyplay.Load()
        notifyplay.Play()
        MenuColore()
        btn_sam.ForeColor = Color.Lime
        btn_sam.BackgroundImage = My.Resources.ButtonEnable
        PanelsVisible()
        SamsungPanel.Visible = True
    End Sub

    ''' <summary>
    ''' Same sequence as btn_nokia_Click, targeting Btn_LG and LGPanel.
    ''' </summary>
    Private Sub Btn_LG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_LG.Click
        Me.Refresh()
        notifyplay.Load()
        notifyplay.Play()
        MenuColore()
        Btn_LG.ForeColor = Color.Lime
        Btn_LG.BackgroundImage = My.Resources.ButtonEnable
        PanelsVisible()
        LGPanel.Visible = True
    End Sub

End Class
