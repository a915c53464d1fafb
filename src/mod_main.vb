Imports System.Data.SqlClient
Imports System.Data.OleDb

''' <summary>
''' The program's shared connections. Conn is the one SqlConnection on the decrypted conn.txt that
''' every form opens and closes around each use.
''' </summary>
Module mod_main

    Public Conn As New SqlConnection(conn_string())
    Public ConnAcc As OleDbConnection
    ' The copy count that the print handlers put into PrinterSettings.Copies.
    Public c_print As Short = 1

    ''' <summary>The connection string of conn.txt beside the program, or "" where there is none yet.</summary>
    Public Function conn_string() As String
        Dim path As String = Application.StartupPath & "\conn.txt"
        If Not System.IO.File.Exists(path) Then Return ""
        Return DecryptConnection(System.IO.File.ReadAllText(path, System.Text.Encoding.GetEncoding("windows-1256")).Replace(vbCrLf, ""))
    End Function

End Module
