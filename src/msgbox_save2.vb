''' <summary>
''' The "saved" message: Mod2.msgbox_save2n puts the message into txt and shows it modally.
''' </summary>
Public Class msgbox_save2

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
