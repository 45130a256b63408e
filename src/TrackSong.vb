Public Class TrackSong
    Inherits System.Windows.Forms.Form
End Class
