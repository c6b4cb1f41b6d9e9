' Loads lookup data from either a MySQL server (DBforAllNo 0) or a SQL Server instance (DBforAllNo
' 10) into grids on shared forms, and provides file, web and string helpers. The data-loading
' methods first fill a grid. Some then copy one or more of its columns into list boxes or a combo
' box. A copying loop runs even when the query failed, so it then reads whatever the grid already
' held. Connections are built from the module-level values ConValue, _host, _user, _pass and
' DataBaseName_Module, and rows are filtered by ClientID_Module or CompanyID_Module.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Text
Imports System.Data.SqlClient
Imports System.Net

Partial Module Module1
    ''' <summary>
    ''' Fills Employee_DG, then copies its code and name columns into two list boxes, so index i in
    ''' one list box belongs to the same employee as index i in the other.
    ''' </summary>
    Public Sub Fill_Employee_Name()
        Dim Mysheet As String = " employees "
        Dim MysheetID As String = "EmployeeCode"
        Dim MysheetfullName As String = "EmployeeName"
        ' Any DBforAllNo other than 0 or 10 runs no query, and the list boxes are rebuilt from the
        ' grid's current contents.
        If DBforAllNo = 0 Then
            ' Replaces the module-level connection object shared with other MySQL methods.
            con = New MySqlConnection(ConValue)
            Dim conn As OleDbConnection = Nothing
            Dim sda As New MySqlDataAdapter
            Dim dbDataSet As New DataTable
            Dim DB_Name As String
            DB_Name = DataBaseName_Module
            Dim SortCode As String
            Dim WhereCode As String
            Dim ShowField As String
            Dim Query_Send As String
            SortCode = " order by " + MysheetfullName + "  "
            ShowField = " * "
            WhereCode = " Where ClientID=@ClientID "
            Query_Send = " SELECT " & ShowField & "    FROM " & Mysheet & "   " & WhereCode & " "
            Try
                con.Open()
                If con.State = ConnectionState.Open Then
                    ' Switches to DataBaseName_Module after opening, so the unqualified table name
                    ' resolves there.
                    con.ChangeDatabase(DB_Name)

                    ' The query and sort text are joined here, giving " SELECT  *     FROM
                    ' employees     Where ClientID=@ClientID   order by EmployeeName  ".
                    sda = New MySqlDataAdapter(Query_Send & SortCode, con)
                    sda.SelectCommand.Parameters.AddWithValue("@ClientID", CStr(ClientID_Module))
                    sda.Fill(dbDataSet)

                    ALLView.Employee_DG.DataSource = dbDataSet
                End If
            Catch myerror As Exception
                MsgBox(myerror.Message)
            End Try
            ' Close sits outside the Try, so it also runs when Open or Fill threw.
            con.Close()
        ElseIf DBforAllNo = 10 Then
            ' No explicit Open is needed, because a data adapter opens a closed connection for
            ' Fill and closes it afterwards.
            Dim con As SqlConnection = New SqlConnection("Data Source=" + _host + "; Initial Catalog=" + DataBaseName_Module + "; User ID=" + _user + "; Password=" + _pass + ";")
            Dim ShowField As String
            Dim SortCode As String
            Dim Query_Send As String
            ShowField = " * "
            SortCode = " order by " + MysheetfullName + "  "
            Query_Send = " SELECT " & ShowField & "    FROM " & Mysheet & "   Where ClientID=@ClientID  " & SortCode
            Try
                Dim adapter = New SqlDataAdapter(Query_Send, con)
                adapter.SelectCommand.Parameters.AddWithValue("@ClientID", CStr(ClientID_Module))
                Dim table = New DataTable()
                adapter.Fill(table)
                ALLView.Employee_DG.DataSource = table
                con.Close()
            Catch ex As Exception
                MessageBox.Show("My Database Connection Problem" & vbNewLine & ex.Message)
            End Try
        End If
        ALLView.EmployeeName_ListBox.Items.Clear()
        ALLView.Employee_ListBox.Items.Clear()
        Dim i As Integer
        ' Stops at Count - 2 to skip the grid's last row, which with default grid settings is the
        ' empty new-row entry. With 5 employees, Count is 6 and rows 0 to 4 are read. The result
        ' set must contain EmployeeCode and EmployeeName columns.
        For i = 0 To ALLView.Employee_DG.Rows.Count - 2
            ALLView.Employee_ListBox.Items.Add(ALLView.Employee_DG.Rows(i).Cells(MysheetID).Value)
            ALLView.EmployeeName_ListBox.Items.Add(ALLView.Employee_DG.Rows(i).Cells(MysheetfullName).Value)
        Next i
    End Sub
    ''' <summary>
    ''' Writes the connection and client details as one pipe-delimited line to a text file in
    ''' Root_Directory, and counts the change in ProductData_Change_Module.
    ''' </summary>
    Public Sub ExecuteStockFile_Transaction(ByVal AllorSep As String, UniqueKey As String)
        Dim FileName As String
        FileName = "ExecuteStockFile_EMas_2025.bat"
        Try
            ' Field order is database, host, password, port, user, client, company, AllorSep;
            ' whatever reads the file must split on "|" in this order.
            Dim Para As String = DataBaseName_Module & "|" & _host & "|" & _pass & "|" & _port & "|" & _user & "|" & ClientID_Module & "|" & CompanyID_Module & "|" & AllorSep
            ' The text box only starts the stock recalculation; it shows the fields without the password.
            Form1.Out_TextBox.Text = Replace(Para, "|" & _pass & "|", "||", 1, 1)
            File_New_Text_Write(Para, "ExecuteStockFile_EMas_2025.txt")
            ' The counter rises only when the write completed without an exception.
            ProductData_Change_Module = ProductData_Change_Module + 1
        Catch myerror As Exception
            MsgBox(FileName & " File not Available ")
        End Try
    End Sub
    ''' <summary>
    ''' Overwrites the named file in Root_Directory with the text. Text of five or fewer non-blank
    ''' characters writes nothing and leaves any existing file untouched.
    ''' </summary>
    Public Sub File_New_Text_Write(ByVal Text As String, ByVal FileName As String)
        Dim FileLocation As String
        Dim constructText As String = Text
        If Len(Trim(constructText)) > 5 Then
            FileLocation = Root_Directory & "\" & FileName
            Dim fs As FileStream = File.Create(FileLocation)
            ' GetBytes never emits the byte-order mark, so the file is plain UTF-8 bytes even
            ' though the encoding is constructed with True.
            Dim info As Byte() = New UTF8Encoding(True).GetBytes(constructText)
            fs.Write(info, 0, info.Length)
            fs.Close()
        End If
    End Sub
    ''' <summary>
    ''' Splits records on the literal text "|\n|" (VB strings have no escapes) and each record on
    ''' "|=|". It returns all names comma-joined, then "|\n|", then all values comma-joined, so
    ''' "a|=|1|\n|b|=|2" gives "a,b|\n|1,2".
    ''' </summary>
    Public Function GetVariableName(ByVal VarAndData As String)
        GetVariableName = ""
        Dim VarNAme As String = ""
        Dim VarDataName As String = ""
        Dim someString As String = VarAndData
        Dim a() As String = someString.Split("|"c)
        Dim Rec() As String = someString.Split(New String() {"|\n|"}, StringSplitOptions.None)
        Dim Field() As String
        For Each entry As String In Rec
            Field = entry.Split(New String() {"|=|"}, StringSplitOptions.None)
            Try
                ' A record without "|=|" has no Field(1). Its name is already appended when the
                ' lookup throws, so the value list ends up one item shorter.
                If Len(VarNAme) > 0 Then
                    VarNAme = VarNAme & "," & Field(0)
                Else : VarNAme = Field(0)
                End If
                If Len(VarDataName) > 0 Then
                    VarDataName = VarDataName & "," & Field(1)
                Else : VarDataName = Field(1)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Next
        GetVariableName = VarNAme & "|\n|" & VarDataName
    End Function
    ''' <summary>
    ''' Loads the column list of the table named in md_transaction_main_Module into
    ''' De_Main_BEnd_DataG_Type. MySQL returns SHOW COLUMNS output, while SQL Server returns Field,
    ''' Type and Constraint columns.
    ''' </summary>
    Public Sub FillRefresh_md_transaction_main_ALL()
        If DBforAllNo = 0 Then
            con = New MySqlConnection(ConValue)
            Dim conn As OleDbConnection = Nothing
            Dim sda As New MySqlDataAdapter
            Dim dbDataSet As New DataTable
            Dim DB_Name As String
            DB_Name = DataBaseName_Module
            Dim TableName As String
            TableName = md_transaction_main_Module
            Dim SortCode As String
            Dim WhereCode As String
            Dim ShowField As String
            SortCode = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'"
            ShowField = " "
            Dim Query_Send As String
            Query_Send = "SHOW COLUMNS FROM " & TableName
            Try
                con.Open()
                If con.State = ConnectionState.Open Then
                    con.ChangeDatabase(DB_Name)

                    sda = New MySqlDataAdapter(Query_Send & ShowField, con)
                    sda.Fill(dbDataSet)
                    ALLView.De_Main_BEnd_DataG_Type.DataSource = dbDataSet
                End If
            Catch myerror As Exception
                MsgBox(myerror.Message)
            End Try
            con.Close()
        ElseIf DBforAllNo = 10 Then
            Dim con As SqlConnection = New SqlConnection("Data Source=" + _host + "; Initial Catalog=" + DataBaseName_Module + "; User ID=" + _user + "; Password=" + _pass + ";")
            Dim TableName As String
            TableName = md_transaction_main_Module
            Try
                ' max_length counts bytes and is -1 for max types, so an nvarchar(50) column shows
                ' as nvarchar(100).
                Dim adapter = New SqlDataAdapter("SELECT c.name AS 'Field', t.name + '(' + cast(c.max_length as varchar(50)) + ')' As 'Type', case " & _
                          " WHEN  c.is_nullable = 1 then 'null' else 'not null' END AS 'Constraint' " & _
                          "  FROM sys.columns c  " & _
                          " JOIN sys.types t  ON c.user_type_id = t.user_type_id" & _
                          " WHERE c.object_id    = Object_id(@TableName)", con)
                ' A Nothing table name is sent as an empty string, which names no object, so the
                ' grid gets no rows.
                adapter.SelectCommand.Parameters.AddWithValue("@TableName", If(TableName, ""))
                Dim table = New DataTable()
                adapter.Fill(table)
                ALLView.De_Main_BEnd_DataG_Type.DataSource = table
                con.Close()
            Catch ex As Exception
                MessageBox.Show("De_Main_BEnd_DataG_Type " & vbNewLine & ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Lists the server's databases in EdgeLicence.DB_DGV. Way 1 copies the names into the
    ''' directory list (and, on MySQL, into ALLView.DataBase_ListBox). Way 2 fills the login combo
    ''' with "Default" plus the non-system databases. Any other Way only fills the grid.
    ''' </summary>
    Public Sub Show_Database(ByVal Way As Integer)
        If DBforAllNo = 0 Then
            con = New MySqlConnection(ConValue)
            Dim dad As New MySqlDataAdapter
            Dim dbDataSet As New DataTable
            Dim DB_Name As String
            DB_Name = DataBaseName_Module
            Try
                con.Open()
                If con.State = ConnectionState.Open Then
                    ' SHOW DATABASES returns a single column named "Database", which the loops
                    ' below read by name.
                    dad = New MySqlDataAdapter(" SHOW DATABASES " & "", con)
                    dad.Fill(dbDataSet)
                    EdgeLicence.DB_DGV.DataSource = dbDataSet

                End If
            Catch myerror As Exception
                MsgBox(myerror.Message)
            End Try
            ' The copy below runs after Close even if the query failed, reusing the rows the grid
            ' already had.
            con.Close()

            If Way = 1 Then
                Dim i As Integer
                ALLView.DataBase_ListBox.Items.Clear()
                EdgeLicence.DB_Dirctory_DB.Items.Clear()
                For i = 0 To EdgeLicence.DB_DGV.Rows.Count - 2
                    EdgeLicence.DB_Dirctory_DB.Items.Add(EdgeLicence.DB_DGV.Rows(i).Cells("Database").Value)
                    ALLView.DataBase_ListBox.Items.Add(EdgeLicence.DB_DGV.Rows(i).Cells("Database").Value)
                Next i
                ' Setting Sorted afterwards reorders the items already added.
                EdgeLicence.DB_Dirctory_DB.Sorted = True
                ALLView.DataBase_ListBox.Sorted = True
            ElseIf Way = 2 Then
                Dim i As Integer
                LoginForm1.DB_Change_CB.Items.Clear()
                ' The combo is sorted at the end, so "Default" lands alphabetically among the
                ' database names rather than staying first.
                LoginForm1.DB_Change_CB.Items.Add("Default")
                For i = 0 To EdgeLicence.DB_DGV.Rows.Count - 2
                    ' LCase makes the comparison case-insensitive. The empty branches skip MySQL's
                    ' own system schemas.
                    If StrComp(LCase(EdgeLicence.DB_DGV.Rows(i).Cells("Database").Value), "information_schema") = 0 Then
                    ElseIf StrComp(LCase(EdgeLicence.DB_DGV.Rows(i).Cells("Database").Value), "mysql") = 0 Then
                    ElseIf StrComp(LCase(EdgeLicence.DB_DGV.Rows(i).Cells("Database").Value), "performance_schema") = 0 Then
                    ElseIf StrComp(LCase(EdgeLicence.DB_DGV.Rows(i).Cells("Database").Value), "sys") = 0 Then
                    Else : LoginForm1.DB_Change_CB.Items.Add(EdgeLicence.DB_DGV.Rows(i).Cells("Database").Value)
                    End If
                Next i
                LoginForm1.DB_Change_CB.Sorted = True
            End If

        ElseIf DBforAllNo = 10 Then
            Dim con As SqlConnection = New SqlConnection("Data Source=" + _host + "; Initial Catalog=" + DataBaseName_Module + "; User ID=" + _user + "; Password=" + _pass + ";")

            Try
                con.Open()
                ' sys.databases exposes the column as Name, which the loops below read by name.
                Dim adapter = New SqlDataAdapter("SELECT Name " + " FROM sys.databases", con)
                Dim table = New DataTable()
                adapter.Fill(table)
                EdgeLicence.DB_DGV.DataSource = table
                con.Close()
            Catch ex As Exception
                MessageBox.Show("My Database Connection Problem" & vbNewLine & ex.Message)
            End Try

            ' Unlike the MySQL branch, Way 1 here fills only DB_Dirctory_DB.
            If Way = 1 Then

                Dim i As Integer

                EdgeLicence.DB_Dirctory_DB.Items.Clear()
                For i = 0 To EdgeLicence.DB_DGV.Rows.Count - 2
                    EdgeLicence.DB_Dirctory_DB.Items.Add(EdgeLicence.DB_DGV.Rows(i).Cells("Name").Value)

                Next i
                EdgeLicence.DB_Dirctory_DB.Sorted = True


            ElseIf Way = 2 Then

                Dim i As Integer
                LoginForm1.DB_Change_CB.Items.Clear()
                LoginForm1.DB_Change_CB.Items.Add("Default")
                For i = 0 To EdgeLicence.DB_DGV.Rows.Count - 2
                    ' The empty branches skip SQL Server's four system databases.
                    If StrComp(LCase(EdgeLicence.DB_DGV.Rows(i).Cells("Name").Value), "master") = 0 Then
                    ElseIf StrComp(LCase(EdgeLicence.DB_DGV.Rows(i).Cells("Name").Value), "model") = 0 Then
                    ElseIf StrComp(LCase(EdgeLicence.DB_DGV.Rows(i).Cells("Name").Value), "msdb") = 0 Then
                    ElseIf StrComp(LCase(EdgeLicence.DB_DGV.Rows(i).Cells("Name").Value), "tempdb") = 0 Then

                    Else : LoginForm1.DB_Change_CB.Items.Add(EdgeLicence.DB_DGV.Rows(i).Cells("Name").Value)
                    End If
                Next i
                LoginForm1.DB_Change_CB.Sorted = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sends a request with the current Windows user's default credentials and returns the whole
    ''' response body as text. Errors propagate to the caller, and the Using blocks dispose the
    ''' reader and the response.
    ''' </summary>
    Public Function GetWebPageText(ByVal url As String) As String
        Dim request As WebRequest = WebRequest.Create(url)
        request.Credentials = CredentialCache.DefaultCredentials
        Using response As WebResponse = request.GetResponse
            Dim dataStream As Stream = response.GetResponseStream
            Using reader As New StreamReader(dataStream)
                Dim HtmlStr As String = reader.ReadToEnd
                Return HtmlStr
            End Using
        End Using
    End Function
    Public Sub Fill_AccountHeads()
        QueryShowNoPrompt(DataBaseName_Module, "select * from dm_accountheads  where ClientID='" & ClientID_Module & "'")
        ' A row count of 1 is treated as no account heads for the client; with default grid
        ' settings that one row is the new-row entry.
        If EdgeLicence.QueryDataGridView.Rows.Count = 1 Then
            FillNewDataFromStandardtoMySQL()

        End If
    End Sub
    ''' <summary>
    ''' Removes ' " , ; &amp; and :, turns hyphens and CRLF pairs into spaces, then trims. It cuts
    ''' the result to StrLength characters (0 means 99) and keeps only codes 32 to 125. For example,
    ''' "O'Neil-Co, Ltd" with length 0 gives "ONeil Co Ltd".
    ''' </summary>
    Public Function RemoveSpecialCharacter_limit(ByVal INStr As String, ByVal StrLength As Integer) As String
        RemoveSpecialCharacter_limit = ""
        If Not IsDBNull(INStr) Then
            ' The loop walks the original string, because the enumerator was taken before INStr
            ' was reassigned. Each Replace removes every occurrence, so repeated matches are
            ' harmless.
            For Each c As Char In INStr
                Select Case c
                    Case Chr(39)
                        INStr = INStr.Replace(c, String.Empty)
                    Case Chr(34)
                        INStr = INStr.Replace(c, String.Empty)
                    Case Chr(44)
                        INStr = INStr.Replace(c, String.Empty)
                    Case Chr(45)
                        INStr = INStr.Replace(c, " ")
                    Case Chr(59)
                        INStr = INStr.Replace(c, String.Empty)
                    Case Chr(38)
                        INStr = INStr.Replace(c, String.Empty)
                    Case Chr(58)
                        INStr = INStr.Replace(c, String.Empty)
                End Select
            Next
            ' A lone CR or LF is not turned into a space here; the character filter below drops it
            ' instead.
            RemoveSpecialCharacter_limit = Trim(INStr.Replace(Chr(13) & Chr(10), Chr(32)))

            Dim MaxSize As Integer
            MaxSize = StrLength
            If MaxSize = 0 Then
                MaxSize = 99
            End If
            ' Truncation happens before the filter, so characters dropped later make the result
            ' shorter than MaxSize.
            If (Len(RemoveSpecialCharacter_limit) > MaxSize) Then
                RemoveSpecialCharacter_limit = Mid(RemoveSpecialCharacter_limit, 1, MaxSize)
            End If

            'VB Script Code To Remove non-ASCII Characters 
            Dim Result As String = ""
            Dim OneChar As Char
            Dim OneCharCode As Int32

            For i = 1 To Len(RemoveSpecialCharacter_limit)
                OneChar = Mid(RemoveSpecialCharacter_limit, i, 1)
                OneCharCode = Asc(OneChar)
                ' The bounds exclude control codes, "~" (126), DEL and anything above ASCII.
                If OneCharCode > 31 And OneCharCode < 126 Then
                    Result = Result & OneChar
                End If
            Next
            RemoveSpecialCharacter_limit = Result
        End If
    End Function
End Module
