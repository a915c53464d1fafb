Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Security.Cryptography
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports DevExpress.DataAccess.Native
Imports System.Windows.Forms

''' <summary>
''' Provides shared helpers for a WinForms and DevExpress front end. It encrypts and decrypts
''' strings with TripleDES keyed from an MD5 digest of a fixed passphrase, formats dates through
''' fixed cultures, maps nulls to zero, and runs one-shot SQL lookups (value, max, min, count, sum,
''' last row) whose SELECT text is built by concatenating the caller's field, table and criteria.
''' Other routines fill ComboBox, LookUpEdit, ListBoxControl and grid-column items from queries, and
''' insert or update journal-linked rows with parameters. Some routines open their own SqlConnection
''' from the contodb setting, while others share Conn, mod_main.Conn or ConnAcc and either close it
''' first or need it closed on entry. Further helpers build hex TLV strings, convert hex to Base64,
''' total DataGridView columns and read the server clock with local fallbacks.
''' </summary>
Module Mod2


    ''' <summary>
    ''' Its MD5 digest is the TripleDES key for both EncryptConnection and DecryptConnection, so
    ''' changing it makes every previously encrypted string undecryptable.
    ''' </summary>
    Private Const passphrase As String = "123"

    ''' <summary>
    ''' UTF-8 encodes the input, encrypts it with TripleDES in ECB mode with PKCS7 padding, and
    ''' returns the ciphertext as Base64. PKCS7 pads up to the 8-byte block size, so a 10-byte input
    ''' becomes 16 bytes of ciphertext and 24 Base64 characters, and an 8-byte input also becomes 16
    ''' bytes.
    ''' </summary>
    Public Function EncryptConnection(ByVal connectionString As String) As String
        Dim utfd As New System.Text.UTF8Encoding
        Dim hash As New System.Security.Cryptography.MD5CryptoServiceProvider

        ' MD5 yields 16 bytes, which TripleDES accepts as a two-part key. DecryptConnection
        ' derives its key the same way, and it has to match exactly.
        Dim encryptionKey As Byte() = hash.ComputeHash(utfd.GetBytes(passphrase))

        Dim tripln As New System.Security.Cryptography.TripleDESCryptoServiceProvider

        tripln.Key = encryptionKey
        ' ECB uses no IV, so nothing besides the ciphertext needs to be stored for
        ' DecryptConnection to reverse it.
        tripln.Mode = CipherMode.ECB
        tripln.Padding = PaddingMode.PKCS7

        Dim encryptdata As Byte() = utfd.GetBytes(connectionString)

        Dim encrypted As Byte()
        Try
            Dim transform As ICryptoTransform = tripln.CreateEncryptor

            encrypted = transform.TransformFinalBlock(encryptdata, 0, encryptdata.Length)
        Finally
            tripln.Clear()
            hash.Clear()
        End Try

        ' Base64 lets the ciphertext be stored as plain text and fed back into DecryptConnection.
        Return Convert.ToBase64String(encrypted)
    End Function



    ''' <summary>
    ''' Reverses EncryptConnection: it decodes Base64, decrypts with the same MD5-derived key, ECB
    ''' mode and PKCS7 padding, and returns UTF-8 text. Malformed Base64 throws FormatException.
    ''' Ciphertext made under another key usually fails the padding check with a
    ''' CryptographicException.
    ''' </summary>
    Public Function DecryptConnection(ByVal connectionString As String) As String
        Dim utfd As New System.Text.UTF8Encoding
        Dim hash As New System.Security.Cryptography.MD5CryptoServiceProvider

        Dim encryptionKey As Byte() = hash.ComputeHash(utfd.GetBytes(passphrase))

        Dim tripln As New System.Security.Cryptography.TripleDESCryptoServiceProvider

        tripln.Key = encryptionKey
        tripln.Mode = CipherMode.ECB
        tripln.Padding = PaddingMode.PKCS7

        ' The input must be exactly the Base64 text that EncryptConnection produced.
        Dim encryptdata As Byte() = Convert.FromBase64String(connectionString)

        Dim encrypted As Byte()
        Try
            Dim transform As ICryptoTransform = tripln.CreateDecryptor

            encrypted = transform.TransformFinalBlock(encryptdata, 0, encryptdata.Length)
        Finally
            tripln.Clear()
            hash.Clear()
        End Try

        ' UTF-8 here mirrors the encoding used before encryption, so the original characters come
        ' back unchanged.
        Return utfd.GetString(encrypted)
    End Function

    ''' <summary>
    ''' Formats the date through the ar-SA culture, whose default .NET calendar is the Umm al-Qura
    ''' Hijri calendar. A null format gives that culture's general pattern.
    ''' </summary>
    Public Function ToHijraa(ByVal gDate As Date, Optional ByVal format As String = Nothing) As String
        Return gDate.ToString(format, New System.Globalization.CultureInfo("ar-SA"))
    End Function
    ''' <summary>
    ''' Formats through en-US, so the result uses the Gregorian calendar and US patterns; for
    ''' example, format "dd/MM/yyyy" gives day/month/year with "/" separators.
    ''' </summary>
    Public Function Togerg(ByVal gDate As Date, Optional ByVal format As String = Nothing) As String
        Return gDate.ToString(format, New System.Globalization.CultureInfo("en-us"))
    End Function
    ''' <summary>
    ''' Converts a loosely typed value to Decimal and returns 0 for DBNull, empty text or anything
    ''' CDec rejects. For example "12.5" gives 12.5 and "abc" gives 0. Nothing also gives 0, because
    ''' o.ToString throws and the catch handles it.
    ''' </summary>
    Public Function nz2(ByVal o As Object) As Decimal
        Try
            ' Or evaluates both sides. That works for DBNull, because its ToString is empty text.
            If (IsDBNull(o) = True) Or (o.ToString = "") Then
                Return (0)
            Else
                Return (CDec(o))
            End If
        Catch ex As Exception
            Return 0

        End Try

    End Function


    ''' <summary>
    ''' Returns 0 (an Integer) for DBNull, Nothing or empty text, and otherwise returns the value
    ''' itself unconverted; NZ("5") stays the string "5". Only NullReferenceException is caught, so
    ''' a value that cannot be turned into a String for the emptiness test propagates its exception.
    ''' </summary>
    Public Function NZ(ByVal o As Object) As Object
        Try
            If (IsDBNull(o) OrElse String.IsNullOrEmpty(o)) Then
                Return (0)
            Else
                Return (o)
            End If
        Catch ex As NullReferenceException
            Return 0

        End Try

    End Function


    ''' <summary>
    ''' Runs "SELECT fld FROM tbl WHERE criteria" on its own connection and returns the named column
    ''' from the first row, or DBNull when no row matches. A NULL column also comes back as DBNull,
    ''' since SqlDataReader.GetValue reports NULL as DBNull.Value. Exceptions propagate to the
    ''' caller.
    ''' </summary>
    Public Function DLookup(ByVal SearchFld As String, ByVal SearchTbl As String, ByVal SearchCriteria As String)

        ' A fresh connection from the contodb setting, independent of the shared Conn.
        Dim Conn As New SqlConnection(My.MySettings.Default.contodb)

        Dim sqlcom As SqlCommand
        Dim myRd As SqlDataReader

        DLookup = Nothing
        Dim varReturn

        varReturn = System.DBNull.Value
        ' Build SELECT statement        
        sqlcom = New SqlCommand("SELECT " & SearchFld & " FROM " & SearchTbl & " WHERE " & SearchCriteria, Conn)
        ' Closing a connection that was never opened is harmless, so Open always starts from a
        ' closed state.
        Conn.Close()
        Conn.Open()
        ' Create DataReader from command.
        myRd = sqlcom.ExecuteReader
        ' Remove enclosing square brackets around field name.
        If Left(SearchFld, 1) = "[" Then
            ' GetOrdinal needs the bare result column name, so "[ac_name]" becomes "ac_name". If
            ' SearchFld is an expression with no column name, GetOrdinal throws
            ' IndexOutOfRangeException.
            SearchFld = Right(SearchFld, Len(SearchFld) - 1)
        End If
        If Right(SearchFld, 1) = "]" Then
            SearchFld = Left(SearchFld, Len(SearchFld) - 1)
        End If
        ' Read record, so DataReader can get values.
        If myRd.Read Then
            ' Get value for specified field.

            varReturn = IIf(myRd.GetValue(myRd.GetOrdinal(SearchFld)) Is Nothing, "", myRd.GetValue(myRd.GetOrdinal(SearchFld)))
        End If
        ' Return desired value.
        DLookup = varReturn


        ' Close DataReader object.
        Conn.Close()

    End Function
    ''' <summary>
    ''' Same lookup as DLookup, but it runs on the shared mod_main.Conn. That connection must be
    ''' closed on entry, because Open on an open connection throws InvalidOperationException. The
    ''' Finally block closes it even when the query or GetOrdinal fails.
    ''' </summary>
    Public Function DLookup3(ByVal SearchFld As String, ByVal SearchTbl As String, ByVal SearchCriteria As String)


        Dim sqlcom As SqlCommand
        Dim myRd As SqlDataReader

        DLookup3 = Nothing
        Dim varReturn

        varReturn = System.DBNull.Value
        ' Build SELECT statement        
        sqlcom = New SqlCommand("SELECT " & SearchFld & " FROM " & SearchTbl & " WHERE " & SearchCriteria, mod_main.Conn)

        mod_main.Conn.Open()
        Try
            ' Create DataReader from command.
            myRd = sqlcom.ExecuteReader
            ' Remove enclosing square brackets around field name.
            If Left(SearchFld, 1) = "[" Then
                SearchFld = Right(SearchFld, Len(SearchFld) - 1)
            End If
            If Right(SearchFld, 1) = "]" Then
                SearchFld = Left(SearchFld, Len(SearchFld) - 1)
            End If
            ' Read record, so DataReader can get values.
            If myRd.Read Then
                ' Get value for specified field.

                varReturn = IIf(myRd.GetValue(myRd.GetOrdinal(SearchFld)) Is Nothing, "", myRd.GetValue(myRd.GetOrdinal(SearchFld)))
            End If
            ' Return desired value.
            DLookup3 = varReturn


            ' Close DataReader object.
        Finally
            mod_main.Conn.Close()
        End Try

    End Function


    ''' <summary>
    ''' Has no WHERE clause, so it returns the column from whichever row the server sends first, or
    ''' DBNull for an empty table.
    ''' </summary>
    Public Function DLookup2(ByVal SearchFld As String, ByVal SearchTbl As String)

        Dim sqlcom As SqlCommand
        Dim myRd As SqlDataReader

        DLookup2 = Nothing
        Dim varReturn
        varReturn = System.DBNull.Value
        ' Build SELECT statement        
        sqlcom = New SqlCommand("SELECT " & SearchFld & " FROM " & SearchTbl, mod_main.Conn)
        ' Closing first lets this run even when an earlier caller left the shared connection open.
        If mod_main.Conn.State = ConnectionState.Open Then
            mod_main.Conn.Close()
        End If
        mod_main.Conn.Open()


        ' Create DataReader from command.
        myRd = sqlcom.ExecuteReader
        ' Remove enclosing square brackets around field name.
        If Left(SearchFld, 1) = "[" Then
            SearchFld = Right(SearchFld, Len(SearchFld) - 1)
        End If
        If Right(SearchFld, 1) = "]" Then
            SearchFld = Left(SearchFld, Len(SearchFld) - 1)
        End If
        ' Read record, so DataReader can get values.
        If myRd.Read Then
            ' Get value for specified field.

            varReturn = IIf(myRd.GetValue(myRd.GetOrdinal(SearchFld)) Is Nothing, "", myRd.GetValue(myRd.GetOrdinal(SearchFld)))
        End If
        ' Return desired value.
        DLookup2 = varReturn


        ' Close DataReader object.
        mod_main.Conn.Close()

    End Function

    ''' <summary>
    ''' Reads the first row's column as a byte array and decodes it into a System.Drawing.Image. Any
    ''' failure returns Nothing after closing the shared connection, for example no row (DBNull
    ''' cannot become Byte()) or bytes that are not an image.
    ''' </summary>
    Public Function DLookup2streem(ByVal SearchFld As String, ByVal SearchTbl As String)
        Try
            Dim sqlcom As SqlCommand
            Dim myRd As SqlDataReader

            DLookup2streem = Nothing
            Dim varReturn
            varReturn = System.DBNull.Value
            ' Build SELECT statement        
            sqlcom = New SqlCommand("SELECT " & SearchFld & " FROM " & SearchTbl, mod_main.Conn)
            If mod_main.Conn.State = ConnectionState.Open Then
                mod_main.Conn.Close()
            End If
            mod_main.Conn.Open()


            ' Create DataReader from command.
            myRd = sqlcom.ExecuteReader
            ' Remove enclosing square brackets around field name.
            If Left(SearchFld, 1) = "[" Then
                SearchFld = Right(SearchFld, Len(SearchFld) - 1)
            End If
            If Right(SearchFld, 1) = "]" Then
                SearchFld = Left(SearchFld, Len(SearchFld) - 1)
            End If
            ' Read record, so DataReader can get values.
            If myRd.Read Then
                ' Get value for specified field.

                varReturn = IIf(myRd.GetValue(myRd.GetOrdinal(SearchFld)) Is Nothing, "", myRd.GetValue(myRd.GetOrdinal(SearchFld)))
            End If
            ' Return desired value.

            Dim imageArray As Byte() = varReturn

            ' The MemoryStream is deliberately not disposed. An Image loaded with FromStream keeps
            ' reading that stream for its whole lifetime.
            Dim imageStream As System.IO.MemoryStream = New System.IO.MemoryStream(imageArray)

            Dim returnImage As System.Drawing.Image = System.Drawing.Image.FromStream(imageStream)

            DLookup2streem = returnImage


            ' Close DataReader object.
            mod_main.Conn.Close()
        Catch ex As Exception
            mod_main.Conn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Loads every row of TblName into a DataSet and binds it to the ComboBox. ValMem becomes the
    ''' displayed column and SelVal the value column, so both must name columns of that table.
    ''' </summary>
    Public Sub LoadComboBoxData(ComboName As System.Windows.Forms.ComboBox, ByRef TblName As String, ValMem As String, SelVal As String, ByRef DB As String)
        Dim DS As New DataSet
        Dim CMD As New SqlCommand("Select * from " & TblName, Conn)
        ' Fill would open a closed connection itself and close it again. Opening it explicitly
        ' means Fill leaves it open, which is why Close follows.
        If Conn.State = ConnectionState.Open Then Conn.Close()
        Conn.Open()
        Dim DA As New SqlDataAdapter(CMD)
        DS.Clear()
        DA.Fill(DS, TblName)
        Conn.Close()
        ComboName.DataSource = DS.Tables(0)
        ComboName.DisplayMember = ValMem
        ComboName.ValueMember = SelVal
    End Sub
    ''' <summary>
    ''' Same as LoadComboBoxData, but one column serves as both display and value.
    ''' </summary>
    Public Sub LoadComboBoxData2(ComboName As System.Windows.Forms.ComboBox, ByRef TblName As String, ValMem As String)
        Dim DS As New DataSet
        Dim CMD As New SqlCommand("Select * from " & TblName, Conn)
        If Conn.State = ConnectionState.Open Then Conn.Close()
        Conn.Open()
        Dim DA As New SqlDataAdapter(CMD)
        DS.Clear()
        DA.Fill(DS, TblName)
        Conn.Close()
        ComboName.DataSource = DS.Tables(0)
        ComboName.DisplayMember = ValMem
        ComboName.ValueMember = ValMem
    End Sub
    ''' <summary>
    ''' DevExpress LookUpEdit version; binding goes through Properties rather than the control
    ''' itself.
    ''' </summary>
    Public Sub devLoadComboBoxData(LockupEdit As DevExpress.XtraEditors.LookUpEdit, ByRef TblName As String, ValMem As String, SelVal As String)
        Dim DS As New DataSet
        Dim CMD As New SqlCommand("Select * from " & TblName, Conn)
        If Conn.State = ConnectionState.Open Then Conn.Close()
        Conn.Open()
        Dim DA As New SqlDataAdapter(CMD)
        DS.Clear()
        DA.Fill(DS, TblName)
        Conn.Close()
        LockupEdit.Properties.DataSource = DS.Tables(0)
        LockupEdit.Properties.DisplayMember = ValMem
        LockupEdit.Properties.ValueMember = SelVal
    End Sub
    ''' <summary>
    ''' Binds the distinct values of fld that match SearchCriteria. ValMem must equal the name of
    ''' the returned column, e.g. fld "ac_name" with ValMem "ac_name".
    ''' </summary>
    Public Sub devLoadComboBoxData2(LockupEdit As DevExpress.XtraEditors.LookUpEdit, ByRef TblName As String, ByRef fld As String, SearchCriteria As String, ValMem As String)
        Dim DS As New DataSet
        Dim CMD As New SqlCommand("SELECT DISTINCT " & fld & " FROM " & TblName & " WHERE " & SearchCriteria, Conn)
        If Conn.State = ConnectionState.Open Then Conn.Close()
        Conn.Open()
        Dim DA As New SqlDataAdapter(CMD)
        DS.Clear()
        DA.Fill(DS, TblName)
        Conn.Close()
        LockupEdit.Properties.DataSource = DS.Tables(0)
        LockupEdit.Properties.DisplayMember = ValMem
        LockupEdit.Properties.ValueMember = ValMem
    End Sub
    ''' <summary>
    ''' OleDb variant on ConnAcc. It does not close first, so ConnAcc must be closed on entry.
    ''' </summary>
    Public Sub devLoadComboBoxData2Acc(LockupEdit As DevExpress.XtraEditors.LookUpEdit, ByRef TblName As String, ByRef fld As String, SearchCriteria As String, ValMem As String)
        Dim DS As New DataSet
        Dim CMD As New OleDb.OleDbCommand("SELECT DISTINCT " & fld & " FROM " & TblName & " WHERE " & SearchCriteria, ConnAcc)

        ConnAcc.Open()
        Dim DA As New OleDb.OleDbDataAdapter(CMD)
        DS.Clear()
        DA.Fill(DS, TblName)
        ConnAcc.Close()
        LockupEdit.Properties.DataSource = DS.Tables(0)
        LockupEdit.Properties.DisplayMember = ValMem
        LockupEdit.Properties.ValueMember = ValMem
    End Sub
    ''' <summary>
    ''' Does not apply DISTINCT, so duplicate values appear once per matching row. Conn must be
    ''' closed on entry because there is no close-first step.
    ''' </summary>
    Public Sub devLoadlistbox(ListBoxControl As DevExpress.XtraEditors.ListBoxControl, ByRef TblName As String, ByRef fld As String, SearchCriteria As String, ValMem As String)
        Dim DS As New DataSet
        Dim CMD As New SqlCommand("SELECT " & fld & " FROM " & TblName & " WHERE " & SearchCriteria, Conn)

        Conn.Open()
        Dim DA As New SqlDataAdapter(CMD)
        DS.Clear()
        DA.Fill(DS, TblName)
        Conn.Close()
        ListBoxControl.DataSource = DS.Tables(0)
        ListBoxControl.DisplayMember = ValMem
        ListBoxControl.ValueMember = ValMem
    End Sub
    ''' <summary>
    ''' Converts the field to INT before taking MAX, so text codes compare numerically: "007" and
    ''' "12" give 12. Text that is not numeric makes the server conversion fail. When nothing
    ''' matches, MAX returns one NULL row, so the result is DBNull.
    ''' </summary>
    Public Function Dmaxint(ByVal SearchFld As String, ByVal SearchTbl As String, ByVal SearchCriteria As String)
        Dim Conn As New SqlConnection(My.MySettings.Default.contodb)
        Dim sqlcom As SqlCommand
        Dim myRd As SqlDataReader

        Dmaxint = Nothing
        Dim varReturn

        varReturn = System.DBNull.Value

        sqlcom = New SqlCommand("SELECT max(CONVERT(INT ," & SearchFld & ")) as id FROM " & SearchTbl & " WHERE " & SearchCriteria, Conn)
        Conn.Open()

        myRd = sqlcom.ExecuteReader
        If Left(SearchFld, 1) = "[" Then

            SearchFld = Right(SearchFld, Len(SearchFld) - 1)
        End If
        If Right(SearchFld, 1) = "]" Then
            SearchFld = Left(SearchFld, Len(SearchFld) - 1)
        End If

        If myRd.Read Then


            varReturn = IIf(myRd.GetValue(myRd.GetOrdinal("id")) Is Nothing, "", myRd.GetValue(myRd.GetOrdinal("id")))
        End If

        Dmaxint = varReturn


        Conn.Close()

    End Function
    ''' <summary>
    ''' Takes MAX without conversion, so a text column compares lexically: "9" beats "10". No
    ''' matching rows yields DBNull through the NULL aggregate row.
    ''' </summary>
    Public Function Dmax2(ByVal SearchFld As String, ByVal SearchTbl As String, ByVal SearchCriteria As String)
        Dim Conn As New SqlConnection(My.MySettings.Default.contodb)
        Dim sqlcom As SqlCommand
        Dim myRd As SqlDataReader

        Dmax2 = Nothing
        Dim varReturn

        varReturn = System.DBNull.Value

        sqlcom = New SqlCommand("SELECT max(" & SearchFld & ") as id FROM " & SearchTbl & " WHERE " & SearchCriteria, Conn)
        Conn.Open()

        myRd = sqlcom.ExecuteReader
        If Left(SearchFld, 1) = "[" Then

            SearchFld = Right(SearchFld, Len(SearchFld) - 1)
        End If
        If Right(SearchFld, 1) = "]" Then
            SearchFld = Left(SearchFld, Len(SearchFld) - 1)
        End If

        If myRd.Read Then


            varReturn = IIf(myRd.GetValue(myRd.GetOrdinal("id")) Is Nothing, "", myRd.GetValue(myRd.GetOrdinal("id")))
        End If

        Dmax2 = varReturn


        Conn.Close()

    End Function

    ''' <summary>
    ''' COUNT(fld) counts only non-NULL values and always returns one row, so the result is 0 rather
    ''' than DBNull when nothing matches. Pass "*" to count every matching row.
    ''' </summary>
    Public Function Dcount2(ByVal SearchFld As String, ByVal SearchTbl As String, ByVal SearchCriteria As String)
        Dim Conn As New SqlConnection(My.MySettings.Default.contodb)
        Dim sqlcom As SqlCommand
        Dim myRd As SqlDataReader

        Dcount2 = Nothing
        Dim varReturn

        varReturn = System.DBNull.Value

        sqlcom = New SqlCommand("SELECT count(" & SearchFld & ") as id FROM " & SearchTbl & " WHERE " & SearchCriteria, Conn)
        Conn.Open()

        myRd = sqlcom.ExecuteReader
        If Left(SearchFld, 1) = "[" Then

            SearchFld = Right(SearchFld, Len(SearchFld) - 1)
        End If
        If Right(SearchFld, 1) = "]" Then
            SearchFld = Left(SearchFld, Len(SearchFld) - 1)
        End If

        If myRd.Read Then


            varReturn = IIf(myRd.GetValue(myRd.GetOrdinal("id")) Is Nothing, "", myRd.GetValue(myRd.GetOrdinal("id")))
        End If

        Dcount2 = varReturn


        Conn.Close()

    End Function
    ''' <summary>
    ''' Counts non-NULL values of the field across the whole table, with no filter.
    ''' </summary>
    Public Function Dcount3(ByVal SearchFld As String, ByVal SearchTbl As String)
        Dim Conn As New SqlConnection(My.MySettings.Default.contodb)
        Dim sqlcom As SqlCommand
        Dim myRd As SqlDataReader

        Dcount3 = Nothing
        Dim varReturn

        varReturn = System.DBNull.Value

        sqlcom = New SqlCommand("SELECT count(" & SearchFld & ") as id FROM " & SearchTbl, Conn)
        Conn.Open()

        myRd = sqlcom.ExecuteReader
        If Left(SearchFld, 1) = "[" Then

            SearchFld = Right(SearchFld, Len(SearchFld) - 1)
        End If
        If Right(SearchFld, 1) = "]" Then
            SearchFld = Left(SearchFld, Len(SearchFld) - 1)
        End If

        If myRd.Read Then


            varReturn = IIf(myRd.GetValue(myRd.GetOrdinal("id")) Is Nothing, "", myRd.GetValue(myRd.GetOrdinal("id")))
        End If

        Dcount3 = varReturn


        Conn.Close()

    End Function
    ''' <summary>
    ''' Sorts by index1 descending and reads only the first row, so it returns SearchFld from the
    ''' row with the largest index1. TOP (1) PERCENT rounds up, so 250 matching rows return 3 and
    ''' any non-empty set returns at least one; an empty set yields DBNull.
    ''' </summary>
    Public Function DLast(index1 As String, ByVal SearchFld As String, ByVal SearchTbl As String, ByVal SearchCriteria As String)
        Dim Conn As New SqlConnection(My.MySettings.Default.contodb)
        Dim sqlcom As SqlCommand
        Dim myRd As SqlDataReader

        DLast = Nothing
        Dim varReturn

        varReturn = System.DBNull.Value

        sqlcom = New SqlCommand("SELECT TOP (1) PERCENT " & SearchFld & " from " & SearchTbl & " WHERE " & SearchCriteria & " ORDER BY " & index1 & " DESC", Conn)
        Conn.Open()

        myRd = sqlcom.ExecuteReader
        If Left(SearchFld, 1) = "[" Then

            SearchFld = Right(SearchFld, Len(SearchFld) - 1)
        End If
        If Right(SearchFld, 1) = "]" Then
            SearchFld = Left(SearchFld, Len(SearchFld) - 1)
        End If

        If myRd.Read Then


            varReturn = IIf(myRd.GetValue(myRd.GetOrdinal(SearchFld)) Is Nothing, "", myRd.GetValue(myRd.GetOrdinal(SearchFld)))
        End If

        DLast = varReturn


        Conn.Close()

    End Function
    ''' <summary>
    ''' Returns MIN of the field over matching rows under the alias id, or DBNull when none match.
    ''' </summary>
    Public Function Dmin2(ByVal SearchFld As String, ByVal SearchTbl As String, ByVal SearchCriteria As String)
        Dim Conn As New SqlConnection(My.MySettings.Default.contodb)
        Dim sqlcom As SqlCommand
        Dim myRd As SqlDataReader

        Dmin2 = Nothing
        Dim varReturn

        varReturn = System.DBNull.Value

        sqlcom = New SqlCommand("SELECT min(" & SearchFld & ") as id FROM " & SearchTbl & " WHERE " & SearchCriteria, Conn)
        Conn.Open()

        myRd = sqlcom.ExecuteReader
        If Left(SearchFld, 1) = "[" Then

            SearchFld = Right(SearchFld, Len(SearchFld) - 1)
        End If
        If Right(SearchFld, 1) = "]" Then
            SearchFld = Left(SearchFld, Len(SearchFld) - 1)
        End If

        If myRd.Read Then


            varReturn = IIf(myRd.GetValue(myRd.GetOrdinal("id")) Is Nothing, "", myRd.GetValue(myRd.GetOrdinal("id")))
        End If

        Dmin2 = varReturn


        Conn.Close()

    End Function
    ''' <summary>
    ''' OleDb MIN lookup on ConnAcc. ConnAcc must be closed on entry, and it is closed only after a
    ''' successful read.
    ''' </summary>
    Public Function Dmin2Acc(ByVal SearchFld As String, ByVal SearchTbl As String, ByVal SearchCriteria As String)

        Dim sqlcom As OleDb.OleDbCommand
        Dim myRd As OleDb.OleDbDataReader

        Dmin2Acc = Nothing
        Dim varReturn
        varReturn = System.DBNull.Value

        sqlcom = New OleDb.OleDbCommand("SELECT min(" & SearchFld & ") as id FROM " & SearchTbl & " WHERE " & SearchCriteria, ConnAcc)
        ConnAcc.Open()

        myRd = sqlcom.ExecuteReader
        If Left(SearchFld, 1) = "[" Then

            SearchFld = Right(SearchFld, Len(SearchFld) - 1)
        End If
        If Right(SearchFld, 1) = "]" Then
            SearchFld = Left(SearchFld, Len(SearchFld) - 1)
        End If

        If myRd.Read Then


            varReturn = IIf(myRd.GetValue(myRd.GetOrdinal("id")) Is Nothing, "", myRd.GetValue(myRd.GetOrdinal("id")))
        End If

        Dmin2Acc = varReturn


        ConnAcc.Close()

    End Function
    ''' <summary>
    ''' Same MAX query as Dmax2; on a date column it gives the latest matching date.
    ''' </summary>
    Public Function Dmaxd(ByVal SearchFld As String, ByVal SearchTbl As String, ByVal SearchCriteria As String)
        Dim Conn As New SqlConnection(My.MySettings.Default.contodb)
        Dim sqlcom As SqlCommand
        Dim myRd As SqlDataReader

        Dmaxd = Nothing
        Dim varReturn

        varReturn = System.DBNull.Value

        sqlcom = New SqlCommand("SELECT max(" & SearchFld & ") as id FROM " & SearchTbl & " WHERE " & SearchCriteria, Conn)
        Conn.Open()

        myRd = sqlcom.ExecuteReader
        If Left(SearchFld, 1) = "[" Then

            SearchFld = Right(SearchFld, Len(SearchFld) - 1)
        End If
        If Right(SearchFld, 1) = "]" Then
            SearchFld = Left(SearchFld, Len(SearchFld) - 1)
        End If

        If myRd.Read Then


            varReturn = IIf(myRd.GetValue(myRd.GetOrdinal("id")) Is Nothing, "", myRd.GetValue(myRd.GetOrdinal("id")))
        End If

        Dmaxd = varReturn


        Conn.Close()

    End Function
    ''' <summary>
    ''' Uses HAVING without GROUP BY, so the whole table forms one group and SearchCriteria must be
    ''' an aggregate condition such as "max(id) &gt; 0". When the condition is false no row comes
    ''' back and the result is DBNull.
    ''' </summary>
    Public Function Dmax3(ByVal SearchFld As String, ByVal SearchTbl As String, ByVal SearchCriteria As String)
        Dim Conn As New SqlConnection(My.MySettings.Default.contodb)
        Dim sqlcom As SqlCommand
        Dim myRd As SqlDataReader

        Dmax3 = Nothing
        Dim varReturn

        varReturn = System.DBNull.Value

        sqlcom = New SqlCommand("SELECT max(" & SearchFld & ") as id FROM " & SearchTbl & " HAVING " & SearchCriteria, Conn)
        Conn.Open()

        myRd = sqlcom.ExecuteReader
        If Left(SearchFld, 1) = "[" Then

            SearchFld = Right(SearchFld, Len(SearchFld) - 1)
        End If
        If Right(SearchFld, 1) = "]" Then
            SearchFld = Left(SearchFld, Len(SearchFld) - 1)
        End If

        If myRd.Read Then


            varReturn = IIf(myRd.GetValue(myRd.GetOrdinal("id")) Is Nothing, "", myRd.GetValue(myRd.GetOrdinal("id")))
        End If

        Dmax3 = varReturn


        Conn.Close()

    End Function
    ''' <summary>
    ''' Identical to ToHijraa: formats with the ar-SA culture and its default calendar.
    ''' </summary>
    Public Function ToHijra(ByVal gDate As Date, Optional ByVal format As String = Nothing) As String
        Return gDate.ToString(format, New System.Globalization.CultureInfo("ar-SA"))
    End Function
    ''' <summary>
    ''' Formats with the ar-SY culture's patterns and names.
    ''' </summary>
    Public Function ToMelady(ByVal gDate As Date, Optional ByVal format As String = Nothing) As String
        Return gDate.ToString(format, New System.Globalization.CultureInfo("ar-SY"))

    End Function
    ''' <summary>
    ''' Writes the message into the shared default instance of msgbox_f and shows it modally, so the
    ''' caller waits until it closes. It returns Nothing.
    ''' </summary>
    Public Function msgbox_f0(ByVal msg As String)
        msgbox_f.txt.Text = msg
        msgbox_f.ShowDialog()

    End Function
    ''' <summary>
    ''' Same pattern for msgbox_save2: it sets txt, then shows the form modally.
    ''' </summary>
    Public Function msgbox_save2n(ByVal msg As String)
        msgbox_save2.txt.Text = msg
        msgbox_save2.ShowDialog()

    End Function
    Public Function msgbox_30(ByVal msg As String)
        ' Any error in the next two lines is ignored. For example, if the form is already visible,
        ' ShowDialog throws InvalidOperationException and the call simply returns.
        On Error Resume Next
        msgbox_3.lbl1.Text = msg
        msgbox_3.ShowDialog()

    End Function
    Public Function msgbox_save0(ByVal msg As String)
        ' loc is shown modelessly before the modal save dialog, so it stays visible behind it.
        loc.Show()
        msgbox_save.lbl1.Text = msg
        msgbox_save.ShowDialog()

    End Function
    ''' <summary>
    ''' Binds the distinct values that match SearchCriteria. Only DisplayMember is set, so no
    ''' separate value column is configured.
    ''' </summary>
    Public Sub ComboBoxData(LockupEdit As System.Windows.Forms.ComboBox, ByRef TblName As String, ByRef fld As String, SearchCriteria As String, ValMem As String)
        Dim DS As New DataSet
        Dim CMD As New SqlCommand("SELECT DISTINCT " & fld & " FROM " & TblName & " WHERE " & SearchCriteria, Conn)
        If Conn.State = ConnectionState.Open Then Conn.Close()
        Conn.Open()
        Dim DA As New SqlDataAdapter(CMD)
        DS.Clear()
        DA.Fill(DS, TblName)
        Conn.Close()
        LockupEdit.DataSource = DS.Tables(0)
        LockupEdit.DisplayMember = ValMem
    End Sub
    ''' <summary>
    ''' Returns SUM of the field over matching rows. A sum over no rows is NULL, which NZ turns into
    ''' 0. Any error also returns 0, so a failure looks the same as a zero total.
    ''' </summary>
    Public Function Dsum(ByVal SearchFld As String, ByVal SearchTbl As String, ByVal SearchCriteria As String)
        Dim Conn As SqlConnection = New SqlConnection(My.MySettings.Default.contodb)
        Try
            Dim strsql As String = "SELECT sum(" & SearchFld & ") as id FROM " & SearchTbl & " WHERE " & SearchCriteria
            Dim sqlcmd As SqlCommand = New SqlCommand(strsql, Conn)
            Conn.Open()
            Dim rdr As SqlDataReader = sqlcmd.ExecuteReader()
            rdr.Read()
            Dsum = (NZ(rdr("id")))
            rdr.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            Dsum = 0
        End Try
    End Function
    ''' <summary>
    ''' COUNT over matching rows on its own connection. Any error returns 0.
    ''' </summary>
    Public Function Dcount(ByVal SearchFld As String, ByVal SearchTbl As String, ByVal SearchCriteria As String)

        Dim Conn As SqlConnection = New SqlConnection(My.MySettings.Default.contodb)
        Try
            Dim strsql As String = "SELECT count(" & SearchFld & ") as id FROM " & SearchTbl & " WHERE " & SearchCriteria
            Dim sqlcmd As SqlCommand = New SqlCommand(strsql, Conn)
            Conn.Open()
            Dim rdr As SqlDataReader = sqlcmd.ExecuteReader()
            rdr.Read()
            Dcount = (NZ(rdr("id")))
            rdr.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            Dcount = 0
        End Try
    End Function
    ''' <summary>
    ''' Same count on the shared Conn. If Conn is already open, Open throws, the catch closes it and
    ''' the result is 0.
    ''' </summary>
    Public Function Dcount_conn(ByVal SearchFld As String, ByVal SearchTbl As String, ByVal SearchCriteria As String)

        Try
            Dim strsql As String = "SELECT count(" & SearchFld & ") as id FROM " & SearchTbl & " WHERE " & SearchCriteria
            Dim sqlcmd As SqlCommand = New SqlCommand(strsql, Conn)
            Conn.Open()
            Dim rdr As SqlDataReader = sqlcmd.ExecuteReader()
            rdr.Read()
            Dcount_conn = (NZ(rdr("id")))
            rdr.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            Dcount_conn = 0
        End Try
    End Function
    ''' <summary>
    ''' Binds the distinct values of fld across the whole table, with no filter.
    ''' </summary>
    Public Sub ComboBoxData_all(LockupEdit As System.Windows.Forms.ComboBox, ByRef TblName As String, ByRef fld As String, ValMem As String)
        Dim DS As New DataSet
        Dim CMD As New SqlCommand("SELECT DISTINCT " & fld & " FROM " & TblName, Conn)
        If Conn.State = ConnectionState.Open Then Conn.Close()
        Conn.Open()
        Dim DA As New SqlDataAdapter(CMD)
        DS.Clear()
        DA.Fill(DS, TblName)
        Conn.Close()
        LockupEdit.DataSource = DS.Tables(0)
        LockupEdit.DisplayMember = ValMem
    End Sub
    ''' <summary>
    ''' Copies the first column of each distinct row into Items as text instead of data-binding.
    ''' Items are cleared first, so repeated calls do not accumulate duplicates.
    ''' </summary>
    Public Sub ComboBoxData_non(LockupEdit As System.Windows.Forms.ComboBox, ByRef TblName As String, ByRef fld As String, SearchCriteria As String, ValMem As String)
        Dim DS As New DataTable
        Dim CMD As New SqlDataAdapter
        Conn.Close()
        Conn.Open()
        CMD = New SqlDataAdapter("SELECT DISTINCT " & fld & " FROM " & TblName & " WHERE " & SearchCriteria, Conn)
        CMD.Fill(DS)
        LockupEdit.Items.Clear()
        For i = 0 To DS.Rows.Count - 1
            LockupEdit.Items.Add(DS.Rows(i).Item(0).ToString)

        Next
        Conn.Close()
    End Sub
    ''' <summary>
    ''' The list depends on the user level. If u_level equals the fixed level string, it lists that
    ''' user's BoxName rows from UserBox through a parameter; otherwise it lists accounts of the
    ''' fixed ac_kind. A Nothing user id is sent as empty text.
    ''' </summary>
    Public Sub ComboBoxData_non_fasl_Box(LockupEdit As System.Windows.Forms.ComboBox)
        Dim DS As New DataTable
        Dim CMD As New SqlDataAdapter
        Conn.Close()
        Conn.Open()
        If GlobalVariables.u_level = "مستخدم" Then
            CMD = New SqlDataAdapter("SELECT DISTINCT BoxName FROM UserBox WHERE User_ID =@User_ID", Conn)
            CMD.SelectCommand.Parameters.AddWithValue("@User_ID", If(GlobalVariables.u_User_ID, ""))
        Else
            CMD = New SqlDataAdapter("SELECT DISTINCT ac_name FROM acounts WHERE ac_kind ='صندوق' ", Conn)
        End If

        CMD.Fill(DS)
        LockupEdit.Items.Clear()
        For i = 0 To DS.Rows.Count - 1
            LockupEdit.Items.Add(DS.Rows(i).Item(0).ToString)
            ' Runs on every row, so the box ends with empty text whenever at least one item was
            ' added.
            LockupEdit.Text = ""
        Next
        Conn.Close()
    End Sub
    ''' <summary>
    ''' Does not clear Items, so each call appends another copy of the values. Conn must be closed
    ''' on entry.
    ''' </summary>
    Public Sub ComboBoxData_non2(LockupEdit As System.Windows.Forms.ComboBox, ByRef TblName As String, ByRef fld As String, ValMem As String)
        Dim DS As New DataTable
        Dim CMD As New SqlDataAdapter
        Conn.Open()
        CMD = New SqlDataAdapter("SELECT DISTINCT " & fld & " FROM " & TblName, Conn)
        CMD.Fill(DS)
        For i = 0 To DS.Rows.Count - 1
            LockupEdit.Items.Add(DS.Rows(i).Item(0).ToString)

        Next
        Conn.Close()
    End Sub
    ''' <summary>
    ''' GROUP BY fld returns the same set of values as DISTINCT. Like ComboBoxData_non2, it appends
    ''' without clearing.
    ''' </summary>
    Public Sub ComboBoxData_non3(LockupEdit As System.Windows.Forms.ComboBox, ByRef TblName As String, ByRef fld As String, ValMem As String)
        Dim DS As New DataTable
        Dim CMD As New SqlDataAdapter
        Conn.Open()
        CMD = New SqlDataAdapter("SELECT " & fld & " FROM " & TblName & " GROUP BY " & fld, Conn)
        CMD.Fill(DS)
        For i = 0 To DS.Rows.Count - 1
            LockupEdit.Items.Add(DS.Rows(i).Item(0).ToString)

        Next
        Conn.Close()
    End Sub
    ''' <summary>
    ''' Adds distinct values to a DataGridViewComboBoxColumn's Items, which cells of that column can
    ''' then pick from.
    ''' </summary>
    Public Sub ComboBoxData_non2_dg(LockupEdit As System.Windows.Forms.DataGridViewComboBoxColumn, ByRef TblName As String, ByRef fld As String, ValMem As String)
        Dim DS As New DataTable
        Dim CMD As New SqlDataAdapter
        Conn.Open()
        CMD = New SqlDataAdapter("SELECT DISTINCT " & fld & " FROM " & TblName, Conn)
        CMD.Fill(DS)
        For i = 0 To DS.Rows.Count - 1
            LockupEdit.Items.Add(DS.Rows(i).Item(0).ToString)

        Next
        Conn.Close()
    End Sub
    ''' <summary>
    ''' Like ComboBoxData, but also sets ValueMember to the same column, so SelectedValue gives the
    ''' column value.
    ''' </summary>
    Public Sub ComboBoxData2(LockupEdit As System.Windows.Forms.ComboBox, ByRef TblName As String, ByRef fld As String, SearchCriteria As String, ValMem As String)
        Dim DS As New DataSet
        Dim CMD As New SqlCommand("SELECT DISTINCT " & fld & " FROM " & TblName & " WHERE " & SearchCriteria, Conn)
        If Conn.State = ConnectionState.Open Then Conn.Close()
        Conn.Open()
        Dim DA As New SqlDataAdapter(CMD)
        DS.Clear()
        DA.Fill(DS, TblName)
        Conn.Close()
        LockupEdit.DataSource = DS.Tables(0)
        LockupEdit.DisplayMember = ValMem
        LockupEdit.ValueMember = ValMem
    End Sub
    ''' <summary>
    ''' Returns the server clock time as text "hh:mm:ss" with no fractional seconds, e.g.
    ''' "14:05:09". On any failure it returns the local TimeOfDay, which is a TimeSpan rather than a
    ''' String, so callers receive different types in the two cases.
    ''' </summary>
    Public Function server_time()
        Try
            Dim strsql As String = "SELECT cAST(convert(time(0),GETDATE()) as varchar) col "
            Dim sqlcmd As SqlCommand = New SqlCommand(strsql, Conn)
            Conn.Open()
            Dim rdr As SqlDataReader = sqlcmd.ExecuteReader()
            rdr.Read()
            server_time = (NZ(rdr("col")))
            rdr.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            server_time = Date.Now.TimeOfDay
        End Try
    End Function
    ''' <summary>
    ''' Returns the server's current date as a Date with no time part. On failure it falls back to
    ''' the local Date.Today.
    ''' </summary>
    Public Function server_date()
        Try
            Dim strsql As String = "SELECT CONVERT (date, GETDATE()) col "
            Dim sqlcmd As SqlCommand = New SqlCommand(strsql, Conn)
            Conn.Open()
            Dim rdr As SqlDataReader = sqlcmd.ExecuteReader()
            rdr.Read()
            server_date = (NZ(rdr("col")))
            rdr.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            server_date = Date.Today
        End Try
    End Function
    ''' <summary>
    ''' Returns the server's full GETDATE() value. On failure it falls back to the local Date.Now.
    ''' </summary>
    Public Function server_dtime()
        Try
            Dim strsql As String = "SELECT GETDATE() col "
            Dim sqlcmd As SqlCommand = New SqlCommand(strsql, Conn)
            Conn.Open()
            Dim rdr As SqlDataReader = sqlcmd.ExecuteReader()
            rdr.Read()
            server_dtime = (NZ(rdr("col")))
            rdr.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            server_dtime = Date.Now
        End Try
    End Function
    ''' <summary>
    ''' Adds the distinct values in reverse row order: with 3 rows, i = 1, 2, 3 picks rows 2, 1, 0.
    ''' It appends without clearing, and Conn must be closed on entry.
    ''' </summary>
    Public Sub ComboBoxData_non2_dic(LockupEdit As System.Windows.Forms.ComboBox, ByRef TblName As String, ByRef fld As String, ValMem As String)
        Dim DS As New DataTable
        Dim CMD As New SqlDataAdapter
        Conn.Open()
        CMD = New SqlDataAdapter("SELECT DISTINCT " & fld & " FROM " & TblName, Conn)
        CMD.Fill(DS)
        For i = 1 To DS.Rows.Count
            LockupEdit.Items.Add(DS.Rows(DS.Rows.Count - i).Item(0).ToString)

        Next
        Conn.Close()
    End Sub
    ''' <summary>
    ''' Inserts one sub_gornal line with typed parameters, so the values are never spliced into the
    ''' SQL. The ByRef strings are only read, never changed.
    ''' </summary>
    Public Sub isert_sub_gor(gor_id As Integer, ByRef ac_code As String, ByRef ac_name As String, ac_maden As Decimal, ac_dayen As Decimal, ByRef ac_memo As String, ByRef id_ky As String)

        Dim strsql As String = "INSERT INTO sub_gornal (gor_id,ac_code,ac_name,ac_maden,ac_dayen,ac_memo,id_ky)values (@gor_id,@ac_code,@ac_name,@ac_maden,@ac_dayen,@ac_memo,@id_ky)"
        Dim sqlcmd As SqlCommand = New SqlCommand(strsql, Conn)

        sqlcmd.Parameters.Add("@gor_id", SqlDbType.Int).Value = gor_id
        sqlcmd.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac_code
        sqlcmd.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = ac_name
        sqlcmd.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = ac_maden
        sqlcmd.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = ac_dayen
        sqlcmd.Parameters.Add("@ac_memo", SqlDbType.NVarChar).Value = ac_memo
        sqlcmd.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky
        ' Resets the shared connection so the insert runs even if it was left open.
        Conn.Close()
        Conn.Open()
        sqlcmd.ExecuteNonQuery()
        Conn.Close()
    End Sub
    ''' <summary>
    ''' Links the rows of tbl whose id_ky matches to a journal entry: it stores gor_id as text and
    ''' gor_id_ky, and sets lok to 'True'. tbl is concatenated into the SQL, while values go through
    ''' parameters; a Nothing key is sent as empty text.
    ''' </summary>
    Public Sub updat_sanad_gor(tbl As String, maxid_gornal_nom As Integer, ByRef id_ky_in As String, ByRef id_ky As String)

        Dim SQLCom As New SqlCommand
        SQLCom.Connection = Conn
        SQLCom.CommandType = CommandType.Text
        SQLCom.CommandText = "UPDATE " & tbl & " SET gor_id=@gor_id,gor_id_ky=@gor_id_ky,lok='True' WHERE id_ky=@id_ky"
        SQLCom.Parameters.AddWithValue("@gor_id", CStr(maxid_gornal_nom))
        SQLCom.Parameters.AddWithValue("@gor_id_ky", If(id_ky_in, ""))
        SQLCom.Parameters.AddWithValue("@id_ky", If(id_ky, ""))
        Conn.Close()

        Conn.Open()

        SQLCom.ExecuteNonQuery()
        Conn.Close()
    End Sub
    ''' <summary>
    ''' Same link-and-lock update, but it matches on ac_code and also limits rows to the current
    ''' year and branch taken from GlobalVariables.
    ''' </summary>
    Public Sub updat_sanad_gor_ac(tbl As String, maxid_gornal_nom As Integer, ByRef id_ky_in As String, ByRef id_ky As String)

        Dim SQLCom As New SqlCommand
        SQLCom.Connection = Conn
        SQLCom.CommandType = CommandType.Text
        SQLCom.CommandText = "UPDATE " & tbl & " SET gor_id=@gor_id,gor_id_ky=@gor_id_ky,lok='True' WHERE ac_code=@id_ky and yr = @yr and branch_id =@branch_id"
        SQLCom.Parameters.AddWithValue("@gor_id", CStr(maxid_gornal_nom))
        SQLCom.Parameters.AddWithValue("@gor_id_ky", If(id_ky_in, ""))
        SQLCom.Parameters.AddWithValue("@id_ky", If(id_ky, ""))
        SQLCom.Parameters.AddWithValue("@yr", If(CStr(GlobalVariables.curnt_year), ""))
        SQLCom.Parameters.AddWithValue("@branch_id", If(CStr(GlobalVariables.c_Branch_Id), ""))
        Conn.Close()

        Conn.Open()

        SQLCom.ExecuteNonQuery()
        Conn.Close()
    End Sub
    ''' <summary>
    ''' Sets lok to 'False' on rows whose gor_id_ky matches id_ky, within the current year and
    ''' branch, and overwrites gor_id and gor_id_ky with the supplied values.
    ''' </summary>
    Public Sub updat_sanad_gor_re_ac(tbl As String, maxid_gornal_nom As Integer, ByRef id_ky_in As String, ByRef id_ky As String)

        Dim SQLCom As New SqlCommand
        SQLCom.Connection = Conn
        SQLCom.CommandType = CommandType.Text
        SQLCom.CommandText = "UPDATE " & tbl & " SET gor_id=@gor_id,gor_id_ky=@gor_id_ky,lok='False' WHERE gor_id_ky=@id_ky and yr = @yr and branch_id =@branch_id"
        SQLCom.Parameters.AddWithValue("@gor_id", CStr(maxid_gornal_nom))
        SQLCom.Parameters.AddWithValue("@gor_id_ky", If(id_ky_in, ""))
        SQLCom.Parameters.AddWithValue("@id_ky", If(id_ky, ""))
        SQLCom.Parameters.AddWithValue("@yr", If(CStr(GlobalVariables.curnt_year), ""))
        SQLCom.Parameters.AddWithValue("@branch_id", If(CStr(GlobalVariables.c_Branch_Id), ""))
        Conn.Close()

        Conn.Open()

        SQLCom.ExecuteNonQuery()
        Conn.Close()
    End Sub
    ''' <summary>
    ''' Same 'False' update as updat_sanad_gor_re_ac, but with no year or branch filter.
    ''' </summary>
    Public Sub updat_sanad_gor_re(tbl As String, maxid_gornal_nom As Integer, ByRef id_ky_in As String, ByRef id_ky As String)

        Dim SQLCom As New SqlCommand
        SQLCom.Connection = Conn
        SQLCom.CommandType = CommandType.Text
        SQLCom.CommandText = "UPDATE " & tbl & " SET gor_id=@gor_id,gor_id_ky=@gor_id_ky,lok='False' WHERE gor_id_ky=@id_ky"
        SQLCom.Parameters.AddWithValue("@gor_id", CStr(maxid_gornal_nom))
        SQLCom.Parameters.AddWithValue("@gor_id_ky", If(id_ky_in, ""))
        SQLCom.Parameters.AddWithValue("@id_ky", If(id_ky, ""))
        Conn.Close()

        Conn.Open()

        SQLCom.ExecuteNonQuery()
        Conn.Close()
    End Sub
    ''' <summary>
    ''' Sums a named column over all grid rows using Val, which reads leading numeric text with "."
    ''' as the decimal point regardless of culture: "12.5abc" gives 12.5 and "1,000" gives 1. The
    ''' Int16 counter limits this to 32,767 rows.
    ''' </summary>
    Public Function gerTotal_name(dg As DataGridView, ByVal c As String) As Decimal
        'c = column name
        Dim i As Int16
        Dim total As Decimal
        For i = 0 To dg.RowCount - 1
            total += Val(dg.Item(c, i).Value)
        Next
        Return total
    End Function
    Public Function gerTotal_nameFix(dg As DataGridView, ByVal c As String) As Decimal
        'c = column name
        Dim i As Int16
        Dim total As Decimal
        For i = 0 To dg.RowCount - 1
            ' Each cell is rounded to 2 places before it is added. Math.Round rounds halves to
            ' even, so 0.125 contributes 0.12.
            total += Math.Round(Val(dg.Item(c, i).Value), 2)
        Next
        Return total
    End Function
    ''' <summary>
    ''' Returns MIN of the field over the whole table from the shared Conn, or DBNull for an empty
    ''' table. Conn must be closed on entry, and Finally closes it.
    ''' </summary>
    Public Function Dmin_date(ByVal SearchFld As String, ByVal SearchTbl As String)

        Dim sqlcom As SqlCommand
        Dim myRd As SqlDataReader

        Dmin_date = Nothing
        Dim varReturn
        varReturn = System.DBNull.Value

        sqlcom = New SqlCommand("SELECT min(" & SearchFld & ") as id FROM " & SearchTbl, Conn)
        Conn.Open()
        Try

            myRd = sqlcom.ExecuteReader
            If Left(SearchFld, 1) = "[" Then

                SearchFld = Right(SearchFld, Len(SearchFld) - 1)
            End If
            If Right(SearchFld, 1) = "]" Then
                SearchFld = Left(SearchFld, Len(SearchFld) - 1)
            End If

            If myRd.Read Then


                varReturn = IIf(myRd.GetValue(myRd.GetOrdinal("id")) Is Nothing, "", myRd.GetValue(myRd.GetOrdinal("id")))
            End If

            Dmin_date = varReturn


        Finally
            Conn.Close()
        End Try

    End Function
    ''' <summary>
    ''' Appends the lowercase hex of each character's Asc code with no padding. "AB" gives "4142",
    ''' but a code below 16 adds a single digit, e.g. a line feed adds "a". Asc uses the ANSI code
    ''' page for characters outside ASCII.
    ''' </summary>
    Public Function StringToHex(ByVal text As String) As String

        Dim i As Integer
        For i = 0 To text.Length - 1
            StringToHex = StringToHex & Asc(text.Substring(i, 1)).ToString("x")
        Next i

    End Function
    ''' <summary>
    ''' Parses the trimmed text as a number, truncates it with Int and returns uppercase hex, padded
    ''' to two digits only when it is a single digit: "10" gives "0A", "255" gives "FF" and "300"
    ''' gives "12C". Text that is not numeric throws.
    ''' </summary>
    Public Function StringToHex2(ByVal text As String) As String
        Dim value As Integer = 0
        Dim strresult As String = Nothing
        value = Int(text.Trim)
        strresult = Hex(value) 'convert to Hex value
        StringToHex2 = strresult 'send the result
        If StringToHex2.Length = 1 Then
            StringToHex2 = "0" & StringToHex2
        End If
    End Function
    ''' <summary>
    ''' Builds a tag-length-value string in hex: a two-digit tag, then the value's UTF-8 byte count,
    ''' then the value bytes. Tag 1 with "AB" gives "01" "02" "4142" = "01024142". An Arabic
    ''' character counts as 2 bytes. X2 is only a minimum width, so a length above 255 produces
    ''' three digits. Errors return the exception text.
    ''' </summary>
    Public Function getHexTLV(ByVal Tag As Integer, ByVal Value As String) As String
        Try
            Dim strHexTag, strHexTagLen, strHexTagValue, strTagValue, strTagLen As String
            Dim strHexTLV As String
            strHexTagLen = String.Empty
            strHexTagValue = String.Empty
            strTagValue = String.Empty
            strTagLen = String.Empty
            strHexTLV = String.Empty

            strHexTag = Tag.ToString("X2")

            Dim byttagValue As Byte() = System.Text.Encoding.UTF8.GetBytes(Value)
            strTagValue = BitConverter.ToString(byttagValue)
            strTagValue = strTagValue.Replace("-", "")

            strTagLen = byttagValue.Length.ToString("X2")

            strHexTLV = strHexTag & strTagLen & strTagValue

            getHexTLV = strHexTLV
        Catch ex As Exception
            getHexTLV = ex.Message
        End Try
    End Function
    ''' <summary>
    ''' Turns each pair of hex digits into a byte and returns Base64: "01024142" gives "AQJBQg==".
    ''' The bound Length/2 - 1 is a Double rounded to even, so length 5 makes 3 bytes and fails on
    ''' the third pair, returning the exception text, while length 7 also makes 3 bytes and drops
    ''' the last digit.
    ''' </summary>
    Public Function HexToBase64(ByVal Value As String) As String
        Try
            Dim bytes((Value.Length / 2) - 1) As Byte

            For i As Integer = 0 To bytes.Length - 1
                bytes(i) = Convert.ToByte(Value.Substring(i * 2, 2), 16)
            Next

            HexToBase64 = Convert.ToBase64String(bytes)
        Catch ex As Exception
            HexToBase64 = ex.Message
        End Try
    End Function
    ''' <summary>
    ''' Same conversion as HexToBase64, but it returns "-1" on any failure instead of the exception
    ''' text.
    ''' </summary>
    Public Function HexToBase640(ByVal strInput As String) As String
        Try
            Dim _ByteData((strInput.Length / 2) - 1) As Byte
            For i As Integer = 0 To _ByteData.Length - 1
                _ByteData(i) = Convert.ToByte(strInput.Substring(i * 2, 2), 16)
                ' 16 converts from Hex to Decimal 
            Next

            HexToBase640 = Convert.ToBase64String(_ByteData)
        Catch ex As Exception
            HexToBase640 = "-1"
        End Try
    End Function
    ''' <summary>
    ''' Round-trips the text through UTF-8 bytes. Well-formed text comes back unchanged, while a
    ''' lone surrogate comes back as U+FFFD.
    ''' </summary>
    Public Function incod(ByVal text As String) As String
        Dim inputText As String = text
        Dim byttagValue As Byte() = System.Text.Encoding.UTF8.GetBytes(inputText)
        Dim unicodeString As String = System.Text.Encoding.UTF8.GetString(byttagValue)

        incod = unicodeString
    End Function
    ''' <summary>
    ''' Chooses between the user's own stores from UserStor (through a parameter) and every
    ''' stor_name, using the same user-level test as ComboBoxData_non_fasl_Box.
    ''' </summary>
    Public Sub ComboBoxData_non_fasl_Store(LockupEdit As System.Windows.Forms.ComboBox)
        Dim DS As New DataTable
        Dim CMD As New SqlDataAdapter
        Conn.Close()
        Conn.Open()
        If GlobalVariables.u_level = "مستخدم" Then
            CMD = New SqlDataAdapter("SELECT DISTINCT StorName FROM UserStor WHERE User_ID =@User_ID", Conn)
            CMD.SelectCommand.Parameters.AddWithValue("@User_ID", If(GlobalVariables.u_User_ID, ""))
        Else
            CMD = New SqlDataAdapter("SELECT DISTINCT stor_name FROM stors ", Conn)
        End If

        CMD.Fill(DS)
        LockupEdit.Items.Clear()
        For i = 0 To DS.Rows.Count - 1
            LockupEdit.Items.Add(DS.Rows(i).Item(0).ToString)

        Next
        Conn.Close()
    End Sub
    ''' <summary>
    ''' Shows the current branch name and id before filling. At the restricted user level it lists
    ''' only that user's branches from UserBarnch and disables the combo, so the preset branch
    ''' cannot be changed.
    ''' </summary>
    Public Sub ComboBoxData_non_fasl_Bransh(LockupEdit As System.Windows.Forms.ComboBox, LockupTextEdit As System.Windows.Forms.TextBox)
        Dim DS As New DataTable
        Dim CMD As New SqlDataAdapter
        Conn.Close()
        Conn.Open()
        If GlobalVariables.u_level = "مستخدم" Then
            CMD = New SqlDataAdapter("SELECT DISTINCT BarnchName FROM UserBarnch WHERE User_ID =@User_ID", Conn)
            CMD.SelectCommand.Parameters.AddWithValue("@User_ID", If(GlobalVariables.u_User_ID, ""))
            LockupEdit.Text() = GlobalVariables.c_Branch_name
            LockupTextEdit.Text = GlobalVariables.c_Branch_Id
            LockupEdit.Enabled = False
        Else
            CMD = New SqlDataAdapter("SELECT DISTINCT Branche_copmpany_a FROM Branche_props ", Conn)
            LockupEdit.Text() = GlobalVariables.c_Branch_name
            LockupTextEdit.Text = GlobalVariables.c_Branch_Id
        End If
        CMD.Fill(DS)
        LockupEdit.Items.Clear()
        For i = 0 To DS.Rows.Count - 1
            LockupEdit.Items.Add(DS.Rows(i).Item(0).ToString)

        Next
        Conn.Close()
    End Sub
    ''' <summary>
    ''' Checks a masked date box. "  /  /" is the mask with no digits entered, which is skipped. An
    ''' invalid date shows a message, refocuses the box and exits. A valid date with a year above
    ''' 1800 is rewritten as dd/MM/yyyy. The function never assigns a result, so it returns Nothing.
    ''' </summary>
    Public Function ChekDateFildAndConvert(LockupTextEdit As System.Windows.Forms.MaskedTextBox) As String
        If LockupTextEdit.Text <> "  /  /" Then
            If IsDate(LockupTextEdit.Text) = False Then
                MsgBox("تاريخ غير صالح")
                LockupTextEdit.Focus()
                Exit Function
            End If
            ' CDate parses by the current culture, and assigning the Date to a String formats it
            ' back the same way before the year is extracted.
            Dim newstr As String = CDate(LockupTextEdit.Text)
            Dim str As String = Year(CDate(newstr))
            ' Compares as text. For four-digit years this matches numeric order: "2024" > "1800".
            If str > "1800" Then
                LockupTextEdit.Text = Format(CDate(newstr), "dd/MM/yyyy")
            End If
        End If
    End Function
End Module
