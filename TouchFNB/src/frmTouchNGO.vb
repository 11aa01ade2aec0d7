''' <summary>The main screen's Touch 'n Go button: the card reader screen of frmTouchNGoCheckBalance.</summary>
Public Class frmTouchNGO
    Inherits frmTouchNGoCheckBalance
End Class
