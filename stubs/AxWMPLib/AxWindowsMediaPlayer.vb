' Stand-in for the Windows Media Player ActiveX control, a host program that can't be had here.
' It plays nothing: it only shows the path of the file that it was given.
Public Class AxWindowsMediaPlayer
    Inherits System.Windows.Forms.Label
    Implements System.ComponentModel.ISupportInitialize

    Public Property URL As String
        Get
            Return Text
        End Get
        Set(ByVal value As String)
            Text = value
        End Set
    End Property

    Public Property OcxState As System.Windows.Forms.AxHost.State

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
