Imports System.Data.OleDb

Imports MySql.Data.MySqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Math
Imports System.Security.Cryptography
Imports System.Net.NetworkInformation
Imports Microsoft.VisualBasic.Logging
Imports Microsoft.Win32
Imports System.Security.Principal
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json

Imports System.Data.SqlClient
Partial Module Module1

    ''' <summary>
    ''' Builds and runs one INSERT from a grid laid out vertically: each row describes one field,
    ''' with its name in the SDBName column, its type text in SDataType and its value in SValue.
    ''' Names go into a parenthesised column list and values into a matching one, and the statement
    ''' runs on DataBaseName_Module through QueryShowErrorMsg, which reports any error in a message
    ''' box.
    ''' </summary>
    Public Sub MaxInsert_Mysql_Vertical2Cols(DataBaseName As String, TableName As String, MaxDGV As DataGridView, SDBName As String, SValue As String, SDataType As String, UpdateOrSave As String)
        Dim qrr0 As String = ""
        Dim qrrvalues As String = ""
        Dim qrrType As String = ""
        Dim dtpDate As DateTime = Now
        Dim SendValueString As String = ""
        For I = 0 To MaxDGV.Rows.Count - 2
            For R = 0 To MaxDGV.ColumnCount - 1
                SendValueString = SendValueString & " " & MaxDGV.Item(R, I).Value
            Next
            SendValueString = SendValueString & vbCrLf
        Next
        ' With adding enabled, the grid's last row is the empty new-row entry, which the Count - 2
        ' upper bound leaves out.
        MaxDGV.AllowUserToAddRows = True
        For N = 0 To MaxDGV.Rows.Count - 2
            ' Upper-casing lets the Contains tests match a type in any case. The text test comes
            ' first, so VARCHAR and CHAR both take the escaped-text branch, and DATETIME matches
            ' on DATE. A type that matches no branch still adds its name to the column list but
            ' adds no value.
            qrrType = UCase(MaxDGV.Rows(N).Cells(SDataType).Value)
            ' The first row opens both lists, and later rows add "," to the names and "','" to the
            ' values, so every value ends up quoted, numbers included. Example: rows (Name,
            ' VARCHAR, abc) and (Qty, INT, 5) build "(Name,Qty" and "('abc','5", which are closed
            ' at the end into (Name,Qty) and ('abc','5').
            If N = 0 Then
                qrr0 = "(" & MaxDGV.Rows(N).Cells(SDBName).Value
                If qrrType.Contains("VARCHAR") Or qrrType.Contains("TEXT") Or qrrType.Contains("CHAR") Then
                    qrrvalues = "('" & EscapeTextLiteral(MaxDGV.Rows(N).Cells(SValue).Value & "")
                ElseIf qrrType.Contains("INT") Or qrrType.Contains("DOUBLE") Or qrrType.Contains("FLOAT") Or qrrType.Contains("DECIMAL") Then
                    ' Val reads the leading number of the text, so "12abc" gives 12 and
                    ' non-numeric text gives 0.
                    qrrvalues = "('" & Val(MaxDGV.Rows(N).Cells(SValue).Value)
                ElseIf qrrType.Contains("DATE") Or qrrType.Contains("TIMESTAMP") Or qrrType.Contains("DATETIME") Then
                    ' Only a trimmed value of exactly ten characters is converted, and a converted
                    ' value is rewritten as yyyy-MM-dd. Any other length, or a ten-character value
                    ' that fails the DateTime conversion, takes the fixed fallback literal.
                    If Len(Trim(MaxDGV.Rows(N).Cells(SValue).Value)) <> 10 Then
                        qrrvalues = "('2000-01-01"
                    Else
                        Try
                            dtpDate = MaxDGV.Rows(N).Cells(SValue).Value
                            qrrvalues = "('" & dtpDate.ToString("yyyy-MM-dd")
                        Catch ex As Exception
                            qrrvalues = "('2000-01-01"
                        End Try
                    End If
                End If
            Else
                qrr0 = qrr0 & "," & MaxDGV.Rows(N).Cells(SDBName).Value
                If qrrType.Contains("VARCHAR") Or qrrType.Contains("TEXT") Or qrrType.Contains("CHAR") Then
                    qrrvalues = qrrvalues & "','" & EscapeTextLiteral(MaxDGV.Rows(N).Cells(SValue).Value & "")
                ElseIf qrrType.Contains("INT") Or qrrType.Contains("DOUBLE") Or qrrType.Contains("FLOAT") Or qrrType.Contains("DECIMAL") Then
                    qrrvalues = qrrvalues & "','" & Val(MaxDGV.Rows(N).Cells(SValue).Value)
                ElseIf qrrType.Contains("DATE") Or qrrType.Contains("TIMESTAMP") Or qrrType.Contains("DATETIME") Then
                    If Len(Trim(MaxDGV.Rows(N).Cells(SValue).Value)) <> 10 Then
                        qrrvalues = qrrvalues & "','2000-01-01"
                    Else
                        Try
                            dtpDate = (MaxDGV.Rows(N).Cells(SValue).Value)

                            qrrvalues = qrrvalues & "','" & dtpDate.ToString("yyyy-MM-dd")
                        Catch ex As Exception
                            qrrvalues = qrrvalues & "','2000-01-01"
                        End Try
                    End If

                End If
            End If
        Next N

        ' The closing characters are added only after the loop, which is why each value was left
        ' open with just its leading quote.
        qrr0 = qrr0 & ")"
        qrrvalues = qrrvalues & "')"

        Dim QuerryText As String = ""
        ' The table name and column names are placed into the text unquoted.
        QuerryText = "Insert Into " & TableName & " " & qrr0 & " Values " & qrrvalues & " ;"
        QueryShowErrorMsg(DataBaseName_Module, QuerryText)
    End Sub
    ''' <summary>
    ''' When DBforAllNo is 10 (the SqlClient path in this module), text is escaped by doubling
    ''' single quotes, so it's becomes it''s. Otherwise the MySQL connector's EscapeString escapes
    ''' it with backslashes.
    ''' </summary>
    Private Function EscapeTextLiteral(value As String) As String
        If DBforAllNo = 10 Then
            Return value.Replace("'", "''")
        End If
        Return MySqlHelper.EscapeString(value)
    End Function
    ''' <summary>
    ''' Inserts one row from a column list and a value text that are already formatted and go into
    ''' the statement verbatim, and returns "OK" or the exception message. DBforAllNo picks MySQL
    ''' (0) or SQL Server (10); for any other value nothing runs and "OK" is returned.
    ''' </summary>
    Public Function SaveFunctionNewMySqlNoPrompt(DataBaseName As String, TableName As String, VVariable As String, VValue As String)
        Dim ErrMsg As Object = "OK"
        Dim Qauerry As String = "INSERT INTO " & LCase(TableName) & " (" & VVariable & ") VALUES (" & VValue & ")"
        Dim i As Integer = 0
        ' The MySQL path connects with ConValue and then switches to DataBaseName. Each call
        ' replaces the shared con, cmd and reader fields.
        If DBforAllNo = 0 Then
            con = New MySqlConnection(ConValue)
            Dim sdaa As OleDbConnection
            Dim adapter As New MySqlDataAdapter()
            Dim dts As New DataTable()
            Try
                con.Open()

                If con.State = ConnectionState.Open Then
                    con.ChangeDatabase(DataBaseName)
                End If
                cmd = New MySqlCommand(Qauerry, con)
                reader = cmd.ExecuteReader()
                i = 1
            Catch ex As Exception
                ErrMsg = ex.Message

            End Try
            ' Because it sits outside the Try, the close runs whether the insert succeeded or
            ' threw.
            con.Close()
        ElseIf DBforAllNo = 10 Then

            ' On SQL Server the database is named in the connection string. Fill runs the INSERT,
            ' opening and closing the connection itself, and binds the empty result to MDGV02;
            ' errors here also show a message box.
            Try
                SqlConn = New SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName & "; User ID=" & _user & "; Password=" & _pass & ";")
                Dim adp As New SqlDataAdapter(Qauerry, SqlConn)
                Dim dt As New DataTable
                adp.Fill(dt)
                EdgeLicence.MDGV02.DataSource = dt
                SqlConn.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                ErrMsg = ex.Message
            End Try


        End If
        If i = 1 Then
        End If
        Return ErrMsg
    End Function

    ''' <summary>
    ''' After FillRefresh_HSN, copies the rows of HSN_DataGridViewPP into HSNDataGridView, mapping
    ''' the generic source columns to HSN fields, and lists each row as code-refno in HSN_ListBox.
    ''' </summary>
    Public Sub HSN_SAC_Refresh()
        FillRefresh_HSN()
        With ALLView


            ' More than two columns is taken to mean the display columns already exist, so they
            ' are created only when the count is two or fewer.
            If .HSNDataGridView.ColumnCount > 2 Then

            Else


                .HSNDataGridView.Columns.Clear()

                Dim test As New DataGridViewTextBoxColumn
                Dim Col_Image As New DataGridViewImageColumn

                ' Each display column copies one HSN_DataGridView1 column's header and width and
                ' is named "D_" plus that column's name, so X becomes D_X. The cell lookups below
                ' depend on that prefix.
                For j = 0 To .HSN_DataGridView1.Columns.Count - 1
                    test = New DataGridViewTextBoxColumn()
                    test.HeaderText = .HSN_DataGridView1.Columns(j).HeaderText
                    test.Name = "D_" + .HSN_DataGridView1.Columns(j).Name
                    test.Width = .HSN_DataGridView1.Columns(j).Width
                    .HSNDataGridView.Columns.Add(test)
                Next

            End If

            ' Rows and list items are cleared first so that repeated refreshes don't pile up
            ' duplicates.
            .HSNDataGridView.Rows.Clear()
            .HSN_ListBox.Items.Clear()

            ' Count - 2 leaves out the source grid's trailing new-row. Because the target was just
            ' cleared, the row added on each pass has index I.
            For I = 0 To .HSN_DataGridViewPP.Rows.Count - 2
                .HSNDataGridView.Rows.Add(1)

                ' FStrText holds the code, Dec01 to Dec05 the five tax values and FStr05 the
                ' reference number; each is trimmed before display.
                .HSNDataGridView.Rows(I).Cells("D_" + .HSN_Code.Name).Value = Trim(.HSN_DataGridViewPP.Rows(I).Cells("FStrText").Value)
                .HSNDataGridView.Rows(I).Cells("D_" + .HSN_Tax1.Name).Value = Trim(.HSN_DataGridViewPP.Rows(I).Cells("Dec01").Value)
                .HSNDataGridView.Rows(I).Cells("D_" + .HSN_Tax2.Name).Value = Trim(.HSN_DataGridViewPP.Rows(I).Cells("Dec02").Value)
                .HSNDataGridView.Rows(I).Cells("D_" + .HSN_Tax3.Name).Value = Trim(.HSN_DataGridViewPP.Rows(I).Cells("Dec03").Value)
                .HSNDataGridView.Rows(I).Cells("D_" + .HSN_Tax4.Name).Value = Trim(.HSN_DataGridViewPP.Rows(I).Cells("Dec04").Value)
                .HSNDataGridView.Rows(I).Cells("D_" + .HSN_Tax5.Name).Value = Trim(.HSN_DataGridViewPP.Rows(I).Cells("Dec05").Value)
                .HSNDataGridView.Rows(I).Cells("D_" + .HSN_RefNo.Name).Value = Trim(.HSN_DataGridViewPP.Rows(I).Cells("FStr05").Value)
                ' Looking up a cell by a column name that doesn't exist throws. A source without
                ' FStr06 to FStr10 therefore leaves the cess and SAC cells empty, while the row
                ' and its list entry are still added. The amount fields pass through Val, so
                ' non-numeric text becomes 0.
                Try

                    .HSNDataGridView.Rows(I).Cells("D_" + .HSN_StateCessNonAdvol_Option.Name).Value = Trim(.HSN_DataGridViewPP.Rows(I).Cells("FStr06").Value)
                    .HSNDataGridView.Rows(I).Cells("D_" + .HSN_StateCessNonAdvol_Amt.Name).Value = Val(.HSN_DataGridViewPP.Rows(I).Cells("FStr07").Value)
                    .HSNDataGridView.Rows(I).Cells("D_" + .HSN_CessNonAdvol_Option.Name).Value = Trim(.HSN_DataGridViewPP.Rows(I).Cells("FStr08").Value)
                    .HSNDataGridView.Rows(I).Cells("D_" + .HSN_CessNonAdvol_Amt.Name).Value = Val(.HSN_DataGridViewPP.Rows(I).Cells("FStr09").Value)
                    .HSNDataGridView.Rows(I).Cells("D_" + .HSN_SAC.Name).Value = .HSN_DataGridViewPP.Rows(I).Cells("FStr10").Value
                Catch ex As Exception

                End Try

                ' A code 1001 with reference R1 is listed as 1001-R1.
                .HSN_ListBox.Items.Add(Trim(.HSN_DataGridViewPP.Rows(I).Cells("FStrText").Value) + "-" + Trim(.HSN_DataGridViewPP.Rows(I).Cells("FStr05").Value))
            Next
        End With
    End Sub

    ''' <summary>Runs the statement(s), showing any error; True when they ran without one.</summary>
    Public Function QueryShowErrorMsg(DataBaseName As String, QuerryText As String) As Boolean
        ' DBforAllNo picks the backend: 0 for MySQL and 10 for SQL Server. For any other value
        ' nothing runs and the function returns its default, False.
        If DBforAllNo = 0 Then
            ' Connects to the server with no database named, then uses ChangeDatabase to select
            ' DataBaseName once the connection is open.
            con = New MySqlConnection("Port=" & _port & ";Server=" & _host & ";User Id=" & _user & ";Password=" & _pass & ";Character Set=utf8;")

            Dim sdaa As OleDbConnection
            Dim adapter As New MySqlDataAdapter()
            Dim dts As New DataTable()
            Try
                con.Open()

                If con.State = ConnectionState.Open Then
                    con.ChangeDatabase(DataBaseName)

                    ' Fill executes any statement text, not just SELECTs, so inserts and updates
                    ' also run through here. The result, which is empty for those, is bound to
                    ' QueryDataGridView.
                    adapter = New MySqlDataAdapter(QuerryText, con)
                    adapter.Fill(dts)
                    EdgeLicence.QueryDataGridView.DataSource = dts
                End If
                con.Close()
                ' True is set whenever no exception reached the Catch.
                QueryShowErrorMsg = True
            Catch myerror As Exception
                ' Closing rolls back a transaction the failed statements opened.
                con.Close()
                ' The message box shows the failing statement text under the error.
                MsgBox(myerror.Message + vbCrLf + QuerryText)
            End Try
        ElseIf DBforAllNo = 10 Then
            ' On SQL Server the result goes to MDGV02 rather than QueryDataGridView, and the error
            ' is also written to EdgeLicence.ErrorTextbox.
            Try
                SqlConn = New SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName & "; User ID=" & _user & "; Password=" & _pass & ";")
                Dim adp As New SqlDataAdapter(QuerryText, SqlConn)
                Dim dt As New DataTable
                adp.Fill(dt)
                EdgeLicence.MDGV02.DataSource = dt
                SqlConn.Close()
                QueryShowErrorMsg = True
            Catch ex As Exception
                MsgBox(ex.Message)
                EdgeLicence.ErrorTextbox.Text = ex.Message
            End Try
        End If
    End Function
    ''' <summary>
    ''' Runs a statement the way QueryShowErrorMsg does but binds the result to MDGV02. On MySQL an
    ''' error appears only in EdgeLicence.ErrorTextbox, with no message box; the SQL Server branch
    ''' still shows one.
    ''' </summary>
    Public Sub QueryShowNoPrompt_MDGV02(DataBaseName As String, QuerryText As String)
        If DBforAllNo = 0 Then
            con = New MySqlConnection("Port=" & _port & ";Server=" & _host & ";User Id=" & _user & ";Password=" & _pass & ";Character Set=utf8;")

            Dim sdaa As OleDbConnection
            Dim adapter As New MySqlDataAdapter()
            Dim dts As New DataTable()
            Try
                con.Open()

                If con.State = ConnectionState.Open Then
                    con.ChangeDatabase(DataBaseName)

                    adapter = New MySqlDataAdapter(QuerryText, con)
                    adapter.Fill(dts)
                    EdgeLicence.MDGV02.DataSource = dts
                End If
            Catch myerror As Exception
                EdgeLicence.ErrorTextbox.Text = myerror.Message
            End Try
            con.Close()
        ElseIf DBforAllNo = 10 Then
            Try
                SqlConn = New SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName & "; User ID=" & _user & "; Password=" & _pass & ";")
                Dim adp As New SqlDataAdapter(QuerryText, SqlConn)
                Dim dt As New DataTable
                adp.Fill(dt)
                EdgeLicence.MDGV02.DataSource = dt
                SqlConn.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                EdgeLicence.ErrorTextbox.Text = ex.Message
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Runs a query into MDGV02 the same way QueryShowNoPrompt_MDGV02 does, then makes the result
    ''' available through Column_table.
    ''' </summary>
    Public Sub QueryShow_Columns_Name(DataBaseName As String, QuerryText As String)
        If DBforAllNo = 0 Then
            con = New MySqlConnection("Port=" & _port & ";Server=" & _host & ";User Id=" & _user & ";Password=" & _pass & ";Character Set=utf8;")

            Dim sdaa As OleDbConnection
            Dim adapter As New MySqlDataAdapter()
            Dim dts As New DataTable()
            Try
                con.Open()

                If con.State = ConnectionState.Open Then
                    con.ChangeDatabase(DataBaseName)

                    adapter = New MySqlDataAdapter(QuerryText, con)
                    adapter.Fill(dts)
                    EdgeLicence.MDGV02.DataSource = dts
                End If
            Catch myerror As Exception
                EdgeLicence.ErrorTextbox.Text = myerror.Message
            End Try
            con.Close()
        ElseIf DBforAllNo = 10 Then
            Try
                SqlConn = New SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName & "; User ID=" & _user & "; Password=" & _pass & ";")
                Dim adp As New SqlDataAdapter(QuerryText, SqlConn)
                Dim dt As New DataTable
                adp.Fill(dt)
                EdgeLicence.MDGV02.DataSource = dt
                SqlConn.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                EdgeLicence.ErrorTextbox.Text = ex.Message
            End Try
        End If
        Column_table = New DataTable("Table")
        ' TryCast yields Nothing when MDGV02's source isn't a DataTable. If the query failed,
        ' MDGV02 keeps its earlier source, so Column_table then holds that earlier table.
        Column_table = TryCast(EdgeLicence.MDGV02.DataSource, DataTable)
    End Sub

    ''' <summary>
    ''' Runs a statement and logs the outcome instead of prompting. EdgeLicence.ErrorTextbox is
    ''' emptied first so it holds only this call's output, and errors are also prepended to
    ''' Form1.ErrorTextbox.
    ''' </summary>
    Public Sub QueryShowNoPrompt(DataBaseName As String, QuerryText As String)
        EdgeLicence.ErrorTextbox.Text = ""
        If DBforAllNo = 0 Then
            con = New MySqlConnection("Port=" & _port & ";Server=" & _host & ";User Id=" & _user & ";Password=" & _pass & ";Character Set=utf8;")

            Dim sdaa As OleDbConnection
            Dim adapter As New MySqlDataAdapter()
            Dim dts As New DataTable()
            Try
                con.Open()

                If con.State = ConnectionState.Open Then
                    con.ChangeDatabase(DataBaseName)

                    adapter = New MySqlDataAdapter(QuerryText, con)
                    adapter.Fill(dts)
                    EdgeLicence.QueryDataGridView.DataSource = dts
                End If
                ' On success the statement text is appended to the box after a line break, leaving
                ' a record of what ran.
                EdgeLicence.ErrorTextbox.Text = EdgeLicence.ErrorTextbox.Text + vbCrLf + QuerryText
            Catch myerror As Exception
                EdgeLicence.ErrorTextbox.Text = EdgeLicence.ErrorTextbox.Text + myerror.Message
                ' Each new entry carries the current time and is followed by the statement. It
                ' goes ahead of the existing text, so the newest error shows first.
                Form1.ErrorTextbox.Text = Now + vbCrLf + myerror.Message + vbCrLf + QuerryText + vbCrLf + Form1.ErrorTextbox.Text
            End Try
            con.Close()
        ElseIf DBforAllNo = 10 Then
            ' On SQL Server the statement runs with ExecuteNonQuery and nothing is bound to a
            ' grid, so any rows a SELECT returns are discarded. Finally closes the connection on
            ' both outcomes.
            Try
                Dim cmd1 As New SqlCommand

                SqlConn = New SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName & "; User ID=" & _user & "; Password=" & _pass & ";")
                SqlConn.Open()
                cmd1.Connection = SqlConn
                cmd1 = New SqlCommand(QuerryText, SqlConn)

                cmd1.ExecuteNonQuery()
            Catch ex As Exception
                EdgeLicence.ErrorTextbox.Text = EdgeLicence.ErrorTextbox.Text + ex.Message
                Form1.ErrorTextbox.Text = Now + vbCrLf + ex.Message + vbCrLf + QuerryText + vbCrLf + Form1.ErrorTextbox.Text
            Finally
                SqlConn.Close()
            End Try
        End If


    End Sub
    ''' <summary>
    ''' Counts occurrences of ch in value by comparing each character; for example, "a,b,c" with ","
    ''' gives 2.
    ''' </summary>
    Public Function CountCharacter(value As String, ch As Char) As Integer
        Dim cnt As Integer = 0
        For Each c As Char In value
            If c = ch Then cnt += 1
        Next
        Return cnt
    End Function
    ''' <summary>
    ''' WScript.Shell's Popup shows a message box that closes by itself after WaitMin seconds, or
    ''' waits for the user when WaitMin is 0.
    ''' </summary>
    Public Sub DKMsgbox(ByVal Msg As String, WaitMin As Integer, TitleMsg As String)
        Dim shell As Object = CreateObject("WScript.Shell")
        shell.Popup(Msg, WaitMin, TitleMsg)
    End Sub
    ''' <summary>
    ''' Builds an UPDATE from VarAndData, where "|=|" separates a field from its value and "|\n|"
    ''' separates pairs. VVQuerry is appended verbatim after the SET list.
    ''' </summary>
    Public Sub UpdateDataMySql_Raw_Direct_NoPrompt(DataBaseName As String, TableName As String, VarAndData As String, VVQuerry As String)
        Dim VVariableNew As String

        ' "|\n|" is matched as literal characters, since Visual Basic strings have no escape
        ' sequences. Example: Qty|=|5|\n|Rate|=|10 becomes Qty=5,Rate=10, giving UPDATE t SET
        ' Qty=5,Rate=10 followed by VVQuerry.
        VVariableNew = VarAndData.Replace("|=|", "=")
        VVariableNew = VVariableNew.Replace("|\n|", ",")
        Dim Qauerry As String = "UPDATE " & LCase(TableName) & " SET " & VVariableNew & " " & VVQuerry

        ' Runs on DataBaseName through QueryShowErrorMsg, so a failure shows a message box.
        QueryShowErrorMsg(DataBaseName, Qauerry)
    End Sub
    ''' <summary>
    ''' Runs an UPDATE with a ready-made SET list; the table name is lowercased and VVQuerry follows
    ''' verbatim.
    ''' </summary>
    Public Sub UpdateDataMySqlNoPrompt(ByVal DataBaseName As String, ByVal TableName As String, ByVal VVariable As String, ByVal VVQuerry As String)


        Dim Qauerry As String = "UPDATE " & LCase(TableName) & " SET " & VVariable & " " & VVQuerry


        ' MySQL connects with ConValue, switches database and runs the statement with
        ' ExecuteReader, showing any error in a message box.
        If DBforAllNo = 0 Then
            con = New MySqlConnection(ConValue)
            Dim sdaa As OleDbConnection
            Dim adapter As New MySqlDataAdapter()
            Dim dts As New DataTable()
            Dim i As Integer = 0
            Try
                con.Open()

                If con.State = ConnectionState.Open Then
                    con.ChangeDatabase(DataBaseName)
                    cmd = New MySqlCommand(Qauerry, con)
                    reader = cmd.ExecuteReader()
                End If
                i = 1
            Catch ex As Exception

                MsgBox(ex.Message)

            End Try
            con.Close()
            If i = 1 Then
            End If
        ElseIf DBforAllNo = 10 Then
            ' SQL Server goes through QueryShowNoPrompt, so errors there are only logged to the
            ' error text boxes.
            QueryShowNoPrompt(DataBaseName, Qauerry)
        End If

    End Sub
    ''' <summary>
    ''' Loads the branch records kept in the invdm_setting01 settings table and shows them in
    ''' ALLView.OtherBranch_DG.
    ''' </summary>
    Public Sub Show_Branches_Information()
        Dim DB_Varchar As String = DataBaseName_Module
        Dim DB_SttingTableVC As String = "invdm_setting01"
        Dim LKey_SttingRestValueIDqvc As String = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Module1.Financial_Year_Module & "'"
        Dim Sorting_order As String = " order by FStr27 Asc "

        ' Maps the table's generic columns to branch fields. Int01 is the branch number and FStr27
        ' its name. FStr05 to FStr11 hold the address, phone, locality, e-mail and pincode. FStr14
        ' and FStr15 are the state and its code, FStr12 the legal name, and FStr17 to FStr20 the
        ' bank details.
        Dim SettingFieldListVC As String = "   Int01 as BrNo,FStr27 AS BrName,FStr05 as BrAddr01,FStr06  as BrAddr02,
        FStr07 as BrAddr03,    FStr08 as BrPhone,    FStr09 as BrLocality,    FStr10 as BrEmail, 
        FStr11 as BrPincode,FStr14 as BrState,FStr15 as BrStateCode,     FStr12 as BrLegalName,
        FStr17 as BrBankName,FStr18 as BrBankAcNo,FStr19 as BrBankIFSC,FStr20 as BrBankAcType    "


        Dim Settng_TypeVc As String = "Branches"
        ' The query selects rows only by FStr01 being Branches.
        LKey_SttingRestValueIDqvc = "SELECT " & SettingFieldListVC & "    FROM " & DB_SttingTableVC & "   Where FStr01='" & Settng_TypeVc & "'"


        Execute_Querry_WithOut_Error(DataBaseName_Module, LKey_SttingRestValueIDqvc, 1)


        ALLView.OtherBranch_DG.DataSource = ALLDG_01_table


        ' Branches_table and the grid's DataSource refer to the same DataTable object, so a later
        ' change to its rows shows through both.
        Branches_table = ALLDG_01_table

    End Sub
End Module
