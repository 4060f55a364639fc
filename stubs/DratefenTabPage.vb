' Stand-in for the Dratefen theme's TabPage, which cannot be had here: the standard TabPage, nothing more.
Public Class DratefenTabPage
    Inherits TabPage
End Class
