' Opens transaction windows and loads shared data into the ALLView grids. The open routines build
' a form and ask isFormNotOpened_Multi whether a window with the same name and caption already
' exists. They configure and show the new form only when none does, building the caption from
' module-level title, year and company values. Fill_App_Details turns the rows of
' dm_transaction_main in ALLView.ALLDG_01 into Transaction menu items with shortcuts, plus two
' matching list boxes. The database helpers use MySQL when DBforAllNo is 0 and SQL Server when it
' is 10, bind results to ALLView grids and copy the bound table into ALLDG_01_table, so that table
' holds the result of whichever of View_ALLDG_01, Columns_DG_View or Get_Server_Details_Module ran
' last.
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports QRCoder
Imports System.Security.Cryptography
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Partial Module Module1



    ''' <summary>
    ''' Opens a maximized eInvoice window for the transaction named in Transaction_Title_Module. The
    ''' caption serves as the window's identity: if a form with the same name and exact caption is
    ''' open, that one is brought forward instead and the fresh instance is not shown.
    ''' </summary>
    Sub MainSelectShow(ByVal way As Integer)
        eZFmyForm1T = New eInvoice
        If isFormNotOpened_Multi(eZFmyForm1T, "Transaction-" & Transaction_Title_Module & " | " & Financial_Year_Module & " | " & CompanyName_Module) = True Then
            eZFmyForm1T.Text = "Transaction-" & Transaction_Title_Module & " | " & Financial_Year_Module & " | " & CompanyName_Module
            eZFmyForm1T.FormListNo_LB.Text = ListMenuItemSelected
            eZFmyForm1T.Current_Master.Text = "Transaction-" & Transaction_Title_Module
            eZFmyForm1T.BringToFront()
            eZFmyForm1T.WindowState = FormWindowState.Maximized
            ' Only TabPage1 is kept; the other fourteen pages are removed from the control, not
            ' hidden, so code that looks them up through TabPages will not find them.
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage2)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage3)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage4)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage5)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage6)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage7)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage8)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage9)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage10)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage11)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage12)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage13)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage14)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage15)
            eZFmyForm1T.TabControl1.Dock = DockStyle.Fill
            ' Together with SizeMode Fixed, a zero-width, one-pixel-high item size collapses the
            ' tab strip, so the single remaining page looks like plain form content with no
            ' visible tab header.
            eZFmyForm1T.TabControl1.ItemSize = New System.Drawing.Size(0, 1)
            eZFmyForm1T.TabControl1.SizeMode = TabSizeMode.Fixed

            eZFmyForm1T.TabPage1.BackColor = Color.Honeydew
            eZFmyForm1T.TabPage1.Text = Transaction_Title_Module
            eZFmyForm1T.TabControl1.BringToFront()
            eZFmyForm1T.BackColor = Color.Honeydew
            eZFmyForm1T.Show()
        End If
    End Sub
    ''' <summary>
    ''' Stores the title before opening, because MainSelectShow_TO_Open builds the caption and tab
    ''' text from Transaction_Title_Module, so these two lines must stay in this order.
    ''' </summary>
    Sub MenuStripCall_Transaction_Main_OPEN(ByVal StringValue As String, ByVal TRN_NO As Integer)
        Transaction_Title_Module = StringValue
        MainSelectShow_TO_Open(1, TRN_NO)
    End Sub


    ''' <summary>
    ''' Same window setup as MainSelectShow, keyed on the same caption, so a transaction already
    ''' open through either routine is reactivated rather than opened twice.
    ''' </summary>
    Sub MainSelectShow_TO_Open(ByVal way As Integer, ByVal TRN_NO As Integer)
        eZFmyForm1T = New eInvoice
        If isFormNotOpened_Multi(eZFmyForm1T, "Transaction-" & Transaction_Title_Module & " | " & Financial_Year_Module & " | " & CompanyName_Module) = True Then
            eZFmyForm1T.Text = "Transaction-" & Transaction_Title_Module & " | " & Financial_Year_Module & " | " & CompanyName_Module
            eZFmyForm1T.FormListNo_LB.Text = ListMenuItemSelected
            eZFmyForm1T.Current_Master.Text = "Transaction-" & Transaction_Title_Module
            eZFmyForm1T.BringToFront()
            eZFmyForm1T.WindowState = FormWindowState.Maximized
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage2)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage3)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage4)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage5)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage6)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage7)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage8)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage9)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage10)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage11)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage12)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage13)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage14)
            eZFmyForm1T.TabControl1.TabPages.Remove(eZFmyForm1T.TabPage15)
            eZFmyForm1T.TabControl1.Dock = DockStyle.Fill
            eZFmyForm1T.TabControl1.ItemSize = New System.Drawing.Size(0, 1)
            eZFmyForm1T.TabControl1.SizeMode = TabSizeMode.Fixed

            eZFmyForm1T.TabPage1.BackColor = Color.Honeydew
            eZFmyForm1T.TabPage1.Text = Transaction_Title_Module
            eZFmyForm1T.TabControl1.BringToFront()
            eZFmyForm1T.BackColor = Color.Honeydew
            eZFmyForm1T.Show()
        End If
    End Sub
    ''' <summary>
    ''' Builds a Job_First_Form the same way but without the open-window check, so each call shows
    ''' another instance, and the tab strip keeps its default size and docking.
    ''' </summary>
    Private Sub TempMa()

        ZFmyForm1T = New Job_First_Form
        ZFmyForm1T.Text = "Transaction-" & Transaction_Title_Module
        ZFmyForm1T.FormListNo_LB.Text = ListMenuItemSelected
        ZFmyForm1T.Current_Master.Text = "Transaction-" & Transaction_Title_Module
        ZFmyForm1T.BringToFront()
        ZFmyForm1T.WindowState = FormWindowState.Maximized
        ZFmyForm1T.TabControl1.TabPages.Remove(ZFmyForm1T.TabPage2)
        ZFmyForm1T.TabControl1.TabPages.Remove(ZFmyForm1T.TabPage3)
        ZFmyForm1T.TabControl1.TabPages.Remove(ZFmyForm1T.TabPage4)
        ZFmyForm1T.TabControl1.TabPages.Remove(ZFmyForm1T.TabPage5)
        ZFmyForm1T.TabControl1.TabPages.Remove(ZFmyForm1T.TabPage6)
        ZFmyForm1T.TabControl1.TabPages.Remove(ZFmyForm1T.TabPage7)
        ZFmyForm1T.TabControl1.TabPages.Remove(ZFmyForm1T.TabPage8)
        ZFmyForm1T.TabControl1.TabPages.Remove(ZFmyForm1T.TabPage9)
        ZFmyForm1T.TabControl1.TabPages.Remove(ZFmyForm1T.TabPage10)
        ZFmyForm1T.TabControl1.TabPages.Remove(ZFmyForm1T.TabPage11)
        ZFmyForm1T.TabControl1.TabPages.Remove(ZFmyForm1T.TabPage12)
        ZFmyForm1T.TabControl1.TabPages.Remove(ZFmyForm1T.TabPage13)
        ZFmyForm1T.TabControl1.TabPages.Remove(ZFmyForm1T.TabPage14)
        ZFmyForm1T.TabControl1.TabPages.Remove(ZFmyForm1T.TabPage15)
        ZFmyForm1T.TabPage1.BackColor = Color.Honeydew
        ZFmyForm1T.TabPage1.Text = Transaction_Title_Module
        ZFmyForm1T.TabControl1.BringToFront()
        ZFmyForm1T.BackColor = Color.Honeydew
        ZFmyForm1T.Show()
    End Sub
    ''' <summary>
    ''' Rebuilds the Transaction menu from dm_transaction_main for the current client. It returns
    ''' the loop counter, which after a full pass equals the grid's row count minus one. With five
    ''' grid rows the loop runs 0 to 3 and returns 4; with zero or one row the loop body never runs
    ''' and it returns 0. Declared without a type, so the result is an Object.
    ''' </summary>
    Function Fill_App_Details()

        Dim Server_name As String = DataBaseName_Module
        Dim Tbl_Name As String = " dm_transaction_main "
        Dim QSeleCMD As String = " "
        Dim QorderByCMD As String = "  order by IDNo Asc "
        Dim QFields As String = "*"


        ' AND binds tighter than OR, so the filter reads as (client matches and LedgerPosting is
        ' 'LedgerPosting_LB') or (client matches and LedgerPosting is 'Yes'); repeating the client
        ' test in each half keeps other clients' rows from entering through the OR.
        QSeleCMD = "SELECT " & QFields & "  " &
                 "  FROM " & Tbl_Name & " " &
                 "  Where ClientID='" & ClientID_Module & "' and LedgerPosting='LedgerPosting_LB'  or ClientID='" & ClientID_Module & "' and LedgerPosting='Yes' "



        ' The loop below reads ALLView.ALLDG_01, so it relies on this call leaving the query's
        ' rows bound to that grid; the order clause keeps menu items in IDNo order.
        Call Execute_Querry_With_Error(DataBaseName_Module, QSeleCMD & QorderByCMD, 1)

        Dim STR_Title As String = ""
        Dim STR_SCR_Key As String = ""
        Dim I As Integer = 0

        ' All three targets are cleared together and filled in the same loop, so index N in each
        ' list box matches the Nth item in the Transaction menu.
        Form1.TransactionToolStripMenuItem.DropDown.Items.Clear()
        ALLView.Document_Usage_Lbx.Items.Clear()
        ALLView.Transaction_Menu_Lbx.Items.Clear()

        With ALLView.ALLDG_01
            ' Stops at Count - 2, so the grid's last row is never read; a DataGridView that allows
            ' user-added rows keeps a blank new-row line there.
            For I = 0 To .Rows.Count - 2
                ' Title
                STR_Title = .Rows(I).Cells("Title").Value
                ' Every item is wired to the same windowNewMenu_Click handler, with the Title
                ' value as its text.
                windowNewMenu = New ToolStripMenuItem(STR_Title, Nothing, New EventHandler(AddressOf windowNewMenu_Click))
                ' A NULL ShortKey becomes an empty string, which the length check below treats as
                ' no shortcut.
                If IsDBNull(.Rows(I).Cells("ShortKey").Value) = True Then
                    STR_SCR_Key = ""
                Else
                    STR_SCR_Key = .Rows(I).Cells("ShortKey").Value
                End If

                ' ShortCut_KeyScr

                If Len(Trim(STR_SCR_Key)) > 0 Then
                    ' ShortKey text must match one of these spellings exactly, and the first is
                    ' compared case-sensitively with StrComp. Any other non-empty value leaves the
                    ' item without a shortcut: "ControlKey + S" gives Ctrl+S, while "Ctrl + S"
                    ' gives none. "HIDE" instead makes the item invisible and unclickable.
                    If StrComp(STR_SCR_Key, "ControlKey + S", vbBinaryCompare) = 0 Then
                        windowNewMenu.ShortcutKeys = Keys.Control Or Keys.S
                    ElseIf STR_SCR_Key = "ControlKey + D" Then
                        windowNewMenu.ShortcutKeys = Keys.Control Or Keys.D
                    ElseIf STR_SCR_Key = "ControlKey + G" Then
                        windowNewMenu.ShortcutKeys = Keys.Control Or Keys.G
                    ElseIf STR_SCR_Key = "ControlKey + P" Then
                        windowNewMenu.ShortcutKeys = Keys.Control Or Keys.P
                    ElseIf STR_SCR_Key = "ControlKey + E" Then
                        windowNewMenu.ShortcutKeys = Keys.Control Or Keys.E
                    ElseIf STR_SCR_Key = "ControlKey + R" Then
                        windowNewMenu.ShortcutKeys = Keys.Control Or Keys.R

                    ElseIf STR_SCR_Key = "Alt + S" Then
                        windowNewMenu.ShortcutKeys = Keys.S Or Keys.Alt
                    ElseIf STR_SCR_Key = "Alt + D" Then
                        windowNewMenu.ShortcutKeys = Keys.D Or Keys.Alt
                    ElseIf STR_SCR_Key = "Alt + G" Then
                        windowNewMenu.ShortcutKeys = Keys.G Or Keys.Alt
                    ElseIf STR_SCR_Key = "Alt + P" Then
                        windowNewMenu.ShortcutKeys = Keys.P Or Keys.Alt
                    ElseIf STR_SCR_Key = "Alt + E" Then
                        windowNewMenu.ShortcutKeys = Keys.E Or Keys.Alt
                    ElseIf STR_SCR_Key = "Alt + R" Then
                        windowNewMenu.ShortcutKeys = Keys.R Or Keys.Alt

                    ElseIf STR_SCR_Key = "F3" Then
                        windowNewMenu.ShortcutKeys = Keys.F3
                    ElseIf STR_SCR_Key = "F4" Then
                        windowNewMenu.ShortcutKeys = Keys.F4
                    ElseIf STR_SCR_Key = "F5" Then
                        windowNewMenu.ShortcutKeys = Keys.F5
                    ElseIf STR_SCR_Key = "F6" Then
                        windowNewMenu.ShortcutKeys = Keys.F6
                    ElseIf STR_SCR_Key = "F7" Then
                        windowNewMenu.ShortcutKeys = Keys.F7
                    ElseIf STR_SCR_Key = "F8" Then
                        windowNewMenu.ShortcutKeys = Keys.F8
                    ElseIf STR_SCR_Key = "HIDE" Then
                        ' The hidden item is still added to the menu and to both list boxes below,
                        ' so the index alignment between them holds.
                        windowNewMenu.Visible = False
                        windowNewMenu.Enabled = False
                    End If
                End If
                Form1.TransactionToolStripMenuItem.DropDown.Items.Add(windowNewMenu)

                ' DOUC FILES
                ALLView.Document_Usage_Lbx.Items.Add(.Rows(I).Cells("Document").Value)
                ALLView.Transaction_Menu_Lbx.Items.Add(STR_Title)
            Next
        End With

        Return I
    End Function
    ''' <summary>
    ''' Looks for an open form with the same Name as ThisFrm and exactly the same caption
    ''' (case-sensitive). On a match it activates, maximizes and shows that window and returns
    ''' False; otherwise it returns True. ThisFrm is consulted only for its Name, so a caller can
    ''' pass a new, unshown instance, which is not yet in Application.OpenForms.
    ''' </summary>
    Function isFormNotOpened_Multi(ByVal ThisFrm As Form, ByVal TextName As String) As Boolean

        Dim b As Boolean = True
        Dim FC As Form
        For Each FC In Application.OpenForms
            If FC.Name = ThisFrm.Name And StrComp(TextName, FC.Text, vbBinaryCompare) = 0 Then
                FC.Activate()
                FC.BringToFront()
                FC.WindowState = FormWindowState.Maximized
                FC.Show()
                b = False
                Exit For
            End If
        Next

        Return b

    End Function
    ''' <summary>
    ''' Like isFormNotOpened_Multi but matches on form Name alone, so it allows one open window per
    ''' form type whatever its caption.
    ''' </summary>
    Function isFormNotOpened(ByVal ThisFrm As Form) As Boolean

        Dim b As Boolean = True
        Dim FC As Form
        For Each FC In Application.OpenForms
            If FC.Name = ThisFrm.Name Then
                FC.Activate()
                FC.BringToFront()
                FC.WindowState = FormWindowState.Maximized
                FC.Show()
                b = False
                Exit For
            End If
        Next

        Return b

    End Function
    ''' <summary>
    ''' Launches URL in a named browser executable when one is given; if starting it throws, for
    ''' example because the executable cannot be found, it falls back to letting the system open the
    ''' URL. With the default argument that fallback is taken directly. An exception from the
    ''' fallback call is not caught and reaches the caller.
    ''' </summary>
    Sub NavigateWebURL(ByVal URL As String, Optional ByVal browser As String = "default")

        ' url as string, bowser as string 
        ' default by default...
        If StrComp(browser, "default", vbBinaryCompare) <> 0 Then
            Try
                Process.Start(browser, URL)
            Catch ex As Exception
                Process.Start(URL) ' use whatever web browser is cofigured 
            End Try
        Else
            Process.Start(URL)
        End If
    End Sub

    ''' <summary>
    ''' Runs QuerryText against DataBaseName and binds the result to ALLView.ALLDG_01. DBforAllNo
    ''' picks the engine: 0 for MySQL, 10 for SQL Server, and any other value runs nothing. DA_NAME
    ''' is never reassigned, so the return value is its initial value.
    ''' </summary>
    Public Function View_ALLDG_01(ByVal DataBaseName As String, ByVal QuerryText As String) As String
        Dim DA_NAME As String = ""
        If DBforAllNo = 0 Then
            ' The MySQL connection string names no database; ChangeDatabase selects it after the
            ' connection opens.
            con = New MySqlConnection("Port=" & _port & ";Server=" & _host & ";User Id=" & _user & ";Password=" & _pass & ";Character Set=utf8;") 'Connection_DB
            Dim cmd As OleDb.OleDbConnection
            Dim sda As New MySqlDataAdapter
            Dim dbDataSet As New DataTable
            Try
                con.Open()
                If con.State = ConnectionState.Open Then
                    con.ChangeDatabase(DataBaseName)
                    sda = New MySqlDataAdapter("" & QuerryText & "", con)
                    sda.Fill(dbDataSet)
                    ALLView.ALLDG_01.DataSource = dbDataSet
                End If
            Catch ex As Exception
                ' Errors are shown to the user with the failing query text and not rethrown; the
                ' grid then keeps whatever it was bound to before.
                MsgBox(ex.Message & vbNewLine & QuerryText)
            End Try
            con.Close()
        ElseIf DBforAllNo = 10 Then
            Try
                SqlConn = New SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName & "; User ID=" & _user & "; Password=" & _pass & ";")
                Dim ThisSqlDa As New SqlClient.SqlDataAdapter(QuerryText, SqlConn)
                Dim ThisSqlTable As New DataTable
                ' Fill opens and closes the SQL Server connection itself when it is closed, so no
                ' explicit Open is needed.
                ThisSqlDa.Fill(ThisSqlTable)
                ALLView.ALLDG_01.DataSource = ThisSqlTable
                SqlConn.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        ' The new table is replaced on the next line; TryCast gives Nothing if the grid's source
        ' is not a DataTable. After a failed query ALLDG_01_table points at the grid's previous
        ' table, not an empty one.
        ALLDG_01_table = New DataTable("Table")
        ALLDG_01_table = TryCast(ALLView.ALLDG_01.DataSource, DataTable)

        Return DA_NAME
    End Function
    ''' <summary>
    ''' Lists the columns of TableName in ALLView.Coloums_DG and mirrors them into ALLDG_01_table.
    ''' The engines return different column sets: MySQL's SHOW COLUMNS gives Field, Type, Null, Key,
    ''' Default and Extra, while the SQL Server query gives Field, Type and Constraint.
    ''' </summary>
    Public Sub Columns_DG_View(ByVal DataBaseName As String, ByVal TableName As String)
        ' Reset first so that after a failure, or with an unknown DBforAllNo, the shared table is
        ' empty rather than left over from an earlier query.
        ALLDG_01_table = New DataTable("Table")
        If DBforAllNo = 0 Then
            con = New MySqlConnection(ConValue) 'Connection_DB
            Dim cmd As OleDb.OleDbConnection
            Dim sda As New MySqlDataAdapter
            Dim dbDataSet As New DataTable
            ' TableName is joined into the statement text, so it must be a table name MySQL
            ' accepts as written.
            Dim str As String = "SHOW COLUMNS FROM " & TableName
            Try
                con.Open()
                If con.State = ConnectionState.Open Then
                    con.ChangeDatabase(DataBaseName)
                    sda = New MySqlDataAdapter(str, con)
                    sda.Fill(dbDataSet)
                    ALLView.Coloums_DG.DataSource = dbDataSet
                    ALLDG_01_table = TryCast(ALLView.Coloums_DG.DataSource, DataTable)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            con.Close()
        ElseIf DBforAllNo = 10 Then
            Dim ThisSqlConn As New SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName & "; User ID=" & _user & "; Password=" & _pass & ";")
            Try

                ' Type is built from the type name plus max_length, which SQL Server reports in
                ' bytes: an nvarchar(50) column shows as nvarchar(100), and a MAX column shows
                ' (-1). Constraint reads 'not null' when is_nullable is 0, otherwise 'null'.
                Dim ThisSqlDa As New SqlClient.SqlDataAdapter("SELECT c.name AS 'Field', t.name + " &
                 "'(' + cast(c.max_length as varchar(50)) + ')' As 'Type', case  " &
                    "WHEN  c.is_nullable = 0 then 'not null' else 'null' END " &
                    "AS 'Constraint'   FROM sys.columns c   JOIN sys.types t  " &
                    "ON c.user_type_id = t.user_type_id WHERE c.object_id    " &
                    "= Object_id(@TableName)", ThisSqlConn)
                ' A Nothing TableName is sent as an empty string; Object_id then yields NULL, so
                ' the grid gets an empty table instead of an error.
                ThisSqlDa.SelectCommand.Parameters.AddWithValue("@TableName", If(TableName, ""))

                Dim ThisSqlTable As New DataTable
                ThisSqlDa.Fill(ThisSqlTable)
                ALLView.Coloums_DG.DataSource = ThisSqlTable
                ALLDG_01_table = TryCast(ALLView.Coloums_DG.DataSource, DataTable)
                ThisSqlConn.Close()
            Catch ex As Exception
                MessageBox.Show("My Database Connection Problem" & vbNewLine & ex.Message)
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Checks that the configured server answers by asking for its version, binding the answer to
    ''' ALLView.ALLDG_01 and ALLDG_01_table. Returns "Mysql Avail" or "SQL Avail" on success; after
    ''' an exception, or when DBforAllNo is neither 0 nor 10, it returns its initial DA_NAME value.
    ''' </summary>
    Public Function Get_Server_Details_Module()
        Dim DA_NAME As Object = ""
        If DBforAllNo = 0 Then
            con = New MySqlConnection("Port=" & _port & ";Server=" & _host & ";User Id=" & _user & ";Password=" & _pass & ";Character Set=utf8;") 'Connection_DB
            Dim cmd As OleDb.OleDbConnection
            Dim sda As New MySqlDataAdapter
            Dim dbDataSet As New DataTable
            Try
                con.Open()
                If con.State = ConnectionState.Open Then
                    con.ChangeDatabase(DataBaseName_Module)
                    sda = New MySqlDataAdapter(" SELECT VERSION() ", con)
                    sda.Fill(dbDataSet)
                    ALLView.ALLDG_01.DataSource = dbDataSet
                End If
                ' Set inside the Try but after the If, so it is reached whenever Open does not
                ' throw, even if the state check fails.
                DA_NAME = "Mysql Avail"
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            con.Close()
        ElseIf DBforAllNo = 10 Then
            Try
                SqlConn = New SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName_Module & "; User ID=" & _user & "; Password=" & _pass & ";")
                Dim ThisSqlDa As New SqlClient.SqlDataAdapter("Select @@version", SqlConn)
                Dim ThisSqlTable As New DataTable
                ThisSqlDa.Fill(ThisSqlTable)
                ALLView.ALLDG_01.DataSource = ThisSqlTable
                SqlConn.Close()
                ' Reached only after Fill succeeds; a connection or query failure throws from Fill
                ' and skips this line.
                DA_NAME = "SQL Avail"
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        ' Same handoff as View_ALLDG_01: the shared table follows the grid, so after a failure it
        ' still holds the grid's previous result.
        ALLDG_01_table = New DataTable("Table")
        ALLDG_01_table = TryCast(ALLView.ALLDG_01.DataSource, DataTable)


        Return DA_NAME
    End Function


    ''' <summary>
    ''' Loads the column list of dm_customertable into ALLView.Cust_FType with the same per-engine
    ''' queries as Columns_DG_View, but with a fixed table name and without touching ALLDG_01_table.
    ''' </summary>
    Sub Fill_Cust_FType()
        If DBforAllNo = 0 Then
            con = New MySqlConnection(ConValue) 'Connection_DB
            Dim cmd As OleDb.OleDbConnection
            Dim sda As New MySqlDataAdapter
            Dim dbDataSet As New DataTable
            Dim Server_name As String = DataBaseName_Module
            ' The extra spaces around the name are harmless because it is inserted into SHOW
            ' COLUMNS with whitespace on both sides.
            Dim Tbl_Name As String = " dm_customertable  "
            Dim mystr As String = "SHOW COLUMNS FROM " & Tbl_Name
            Try
                con.Open()
                If con.State = ConnectionState.Open Then
                    con.ChangeDatabase(Server_name)
                    sda = New MySqlDataAdapter(mystr, con)
                    sda.Fill(dbDataSet)
                    ALLView.Cust_FType.DataSource = dbDataSet
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            con.Close()
        ElseIf DBforAllNo = 10 Then
            Dim ThisSqlConn As New SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName_Module & "; User ID=" & _user & "; Password=" & _pass & ";")
            Dim Tbl_Name As String = "dm_customertable"
            Try

                ' Chr(39) wraps the table name in single quotes so Object_id receives it as a
                ' string literal.
                Dim ThisSqlDa As New SqlClient.SqlDataAdapter("SELECT c.name AS 'Field', t.name + " &
                 "'(' + cast(c.max_length as varchar(50)) + ')' As 'Type', case  " &
                    "WHEN  c.is_nullable = 0 then 'not null' else 'null' END " &
                    "AS 'Constraint'   FROM sys.columns c   JOIN sys.types t  " &
                    "ON c.user_type_id = t.user_type_id WHERE c.object_id    " &
                    "= Object_id(" & Chr(39) & Tbl_Name & Chr(39) & ")", ThisSqlConn)

                Dim ThisSqlTable As New DataTable
                ThisSqlDa.Fill(ThisSqlTable)
                ALLView.Cust_FType.DataSource = ThisSqlTable
                ThisSqlConn.Close()
            Catch ex As Exception
                MessageBox.Show("My Database Connection Problem" & vbNewLine & ex.Message)
            End Try
        End If


    End Sub
End Module
