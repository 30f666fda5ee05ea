' Stand-in for the Flash Player ActiveX control, a renderer that is not rebuilt here (there is no COM).
' It plays nothing: it paints the movie it was last given and whether it is playing.
Namespace AxShockwaveFlashObjects

    Public Class AxShockwaveFlash
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Private strMovie As String = ""
        Private blnPlaying As Boolean

        Public Property OcxState As System.Windows.Forms.AxHost.State
        Public Property FlashVars As String
        Public Property AllowFullScreen As Boolean
        Public Property Menu As Boolean

        Public Property Movie() As String
            Get
                Return strMovie
            End Get
            Set(ByVal value As String)
                strMovie = value
                Me.Invalidate()
            End Set
        End Property

        Public ReadOnly Property Playing() As Boolean
            Get
                Return blnPlaying
            End Get
        End Property

        Public Sub LoadMovie(ByVal layer As Integer, ByVal url As String)
            ' The layer argument is ignored and the URL always replaces Movie, unlike the Flash
            ' control, which loads the URL into the numbered level it is given.
            Me.Movie = url
        End Sub

        Public Sub Play()
            blnPlaying = True
            Me.Invalidate()
        End Sub

        Public Sub [Stop]()
            blnPlaying = False
            Me.Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawString(strMovie & If(blnPlaying, " (playing)", " (stopped)"), Me.Font, System.Drawing.Brushes.Black, Me.ClientRectangle)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
