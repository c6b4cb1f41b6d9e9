' Loads master data and table layouts from the database into grids on the ALLView form, and
' rebuilds several list boxes from those grids. Each routine checks DBforAllNo to pick a back end:
' 0 uses MySQL through the shared con built from ConValue, and 10 uses SQL Server through a
' connection built from _host, _user, _pass and DataBaseName_Module. Each routine builds a query,
' fills a DataTable, binds it to a grid, and then reads that grid back to fill list boxes or the
' module tables Customer_table, Vendor_table and Product_table. The connection settings,
' ClientID_Module and the table-name fields must be set before any of these routines is called.
' Errors are shown in a message box and are not raised, so the code after each Try still runs.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Text
Imports System.Security

Partial Module Module1

    '' ==================== Mapping = Customer 
    '' ==================== Mapping = Vendor 
    ' ====================== Mapping = Product 


#Region "Fill_SubClass_DB"
    '' ============================== To Fill The Customer DB 
    Public Sub FillRefresh_CustomerDG() '  ============= Practices 

        ' Loads the current client's customers into Cust_DataGridView, then rebuilds the
        ' column-name and ID list boxes from that grid and stores its table in Customer_table. A
        ' DBforAllNo of 0 means MySQL through the shared con, and 10 means SQL Server through a
        ' new connection. With any other value no query runs, and the lists are rebuilt from
        ' whatever the grid already shows.
        If DBforAllNo = 0 Then
            '' ==================================================  My01 Connection string for MySQL =========================================================================================================================================================================
            con = New MySqlConnection(ConValue)
            '' ==================================================  My01 Connection string for MySQL =========================================================================================================================================================================
            Dim cn As OleDbConnection
            Dim adp1 As MySqlDataAdapter
            Dim dt As DataTable
            cn = Nothing
            adp1 = New MySqlDataAdapter
            dt = New DataTable
            Dim db As String
            db = Module1.DataBaseName_Module

            Dim dm_customertable = "dm_customertabler"
            Dim Head = "Select * from "
            Dim ReadData As String


            Dim w_cluase = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'"

            Dim OrderBY As String = " order by Customer_Name Asc "
            Dim selectclause = " * "

            ' Only ClientId filters the rows, and ClientID_Module is placed between quotes and
            ' compared as text. The ORDER BY on Customer_Name is added when the adapter is built.
            ReadData = "SELECT " & selectclause & "    FROM dm_customertable    Where ClientId='" & ClientID_Module & "'   "
            Try
                ' Open throws on a bad host or login, and that error lands in the Catch.
                ' ChangeDatabase below then selects DataBaseName_Module on the open connection, so
                ' the query runs there whatever database ConValue names.
                con.Open()
                If con.State = ConnectionState.Open Then


                    con.ChangeDatabase(db)
                    adp1 = New MySqlDataAdapter(ReadData & OrderBY, con)

                    ' Fill creates one DataTable column per result column and one row per record.
                    ' When the client has no customers, the grid is bound to an empty table that
                    ' shows only headers.
                    adp1.Fill(dt)

                    ALLView.Cust_DataGridView.DataSource = dt

                End If
            Catch ex As Exception

                ' The error is only shown, so execution goes on to the list rebuild below, using
                ' the DataSource the grid had before this call.
                MsgBox(ex.Message)

            End Try


            ' Close sits after the Try, so it runs both after a successful fill and after a caught
            ' error.
            con.Close()


        ElseIf DBforAllNo = 10 Then

            ' The SQL Server connection uses a SQL login built from _host, _user and _pass, with
            ' DataBaseName_Module as the initial catalog, so this branch needs no ChangeDatabase.
            Dim con1 As SqlConnection = New SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName_Module & "; User ID=" & _user & "; Password=" & _pass & ";")

            Dim selectclause = " * "

            ' No ORDER BY is added in this branch, so customers come back in whatever order the
            ' server returns them.
            Dim ReadData As String = "SELECT " & selectclause & "    FROM dm_customertable    Where ClientId='" & ClientID_Module & "'   "

            '' ============================================ To read The all the data of DataGridView 
            Try

                con1.Open()
                Dim adp As SqlDataAdapter = New SqlDataAdapter(ReadData, con1)
                Dim dt As New DataTable
                adp.Fill(dt)
                ALLView.Cust_DataGridView.DataSource = dt
            Catch ex As Exception
                MessageBox.Show("My Database Connection Problem" & vbNewLine & ex.Message)
            Finally
                ' Finally closes the connection on both the success path and the error path.
                con1.Close()
            End Try

            '' ============================================ To read The all the data of DataGridView 


        End If
        ' Both lists are cleared first so that repeated refreshes do not pile up duplicate
        ' entries.
        ALLView.Cust_DB_ListBox.Items.Clear()
        ALLView.Cust_Code_ListBox.Items.Clear()
        '' ==================== for Mapping = Customer detail 
        Customer_table = New DataTable("Table")

        ' TryCast gives Nothing when the grid has no DataTable bound, for example when the first
        ' load failed. In that case Customer_table is Nothing after this line, and the New above
        ' is always replaced.
        Customer_table = TryCast(ALLView.Cust_DataGridView.DataSource, DataTable)
        '' ==================== for Mapping = Customer detail 

        For i = 0 To ALLView.Cust_DataGridView.ColumnCount - 1

            ' Each grid column name becomes one entry, so the list follows the bound table's
            ' column order. With no DataSource the grid has no columns and the list stays empty.
            ALLView.Cust_DB_ListBox.Items.Add(ALLView.Cust_DataGridView.Columns(i).Name)

        Next
        '' ==================== for Mapping Cus Code     
        For i1 = 0 To ALLView.Cust_DataGridView.RowCount - 2
            ' The loop stops at RowCount - 2 and leaves out the grid's last row, which is the
            ' blank new-row entry when the grid lets users add rows. With 5 customers plus that
            ' entry, RowCount is 6 and i1 runs from 0 to 4. The result must contain an ID column,
            ' because the cell lookup throws without one and nothing here catches that error.
            ALLView.Cust_Code_ListBox.Items.Add(ALLView.Cust_DataGridView.Rows(i1).Cells("ID").Value)
        Next
        '' ==================== for Mapping Cus Code     

    End Sub
    '' ============================== To Fill Field Type of the Vendor Table 
    Public Sub Fill_Vend_FType()
        ' Lists the columns of dm_vendortable in Vend_FType, one grid row per column. On MySQL,
        ' SHOW COLUMNS returns Field, Type, Null, Key, Default and Extra. On SQL Server, the query
        ' below builds Field, Type and Constraint instead, so the grid's columns differ between
        ' the two back ends.
        If DBforAllNo = 0 Then
            '' ==================================================  My01 Connection string for MySQL =========================================================================================================================================================================
            con = New MySqlConnection(ConValue)
            '' ==================================================  My01 Connection string for MySQL =========================================================================================================================================================================

            Dim cn As OleDbConnection
            Dim adp1 As MySqlDataAdapter
            Dim dt As DataTable
            cn = Nothing
            adp1 = New MySqlDataAdapter
            dt = New DataTable
            Dim db As String
            db = Module1.DataBaseName_Module

            ' The spaces around the table name keep it apart from the SHOW COLUMNS text when the
            ' two are joined.
            Dim dm_customertable = " dm_vendortable  "
            Dim ReadData As String

            ReadData = "SHOW COLUMNS FROM " & dm_customertable

            Try
                con.Open()
                If con.State = ConnectionState.Open Then

                    con.ChangeDatabase(db)
                    adp1 = New MySqlDataAdapter(ReadData, con)

                    adp1.Fill(dt)

                    ALLView.Vend_FType.DataSource = dt

                Else

                End If
            Catch ex As Exception

                MsgBox(ex.Message)

            End Try


            con.Close()

        ElseIf DBforAllNo = 10 Then
            ' No Open is called in this branch because SqlDataAdapter.Fill opens a closed
            ' connection for the fill and closes it again afterward.
            Dim CN As SqlConnection = New SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName_Module & "; User ID=" & _user & "; Password=" & _pass & ";")
            Dim table As String = "dm_vendortable"
            Try
                ' Joins sys.columns to sys.types to produce output shaped like SHOW COLUMNS.
                ' max_length counts bytes, so an nvarchar(50) column shows as nvarchar(100) and a
                ' max-length column shows as (-1). An is_nullable of 0 becomes 'not null'.
                ' Object_id returns NULL for an unknown name, so no rows come back and the grid
                ' gets an empty table.
                Dim SDA5 As SqlDataAdapter = New SqlDataAdapter("SELECT c.name AS 'Field', t.name + '(' + cast(c.max_length as varchar(50)) + ')' As 'Type', case  WHEN  c.is_nullable = 0 then 'not null' else 'null' END AS 'Constraint'   FROM sys.columns c   JOIN sys.types t  ON c.user_type_id = t.user_type_id WHERE c.object_id    = Object_id('" & table & "')", CN)
                Dim DT5 As New DataTable
                SDA5.Fill(DT5)
                ALLView.Vend_FType.DataSource = DT5
                CN.Close()
            Catch ex As Exception
                MessageBox.Show("My Database Connection Problem" & vbNewLine & ex.Message)
            End Try
        End If
    End Sub
    '' ============================== To Fill The Vendor DB 
    Public Sub FillRefresh_VendorDG() '  ============= Practices 

        ' Follows the same flow as the customer refresh, but against dm_vendortable ordered by
        ' Vendor_Name. It fills Vend_DataGridView, the two vendor list boxes and Vendor_table.
        If DBforAllNo = 0 Then
            '' ==================================================  My01 Connection string for MySQL =========================================================================================================================================================================
            con = New MySqlConnection(ConValue)
            '' ==================================================  My01 Connection string for MySQL =========================================================================================================================================================================
            Dim cn As OleDbConnection
            Dim adp1 As MySqlDataAdapter
            Dim dt As DataTable
            cn = Nothing
            adp1 = New MySqlDataAdapter
            dt = New DataTable
            Dim db As String
            db = Module1.DataBaseName_Module


            Dim dm_customertable = "dm_customertabler"
            Dim Head = "Select * from "
            Dim ReadData As String

            Dim w_cluase = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'"

            Dim OrderBY As String = " order by Vendor_Name Asc "
            Dim selectclause = " * "

            ' Rows are filtered by ClientId only, and the ORDER BY on Vendor_Name is added when
            ' the adapter is built.
            ReadData = "SELECT " & selectclause & "    FROM dm_vendortable    Where ClientId='" & ClientID_Module & "'   "

            Try
                con.Open()
                If con.State = ConnectionState.Open Then

                    con.ChangeDatabase(db)
                    adp1 = New MySqlDataAdapter(ReadData & OrderBY, con)

                    adp1.Fill(dt)

                    ALLView.Vend_DataGridView.DataSource = dt

                End If
            Catch ex As Exception

                MsgBox(ex.Message)

            End Try


            con.Close()


        ElseIf DBforAllNo = 10 Then

            Dim con1 As SqlConnection = New SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName_Module & "; User ID=" & _user & "; Password=" & _pass & ";")

            Dim selectclause = " * "

            ' As in the customer routine, this branch adds no ORDER BY, so the server decides the
            ' row order.
            Dim ReadData As String = "SELECT " & selectclause & "    FROM dm_vendortable    Where ClientId='" & ClientID_Module & "'   "

            '' ============================================ To read The all the data of DataGridView 
            Try

                ' Fill opens con1 itself because it starts closed, and closes it again afterward.
                ' The Close below runs only after a successful fill, and the connection ends up
                ' closed either way.
                Dim adp As SqlDataAdapter = New SqlDataAdapter(ReadData, con1)
                Dim dt As New DataTable
                adp.Fill(dt)
                ALLView.Vend_DataGridView.DataSource = dt
                con1.Close()
            Catch ex As Exception
                MessageBox.Show("My Database Connection Problem" & vbNewLine & ex.Message)
            End Try

            '' ============================================ To read The all the data of DataGridView 



        End If

        ALLView.Vend_DB_ListBox.Items.Clear()
        ALLView.Vend_Code_ListBox.Items.Clear()
        '' ==================== for Mapping = Vendor detail 
        Vendor_table = New DataTable("Table")

        ' Vendor_table receives the grid's bound table, or Nothing when no DataTable is bound.
        Vendor_table = TryCast(ALLView.Vend_DataGridView.DataSource, DataTable)
        '' ==================== for Mapping = Vendor detail 

        For i = 0 To ALLView.Vend_DataGridView.ColumnCount - 1

            ALLView.Vend_DB_ListBox.Items.Add(ALLView.Vend_DataGridView.Columns(i).Name)

        Next
        '' ==================== for Mapping Vend Code     
        For i1 = 0 To ALLView.Vend_DataGridView.RowCount - 2
            ' Uses the same RowCount - 2 bound as the customer loop, so the last grid row is
            ' skipped. The vendor result must contain an ID column, or this lookup throws.
            ALLView.Vend_Code_ListBox.Items.Add(ALLView.Vend_DataGridView.Rows(i1).Cells("ID").Value)
        Next
        '' ==================== for Mapping Vend Code     

    End Sub

    '' ============================== To Fill The Product DB 
    Public Sub FillRefresh_ProductDG() '  ============= Practices 
        ' Loads the client's dm_itemtable rows into Item_DataGridView, ordered by ItemName on both
        ' back ends. It stores the table in Product_table and lists every ItemCode in
        ' ListItemCode. Unlike the customer and vendor routines, it builds no column-name list.
        If DBforAllNo = 0 Then
            '' ==================================================  My01 Connection string for MySQL =========================================================================================================================================================================
            con = New MySqlConnection(ConValue)
            '' ==================================================  My01 Connection string for MySQL =========================================================================================================================================================================

            Dim cn As OleDbConnection
            Dim adp1 As MySqlDataAdapter
            Dim dt As DataTable
            cn = Nothing
            adp1 = New MySqlDataAdapter
            dt = New DataTable
            Dim db As String
            db = Module1.DataBaseName_Module


            Dim dm_customertable = "dm_customertabler"
            Dim Head = "Select * from "
            Dim ReadData As String

            Dim w_cluase = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'"

            Dim OrderBY As String = " order by ItemName Asc "
            Dim selectclause = " * "

            ' ClientId is again the only filter, and ItemName ordering is added when the adapter
            ' is built.
            ReadData = "SELECT " & selectclause & "    FROM dm_itemtable    Where ClientId='" & ClientID_Module & "'   "

            Try
                con.Open()
                If con.State = ConnectionState.Open Then

                    con.ChangeDatabase(db)
                    adp1 = New MySqlDataAdapter(ReadData & OrderBY, con)

                    adp1.Fill(dt)

                    ALLView.Item_DataGridView.DataSource = dt

                End If
            Catch ex As Exception

                MsgBox(ex.Message)

            End Try


            con.Close()


        ElseIf DBforAllNo = 10 Then

            Dim con1 As SqlConnection = New SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName_Module & "; User ID=" & _user & "; Password=" & _pass & ";")

            Dim selectclause = " * "

            Dim OrderBY As String = " order by ItemName Asc "
            Dim ReadData As String = "SELECT " & selectclause & "    FROM dm_itemtable    Where ClientId='" & ClientID_Module & "'   "

            '' ============================================ To read The all the data of DataGridView 
            Try

                ' Here the ORDER BY is joined to the query, so SQL Server results come back in the
                ' same ItemName order as the MySQL branch.
                Dim adp As SqlDataAdapter = New SqlDataAdapter(ReadData & OrderBY, con1)
                Dim dt As New DataTable
                adp.Fill(dt)
                ALLView.Item_DataGridView.DataSource = dt
                con1.Close()
            Catch ex As Exception
                MessageBox.Show("My Database Connection Problem" & vbNewLine & ex.Message)
            End Try

            '' ============================================ To read The all the data of DataGridView 



        End If

        '' ==================== for Mapping = Product detail 
        Product_table = New DataTable("Table")
        '' ==================== for Mapping = Product detail 
        '' =============================================== Fill DT 
        Dim ffDT As New DataTable
        ffDT = TryCast(ALLView.Item_DataGridView.DataSource, DataTable)

        ' Product_table is Nothing when the grid has no DataTable bound, for instance when the
        ' first load failed.
        Product_table = TryCast(ALLView.Item_DataGridView.DataSource, DataTable)
        ALLView.ListItemCode.Items.Clear()
        ' The list is cleared on the line above and then refilled, skipping the last grid row as
        ' in the other loops. The result must have an ItemCode column, or the lookup throws.
        For I = 0 To ALLView.Item_DataGridView.RowCount - 2
            ALLView.ListItemCode.Items.Add(ALLView.Item_DataGridView.Rows(I).Cells("ItemCode").Value)
        Next

        '' =============================================== Fill DT 

    End Sub
    ''' <summary>
    ''' Lists the columns of the table named by emd_transaction_main_Module in Tran_Main_Col_DG. It
    ''' uses the same two schema queries as Fill_Vend_FType, but takes the table name from a module
    ''' field instead of a literal.
    ''' </summary>
    Public Sub Fill_Tran_Main_Col()
        If DBforAllNo = 0 Then
            '' ==================================================  My01 Connection string for MySQL =========================================================================================================================================================================
            con = New MySqlConnection(ConValue)
            '' ==================================================  My01 Connection string for MySQL =========================================================================================================================================================================

            Dim cn As OleDbConnection
            Dim adp1 As MySqlDataAdapter
            Dim dt As DataTable
            cn = Nothing
            adp1 = New MySqlDataAdapter
            dt = New DataTable
            Dim db As String
            db = Module1.DataBaseName_Module

            Dim dm_customertable = emd_transaction_main_Module
            Dim ReadData As String

            ' The name is joined straight into SHOW COLUMNS, so it must name a table in
            ' DataBaseName_Module. Otherwise MySQL raises an error, the Catch shows it, and the
            ' grid keeps its previous source.
            ReadData = "SHOW COLUMNS FROM " & dm_customertable

            Try
                con.Open()
                If con.State = ConnectionState.Open Then

                    con.ChangeDatabase(db)
                    adp1 = New MySqlDataAdapter(ReadData, con)

                    adp1.Fill(dt)

                    ALLView.Tran_Main_Col_DG.DataSource = dt

                Else

                End If
            Catch ex As Exception

                MsgBox(ex.Message)

            End Try


            con.Close()

        ElseIf DBforAllNo = 10 Then
            Dim CN As SqlConnection = New SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName_Module & "; User ID=" & _user & "; Password=" & _pass & ";")
            Dim table As String = emd_transaction_main_Module
            Try
                Dim SDA5 As SqlDataAdapter = New SqlDataAdapter("SELECT c.name AS 'Field', t.name + '(' + cast(c.max_length as varchar(50)) + ')' As 'Type', case  WHEN  c.is_nullable = 0 then 'not null' else 'null' END AS 'Constraint'   FROM sys.columns c   JOIN sys.types t  ON c.user_type_id = t.user_type_id WHERE c.object_id    = Object_id(@table)", CN)
                ' The table name is passed as the @table parameter. If(table, "") turns a Nothing
                ' name into an empty string so the parameter still carries a value, and
                ' Object_id('') gives NULL, which leaves the grid bound to an empty table.
                SDA5.SelectCommand.Parameters.AddWithValue("@table", If(table, ""))
                Dim DT5 As New DataTable
                SDA5.Fill(DT5)

                ALLView.Tran_Main_Col_DG.DataSource = DT5
                CN.Close()
            Catch ex As Exception
                MessageBox.Show("My Database Connection Problem" & vbNewLine & ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Lists the columns of the table named by emd_transaction_items_Module and binds them to
    ''' Tran_Item_Col_DG. The flow matches Fill_Tran_Main_Col on both back ends.
    ''' </summary>
    Public Sub Fill_Tran_Item_Col()
        If DBforAllNo = 0 Then
            '' ==================================================  My01 Connection string for MySQL =========================================================================================================================================================================
            con = New MySqlConnection(ConValue)
            '' ==================================================  My01 Connection string for MySQL =========================================================================================================================================================================

            Dim cn As OleDbConnection
            Dim adp1 As MySqlDataAdapter
            Dim dt As DataTable
            cn = Nothing
            adp1 = New MySqlDataAdapter
            dt = New DataTable
            Dim db As String
            db = Module1.DataBaseName_Module

            ' This table name also comes from a module field, so it must already be set when this
            ' routine is called.
            Dim dm_customertable = emd_transaction_items_Module
            Dim ReadData As String

            ReadData = "SHOW COLUMNS FROM " & dm_customertable

            Try
                con.Open()
                If con.State = ConnectionState.Open Then

                    con.ChangeDatabase(db)
                    adp1 = New MySqlDataAdapter(ReadData, con)

                    adp1.Fill(dt)

                    ALLView.Tran_Item_Col_DG.DataSource = dt

                Else

                End If
            Catch ex As Exception

                MsgBox(ex.Message)

            End Try


            con.Close()

        ElseIf DBforAllNo = 10 Then
            Dim CN As SqlConnection = New SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName_Module & "; User ID=" & _user & "; Password=" & _pass & ";")
            Dim table As String = emd_transaction_items_Module
            Try
                Dim SDA5 As SqlDataAdapter = New SqlDataAdapter("SELECT c.name AS 'Field', t.name + '(' + cast(c.max_length as varchar(50)) + ')' As 'Type', case  WHEN  c.is_nullable = 0 then 'not null' else 'null' END AS 'Constraint'   FROM sys.columns c   JOIN sys.types t  ON c.user_type_id = t.user_type_id WHERE c.object_id    = Object_id(@table)", CN)
                SDA5.SelectCommand.Parameters.AddWithValue("@table", If(table, ""))
                Dim DT5 As New DataTable
                SDA5.Fill(DT5)

                ALLView.Tran_Item_Col_DG.DataSource = DT5
                CN.Close()
            Catch ex As Exception
                MessageBox.Show("My Database Connection Problem" & vbNewLine & ex.Message)
            End Try
        End If
    End Sub

#End Region
    '' ============================== To Fill Table for HSN Master
    Public Sub FillRefresh_HSN() '  ============= Practices 
        ' Loads the client's HSN tax-setup rows from dm_setting01 into HSN_DataGridViewPP. The
        ' table name is padded with spaces so the FROM clause stays well formed when the pieces
        ' are joined. No list or module table is built from this grid.
        Dim Table_Name As String = " dm_setting01 "
        If DBforAllNo = 0 Then
            '' ==================================================  My01 Connection string for MySQL =========================================================================================================================================================================
            con = New MySqlConnection(ConValue)
            '' ==================================================  My01 Connection string for MySQL =========================================================================================================================================================================
            Dim cn As OleDbConnection
            Dim adp1 As MySqlDataAdapter
            Dim dt As DataTable
            cn = Nothing
            adp1 = New MySqlDataAdapter
            dt = New DataTable
            Dim db As String
            db = Module1.DataBaseName_Module

            Dim Head = "Select * from "
            Dim ReadData As String

            ' OrderBY holds only spaces, so adding it to the query leaves the rows unordered.
            Dim OrderBY As String = "  "
            Dim selectclause = " * "
            ' The key joins a fixed prefix to the client ID, so client C01 gives
            ' HSN_Item_Setup|-|Master-Tax|-|C01. Each client's HSN setup therefore sits in the
            ' shared settings table under its own key.
            Dim UniqKey = "HSN_Item_Setup|-|Master-Tax|-|" & ClientID_Module
            ReadData = " SELECT " & selectclause & "    FROM " & Table_Name & "   Where Uniquekey='" & UniqKey & "'"

            Try
                con.Open()
                If con.State = ConnectionState.Open Then

                    con.ChangeDatabase(db)
                    adp1 = New MySqlDataAdapter(ReadData & OrderBY, con)

                    adp1.Fill(dt)

                    ALLView.HSN_DataGridViewPP.DataSource = dt

                End If
            Catch ex As Exception

                MsgBox(ex.Message)

            End Try


            con.Close()


        ElseIf DBforAllNo = 10 Then

            Dim con1 As SqlConnection = New SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName_Module & "; User ID=" & _user & "; Password=" & _pass & ";")

            Dim selectclause = " * "
            Dim UniqKey = "HSN_Item_Setup|-|Master-Tax|-|" & ClientID_Module
            Dim ReadData As String = " SELECT " & selectclause & "    FROM " & Table_Name & "   Where Uniquekey='" & UniqKey & "' "
            '' ============================================ To read The all the data of DataGridView 
            Try

                ' Fill opens and closes con1 itself, and the Close below only runs after a
                ' successful fill.
                Dim adp As SqlDataAdapter = New SqlDataAdapter(ReadData, con1)
                Dim dt As New DataTable
                adp.Fill(dt)
                ALLView.HSN_DataGridViewPP.DataSource = dt
                con1.Close()
            Catch ex As Exception
                MessageBox.Show("My Database Connection Problem" & vbNewLine & ex.Message)
            End Try

            '' ============================================ To read The all the data of DataGridView 



        End If

    End Sub
    ''' <summary>
    ''' Loads the current client's and company's machines from md_manufacturer_machine into
    ''' Machine_DG, sorted by Machine_Description. It then lists their Machine_id values in
    ''' Machine_ListBox.
    ''' </summary>
    Public Sub Fill_Machine_Name()
        Dim Table_Name As String = " md_manufacturer_machine "
        If DBforAllNo = 0 Then
            '' ==================================================  My01 Connection string for MySQL =========================================================================================================================================================================
            con = New MySqlConnection(ConValue)
            '' ==================================================  My01 Connection string for MySQL =========================================================================================================================================================================
            Dim cn As OleDbConnection
            Dim adp1 As MySqlDataAdapter
            Dim dt As DataTable
            cn = Nothing
            adp1 = New MySqlDataAdapter
            dt = New DataTable
            Dim db As String
            db = Module1.DataBaseName_Module

            Dim Head = "Select * from "
            Dim ReadData As String

            Dim OrderBY As String = " order by Machine_Description  "
            Dim selectclause = " * "

            ' ClientID and Companyid are both compared as quoted text, so the query matches only
            ' rows that have both values.
            ReadData = " SELECT " & selectclause & "    FROM " & Table_Name & "   Where ClientID='" & ClientID_Module & "' and Companyid= '" & CompanyID_Module & "'"

            Try
                con.Open()
                If con.State = ConnectionState.Open Then

                    con.ChangeDatabase(db)
                    adp1 = New MySqlDataAdapter(ReadData & OrderBY, con)

                    adp1.Fill(dt)

                    ALLView.Machine_DG.DataSource = dt

                End If
            Catch ex As Exception

                MsgBox(ex.Message)

            End Try


            con.Close()


        ElseIf DBforAllNo = 10 Then

            Dim con1 As SqlConnection = New SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName_Module & "; User ID=" & _user & "; Password=" & _pass & ";")

            Dim selectclause = " * "

            Dim OrderBY As String = " order by Machine_Description  "
            ' The ORDER BY is built into ReadData here, so both back ends sort machines the same
            ' way.
            Dim ReadData As String = " SELECT " & selectclause & "    FROM " & Table_Name & "   Where ClientID='" & ClientID_Module & "' and Companyid= '" & CompanyID_Module & "' " & OrderBY

            '' ============================================ To read The all the data of DataGridView 
            Try
                ' Fill opens and closes con1 on its own. An error leaves Machine_DG bound to its
                ' previous table, and the list below is then rebuilt from that table.
                Dim SDA5 As SqlDataAdapter = New SqlDataAdapter(ReadData, con1)
                Dim DT5 As New DataTable
                SDA5.Fill(DT5)

                ALLView.Machine_DG.DataSource = DT5
                con1.Close()
            Catch ex As Exception
                MessageBox.Show("My Database Connection Problem" & vbNewLine & ex.Message)
            End Try

            '' ============================================ To read The all the data of DataGridView 



        End If

        ' Only the ID list is rebuilt. Unlike the customer and vendor routines, no column-name
        ' list is filled here.
        ALLView.Machine_ListBox.Items.Clear()

        ' Rows.Count - 2 leaves out the last grid row, so with 3 machines plus the new-row entry,
        ' i1 runs from 0 to 2. With an empty grid the loop does not run. A Machine_id column must
        ' be present in the result.
        For i1 = 0 To ALLView.Machine_DG.Rows.Count - 2
            ALLView.Machine_ListBox.Items.Add(ALLView.Machine_DG.Rows.Item(i1).Cells("Machine_id").Value)

        Next
    End Sub
End Module
