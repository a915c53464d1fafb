' Handles this form's buttons: one closes it, one opens the SMS form with the mobile number, and
' one clears a sale's SubscriptionAttention flag after confirmation, using the shared Conn.
Imports DevExpress.XtraEditors
Imports mod2 = welnerex.Mod2

Public Class Eshtrak

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' A new sendsms form opens on each click, its numbers box filled from ac_mobil.
        Dim Mydata As New sendsms()
        Mydata.txtNumbers.Text = ac_mobil.Text
        Mydata.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        ' Without a sale key there is no row to update, so it stops before confirming.
        If String.IsNullOrEmpty(sf_sale_oto.Text) Then
            msgbox_f0("لم يستطيع البرنامج العثور على فاتورةلهذا الاشتراك")
            Exit Sub
        End If
        mod2.msgbox_30("هل أنت متأكد من هذا الإجراء")

        Dim SQL As String
        Dim Res As Integer
        Dim cmd As SqlClient.SqlCommand

        ' The answer is read from msgbox_3 after msgbox_30 prompts; only Yes proceeds.
        If msgbox_3.DialogResult = System.Windows.Forms.DialogResult.Yes Then

            SQL = "UPDATE sf_sale SET SubscriptionAttention=@SubscriptionAttention  WHERE  oto=@oto"

            cmd = New SqlClient.SqlCommand(SQL, Conn)

            cmd.Parameters.Add("@SubscriptionAttention", SqlDbType.Bit).Value = False
            cmd.Parameters.Add("@oto", SqlDbType.Int).Value = (sf_sale_oto.Text)

            Conn.Open()
            Res = cmd.ExecuteNonQuery
            Conn.Close()

            ' Res counts rows matching oto; zero shows no message.
            If Res <> 0 Then
                msgbox_save2n("تم إيقاف التنبيه واستبعاد الاشتراك ن المتابعة ")
            End If
        End If

    End Sub

End Class
