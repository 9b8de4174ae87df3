<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Extra for Nokia

    Friend WithEvents CBSelModNokia As ComboBox
    Friend WithEvents btnNokiaSearch As Button
    Friend WithEvents lblNokia2 As Label
    Friend WithEvents lblNokia1 As Label
    Friend WithEvents TBKeywordNokia As TextBox
    Friend WithEvents CBProblemNokia As ComboBox
    Friend WithEvents PBNokia As PictureBox
    Friend WithEvents btnFSNokia As Button
    Friend WithEvents btnOINokia As Button
    Friend WithEvents NokiaPanel As Panel
    Friend WithEvents LinkLabel2 As LinkLabel


    Friend WithEvents UserPanel As Panel
    Friend WithEvents WebBrowser1 As WebBrowser
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents cbn As ComboBox
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Panel9 As Panel
    Friend WithEvents ComboBox7 As ComboBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Panel17 As Panel
    Friend WithEvents Label20 As Label
    Friend WithEvents ComboBox8 As ComboBox
    Friend WithEvents PPCPanel As Panel
    Friend WithEvents Button3 As Button
    Friend WithEvents Panel14 As Panel
    Friend WithEvents MPlayer As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Button4 As Button
    Friend WithEvents Label16 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents LinkLabel3 As LinkLabel

    ''' <summary>
    ''' Application folder as reported by the runtime, normally without a trailing separator, which
    ''' is why each brand folder name below begins with one.
    ''' </summary>
    Dim AppDirectory As String = My.Application.Info.DirectoryPath
    Private lstFilesNokia As New Generic.List(Of String)
    Private lstFilesSony As New Generic.List(Of String)
    Private lstFilesSam As New Generic.List(Of String)
    Private lstFilesLG As New Generic.List(Of String)
    Private LstFilesMot As New Generic.List(Of String)

    ''' <summary>
    ''' The leading separator joins onto AppDirectory and the trailing one leaves the combined path
    ''' ending in a separator.
    ''' </summary>
    Dim nokiadirectory As String = IO.Path.DirectorySeparatorChar & "Nokia" & IO.Path.DirectorySeparatorChar
    Dim sonydirectory As String = IO.Path.DirectorySeparatorChar & "Sonyericsson" & IO.Path.DirectorySeparatorChar
    Dim SamDirectory As String = IO.Path.DirectorySeparatorChar & "Samsung" & IO.Path.DirectorySeparatorChar
    Dim LGDirectory As String = IO.Path.DirectorySeparatorChar & "LG" & IO.Path.DirectorySeparatorChar
    Dim MotorolaDirectory As String = IO.Path.DirectorySeparatorChar & "Motorola" & IO.Path.DirectorySeparatorChar

    ''' <summary>
    ''' Field initializers run in the order written, so AppDirectory and the brand folder strings must
    ''' stay declared above these lines. Otherwise AppDirectory is still Nothing here and the result is
    ''' only "\Nokia\". For example, with the program in C:\Guide, ModselN is "C:\Guide\Nokia\".
    ''' </summary>
    Dim ModselN As String = (AppDirectory & nokiadirectory)
    Dim ModselSony As String = (AppDirectory & sonydirectory)
    Dim ModselSam As String = (AppDirectory & SamDirectory)
    Dim ModselLG As String = (AppDirectory & LGDirectory)
    Dim ModselMOT As String = (AppDirectory & MotorolaDirectory)

    Dim onlyfilerun As String
    Dim onlyfilerunSony As String
    Dim onlyfilerunSam As String
    Dim onlyfilerunLG As String
    Dim onlyfilerunMot As String

    Dim sb As New System.Text.StringBuilder

    Dim filePathAndFilename As String
    Dim filePathAndFilenameWithoutSpaces As String

    ''' <summary>
    ''' Path to an animated cursor file expected beside the executable. It is built once with the
    ''' form, so a folder change after start-up is not picked up.
    ''' </summary>
    Dim Anifile As String = AppDirectory & "\tailcur.ani"


    ''' <summary>
    ''' These players are created with the form from embedded resources, so no sound file has to
    ''' exist on disk. SoundPlayer plays through a single system channel, so starting any one of
    ''' them stops whichever is still sounding.
    ''' </summary>
    Dim tadaPlay As Media.SoundPlayer = New Media.SoundPlayer(My.Resources.tada)
    Dim startplay As Media.SoundPlayer = New Media.SoundPlayer(My.Resources.start)
    Dim xpplay As Media.SoundPlayer = New Media.SoundPlayer(My.Resources.Windows_XP_Default)
    Dim notifyplay As Media.SoundPlayer = New Media.SoundPlayer(My.Resources.notify)
    Dim dingplay As Media.SoundPlayer = New Media.SoundPlayer(My.Resources.ding)


    Private mouseD As Point
    Private drag As Boolean

    ''' <summary>
    ''' Unicode marshals the path as UTF-16 to match the W entry point. The call returns IntPtr.Zero
    ''' when the file is missing or is not a valid cursor, so check the result before turning it
    ''' into a Cursor.
    ''' </summary>
    Private Declare Unicode Function LoadCursorFromFile Lib "user32.dll" Alias "LoadCursorFromFileW" (ByVal filename As String) As IntPtr

    ''' <summary>
    ''' All field initializers above run before InitializeComponent. None of them may refer to a
    ''' control, because every control is still Nothing at that point.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, never from the finalizer.
        ' components stays Nothing when the designer added no non-visual components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always reached, so the base form frees its window handle on both paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
