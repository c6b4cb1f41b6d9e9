Imports System.IO
Imports System.Net.Mail
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.Text
Imports MySql.Data.MySqlClient
Partial Module Module1

    'MySql COnnection  For Firm Company

    'MySql COnnection  For Online Server
    '==========================

    'DataReaders
    'Mysql      0
    'SqlClient  10
    Public Function GetNewNumber_Module(ByVal DataBaseName As String, ByVal Sql As String) As Integer
        ' The result starts at 1, so a query that returns no rows, or fails before any row is
        ' read, yields 1. DBforAllNo selects the back end, and any value other than 0 or 10 skips
        ' both branches and also returns 1.
        GetNewNumber_Module = 1
        If DBforAllNo = 0 Then
            ' The module-level con is replaced by a new MySqlConnection built from ConValue, and
            ' the database is picked afterwards with ChangeDatabase rather than in the connection
            ' string.
            con = New MySqlConnection(ConValue)
            Dim Com As OleDb.OleDbConnection
            Dim ad As New MySqlDataAdapter
            Dim dt As System.Data.DataTable
            Dim dr As MySqlDataReader
            dt = New DataTable
            Try

                con.Open()

                If (con.State = ConnectionState.Open) Then
                    con.ChangeDatabase(DataBaseName)
                    cmd = New MySqlCommand(Sql, con)
                    dr = cmd.ExecuteReader
                    While dr.Read
                        ' Every row overwrites the result, so only the last row's New_Number
                        ' counts. Val turns an empty or non-numeric value into 0, giving 1. For
                        ' example, a New_Number of "41" gives 42.
                        GetNewNumber_Module = Val(dr("New_Number").ToString) + 1

                    End While
                End If
            Catch myerror As Exception
                ' After a failure the user sees the message, and the function still returns 1, or
                ' the value from the last row read before the error.
                MsgBox("Get ID New No Module " + myerror.Message)
            End Try
            ' The close sits outside the Try, so it runs on both the success and the failure path.
            con.Close()
        ElseIf DBforAllNo = 10 Then
            ' The SQL Server connection string names DataBaseName directly, so no ChangeDatabase
            ' step is needed. Open is outside the Try, so a failure to connect is not caught here
            ' and goes to the caller.
            Dim Sqlcon = New SqlClient.SqlConnection("Data Source=" & _host & "; Database=" & DataBaseName & "; User ID=" & _user & "; Password=" & _pass & ";")
            Sqlcon.Open()
            Dim Sqlcmd As SqlClient.SqlCommand
            Dim Sqldr As SqlClient.SqlDataReader
            Dim Querry As String = Sql
            Try
                Sqlcmd = New SqlClient.SqlCommand(Querry, Sqlcon)
                Sqldr = Sqlcmd.ExecuteReader

                While Sqldr.Read

                    GetNewNumber_Module = Val(Sqldr("New_Number").ToString) + 1
                End While

                ' The reader is closed before its connection. The Finally block below closes
                ' Sqlcon again on every path, which SqlConnection allows.
                Sqldr.Close()
                Sqlcmd.Dispose()
                Sqlcon.Close()
            Catch ex As Exception
                MsgBox(" " + ex.Message)
            Finally
                Sqlcon.Close()
            End Try
        End If
    End Function

    ''' <summary>
    ''' An unknown symbol returns 0. For "%", the result is Value_2 percent of Value_1, so 200 and
    ''' 15 give 30. For "\", both values are first rounded to Long with banker's rounding, so 7.5
    ''' and 2 become 8 \ 2 = 4, and a divisor that rounds to 0 throws. For "/", a zero divisor gives
    ''' infinity or NaN instead of throwing.
    ''' </summary>
    Public Function Arithmetic(ByVal Value_1 As Double, ByVal Symbols As String, ByVal Value_2 As Double) As Double
        Arithmetic = 0
        If Symbols = "+" Then
            Arithmetic = Value_1 + Value_2
        ElseIf Symbols = "-" Then
            Arithmetic = Value_1 - Value_2
        ElseIf StrComp(Symbols, "*") = 0 Then
            Arithmetic = Value_1 * Value_2
        ElseIf Symbols = "/" Then
            Arithmetic = Value_1 / Value_2
        ElseIf Symbols = "%" Then
            Arithmetic = Value_1 * Value_2 / 100
        ElseIf Symbols = "\" Then
            Arithmetic = CLng(Value_1) \ CLng(Value_2)
        End If
    End Function

    ''' <summary>
    ''' Instead of returning rows, this leaves an open reader in dr_0_Module or dr_10_Module for the
    ''' caller to loop over. The return value is 1 whenever the function returns normally.
    ''' </summary>
    Public Function Execute_While_DataReader_Module(ByVal DataBaseName As String, ByVal QuerryText As String) As Integer
        Execute_While_DataReader_Module = 1
        If DBforAllNo = 0 Then
            con = New MySqlConnection(ConValue)
            Dim Com As OleDb.OleDbConnection
            Dim ad As New MySqlDataAdapter
            Dim dt As System.Data.DataTable
            dt = New DataTable
            Try

                con.Open()

                If (con.State = ConnectionState.Open) Then
                    con.ChangeDatabase(DataBaseName)
                    Dim Querry As String = QuerryText
                    cmd = New MySqlCommand(Querry, con)
                    ' con is not closed here, because a MySqlDataReader needs its connection open
                    ' while rows are read. The caller walks dr_0_Module afterwards.
                    dr_0_Module = cmd.ExecuteReader()
                End If
            Catch myerror As Exception
                MsgBox("Get ID New No Module " + myerror.Message)
            End Try
        ElseIf DBforAllNo = 10 Then
            Dim Sqlcon = New SqlClient.SqlConnection("Data Source=" & _host & "; Database=" & DataBaseName & "; User ID=" & _user & "; Password=" & _pass & ";")
            Sqlcon.Open()

            Dim Sqlcmd As SqlClient.SqlCommand
            Dim Querry As String = QuerryText
            ' A message box shows the query text and blocks until dismissed before the query runs.
            MsgBox(QuerryText)
            Sqlcmd = New SqlClient.SqlCommand(Querry, Sqlcon)
            ' CloseConnection makes closing dr_10_Module also close Sqlcon, since no other
            ' reference to Sqlcon outlives this call. Disposing the command afterwards does not
            ' affect the open reader.
            dr_10_Module = Sqlcmd.ExecuteReader(CommandBehavior.CloseConnection)

            Sqlcmd.Dispose()
        End If
    End Function
    ''' <summary>
    ''' The query fills a DataTable, which is bound to ALLView.ALLDG_01 only when way is 1 and then
    ''' copied into ALLDG_01_table. The grid is cleared first, so a failed call or one with way not
    ''' equal to 1 leaves it empty rather than showing earlier rows.
    ''' </summary>
    Public Sub Execute_Querry_With_Error(ByVal DataBaseName As String, ByVal QuerryText As String, ByVal way As Integer)
        Dim value As Integer = 1
        ALLView.ALLDG_01.DataSource = Nothing
        If DBforAllNo = 0 Then
            ' This connection is built from _port, _host, _user and _pass with utf8 and no
            ' database. The database is chosen after Open.
            con = New MySqlConnection("Port=" & _port & ";Server=" & _host & ";User Id=" & _user & ";Password=" & _pass & ";Character Set=utf8;")
            Dim Com As OleDb.OleDbConnection
            Dim ad As New MySqlDataAdapter
            Dim dt As System.Data.DataTable
            dt = New DataTable
            Try

                con.Open()

                If (con.State = ConnectionState.Open) Then
                    con.ChangeDatabase(DataBaseName)
                    ad = New MySqlDataAdapter(QuerryText, con)
                    ad.Fill(dt)
                    If way = 1 Then
                        ALLView.ALLDG_01.DataSource = dt
                    End If
                End If
            Catch myerror As Exception
                ' value 0 marks failure, so the end of the method leaves ALLDG_01_table as a new
                ' empty table named "Table".
                value = 0
                MsgBox(myerror.Message & vbNewLine & QuerryText)
            End Try
            con.Close()
        ElseIf DBforAllNo = 10 Then
            Try
                ' SqlDataAdapter.Fill opens a closed connection itself and closes it again
                ' afterwards, so no explicit Open is needed.
                SqlConn = New SqlClient.SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName & "; User ID=" & _user & "; Password=" & _pass & ";")
                Dim ad As New SqlClient.SqlDataAdapter(QuerryText, SqlConn)
                Dim dt As New DataTable()
                ad.Fill(dt)
                If way = 1 Then
                    ALLView.ALLDG_01.DataSource = dt
                End If

                SqlConn.Close()
            Catch ex As Exception
                value = 0
                MsgBox(ex.Message)
                ' The error text also replaces the contents of EdgeLicence.ErrorTextbox.
                EdgeLicence.ErrorTextbox.Text = ex.Message
            End Try
        End If
        ' On success with way not equal to 1, the grid's DataSource is still Nothing. TryCast then
        ' sets ALLDG_01_table to Nothing, not to this empty table.
        ALLDG_01_table = New DataTable("Table")
        If value = 1 Then
            ALLDG_01_table = TryCast(ALLView.ALLDG_01.DataSource, DataTable)
        End If
    End Sub
    ''' <summary>
    ''' The flow matches Execute_Querry_With_Error, but nothing pops up. MySql failures only set
    ''' value to 0, and SQL Server failures also write the message to EdgeLicence.ErrorTextbox.
    ''' </summary>
    Public Sub Execute_Querry_WithOut_Error(ByVal DataBaseName As String, ByVal QuerryText As String, ByVal way As Integer)
        Dim value As Integer = 1
        ALLView.ALLDG_01.DataSource = Nothing
        If DBforAllNo = 0 Then
            con = New MySqlConnection("Port=" & _port & ";Server=" & _host & ";User Id=" & _user & ";Password=" & _pass & ";Character Set=utf8;")
            Dim Com As OleDb.OleDbConnection
            Dim ad As New MySqlDataAdapter
            Dim dt As System.Data.DataTable
            dt = New DataTable
            Try

                con.Open()

                If (con.State = ConnectionState.Open) Then
                    con.ChangeDatabase(DataBaseName)
                    ad = New MySqlDataAdapter(QuerryText, con)
                    ad.Fill(dt)
                    If way = 1 Then
                        ALLView.ALLDG_01.DataSource = dt
                    End If
                End If
            Catch myerror As Exception
                value = 0
            End Try
            con.Close()
        ElseIf DBforAllNo = 10 Then
            Try
                SqlConn = New SqlClient.SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName & "; User ID=" & _user & "; Password=" & _pass & ";")
                Dim ad As New SqlClient.SqlDataAdapter(QuerryText, SqlConn)
                Dim dt As New DataTable()
                ad.Fill(dt)
                If way = 1 Then
                    ALLView.ALLDG_01.DataSource = dt
                End If

                SqlConn.Close()
            Catch ex As Exception
                value = 0
                EdgeLicence.ErrorTextbox.Text = ex.Message
            End Try
        End If
        ALLDG_01_table = New DataTable("Table")
        If value = 1 Then
            ALLDG_01_table = TryCast(ALLView.ALLDG_01.DataSource, DataTable)
        End If
    End Sub
    ''' <summary>
    ''' This works on ALLDG_02 and ALLDG_02_table, but the grid is not cleared first. When way is
    ''' not 1 and the query succeeds, the grid keeps its previous DataSource, and ALLDG_02_table
    ''' becomes that earlier table.
    ''' </summary>
    Public Sub Execute_Querry_With_Error_02(ByVal DataBaseName As String, ByVal QuerryText As String, ByVal way As Integer)
        Dim value As Integer = 1
        If DBforAllNo = 0 Then
            con = New MySqlConnection("Port=" & _port & ";Server=" & _host & ";User Id=" & _user & ";Password=" & _pass & ";Character Set=utf8;")
            Dim Com As OleDb.OleDbConnection
            Dim ad As New MySqlDataAdapter
            Dim dt As System.Data.DataTable
            dt = New DataTable
            Try

                con.Open()

                If (con.State = ConnectionState.Open) Then
                    con.ChangeDatabase(DataBaseName)
                    ad = New MySqlDataAdapter(QuerryText, con)
                    ad.Fill(dt)
                    If way = 1 Then
                        ALLView.ALLDG_02.DataSource = dt
                    End If
                End If
            Catch myerror As Exception
                value = 0
                MsgBox(myerror.Message & vbNewLine & QuerryText)
            End Try
            con.Close()
        ElseIf DBforAllNo = 10 Then
            Try
                SqlConn = New SqlClient.SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName & "; User ID=" & _user & "; Password=" & _pass & ";")
                Dim ad As New SqlClient.SqlDataAdapter(QuerryText, SqlConn)
                Dim dt As New DataTable()
                ad.Fill(dt)
                If way = 1 Then
                    ALLView.ALLDG_02.DataSource = dt
                End If

                SqlConn.Close()
            Catch ex As Exception
                value = 0
                MsgBox(ex.Message)
                EdgeLicence.ErrorTextbox.Text = ex.Message
            End Try
        End If
        ALLDG_02_table = New DataTable("Table")
        If value = 1 Then
            ALLDG_02_table = TryCast(ALLView.ALLDG_02.DataSource, DataTable)
        End If
    End Sub
    ''' <summary>
    ''' No form is touched and no message is shown; only BG_ALLDG_01_table receives the result. On
    ''' success with way not equal to 1, BG_ALLDG_01_table keeps whatever it held before.
    ''' </summary>
    Public Sub BackGround_Execute_Querry_With_Error(ByVal DataBaseName As String, ByVal QuerryText As String, ByVal way As Integer)
        Dim value As Integer = 1
        If DBforAllNo = 0 Then
            con = New MySqlConnection("Port=" & _port & ";Server=" & _host & ";User Id=" & _user & ";Password=" & _pass & ";Character Set=utf8;")
            Dim Com As OleDb.OleDbConnection
            Dim ad As New MySqlDataAdapter
            Dim dt As System.Data.DataTable
            dt = New DataTable
            Try
                con.Open()
                If (con.State = ConnectionState.Open) Then
                    con.ChangeDatabase(DataBaseName)
                    ad = New MySqlDataAdapter(QuerryText, con)
                    ad.Fill(dt)
                    If way = 1 Then
                        BG_ALLDG_01_table = dt
                    End If
                End If
            Catch myerror As Exception
                value = 0
            End Try
            con.Close()
        ElseIf DBforAllNo = 10 Then
            Try
                SqlConn = New SqlClient.SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName & "; User ID=" & _user & "; Password=" & _pass & ";")
                Dim ad As New SqlClient.SqlDataAdapter(QuerryText, SqlConn)
                Dim dt As New DataTable()
                ad.Fill(dt)
                If way = 1 Then
                    BG_ALLDG_01_table = dt
                End If

                SqlConn.Close()
            Catch ex As Exception
                value = 0
            End Try
        End If
        ' Runs on the background worker's thread, so the result goes to the table, not to a form.
        If value = 0 Then BG_ALLDG_01_table = New DataTable("Table")
    End Sub
    ''' <summary>
    ''' DBforAllNo is ignored here. The query always goes to MySql on EDGE_ONLINE_host with the
    ''' EDGE_ONLINE credentials and _port, and the result lands in ALLDG_01 and ALLDG_01_table as in
    ''' Execute_Querry_With_Error.
    ''' </summary>
    Public Sub OnlineCallaVio_Execute_Querry_With_Error(ByVal DataBaseName As String, ByVal QuerryText As String, ByVal way As Integer)
        Dim value As Integer = 1
        con = New MySqlConnection("Port=" & _port & ";Server=" & EDGE_ONLINE_host & ";User Id=" & EDGE_ONLINE_user & ";Password=" & EDGE_ONLINE_pass & ";Character Set=utf8;")
        Dim Com As OleDb.OleDbConnection
        Dim ad As New MySqlDataAdapter
        Dim dt As System.Data.DataTable
        dt = New DataTable
        Try

            con.Open()

            If (con.State = ConnectionState.Open) Then
                con.ChangeDatabase(DataBaseName)
                ad = New MySqlDataAdapter(QuerryText, con)
                ad.Fill(dt)
                If way = 1 Then
                    ALLView.ALLDG_01.DataSource = dt
                End If
            End If
        Catch myerror As Exception
            value = 0
            MsgBox(myerror.Message & vbNewLine & QuerryText)
        End Try
        con.Close()
        ALLDG_01_table = New DataTable("Table")
        If value = 1 Then
            ALLDG_01_table = TryCast(ALLView.ALLDG_01.DataSource, DataTable)
        End If
    End Sub
    ''' <summary>
    ''' The statement is built as "UPDATE", the lower-cased TableName, "SET", VVariable and
    ''' VVQuerry, in that order. TableName "Users", VVariable "Status='A'" and VVQuerry "WHERE Id=5"
    ''' give "UPDATE users SET Status='A' WHERE Id=5". It returns 1 when no exception occurs and 0
    ''' otherwise.
    ''' </summary>
    Public Function Online_CallaVio_UpdateDataMySqlNoPrompt(ByVal DataBaseName As String, ByVal TableName As String, ByVal VVariable As String, ByVal VVQuerry As String)
        Dim querry As String
        querry = "UPDATE " & LCase(TableName) & " SET " & VVariable & " " & VVQuerry
        con = New MySqlConnection("Port=" & _port & ";Server=" & EDGE_ONLINE_host & ";User Id=" & EDGE_ONLINE_user & ";Password=" & EDGE_ONLINE_pass & ";Character Set=utf8;")
        Dim Com As OleDb.OleDbConnection
        Dim ad As New MySqlDataAdapter
        Dim dt As System.Data.DataTable
        dt = New DataTable
        Dim i As Integer = 0
        Try
            con.Open()
            If (con.State = ConnectionState.Open) Then
                con.ChangeDatabase(DataBaseName)
                cmd = New MySqlCommand(querry, con)
                ' The statement runs through ExecuteReader, and the resulting reader in the
                ' module-level reader is not read further. The connection is closed right after.
                reader = cmd.ExecuteReader

            End If
            i = 1
        Catch myerror As Exception
            MsgBox(myerror.Message)
        End Try
        con.Close()
        If i = 1 Then
        End If
        Return i
    End Function
    ''' <summary>
    ''' The result grid goes to EdgeLicence.QueryDataGridView, and the query text is appended to
    ''' EdgeLicence.ErrorTextbox. The function returns 1 on success and 0 on any exception, which is
    ''' swallowed without a message.
    ''' </summary>
    Public Function OnlineCallaVio_QueryShowNoPrompt(ByVal DataBaseName As String, ByVal QuerryText As String)

        OnlineCallaVio_QueryShowNoPrompt = 0
        con = New MySqlConnection("Port=" & _port & ";Server=" & EDGE_ONLINE_host & ";User Id=" & EDGE_ONLINE_user & ";Password=" & EDGE_ONLINE_pass & ";Character Set=utf8;")
        Dim Com As OleDb.OleDbConnection
        Dim ad As New MySqlDataAdapter
        Dim dt As System.Data.DataTable
        dt = New DataTable
        Try
            con.Open()
            If (con.State = ConnectionState.Open) Then
                con.ChangeDatabase(DataBaseName)
                ad = New MySqlDataAdapter(QuerryText, con)
                ad.Fill(dt)
                EdgeLicence.QueryDataGridView.DataSource = dt
            End If
            EdgeLicence.ErrorTextbox.Text = EdgeLicence.ErrorTextbox.Text & vbNewLine & QuerryText
            OnlineCallaVio_QueryShowNoPrompt = 1
        Catch myerror As Exception
        End Try
        con.Close()
    End Function
    ''' <summary>
    ''' The check returns True only if a GET to a public web address opens a response stream, and
    ''' any exception gives False. The call blocks the calling thread until it connects or fails,
    ''' and Using disposes both the stream and the client.
    ''' </summary>
    Public Function CheckForInternetConnection() As Boolean
        Try
            Using client = New Net.WebClient()
                Using stream = client.OpenRead("http://www.google.com")
                    Return True
                End Using
            End Using
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Password_Value starts as the current date and time. When no row matches or the query fails,
    ''' the function returns that Date instead of a string. When several rows match, the last row's
    ''' Other_01 wins.
    ''' </summary>
    Function GetServerPassword(ByVal DataBaseName As String, ByVal QuerryText As String, ByVal _hostOnline As String, ByVal _userOnline As String, ByVal _passOnline As String, ByVal NameValue As String)
        Dim Password_Value As Object = Now

        con = New MySqlConnection("Server=" & _hostOnline & ";User Id=" & _userOnline & ";Password=" & _passOnline & ";")
        Dim Com As OleDb.OleDbConnection
        Dim ad As New MySqlDataAdapter
        Dim dt As System.Data.DataTable
        Dim Cust_Querry = " "
        Dim Order_Querry = " Order By Vendor_Name "
        dt = New DataTable
        Try

            con.Open()
            If (con.State = ConnectionState.Open) Then
                con.ChangeDatabase(DataBaseName)
                Dim Querry As String
                Querry = "SELECT  * FROM SMS_Transaction  where Trans='Password'  AND  Name_Value=@NameValue "

                cmd = New MySqlCommand(Querry, con)
                ' NameValue is sent as a bound parameter rather than joined into the SQL text.
                cmd.Parameters.AddWithValue("@NameValue", NameValue)

                Dim dr_0 As MySqlDataReader
                dr_0 = cmd.ExecuteReader
                While dr_0.Read
                    Password_Value = dr_0("Other_01").ToString
                End While
            End If
        Catch myerror As Exception
            MsgBox("Kumatrkkkkkk   " + myerror.Message)
        End Try

        con.Close()
        GetServerPassword = Password_Value
    End Function
    Public Function passwordEncrypt(ByVal inText As String, ByVal key As String) As String
        ' The same fixed ASCII bytes serve as the PBKDF2 salt for both encryption and decryption,
        ' so text encrypted here can only be decrypted by passwordDecrypt with the same key.
        Dim iv() As Byte = System.Text.Encoding.ASCII.GetBytes("PLACEHOLDER_SALT")
        Dim bytesToEncode() As Byte = System.Text.Encoding.Unicode.GetBytes(inText)
        Using codec As Aes = Aes.Create
            Dim encryptKey As New Rfc2898DeriveBytes(key, iv)
            codec.Key = encryptKey.GetBytes(32)
            ' Both the key and the IV come from one Rfc2898DeriveBytes stream. The IV is the 16
            ' bytes that follow the 32 key bytes, so passwordDecrypt must request them in the same
            ' order.
            codec.IV = encryptKey.GetBytes(16)
            Using ms As MemoryStream = New MemoryStream
                Using cryptoStream As CryptoStream = New CryptoStream(ms, codec.CreateEncryptor, CryptoStreamMode.Write)
                    cryptoStream.Write(bytesToEncode, 0, bytesToEncode.Length)
                    ' Closing the CryptoStream writes the final padded block before ms.ToArray
                    ' runs. With Aes.Create's default CBC mode and PKCS7 padding, a 3-character
                    ' input (6 UTF-16 bytes) becomes one 16-byte block, which is 24 Base64
                    ' characters.
                    cryptoStream.Close()
                End Using
                inText = Convert.ToBase64String(ms.ToArray)
            End Using
        End Using
        Return inText
    End Function
    Public Function passwordDecrypt(ByVal cryptTxt As String, ByVal key As String) As String
        ' A Base64 "+" that has been turned into a space, as URL query decoding does, is restored
        ' here so FromBase64String accepts the text.
        cryptTxt = cryptTxt.Replace(" ", "+")
        Dim iv() As Byte = System.Text.Encoding.ASCII.GetBytes("PLACEHOLDER_SALT")
        Dim encryptedDataAsBytes() As Byte = Convert.FromBase64String(cryptTxt)
        Using codec As Aes = Aes.Create
            Dim encryptKey As New Rfc2898DeriveBytes(key, iv)
            codec.Key = encryptKey.GetBytes(32)
            ' The same derivation order reproduces the encryption key and IV. A wrong key normally
            ' makes the padding check fail on close with a CryptographicException, which this
            ' function does not catch.
            codec.IV = encryptKey.GetBytes(16)
            Using ms = New MemoryStream
                Using cryptoStream = New CryptoStream(ms, codec.CreateDecryptor, CryptoStreamMode.Write)
                    cryptoStream.Write(encryptedDataAsBytes, 0, encryptedDataAsBytes.Length)
                    cryptoStream.Close()
                End Using
                ' The bytes are decoded as UTF-16 to match the Encoding.Unicode used in
                ' passwordEncrypt.
                cryptTxt = System.Text.Encoding.Unicode.GetString(ms.ToArray)
            End Using
        End Using
        Return cryptTxt
    End Function
    ''' <summary>
    ''' The function returns 1 when de_dated lies within the financial year, both ends included, and
    ''' 0 otherwise after warning the user. The bounds are parsed by CDate with the current culture.
    ''' </summary>
    Public Function CheckDateWithinFinancialYear(ByVal de_dated As Date)
        Dim Fstart = CDate(Start_Financial_Year_Module) ' From
        Dim dated = de_dated ' Dated
        Dim Fend = CDate(End_Financial_Year_Module) ' To
        Dim I As Integer = DateTime.Compare(dated, Fstart)
        ' DateTime.Compare also weighs the time of day. A de_dated on the last day but later than
        ' midnight counts as outside if Fend carries no time part.
        Dim J As Integer = DateTime.Compare(dated, Fend)
        Dim Return_Date As Integer = 0
        If I >= 0 And J <= 0 Then
            Return_Date = 1
        Else
            MsgBox("Transaction Date With in Financial Year " + Format(Fstart, "short date") + " to " + Format(Fend, "short date"))
            Return_Date = 0
        End If

        Return Return_Date
    End Function

End Module
