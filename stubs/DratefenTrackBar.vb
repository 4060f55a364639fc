' Stand-in for the Dratefen theme's TrackBar, which cannot be had here: the standard TrackBar, nothing more.
Public Class DratefenTrackBar
    Inherits TrackBar
End Class
