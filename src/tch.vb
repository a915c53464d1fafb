''' <summary>
''' The touch keyboard of the login window. The on-screen keys type into Tex; OK returns
''' DialogResult.OK and pass copies Tex into the password (and clears Tex).
''' </summary>
Public Class tch

    Private Const keys_text As String = "1234567890qwertyuiopasdfghjklzxcvbnmضصثقفغعهخحجدشسيبلاتنمكطئءؤرىةوزظذ"

    Private Sub tch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each ch As Char In keys_text
            Dim b As New Button
            b.Text = ch
            b.Size = New Size(44, 40)
            b.FlatStyle = FlatStyle.Flat
            b.FlatAppearance.BorderColor = Color.Silver
            b.TabStop = False
            AddHandler b.Click, AddressOf key_Click
            keys.Controls.Add(b)
        Next
    End Sub

    Private Sub key_Click(sender As Object, e As EventArgs)
        Tex.Text &= CType(sender, Button).Text
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Tex.Text.Length > 0 Then Tex.Text = Tex.Text.Substring(0, Tex.Text.Length - 1)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Tex.Text = ""
    End Sub
End Class
