' Stand-in for the Dratefen theme's GroupBox, which cannot be had here: the standard GroupBox, nothing more.
Public Class DratefenGroupBox
    Inherits GroupBox
End Class
