' A small working replacement for the GeniusHirai.ColorfulControls control library: a plain label.
Public Class RichLabel
    Inherits Label
End Class
