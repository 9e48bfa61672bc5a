' Stand-in for the Shockwave Flash ActiveX control, which has no COM or Flash player to run on here.
' It renders nothing: it shows the path of the movie that it plays, and tells whether it plays.
Public Class AxShockwaveFlash
    Inherits System.Windows.Forms.Label
    Implements System.ComponentModel.ISupportInitialize

    Private _playing As Boolean

    Public Property OcxState As System.Windows.Forms.AxHost.State

    Public Property Movie As String

    Public ReadOnly Property Playing As Boolean
        Get
            Return _playing
        End Get
    End Property

    Public Sub Play()
        Text = Movie
        _playing = True
    End Sub

    Public Sub [Stop]()
        _playing = False
    End Sub

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
