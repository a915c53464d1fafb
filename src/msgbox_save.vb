''' <summary>
''' A small dialog whose Button3 closes the dialog and then loc.
''' </summary>
Public Class msgbox_save

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        End
    End Sub

    Private Sub msgbox_save_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        End
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
        ' Closes loc too, so both windows go away together.
        loc.Close()
    End Sub
End Class
