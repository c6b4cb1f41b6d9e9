Imports MySql.Data.MySqlClient

' The program's parameterised statements: every value is passed as a parameter (@p0, @p1 ...)
' on the program's own connection settings and database.
Partial Module Module1
    Private Function Param_Command(ByVal QuerryText As String, ByVal con1 As MySqlConnection, ByVal Values() As Object) As MySqlCommand
        Dim cmd As New MySqlCommand(QuerryText, con1)
        For i = 0 To Values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(Values(i), DBNull.Value))
        Next
        Return cmd
    End Function

    Private Function Param_Open() As MySqlConnection
        Dim con1 As New MySqlConnection("Port=" & _port & ";Server=" & _host & ";User Id=" & _user & ";Password=" & _pass & ";Character Set=utf8;")
        con1.Open()
        con1.ChangeDatabase(DataBaseName_Module)
        Return con1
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
            Using con1 = Param_Open(), cmd = Param_Command(QuerryText, con1, Values), ad As New MySqlDataAdapter(cmd)
                ad.Fill(dt)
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
