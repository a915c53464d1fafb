' Fills three ListView controls on the form from database tables: box_list from accounts of one
' kind, users_list from users and units_list from units. Each method clears its list, opens the
' shared Conn, loads the whole result into a DataSet, adds one ListViewItem per row, then closes
' Conn. Conn must be closed before each call, since opening an already open SqlConnection throws.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Drawing.Printing


Partial Public Class GeneralProps
    Inherits System.Windows.Forms.Form

    Sub box_list_fill()

        box_list.Items.Clear()
        Conn.Open()

        Dim sqlCommand As SqlCommand
        Dim sqlDa As SqlDataAdapter
        Dim dbDataSet As DataSet
        Dim strQuery As String = String.Empty
        ' The aliases rename id_nom to oto and ac_name to id; columns are read by position below,
        ' so this order sets item text then subitems.
        strQuery = "SELECT id_nom as oto, ac_name as id , ac_code FROM acounts  where ac_kind='صندوق'"
        sqlCommand = New SqlCommand(strQuery, Conn)
        sqlDa = New SqlDataAdapter(sqlCommand)
        dbDataSet = New DataSet
        sqlDa.Fill(dbDataSet, "Table")
        Dim I As Integer = 0
        Dim X As Integer = 0
        For I = 0 To dbDataSet.Tables(0).Rows.Count - 1
            ' Three strings give one item text plus two subitems; a DBNull value becomes an empty
            ' string through ToString.
            Dim only(2) As String
            only(0) = dbDataSet.Tables(0).Rows(I).Item(0).ToString
            only(1) = dbDataSet.Tables(0).Rows(I).Item(1).ToString
            only(2) = dbDataSet.Tables(0).Rows(I).Item(2).ToString

            Dim lv As ListViewItem
            lv = New ListViewItem(only)
            box_list.Items.Add(lv)

        Next
        Conn.Close()

    End Sub

    Sub users_list_fill()

        users_list.Items.Clear()
        Conn.Open()

        Dim sqlCommand As SqlCommand
        Dim sqlDa As SqlDataAdapter
        Dim dbDataSet As DataSet
        Dim strQuery As String = String.Empty
        strQuery = "SELECT * from users"
        sqlCommand = New SqlCommand(strQuery, Conn)
        sqlDa = New SqlDataAdapter(sqlCommand)
        dbDataSet = New DataSet
        sqlDa.Fill(dbDataSet, "Table")
        Dim I As Integer = 0
        Dim X As Integer = 0
        For I = 0 To dbDataSet.Tables(0).Rows.Count - 1
            Dim only(2) As String
            ' Columns are read by name, so a missing or renamed column throws here.
            only(0) = dbDataSet.Tables(0).Rows(I)("oto").ToString
            only(1) = dbDataSet.Tables(0).Rows(I)("U_username").ToString
            only(2) = dbDataSet.Tables(0).Rows(I)("User_ID").ToString


            Dim lv As ListViewItem
            lv = New ListViewItem(only)
            users_list.Items.Add(lv)

        Next

        Conn.Close()

    End Sub
    Sub units_list_fill()

        units_list.Items.Clear()
        Conn.Open()

        Dim sqlCommand As SqlCommand
        Dim sqlDa As SqlDataAdapter
        Dim dbDataSet As DataSet
        Dim strQuery As String = String.Empty
        strQuery = "SELECT * from units"
        sqlCommand = New SqlCommand(strQuery, Conn)
        sqlDa = New SqlDataAdapter(sqlCommand)
        dbDataSet = New DataSet
        sqlDa.Fill(dbDataSet, "Table")
        Dim I As Integer = 0
        Dim X As Integer = 0
        For I = 0 To dbDataSet.Tables(0).Rows.Count - 1

            Dim only(1) As String
            ' With SELECT *, these positions follow the units table's column order; only the first
            ' two columns are shown.
            only(0) = dbDataSet.Tables(0).Rows(I).Item(0).ToString
            only(1) = dbDataSet.Tables(0).Rows(I).Item(1).ToString


            Dim lv As ListViewItem
            lv = New ListViewItem(only)
            units_list.Items.Add(lv)

        Next

        Conn.Close()

    End Sub

End Class
