' Stand-in for the Shockwave Flash ActiveX control, which can't be had here (no Flash player, no
' COM). It plays nothing: on each load it shows, in its own area, the movie and the FlashVars it
' loaded with.
Public Class AxShockwaveFlash
    Inherits Control
    Implements System.ComponentModel.ISupportInitialize

    Private movieValue As String

    ' The real control's saved state: kept as given, used for nothing.
    Public Property OcxState As AxHost.State
    Public Property AllowFullScreen As Boolean
    Public Property FlashVars As String

    ' Loads only when Movie takes a new value, with the FlashVars set at that moment.
    Public Property Movie As String
        Get
            Return movieValue
        End Get
        Set(ByVal value As String)
            If value <> movieValue Then
                movieValue = value
                Text = value & vbCrLf & FlashVars
                Invalidate()
            End If
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.NoPrefix Or TextFormatFlags.WordBreak)
    End Sub

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
