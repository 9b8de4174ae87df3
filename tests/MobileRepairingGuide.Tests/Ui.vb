''' <summary>
''' Runs every test on one STA thread, as the program runs its forms on one. Each test ends by
''' disposing its forms, so My.Forms makes new ones, as the program makes them, for the next.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' With no sound card, Mono plays each click sound on a thread that never ends and takes a
    ''' core; ALSA's null device lets every sound end at once.
    ''' </summary>
    Sub New()
        Dim config = IO.Path.Combine(IO.Path.GetTempPath(), "alsa-null.conf")
        IO.File.WriteAllText(config, "pcm.!default { type null }")
        Environment.SetEnvironmentVariable("ALSA_CONFIG_PATH", config)
        Dim thread As New Threading.Thread(
            Sub()
                For Each job In Work.GetConsumingEnumerable()
                    job()
                Next
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
    End Sub

    Private ReadOnly Work As New Concurrent.BlockingCollection(Of Action)

    Friend ReadOnly Property Guides As String
        Get
            Return Mobile_Repairing_Guide.My.MyProject.Application.Info.DirectoryPath
        End Get
    End Property

    Friend ReadOnly Property Forms As Mobile_Repairing_Guide.My.MyProject.MyForms
        Get
            Return Mobile_Repairing_Guide.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Lays out empty brand folders beside the program, then each path: a name with an extension
    ''' becomes a small picture, any other a folder. Paths are written with "/".
    ''' </summary>
    Private Sub Lay(paths As String())
        For Each brand In {"Nokia", "Sonyericsson", "Samsung", "LG", "Motorola"}
            Dim folder = IO.Path.Combine(Guides, brand)
            If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
            IO.Directory.CreateDirectory(folder)
        Next
        For Each path In paths
            Dim full = IO.Path.Combine(Guides, Native(path))
            If IO.Path.HasExtension(full) Then
                IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(full))
                Using picture As New Bitmap(3, 2)
                    picture.Save(full, Imaging.ImageFormat.Png)
                End Using
            Else
                IO.Directory.CreateDirectory(full)
            End If
        Next
    End Sub

    Friend Function Native(path As String) As String
        Return path.Replace("/"c, IO.Path.DirectorySeparatorChar)
    End Function

    ''' <summary>Lays out the paths and runs the test on the main form, shown as the program shows it.</summary>
    Friend Sub Run(paths As String(), test As Action(Of MainForm))
        Dim failure As Exception = Nothing
        Dim finished As New Threading.ManualResetEventSlim()
        Work.Add(
            Sub()
                Try
                    Lay(paths)
                    Dim form = Forms.MainForm
                    form.Show()
                    Application.DoEvents()
                    test(form)
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each open In Application.OpenForms.Cast(Of Form).ToList()
                        open.Dispose()
                    Next
                    finished.Set()
                End Try
            End Sub)
        ' A message box or dialog would wait for a user: such a test fails instead of hanging.
        If Not finished.Wait(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("The test waits on a window.")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Handles window messages until the condition holds or the seconds pass.</summary>
    Friend Function Pump(condition As Func(Of Boolean), Optional seconds As Integer = 10) As Boolean
        Dim deadline = Now.AddSeconds(seconds)
        Do Until condition() OrElse Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        Return condition()
    End Function

    ''' <summary>Raises a control's event through its protected On method, as Windows Forms does.</summary>
    Friend Sub Raise(control As Control, name As String, e As EventArgs)
        GetType(Control).GetMethod("On" & name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {e})
    End Sub

    Friend Function Items(box As ListControl) As String()
        Dim list As IList = If(TypeOf box Is ComboBox, CType(CType(box, ComboBox).Items, IList), CType(box, ListBox).Items)
        Return list.Cast(Of Object).Select(Function(item) item.ToString()).ToArray()
    End Function

End Module
