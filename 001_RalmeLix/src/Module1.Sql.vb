Imports MySql.Data.MySqlClient

' The program's parameterised statements: every value is passed as a parameter (@p0, @p1 ...)
' on the program's own connection settings and database.
Partial Module Module1
    Private Function Param_Command(ByVal QuerryText As String, ByVal con1 As Common.DbConnection, ByVal Values() As Object) As Common.DbCommand
        Dim cmd As Common.DbCommand = con1.CreateCommand()
        cmd.CommandText = QuerryText
        For i = 0 To Values.Length - 1
            Dim P As Common.DbParameter = cmd.CreateParameter()
            P.ParameterName = "@p" & i
            P.Value = If(Values(i), DBNull.Value)
            cmd.Parameters.Add(P)
        Next
        Return cmd
    End Function

    ''' <summary>The program's server: SQL Server where DBforAllNo is 10, as Module1's own functions choose, else MySQL.</summary>
    Private Function Param_Open() As Common.DbConnection
        Dim con1 As Common.DbConnection
        If DBforAllNo = 10 Then
            con1 = New SqlClient.SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName_Module & "; User ID=" & _user & "; Password=" & _pass & ";")
        Else
            con1 = New MySqlConnection("Port=" & _port & ";Server=" & _host & ";User Id=" & _user & ";Password=" & _pass & ";Character Set=utf8;")
        End If
        con1.Open()
        con1.ChangeDatabase(DataBaseName_Module)
        Return con1
    End Function

    ''' <summary>True when the server given (not yet the program's own settings) holds the database Name.</summary>
    Friend Function Param_Database_Exists(ByVal Port As String, ByVal Host As String, ByVal User As String, ByVal Pass As String, ByVal Name As String) As Boolean
        Try
            Using C As New MySqlConnection("Port=" & Port & ";Server=" & Host & ";User Id=" & User & ";Password=" & Pass & ";Character Set=utf8;"), Q = Param_Command("SHOW DATABASES LIKE @p0", C, {Name})
                C.Open()
                Return Q.ExecuteScalar() IsNot Nothing
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>Returns the rows affected, or -1 after showing the error. Nothing is stored as NULL.</summary>
    Friend Function Param_Execute(ByVal QuerryText As String, ByVal ParamArray Values() As Object) As Integer
        Try
            Using con1 = Param_Open(), cmd = Param_Command(QuerryText, con1, Values)
                Return cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & QuerryText)
            Return -1
        End Try
    End Function

    ''' <summary>Returns the result rows; an empty table after showing the error.</summary>
    Friend Function Param_Table(ByVal QuerryText As String, ByVal ParamArray Values() As Object) As DataTable
        Dim dt As New DataTable("Table")
        Try
            Using con1 = Param_Open(), cmd = Param_Command(QuerryText, con1, Values)
                If TypeOf cmd Is MySqlCommand Then
                    Call New MySqlDataAdapter(cmd).Fill(dt)
                Else
                    Call New SqlClient.SqlDataAdapter(cmd).Fill(dt)
                End If
            End Using
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & QuerryText)
        End Try
        Return dt
    End Function

    ''' <summary>Inserts one row; Names and Values pair up by position.</summary>
    Friend Function Param_Insert(ByVal TableName As String, ByVal Names() As String, ByVal Values() As Object) As Integer
        Dim Marks As New List(Of String)
        For i = 0 To Names.Length - 1
            Marks.Add("@p" & i)
        Next
        Return Param_Execute("INSERT INTO " & TableName & " (" & String.Join(",", Names) & ") VALUES (" & String.Join(",", Marks) & ")", Values)
    End Function
End Module
