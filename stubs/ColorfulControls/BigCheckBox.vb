' A small working replacement for the GeniusHirai.ColorfulControls control library: a plain check box.
Public Class BigCheckBox
    Inherits CheckBox
End Class
