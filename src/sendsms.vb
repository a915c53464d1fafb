Imports System.Net
Imports System.Text
''' <summary>
''' Sends the message in txtMessage to the numbers in txtNumbers through the branch's SMS gateway
''' (Branche_props SMS_Geat, SMS_UName, SMS_Password, SMS_Sender, loaded by pass at login): one
''' HTTP GET to the gateway's address with username, password, sender, numbers and message.
''' </summary>
Public Class sendsms

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If String.IsNullOrEmpty(Trim(txtNumbers.Text)) Then
            msgbox_f0("يرجى كتابة رقم الجوال")
            Exit Sub
        End If
        If String.IsNullOrEmpty(Trim(txtMessage.Text)) Then
            msgbox_f0("يرجى كتابة نص الرسالة")
            Exit Sub
        End If
        If String.IsNullOrEmpty(Trim(Branch_SMS_Geat)) Then
            msgbox_f0("لم يتم ضبط بوابة الرسائل في إعدادات الفرع")
            Exit Sub
        End If

        Dim url As String = Trim(Branch_SMS_Geat)
        url &= If(url.Contains("?"), "&", "?")
        url &= "username=" & Uri.EscapeDataString(Branch_SMS_UName)
        url &= "&password=" & Uri.EscapeDataString(Branch_SMS_Password)
        url &= "&sender=" & Uri.EscapeDataString(Branch_SMS_Sender)
        url &= "&numbers=" & Uri.EscapeDataString(Trim(txtNumbers.Text))
        url &= "&message=" & Uri.EscapeDataString(txtMessage.Text)
        Try
            Using wc As New WebClient()
                wc.Encoding = Encoding.UTF8
                wc.DownloadString(url)
            End Using
            msgbox_save2n("تم إرسال الرسالة بنجاح ")
            Me.Close()
        Catch ex As Exception
            msgbox_f0("تعذر إرسال الرسالة : " & ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
