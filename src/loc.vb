''' <summary>
''' The dim cover that pass and Mod2.msgbox_save0 show behind a modal dialog and close after it.
''' </summary>
Public Class loc

End Class
