' Creates or edits a cash-box account in the acounts table and keeps a matching balance row in
' sub_acounts for the current branch. Button3 drives the whole flow: it checks the name, fills in
' blank balances and a missing date, then branches on hala.Text being "new" or "edit". The new
' path rejects a duplicate name, inserts the account under the parent code read from edahat, then
' calls ad_eft and writes an audit entry. The edit path updates acounts by id_nom, then calls
' either updat_eft or ad_eft depending on whether a sub_acounts row already exists. Every method
' shares the one Conn, opening it and closing it around each command, so a helper may only run
' after its caller has closed Conn.
Imports System.Data.SqlClient
Public Class ad_box


	''' <summary>
	''' Inserts an unlocked opening-balance row (lok False, gor_id 0) for this branch, with the year
	''' taken from ac_r_date. Any exception is swallowed after closing Conn, so the caller cannot
	''' tell whether the insert failed.
	''' </summary>
	Sub ad_eft()

		Try
			Dim sel As String
			sel = "INSERT INTO sub_acounts (ac_code,ac_maden,ac_dayen,ac_r_date,yr,lok,branch_id,gor_id,gor_id_ky)values (@ac_code,@ac_maden,@ac_dayen,@ac_r_date,@yr,@lok,@branch_id,@gor_id,@gor_id_ky)"
			Dim cmd As SqlCommand = New SqlCommand(sel, Conn)
			cmd.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = Me.ac_code.Text
			cmd.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = Me.ac_maden.Text
			cmd.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = Me.ac_dayen.Text
			cmd.Parameters.Add("@ac_r_date", SqlDbType.Date).Value = Me.ac_r_date.Text
			' When called from Button3, ac_r_date already holds a valid date, so CDate does not
			' throw here.
			cmd.Parameters.Add("@yr", SqlDbType.Int).Value = Year(CDate(Me.ac_r_date.Text))
			cmd.Parameters.Add("@lok", SqlDbType.Bit).Value = False
			cmd.Parameters.Add("@branch_id", SqlDbType.NVarChar).Value = c_Branch_Id
			cmd.Parameters.Add("@gor_id", SqlDbType.Int).Value = 0
			cmd.Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = ""

			Conn.Open()
			' ExecuteNonQuery returns the number of affected rows, and any nonzero count converts
			' to True. Closing Conn a second time afterwards is harmless.
			If cmd.ExecuteNonQuery() Then
				Conn.Close()
			End If
			Conn.Close()
		Catch ex As Exception
			Conn.Close()
		End Try

	End Sub

	''' <summary>
	''' Overwrites both balances on the row matching code, year and branch. If no row matches,
	''' nothing changes and no error is raised.
	''' </summary>
	Sub updat_eft()

		Try
			Dim sel As String
			sel = "UPDATE sub_acounts SET ac_maden=@ac_maden,ac_dayen=@ac_dayen  WHERE ac_code=@ac_code and yr=@yr and branch_id=@branch_id"
			Dim cmd As SqlCommand = New SqlCommand(sel, Conn)

			cmd.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = Me.ac_maden.Text
			cmd.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = Me.ac_dayen.Text

			cmd.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = Me.ac_code.Text

			cmd.Parameters.Add("@yr", SqlDbType.Int).Value = Year(CDate(Me.ac_r_date.Text))
			cmd.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id

			Conn.Open()
			If cmd.ExecuteNonQuery() Then
				Conn.Close()
			End If
			Conn.Close()
		Catch ex As Exception
			Conn.Close()
		End Try
	End Sub

	''' <summary>
	''' Saves the form. Returns early only when the name is blank or, on the new path, when the name
	''' is a duplicate.
	''' </summary>
	Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

		If String.IsNullOrWhiteSpace(Me.box_name.Text) Then
			msgbox_f0("لا يمكن ترك اسم الصندوق فارغا ")
			Exit Sub
		End If
		' Blank balances become 0 so the Decimal parameters get a number.
		If String.IsNullOrEmpty(Me.ac_maden.Text) Then Me.ac_maden.Text = 0
		If String.IsNullOrEmpty(Me.ac_dayen.Text) Then Me.ac_dayen.Text = 0

		' Replacing bad text with today keeps the later CDate calls and Date parameters from
		' throwing.
		If Not IsDate(Me.ac_r_date.Text) Then Me.ac_r_date.Text = Date.Today

		If hala.Text = "new" Then

			Try
				' Looks up an existing account with the same name, with quotes doubled for the SQL
				' literal. If the lookup itself throws, the error is ignored and saving goes on.
				Dim Ex1 As String = DLookup("ac_name", "acounts", "ac_name='" & box_name.Text.Replace("'", "''") & "'")
				If Not String.IsNullOrEmpty(Ex1) Then
					msgbox_f0("هذا الصندوق مسجل من قبل")
					Exit Sub
				End If
			Catch ex As Exception
			End Try

			Try
				Dim sel As String
				' Most columns get fixed defaults. ac_code also serves as AccID, and tot joins
				' code and name, so code 101 with name Main gives "101:Main".
				sel = "INSERT INTO acounts (ac_kind,ac_code,AccID,ac_name,ac_grop,ac_maden,ac_dayen,ac_r_date,ac_adress,ac_mobil,ac_memo,ac_khasm,ac_stop,Public_ac,showintelphon,wakel_sh_mobile,masool_mobile,sms_mobile,iid,tot,ParAcc,ParDes,Final,AccLevel,Recordable,printable,Acctype,TabAccID,Notes,pic,tak,tax,place,tax_nom,Branch_Id)values (@ac_kind,@ac_code,@AccID,@ac_name,@ac_grop,@ac_maden,@ac_dayen,@ac_r_date,@ac_adress,@ac_mobil,@ac_memo,@ac_khasm,@ac_stop,@Public_ac,@showintelphon,@wakel_sh_mobile,@masool_mobile,@sms_mobile,@iid,@tot,@ParAcc,@ParDes,@Final,@AccLevel,@Recordable,@printable,@Acctype,@TabAccID,@Notes,@pic,@tak,@tax,@place,@tax_nom,@Branch_Id)"
				Dim cmd As SqlCommand = New SqlCommand(sel, Conn)

				cmd.Parameters.Add("@ac_kind", SqlDbType.NVarChar).Value = "صندوق"
				cmd.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = Me.ac_code.Text
				cmd.Parameters.Add("@AccID", SqlDbType.NVarChar).Value = Me.ac_code.Text

				cmd.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = Me.box_name.Text
				cmd.Parameters.Add("@ac_grop", SqlDbType.NVarChar).Value = ""

				cmd.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = Me.ac_maden.Text
				cmd.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = Me.ac_dayen.Text
				cmd.Parameters.Add("@ac_r_date", SqlDbType.Date).Value = Me.ac_r_date.Text

				cmd.Parameters.Add("@ac_adress", SqlDbType.NVarChar).Value = ""
				cmd.Parameters.Add("@ac_mobil", SqlDbType.NVarChar).Value = ""
				cmd.Parameters.Add("@ac_memo", SqlDbType.NVarChar).Value = ""
				cmd.Parameters.Add("@ac_khasm", SqlDbType.Decimal).Value = 0

				cmd.Parameters.Add("@ac_stop", SqlDbType.Bit).Value = False
				cmd.Parameters.Add("@Public_ac", SqlDbType.Bit).Value = True
				cmd.Parameters.Add("@wakel_sh_mobile", SqlDbType.NVarChar).Value = ""
				cmd.Parameters.Add("@masool_mobile", SqlDbType.NVarChar).Value = ""
				cmd.Parameters.Add("@sms_mobile", SqlDbType.NVarChar).Value = ""
				cmd.Parameters.Add("@showintelphon", SqlDbType.Bit).Value = False
				cmd.Parameters.Add("@iid", SqlDbType.NVarChar).Value = ""
				cmd.Parameters.Add("@tot", SqlDbType.NVarChar).Value = Me.ac_code.Text & ":" & Me.box_name.Text
				' The parent account code comes from column a04 of edahat. The parent's name and
				' level are then looked up, and the new level is the parent's plus one, so a
				' parent at level 3 gives 4.
				Dim dad As String = DLookup2("a04", "edahat")
				Dim dads As String = DLookup("ac_name", "acounts", "ac_code='" & Replace(dad, "'", "''") & "'")
				cmd.Parameters.Add("@ParAcc", SqlDbType.NVarChar).Value = dad
				cmd.Parameters.Add("@ParDes", SqlDbType.NVarChar).Value = dads
				cmd.Parameters.Add("@Final", SqlDbType.Int).Value = 1
				cmd.Parameters.Add("@AccLevel", SqlDbType.Int).Value = DLookup("AccLevel", "acounts", "ac_code='" & Replace(dad, "'", "''") & "'") + 1
				cmd.Parameters.Add("@Recordable", SqlDbType.Bit).Value = "True"
				cmd.Parameters.Add("@printable", SqlDbType.Bit).Value = "True"
				cmd.Parameters.Add("@Acctype", SqlDbType.Int).Value = 2
				cmd.Parameters.Add("@TabAccID", SqlDbType.Int).Value = 1
				cmd.Parameters.Add("@Notes", SqlDbType.NVarChar).Value = ""
				cmd.Parameters.Add("@pic", SqlDbType.Int).Value = 1
				cmd.Parameters.Add("@tak", SqlDbType.Bit).Value = "False"
				cmd.Parameters.Add("@tax", SqlDbType.Bit).Value = "False"
				cmd.Parameters.Add("@place", SqlDbType.NVarChar).Value = ""
				cmd.Parameters.Add("@tax_nom", SqlDbType.NVarChar).Value = ""
				cmd.Parameters.Add("@Branch_Id", SqlDbType.NVarChar).Value = c_Branch_Id

				Conn.Open()
				' Conn must be closed before ad_eft runs, because ad_eft opens the same connection
				' itself.
				If cmd.ExecuteNonQuery() Then
					Conn.Close()
					msgbox_save2n("تم الحفظ  بنجاح ")
					ad_eft()

					cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "إضافة صندوق", "حفظ جديد", "", "")

				End If
				Conn.Close()
				' The form closes even when the insert affected no rows.
				Me.Close()

			Catch ex As Exception
				msgbox_f0("0" & "حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى An unknown error occurred while storing the data. Please check and try again ")
				Conn.Close()
			End Try


		ElseIf hala.Text = "edit" Then
			Try


				' Editing changes only the two balances and the date, on the row whose id_nom
				' equals oto.Text. The name and code are left as they were.
				Dim Exy As New SqlCommand()
				Exy.Connection = Conn
				Exy.CommandType = CommandType.Text
				Exy.CommandText = "UPDATE acounts SET ac_maden=@ac_maden, ac_dayen=@ac_dayen, ac_r_date=@ac_r_date WHERE id_nom=@id_nom"
				Exy.Parameters.Add("@ac_maden", SqlDbType.NVarChar).Value = Me.ac_maden.Text
				Exy.Parameters.Add("@ac_dayen", SqlDbType.NVarChar).Value = Me.ac_dayen.Text
				Exy.Parameters.Add("@ac_r_date", SqlDbType.Date).Value = Me.ac_r_date.Text
				Exy.Parameters.Add("@id_nom", SqlDbType.NVarChar).Value = Me.oto.Text

				Conn.Open()

				If Exy.ExecuteNonQuery() Then
					Conn.Close()
					' When General_u_fasl is "True", the existence check also matches curnt_year.
					' Otherwise any row for this code and branch counts as existing.
					If General_u_fasl = "True" Then
						' A DBNull lookup result means no sub_acounts row was found, so ad_eft
						' inserts one. Otherwise updat_eft overwrites the existing row.
						If Not IsDBNull(DLookup("ac_code", "sub_acounts", "ac_code='" & Me.ac_code.Text.Replace("'", "''") & "' and branch_id='" & c_Branch_Id & "' and yr='" & curnt_year & "'")) Then
							updat_eft()
						Else
							ad_eft()
						End If
					Else
						If Not IsDBNull(DLookup("ac_code", "sub_acounts", "ac_code='" & Me.ac_code.Text.Replace("'", "''") & "' and branch_id='" & c_Branch_Id & "' ")) Then
							updat_eft()
						Else
							ad_eft()

						End If
					End If

					cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "صندوق جديد", "حفظ تعديل", "", "")

					msgbox_save2n("تم التعديل بنجاح  ")
					Me.Close()
				End If
				Conn.Close()
			Catch ex As Exception
				msgbox_f0("1" & "حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى An unknown error occurred while storing the data. Please check and try again ")
				Conn.Close()
			End Try


		End If

		' The box list is refilled after both paths, including after an error message, but not
		' after an early return from validation.
		GeneralProps.box_list_fill()
	End Sub

	Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
		Me.Close()
	End Sub

	Private Sub ad_box_Load(sender As Object, e As EventArgs) Handles MyBase.Load

	End Sub

	''' <summary>
	''' Setting frms to "box" tells acount_in which form opened it. The search box is cleared and
	''' focused before the modal dialog is shown.
	''' </summary>
	Private Sub Button4_Click(sender As Object, e As EventArgs)
		acount_in.frms.Text = "box"
		acount_in.s1.Text = ""
		acount_in.s1.Focus()
		acount_in.ShowDialog()
		acount_in.s1.Focus()
	End Sub

	Private Sub DTP1_ValueChanged(sender As Object, e As EventArgs)

	End Sub
End Class
