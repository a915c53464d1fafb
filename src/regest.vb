''' <summary>
''' Shown by pass between loc.Show and loc.Close after a good login: who has just logged in, to
''' which branch, store and year. OK closes it. Filled each time it becomes visible, since pass
''' shows the same default instance again after a logout.
''' </summary>
Public Class regest

    Private Sub regest_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Not Me.Visible Then Exit Sub
        u_name.Text = My.Settings.user_in
        u_lvl.Text = u_level
        b_name.Text = My.Settings.Branch_Name
        s_name.Text = My.Settings.default_stor
        y_name.Text = pass.yr_in.Text
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
