''' <summary>
''' Dialog form: one button closes it returning OK, another shows a random whole number from 1 to
''' 360.
''' </summary>
Public Class meter
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim x As Integer
        x = RandomNumber(360, 1)
        MsgBox(x)
    End Sub
    Function RandomNumber(ByVal MaxValue As Long, Optional ByVal MinValue As Long = 0) As Object
        On Error Resume Next
        ' Rnd is in [0,1), so (360, 1) gives Int(360*Rnd)+1, ranging 1 to 360.
        Return Int((MaxValue - MinValue + 1) * Rnd()) + MinValue
    End Function

End Class
