''' <summary>
''' About / contact us, and where the main window's update notice sends the user: the program's
''' name, the version in ver.txt beside the program where there is one, and the program's site.
''' </summary>
Public Class hawel

    Private Sub hawel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim path As String = Application.StartupPath & "\ver.txt"
        If System.IO.File.Exists(path) Then
            ver.Text = "الإصدار : " & System.IO.File.ReadAllText(path, System.Text.Encoding.GetEncoding("windows-1256")).Replace(vbCrLf, "")
        Else
            ver.Text = ""
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error Resume Next
        System.Diagnostics.Process.Start(LinkLabel1.Text)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
