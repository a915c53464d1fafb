''' <summary>
''' Admin tools (the main window opens it after the code 23177 and a08): the two screens that
''' nothing else opens and that need no record to start from.
''' </summary>
Public Class tools

    ' Change a user's password. A new instance, since user21 leaves the default one with its user
    ' list disabled. Each dialog is disposed when it closes: one left to the finalizer
    ' stops the program under Mono.
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Using fo As New user_edit
            fo.ShowDialog()
        End Using
    End Sub

    ' Add a box (ad_box2 starts in its "new" mode).
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Using fo As New ad_box2
            fo.ShowDialog()
        End Using
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
