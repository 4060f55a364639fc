' Stand-in for the Dratefen theme's TabControl, which cannot be had here: the standard TabControl, nothing more.
Public Class DratefenTabControl
    Inherits TabControl
End Class
