' Stand-in for Windows Media Player's ActiveX control, which this machine cannot host. It plays
' nothing: it keeps the URL it is handed and shows it in its area, so a user sees what was chosen.
Public Class AxWindowsMediaPlayer
    Inherits Control
    Implements System.ComponentModel.ISupportInitialize

    Private urlValue As String

    Public Property OcxState As AxHost.State

    Public Property URL As String
        Get
            Return urlValue
        End Get
        Set(ByVal value As String)
            urlValue = value
            Invalidate()
        End Set
    End Property

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        TextRenderer.DrawText(e.Graphics, urlValue, Font, ClientRectangle, ForeColor)
    End Sub

End Class
