''' <summary>
''' Technical support: how to reach support, with the program's site (the link that the main
''' window's "موقع البرنامج" entry opens). Shown modally by pass and as an MDI child by the help menu.
''' </summary>
Public Class suport

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error Resume Next
        System.Diagnostics.Process.Start(LinkLabel1.Text)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
