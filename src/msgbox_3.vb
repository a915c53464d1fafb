''' <summary>
''' The question box: Mod2.msgbox_30 puts the question into lbl1 and shows it modally. The caller
''' reads msgbox_3.DialogResult afterwards: Yes, No or Cancel (Escape gives Cancel).
''' </summary>
Public Class msgbox_3

End Class
