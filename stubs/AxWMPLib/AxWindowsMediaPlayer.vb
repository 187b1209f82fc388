' Stand-in for the Windows Media Player ActiveX control, which cannot run here (no COM, no Windows
' Media Player). It keeps the URL it is handed and shows that file's name where the real control
' would play it.
Public Class AxWindowsMediaPlayer
    Inherits System.Windows.Forms.Label
    Implements System.ComponentModel.ISupportInitialize

    Private m_URL As String

    Public Property OcxState As System.Windows.Forms.AxHost.State

    Public Property URL As String
        Get
            Return m_URL
        End Get
        Set(ByVal value As String)
            m_URL = value
            Text = System.IO.Path.GetFileName(value)
        End Set
    End Property

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
