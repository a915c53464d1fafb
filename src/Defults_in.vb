' Fills a pick list of ID/Name pairs from the table that Tkind.Text names (branches, cash-box
' accounts or stores), using the shared connection Conn. Double-clicking a row copies it into the
' matching list on userscontrol, sets that list's marker label to "1", removes the row here so it
' cannot be picked twice, and closes the dialog with OK. Store rows have no target list, so
' picking one only removes it.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Public Class Defults_in
    Private Sub Defults_in_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        fill_choices()

    End Sub

    Sub fill_choices()
        ListView1.Items.Clear()

        ' Conn is opened before the Try, so it must be closed on entry; the Finally closes it
        ' again after filling.
        Conn.Open()
        Try

            Dim Sqlcmd As SqlCommand
            Dim da As SqlDataAdapter
            Dim dt As DataSet
            Dim X As String = String.Empty

            ' Each query aliases its columns to ID and Name, which the loop below reads by name.
            Select Case Tkind.Text


                Case "Branch"


                    X = "SELECT branch_id as ID , Branche_copmpany_a  as Name from Branche_props "


                Case "Box"
                    X = "SELECT ac_code as ID , ac_name as Name From acounts where ac_kind='صندوق'"
                Case "Stor"

                    X = "SELECT stor_id as ID ,stor_name as Name From stors "

            End Select

            Sqlcmd = New SqlCommand(X, Conn)
            da = New SqlDataAdapter(Sqlcmd)
            dt = New DataSet
            da.Fill(dt, "Table")

            Dim i As Integer
            Dim x0 As Integer
            i = 0
            x0 = 0
            For i = 0 To dt.Tables(0).Rows.Count - 1
                ' Five slots are allocated but only two are filled, so each row gets ID, Name and
                ' three empty subitems.
                Dim Strings(4) As String
                Strings(0) = dt.Tables(0).Rows(i).Item("ID").ToString
                Strings(1) = dt.Tables(0).Rows(i).Item("Name").ToString
                Dim atit As New ListViewItem(Strings)

                ListView1.Items.Add(atit)

            Next
        Finally
            Conn.Close()
        End Try
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub ListView1_DoubleClick_1(sender As Object, e As EventArgs) Handles ListView1.DoubleClick

        Me.DialogResult = DialogResult.OK
        in_ac()
        Me.Close()
    End Sub
    Public Sub in_ac()

        ' Only the first selected row is copied into userscontrol.
        If ListView1.SelectedItems.Count > 0 Then

            Me.DialogResult = DialogResult.OK
            Select Case Tkind.Text
                Case "Branch"
                    Dim Strings(1) As String

                    Strings(0) = ListView1.SelectedItems(0).SubItems(0).Text
                    Strings(1) = ListView1.SelectedItems(0).SubItems(1).Text

                    Dim atit As New ListViewItem(Strings)
                    userscontrol.ListBranch.Items.Add(atit)

                    ' Lis01 is set to "1" after a branch is added, as Lis02 is for boxes.
                    userscontrol.Lis01.Text = "1"

                Case "Box"
                    Dim Strings(1) As String

                    Strings(0) = ListView1.SelectedItems(0).SubItems(0).Text
                    Strings(1) = ListView1.SelectedItems(0).SubItems(1).Text

                    Dim atit As New ListViewItem(Strings)
                    userscontrol.LisBox.Items.Add(atit)

                    userscontrol.Lis02.Text = "1"
            End Select


        End If

        ' All selected rows are removed, whatever Tkind.Text holds.
        For Each itmRemove As ListViewItem In ListView1.SelectedItems

            ListView1.Items.Remove(itmRemove)

        Next itmRemove
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

        If GlobalVariables.u_level = "مستخدم" And GlobalVariables.u_c02 = False Then

            msgbox_f0("عفوا يا سيد :  " & My.Settings.user_in & "  ليس لديك صلاحية")

        Else



        End If

    End Sub
End Class
