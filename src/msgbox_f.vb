''' <summary>
''' The program's message box: Mod2.msgbox_f0 puts the message into txt and shows it modally.
''' </summary>
Public Class msgbox_f

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
