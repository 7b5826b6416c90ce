' Stand-in for the Shockwave Flash ActiveX control, a Windows-only host that can't be had here.
' It renders no movie: it keeps the movie it was given and whether it plays, and paints that.
Namespace AxShockwaveFlashObjects

    Public Class AxShockwaveFlash
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Private _movie As String
        Private _playing As Boolean

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Property Movie As String
            Get
                Return _movie
            End Get
            Set(ByVal value As String)
                _movie = value
                ShowState()
            End Set
        End Property

        Public Sub Play()
            _playing = True
            ShowState()
        End Sub

        Public Sub [Stop]()
            _playing = False
            ShowState()
        End Sub

        ' The state shows as the control's Text, which it paints.
        Private Sub ShowState()
            Text = _movie & ": " & If(_playing, "playing", "stopped") & If(System.IO.File.Exists(_movie), "", " (not found)")
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            System.Windows.Forms.TextRenderer.DrawText(e.Graphics, Text, Font, New System.Drawing.Point(10, 40), ForeColor)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
