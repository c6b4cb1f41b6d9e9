Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Text.RegularExpressions
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.Environment
Imports QRCoder
Imports EwayBill
Imports EwayBill.Document
Imports EwayBill.Ewb
Imports EwayBill.Json
Imports System.Data.SqlClient
Imports Newtonsoft.Json

Partial Module Module1

#Region "DataBase_Connection_Module"

  ''' <summary>
  ''' Loads the company's settings row set for the current company and client, then copies the
  ''' fields of the row tagged as the main company information into module-wide globals and the main
  ''' form's caption and labels. Globals keep their previous values when no row matches.
  ''' </summary>
  Public Sub Show_Company_Information()

    Dim SQLQuery As String
    Dim DBName As String
    Dim TableName As String
    Dim WhereString As String

    Dim FStr01 As String
    Dim FStr02 As String
    Dim FStr03 As String
    Dim FStr04 As String
    Dim FStr05 As String
    Dim FStr06 As String
    Dim FStr07 As String
    Dim FStr08 As String
    Dim FStr09 As String
    Dim FStr10 As String
    Dim FStr11 As String
    Dim FStr12 As String
    Dim FStr13 As String
    Dim FStr14 As String
    Dim FStr15 As String
    Dim FStr16 As String
    Dim FStr17 As String
    Dim FStr18 As String
    Dim FStr19 As String
    Dim FStr20 As String
    Dim FStr21 As String
    Dim FStr22 As String
    Dim FStr23 As String
    Dim FStr24 As String
    Dim FStr25 As String
    Dim FStr26 As String
    Dim FStr27 As String
    Dim FStr28 As String
    Dim FStr29 As String
    Dim FStr30 As String
    Dim SLNo1 As String
    Dim SLNo2 As String
        Dim FstrText As String
        Dim TransactionFstr As String
        Dim Int01 As Integer
        Dim Int02 As Integer
        Dim Int03 As Integer
        Dim Int04 As Integer
        Dim Int05 As Integer
        Dim Dec01 As Integer
        Dim Dec02 As Integer
        Dim Dec03 As Integer
        Dim Dec04 As Integer
        Dim Dec05 As Integer


        Dim RowNos As Integer

        RowNos = 0
    DBName = DataBaseName_Module
    TableName = "invdm_setting01"
    ' The filter string built here is overwritten a few lines down, so company and year filtering
    ' rests only on the unique key.
    WhereString = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'"
    SQLQuery = " "

    SQLQuery = " * "
    Dim UNIQUEKEY As String
    ' The key joins a fixed prefix, the company ID and the client ID with "|-|" separators. For
    ' company 5 and client 12 it is "Company_Information|-|5|-|12", so one key covers every
    ' financial year.
    UNIQUEKEY = "Company_Information" & "|-|" & CompanyID_Module & "|-|" & ClientID_Module
    WhereString = "SELECT " & SQLQuery & "    FROM " & TableName & "   Where Uniquekey='" & UNIQUEKEY & "'"
    Execute_Querry_With_Error(DataBaseName_Module, WhereString, 1)

    ' The grid is bound to ALLDG_01_table after the query call, and the loop below reads its
    ' values from the grid rather than from the table directly.
    ALLView.CompanyInfo_DG.DataSource = ALLDG_01_table

        Dim FENAME As String
        FENAME = ""
        FStr01 = ""
        FStr02 = ""
        FStr03 = ""
        FStr04 = ""
        FStr05 = ""
        FStr06 = ""
        FStr07 = ""
        FStr08 = ""
        FStr09 = ""
        FStr10 = ""
        FStr11 = ""
        FStr12 = ""
        FStr13 = ""
        FStr14 = ""
        FStr15 = ""
        FStr16 = ""
        FStr17 = ""
        FStr18 = ""
        FStr19 = ""
        FStr20 = ""
        FStr21 = ""
        FStr22 = ""
        FStr23 = ""
        FStr24 = ""
        FStr25 = ""
        FStr26 = ""
        FStr27 = ""
        FStr28 = ""
        FStr29 = ""
        FStr30 = ""

        SLNo1 = ""
        SLNo2 = ""
        FstrText = ""
        TransactionFstr = ""
        Int01 = 0
        Int02 = 0
        Int03 = 0
        Int04 = 0
        Int05 = 0
        Dec01 = 0
        Dec02 = 0
        Dec03 = 0
        Dec04 = 0
        Dec05 = 0


        With ALLView.CompanyInfo_DG
            ' The loop stops one row before Rows.Count, which leaves out the grid's final row.
            ' That row is the blank new-row entry when the grid lets users add rows.
            ' MainCloseModule is set to 1 on each pass, so it ends at 1 only if at least one row
            ' was read.
            For I = 0 To .Rows.Count - 2
                MainCloseModule = 1

                ' Column names are shifted by one against the variables. FENAME takes column
                ' FStr01, and each variable FStrNN takes column FStr(NN+1), so variable FStr13
                ' holds column FStr14.
                FENAME = .Rows(I).Cells("FStr01").Value
                FStr01 = .Rows(I).Cells("FStr02").Value
                FStr02 = .Rows(I).Cells("FStr03").Value
                FStr03 = .Rows(I).Cells("FStr04").Value
                FStr04 = .Rows(I).Cells("FStr05").Value
                FStr05 = .Rows(I).Cells("FStr06").Value
                FStr06 = .Rows(I).Cells("FStr07").Value
                FStr07 = .Rows(I).Cells("FStr08").Value
                FStr08 = .Rows(I).Cells("FStr09").Value
                FStr09 = .Rows(I).Cells("FStr10").Value
                FStr10 = .Rows(I).Cells("FStr11").Value
                FStr11 = .Rows(I).Cells("FStr12").Value
                FStr12 = .Rows(I).Cells("FStr13").Value
                FStr13 = .Rows(I).Cells("FStr14").Value
                FStr14 = .Rows(I).Cells("FStr15").Value
                FStr15 = .Rows(I).Cells("FStr16").Value
                FStr16 = .Rows(I).Cells("FStr17").Value
                FStr17 = .Rows(I).Cells("FStr18").Value
                FStr18 = .Rows(I).Cells("FStr19").Value
                FStr19 = .Rows(I).Cells("FStr20").Value
                FStr20 = .Rows(I).Cells("FStr21").Value
                FStr21 = .Rows(I).Cells("FStr22").Value
                FStr22 = .Rows(I).Cells("FStr23").Value
                FStr23 = .Rows(I).Cells("FStr24").Value
                FStr24 = .Rows(I).Cells("FStr25").Value
                FStr25 = .Rows(I).Cells("FStr26").Value
                FStr26 = .Rows(I).Cells("FStr27").Value
                FStr27 = .Rows(I).Cells("FStr28").Value
                FStr28 = .Rows(I).Cells("FStr29").Value
                FStr29 = .Rows(I).Cells("FStr30").Value

                SLNo1 = .Rows(I).Cells("SLNo1").Value
                SLNo2 = .Rows(I).Cells("SLNo2").Value
                FstrText = .Rows(I).Cells("FStrText").Value
                TransactionFstr = .Rows(I).Cells("Transaction_FStr").Value
                ' Val turns blank or non-numeric cells into 0 instead of raising an error.
                Int01 = Val(.Rows(I).Cells("Int01").Value)
                Int02 = Val(.Rows(I).Cells("Int02").Value)
                Int03 = Val(.Rows(I).Cells("Int03").Value)
                Int04 = Val(.Rows(I).Cells("Int04").Value)
                Int05 = Val(.Rows(I).Cells("Int05").Value)
                Dec01 = Val(.Rows(I).Cells("Dec01").Value)
                Dec02 = Val(.Rows(I).Cells("Dec02").Value)
                Dec03 = Val(.Rows(I).Cells("Dec03").Value)
                Dec04 = Val(.Rows(I).Cells("Dec04").Value)
                Dec05 = Val(.Rows(I).Cells("Dec05").Value)
                ' StrComp returns 0 only on an exact match, and the lowercase "i" in the tag has
                ' to match the stored row tag. If several rows carry the tag, the last one read
                ' sets the globals.
                If StrComp("Company_information_Main", FENAME) = 0 Then
                    CompanyName_Module = FStr01
                    CompanyNameAdd1_Module = FStr02
                    CompanyAddressGSTNO_Module = FStr03
                    CompanyAddressLine1_Module = FStr04
                    CompanyAddressLine2_Module = FStr05
                    CompanyAddressLine3_Module = FStr06
                    CompanyPhoneNo_Module = FStr07
                    CompanyLocality_Module = FStr08
                    CompanyEmailID_Module = FStr09
                    CompanyPinCode_Module = FStr10
                    CompanyLegalName_Module = FStr11
                    ' Variable FStr12, which holds column FStr13, is skipped, so the state comes
                    ' from column FStr14.
                    CompanyState_Module = FStr13
                    CompanyFromStateCode_Module = FStr14
                    CompanyCountryCode_Module = FStr15
                    Company_Bank_Details_Module = FStr16
                    Company_Bank_Account_Number_Module = FStr17
                    Company_Bank_Branch_IFSC_Module = FStr18
                    Company_Type_of_Accounts_Module = FStr19
                    CompanyStateTB_Module = CompanyState_Module
                    ' The branch flag comes from column FStr21 through Val, so an empty cell gives
                    ' 0.
                    CompanyhasBranch = Val(FStr20)
                End If

            Next

        End With
        Form1.Text = _SoftwareName & " | " & Financial_Year_Module & " | " & CompanyName_Module
        ' The labels change only when the value is longer than three characters. Otherwise they
        ' keep whatever text they already had, while the caption above always takes the new name.
        If Len(CompanyName_Module) > 3 Then
            Form1.CompanyName_LB.Text = CompanyName_Module
        End If
        If Len(CompanyNameAdd1_Module) > 3 Then
            Form1.AddressLine_LB.Text = CompanyNameAdd1_Module
        End If


    End Sub

    ''' <summary>
    ''' Switches the global financial year to the value typed on the main form and then closes every
    ''' other open form. Those forms would otherwise keep showing data from the previous year.
    ''' </summary>
    Public Sub ChangeFinancial_Year()
        Dim i As Integer
        Dim ij As Integer
        Dim ijkl As Integer

        ' The year text must be exactly nine characters long. Any other length, or a value equal
        ' to the current year, leaves everything unchanged and shows no message.
        If Len(Form1.De_OT_FinancialYear.Text) <> 9 Then : Exit Sub
        End If
        If StrComp(Financial_Year_Module, Form1.De_OT_FinancialYear.Text) = 0 Then : Exit Sub
        End If
        Form1.FinancialYearforAll.Text = Form1.De_OT_FinancialYear.Text
        Financial_Year_Module = Form1.De_OT_FinancialYear.Text
        Dim openFormCount As Integer = 0
        For Each frm As Form In My.Application.OpenForms
            openFormCount += 1
        Next
        ij = 0

        ' Closing a form while a For Each is walking OpenForms changes that collection, so each
        ' inner pass closes only the first form that is not Form1 and then breaks out. Repeating
        ' this once per form counted at the start is enough, because at most count minus one forms
        ' need closing.
        For ijkl = 0 To openFormCount - 1
            ij = 0

            For Each frm As Form In My.Application.OpenForms
                ' Forms are matched by their Name property, so any other form that shares Form1's
                ' name also stays open.
                If StrComp(frm.Name, Form1.Name) = 0 Then

                Else
                    frm.Close()
                    Exit For
                End If

            Next
        Next

        MessageBox.Show("Financial Year Changed - " & Form1.FinancialYearforAll.Text, "FY Changed")

    End Sub

    ''' <summary>
    ''' Returns an account's running balance for the current company, client and year as text. The
    ''' Dr and Cr totals are summed in SQL, and the result is formatted by whichever side is larger.
    ''' </summary>
    Public Function ToGetBalance(ByVal AccountNoMa As String)
        ToGetBalance = ""
        Dim DrString As Double
        Dim CrString As Double
        Dim DrSum As Double
        Dim CrSum As Double
        Dim TableName As String
        Dim DBName As String
        Dim QuerryString As String
        Dim WhereString As String
        DrSum = 0
        CrSum = 0
        DBName = DataBaseName_Module

        TableName = " md_ledger "
        QuerryString = " "
        WhereString = " "
        WhereString = " GROUP BY Dr_No_CP "
        QuerryString = "*"
        ' The account number passes through Val before it is placed in the query, so "0042"
        ' becomes 42. The year is bound as a parameter and filled in by both database branches.
        QuerryString = "SELECT max(Dr_No) as Dr_No,Dr_No_CP,sum(Amount_Dr) as DrTotal, sum(Amount_Cr) as CrTotal" & "      FROM " & TableName & "   Where Dr_No_CP='" & Val(AccountNoMa) & "' and ClientID='" & ClientID_Module & "' and  CompanyID=" & Val(CompanyID_Module) & " and Financial_Year=@Financial_Year  "
        ' DBforAllNo 0 selects MySQL and 10 selects SQL Server. Any other value runs no query, so
        ' both totals stay at 0 and the result is "0".
        If DBforAllNo = 0 Then
            con = New MySqlConnection(ConValue)
            Dim sdr As MySqlDataReader
            Dim ocon As System.Data.OleDb.OleDbConnection
            Dim oAdp As New MySql.Data.MySqlClient.MySqlDataAdapter
            Dim oDt As New System.Data.DataTable
            Try
                con.Open()
                If con.State = ConnectionState.Open Then
                    con.ChangeDatabase(DBName)
                    WhereString = QuerryString & WhereString

                    cmd = New MySqlCommand(WhereString, con)
                    cmd.Parameters.AddWithValue("@Financial_Year", Financial_Year_Module)
                    sdr = cmd.ExecuteReader()
                    ' Grouping by the single filtered account yields at most one row. If no row
                    ' comes back, both totals keep their default of 0.
                    While sdr.Read()
                        DrString = Val(sdr("DrTotal").ToString)
                        CrString = Val(sdr("CrTotal").ToString)
                    End While
                End If
            Catch myerror As Exception
                ' On a MySQL error a message box is shown and the method continues with the totals
                ' read so far.
                MsgBox(myerror.Message & vbNewLine & "NewNoGet")
            End Try
            con.Close()
        ElseIf DBforAllNo = 10 Then
            Dim sdr As SqlClient.SqlDataReader = Nothing
            Dim Sqlcmd As SqlClient.SqlCommand = Nothing
            Dim ConnectionToSQL As New SqlConnection(("Data Source=" & _host & "; Database=" & DataBaseName_Module & "; User ID=" & _user & "; Password=" & _pass & ";"))

            ' This branch has no Catch, so a SQL Server failure propagates to the caller after
            ' Finally has closed the reader, command and connection.
            Try
            ConnectionToSQL.Open()
            WhereString = QuerryString & WhereString
            Sqlcmd = New SqlCommand(WhereString, ConnectionToSQL)
            Sqlcmd.Parameters.AddWithValue("@Financial_Year", Financial_Year_Module)
            sdr = Sqlcmd.ExecuteReader()
            While sdr.Read()

                DrString = Val(sdr("DrTotal").ToString)
                CrString = Val(sdr("CrTotal").ToString)
            End While
            Finally
            If sdr IsNot Nothing Then sdr.Close()
            If Sqlcmd IsNot Nothing Then Sqlcmd.Dispose()
            ConnectionToSQL.Close()
            End Try
        End If

        ' The "Standard" format adds thousands separators and two decimals. For example, Dr 1500
        ' and Cr 250.5 give "1,249.50 Dr", and equal totals give a plain "0" with no side.
        If DrString > CrString Then
            ToGetBalance = DrString - CrString
            ToGetBalance = Format(DrString - CrString, "Standard") & " Dr"
        ElseIf DrString < CrString Then
            ToGetBalance = Format(CrString - DrString, "Standard") & " Cr"
        ElseIf DrString = CrString Then
            ToGetBalance = "0"
        End If
    End Function

    ''' <summary>
    ''' For MySQL only, lists server threads, collects the ones in the Sleep state into the licence
    ''' form's combo box, and then kills each of them.
    ''' </summary>
    Public Sub KillThreadId_ALL_Module()
        If DBforAllNo = 0 Then
            Dim TableName As String
            TableName = "show processlist;"
            Execute_Querry_With_Error(DataBaseName_Module, TableName, 1)
            EdgeLicence.ID_Thread_Sleep_CB.Items.Clear()
            Dim RowText As String
            Dim RowNo As Integer
            With ALLView.ALLDG_01
                ' The process list is read back from ALLView.ALLDG_01 after the query call, again
                ' leaving out the final grid row.
                For I = 0 To ALLView.ALLDG_01.Rows.Count - 2
                    ' UCase makes the match against "SLEEP" independent of how the server cases
                    ' the Command value.
                    RowText = UCase(.Rows(I).Cells("Command").Value)
                    If StrComp(RowText, "SLEEP") = 0 Then
                        EdgeLicence.ID_Thread_Sleep_CB.Items.Add(.Rows(I).Cells("Id").Value)
                    End If
                Next
            End With
            RowNo = 0
            ' Only IDs that Val parses as positive are killed, so a blank or non-numeric ID is
            ' skipped.
            For I = 0 To EdgeLicence.ID_Thread_Sleep_CB.Items.Count - 1
                RowNo = Val(EdgeLicence.ID_Thread_Sleep_CB.Items(I).ToString())
                If RowNo > 0 Then : Execute_Querry_With_Error(DataBaseName_Module, "Kill " & RowNo & ";", 1)
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Returns 1 when a SELECT of everything from QuerryText succeeds and 0 when it throws. It also
    ''' shows the rows in the licence form's query grid and puts any error text in its error box.
    ''' </summary>
    Public Function Table_Available( _
        ByVal DataBaseName As String, _
        ByVal QuerryText As String) As Integer

        Dim TableName As String
        ' The result starts at 1 and is cleared only inside a Catch. A DBforAllNo value other than
        ' 0 or 10 therefore reports 1 without touching the database.
        Table_Available = 1
        If DBforAllNo = 0 Then
            ' This connection string names no database, so ChangeDatabase has to select one before
            ' the adapter runs. A bad database name throws there and yields 0.
            con = New MySqlConnection("Port=" & _port & ";Server=" & _host & ";User Id=" & _user & ";Password=" & _pass & ";Character Set=utf8;")
            Dim ocon As System.Data.OleDb.OleDbConnection
            Dim oAdp As New MySql.Data.MySqlClient.MySqlDataAdapter
            Dim oDt As New System.Data.DataTable
            ' QuerryText is appended after FROM as given, so it can be a bare table name or a
            ' longer clause. Every row it selects is loaded into memory.
            TableName = " Select * from  " & QuerryText & " "
            Try
                con.Open()
                If con.State = ConnectionState.Open Then
                    con.ChangeDatabase(DataBaseName)
                    oAdp = New MySqlDataAdapter(TableName, con)
                    oAdp.Fill(oDt)
                    EdgeLicence.QueryDataGridView.DataSource = oDt

                End If
            Catch myerror As Exception
                EdgeLicence.ErrorTextbox.Text = myerror.Message
                Table_Available = 0
            End Try
            con.Close()
        ElseIf DBforAllNo = 10 Then
            Try
                SqlConn = New System.Data.SqlClient.SqlConnection("Data Source=" & _host & "; Initial Catalog=" & DataBaseName & "; User ID=" & _user & "; Password=" & _pass & ";")
                Dim oAdp As New System.Data.SqlClient.SqlDataAdapter(" Select * from  " & QuerryText & " ", SqlConn)
                Dim oDt As New System.Data.DataTable
                ' With the connection still closed, Fill opens it and closes it again around the
                ' query.
                oAdp.Fill(oDt)
                EdgeLicence.QueryDataGridView.DataSource = oDt
                SqlConn.Close()
            Catch myerror As Exception
                EdgeLicence.ErrorTextbox.Text = myerror.Message
                Table_Available = 0
            End Try
        End If


    End Function
#End Region

End Module
