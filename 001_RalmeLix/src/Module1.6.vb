' Seeds a client's standard chart of account heads into dm_accountheads and reads account data
' back for the ledger screens, using MySQL when DBforAllNo is 0 and SQL Server when it is 10.
' FillNewDataFromStandardtoMySQL packs a fixed list of heads into an off-screen grid and passes it
' to MaxInsert_Mysql, which turns the grid rows into one multi-row INSERT with values escaped by
' SqlTextLiteral. LoadAccountNoandAccountName fills the shared AccountNo_LB_Module and
' AccountName_LB_Module lists in ACID order. ALL_Account_No_Name_Ref calls it first, then merges
' those heads with the customer and vendor grids on ALLView into one sorted account list.
' GetOpenBalance and Getid_Module each open their own connection for a single lookup.
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient

Partial Module Module1


    'Master Table


    'Transaction Table




    Private Sub FillNewDataFromStandardtoMySQL()


        'ENTRY CHECK MANUALLY

        Dim sqlstrCheck_Text As String = ""
        ' The standard heads are held as two parallel arrays: index J of Array_ID is the ACID of
        ' the name at index J of Array_Account_Head. Both arrays have 101 slots, but only 0 to 92
        ' are filled and inserted, so adding a head means changing both arrays and the loop bound
        ' below together.
        Dim Array_ID(100) As Integer
        Dim Array_Account_Head(100) As String

        ' ACIDs follow a five-digit scheme that the ledger list relies on. A root group ends in
        ' 0000 (10000, 20000, 30000, 40000), a subgroup header ends in 00, and any other number is
        ' a postable account. The string literals convert to Integer on assignment.
        Array_ID(0) = "10000" '1  '' (BALANCE SHEET ,LIABILITIES, # , # , # , # , # )
        Array_ID(1) = "10100" '2  ''(, Sundry Creditor,# , # , # , # , # )
        Array_ID(2) = "10101" '3  ''(, , Sundry Creditor A/c, # , # , # , # )
        Array_ID(3) = "10200" '4  ''(, Bill Payable,# , # , # , # , # )
        Array_ID(4) = "10300" '5  ''(, Outstanding Expenses, # , # , # , # , # )
        Array_ID(5) = "10400" '6  ''(, Mortgage Loan,# , # , # , # , # ) 
        Array_ID(6) = "10500" '7  ''(, Reserve Fund,# , # , # , # , # ) 
        Array_ID(7) = "10600" '8  ''(, Capital ,# , # , # , # , # ) 
        Array_ID(8) = "10601" '9  ''(, , Capital A/c,# , # , # , # ) 
        Array_ID(9) = "11700" '10 ''(, Account For Reserve Charge Tax,# , # , # , # , # ) 
        Array_ID(10) = "11701" '11 ''(, , VAT,# , # , # , # ) 
        Array_ID(11) = "11702" '12 ''(, , CST,# , # , # , # )
        Array_ID(12) = "11703" '13 ''(, , Vat Exemption,# , # , # , # )
        Array_ID(13) = "11704" '14 ''(, , Excise Duty,# , # , # , # )
        Array_ID(14) = "11705" '15 ''(, , ED CESS,# , # , # , # )
        Array_ID(15) = "11706" '16 ''(, , SD ED CESS,# , # , # , # )
        Array_ID(16) = "11707" '17 ''(, , Service Tax,# , # , # , # )
        Array_ID(17) = "20000" '18 ''(, Balance Sheet ,Assets, # , # , # , # )
        Array_ID(18) = "20100" '19 ''(, , Sundry Debtor,# , # , # , # )
        Array_ID(19) = "20101" '20 ''(, , , Sundry Debtor A/c,# , # , # , # )
        Array_ID(20) = "20200" '21 ''(, , Bill Receivable,# , # , # , # )
        Array_ID(21) = "21300" '22 ''(, , Cash, # , # , # , # )
        Array_ID(22) = "21301" '23 ''(, , , PettyCash,# , # , # , # )
        Array_ID(23) = "21303" '24 ''(, , , PettyCash Godwon,# , # , # , # )
        Array_ID(24) = "21400" '25 ''(, , Bank, # , # , # , # )
        Array_ID(25) = "21401" '26 ''(, , , Bank Account,# , # , # , # )
        Array_ID(26) = "21402" '27 ''(, , , , Axis Bank,# , # , # , # )
        Array_ID(27) = "21403" '28  ''(, KVB,# , # , # , # , # ) 
        Array_ID(28) = "21404" '29 ''(, , , Syndicate Bank,# , # , # , # )
        Array_ID(29) = "21500" '30 ''(, , Investment, # , # , # , # )
        Array_ID(30) = "21600" '31 ''(, , Closing Stock, # , # , # , # )
        Array_ID(31) = "21700" '32 ''(, , Prepaid Expenses, # , # , # , # )
        Array_ID(32) = "21800" '33 ''(, , Furniture & Fitting, # , # , # , # )
        Array_ID(33) = "21900" '34 ''(, , Plant & Machinery, # , # , # , # )
        Array_ID(34) = "21901" '35 ''(, ,  Computer A/c, # , # , # , # )
        Array_ID(35) = "22000" '36 ''(, , Land & Building, # , # , # , # )
        Array_ID(36) = "22100" '37 ''(, , Business Premises, # , # , # , # )
        Array_ID(37) = "22200" '38 ''(, , Patents & Trad Mark, # , # , # , # )
        Array_ID(38) = "22300" '39 ''(, , Goodwill, # , # , # , # )
        Array_ID(39) = "22400" '40 ''(, , Other Payment, # , # , # , # )
        Array_ID(40) = "30000" '41 ''(P & L Dr, # , # , # , # , # , # )
        Array_ID(41) = "31100" '42 ''( , Purchase, # , # , # , # , # )
        Array_ID(42) = "31101" '43 ''( , , Puchase A/c, # , # , # , # )
        Array_ID(43) = "31200" '44 ''( , Salary, # , # , # , # , # )
        Array_ID(44) = "31201" '45 ''( , , Salary A/c, # , # , # , # )
        Array_ID(45) = "31300" '46 ''( , Stationeries, # , # , # , # , # )
        Array_ID(46) = "31400" '47 ''( , Postage Expenses, # , # , # , # , # )
        Array_ID(47) = "31500" '49 ''( , Insurance, # , # , # , # , # )
        Array_ID(48) = "31600" '49 ''( , Repairs, # , # , # , # , # )
        Array_ID(49) = "31601" '50 ''( , , Repair A/c, # , # , # , # )
        Array_ID(50) = "31700" '51 ''( , Trading Expenses, # , # , # , # , # )
        Array_ID(51) = "31800" '52 ''( , Office Expenses, # , # , # , # , # )
        Array_ID(52) = "31900" '53 ''( , Interest Paid, # , # , # , # , # )
        Array_ID(53) = "32000" '54 ''( , Bank Charges, # , # , # , # , # )
        Array_ID(54) = "32100" '54 ''( , Sundry Expenses, # , # , # , # , # )
        Array_ID(55) = "32101" '54 ''( , , Puchase Addl_1 Expenses, # , # , # , # )
        Array_ID(56) = "32102" '54 ''( , , Purchase Addl_2 Expenses, # , # , # , # )
        Array_ID(57) = "32103" '54 ''( , , Sales Add_1 Recover Exp , # , # , # , # )
        Array_ID(58) = "32104" '54 ''( , , Sales Add_2 Recover Exp, # , # , # , # )
        Array_ID(59) = "32105" '54 ''( , , Rounded, # , # , # , # )
        Array_ID(60) = "32200" '55 ''( , Commission Paid, # , # , # , # , # )
        Array_ID(61) = "32300" '56 ''( , Advertisement, # , # , # , # , # )
        Array_ID(62) = "32400" '57 ''( , Carriage Outward, # , # , # , # , # )
        Array_ID(63) = "32500" '58 ''( , Travelling Expenses, # , # , # , # , # )
        Array_ID(64) = "32501" '58 ''( , , Petrol Exp v1, # , # , # , # )
        Array_ID(65) = "32600" '59 ''( , Distribution Expenses, # , # , # , # , # )
        Array_ID(66) = "32700" '60 ''( , Repacking Charges , # , # , # , # , # )
        Array_ID(67) = "32800" '61 ''( , Bad Debts, # , # , # , # , # )
        Array_ID(68) = "32900" '62 ''( , Depreciation, # , # , # , # , # )
        Array_ID(69) = "33000" '63 ''( , Rent & Rates, # , # , # , # , # )
        Array_ID(70) = "33100" '63 ''( , , Courier, # , # , # , # )
        Array_ID(71) = "33101" '63 ''( , , , Courier A/c, # , # , # )
        Array_ID(72) = "39900" '64 ''( , Sales Return, # , # , # , # , # )
        Array_ID(73) = "39901" '64 ''( , , Sales Return A/c, # , # , # , # )
        Array_ID(74) = "40000" '65 ''(P & L Cr, # , # , # , # , # , # )
        Array_ID(75) = "41100" '66 ''( , Sales, # , # , # , # , # )
        Array_ID(76) = "41101" '67 ''( , , Sales A/c, # , # , # , # )
        Array_ID(77) = "41200" '68 ''( , Rent Received, # , # , # , # , # )
        Array_ID(78) = "41201" '69 ''( , , Rent Received A/c, # , # , # , # )
        Array_ID(79) = "41300" '70 ''( , Interest Received, # , # , # , # , # )
        Array_ID(80) = "41400" '71 ''( , Discount Received, # , # , # , # , # )
        Array_ID(81) = "41500" '72 ''( , Commission Earned, # , # , # , # , # )
        Array_ID(82) = "41600" '72 ''( , Advance Return, # , # , # , # , # )
        Array_ID(83) = "41601" '72 ''( , Advance Return A/c, # , # , # , # , # )
        Array_ID(84) = "49800" '72 ''( , Service A/c, # , # , # , # , # )
        Array_ID(85) = "49801" '72 ''( , Service Invoice A/c, # , # , # , # , # )
        Array_ID(86) = "49900" '72 ''( , Purchase Return, # , # , # , # , # )

        ' The tax heads take 11708 to 11712. Once sorted by ACID they fall between 10000 and
        ' 20000, so they are listed under the liabilities root, and since they do not end in 00
        ' each becomes a postable account.
        Array_ID(87) = "11708"
        Array_ID(88) = "11709"
        Array_ID(89) = "11710"
        Array_ID(90) = "11711"
        Array_ID(91) = "11712"

        ' 10700 ends in 00, so ALL_Account_No_Name_Ref treats it as a subgroup header and leaves
        ' it out of the account list.
        Array_ID(92) = "10700"

        Array_Account_Head(0) = "Balance Sheet Liabilities"
        Array_Account_Head(1) = "Sundry Creditor"
        Array_Account_Head(2) = "Sundry Creditor A/c"
        Array_Account_Head(3) = "Bill Payable"
        Array_Account_Head(4) = "Outstanding Expenses"
        Array_Account_Head(5) = "Mortgage Loan"
        Array_Account_Head(6) = "Reserve Fund"
        Array_Account_Head(7) = "Capital"
        Array_Account_Head(8) = "Capital A/c"
        Array_Account_Head(9) = "Account For Reserve Charge Tax"
        Array_Account_Head(10) = "VAT"
        Array_Account_Head(11) = "CST"
        Array_Account_Head(12) = "Vat Exemption"
        Array_Account_Head(13) = "Excise Duty"
        Array_Account_Head(14) = "ED CESS"
        Array_Account_Head(15) = "SD ED CESS"
        Array_Account_Head(16) = "Service Tax"
        Array_Account_Head(17) = "Balance Sheet Assets"
        Array_Account_Head(18) = "Sundry Debtor"
        Array_Account_Head(19) = "Sundry Debtor A/c"
        Array_Account_Head(20) = "Bill Receivable"
        Array_Account_Head(21) = "Cash"
        Array_Account_Head(22) = "PettyCash"
        Array_Account_Head(23) = "PettyCash Godwon"
        Array_Account_Head(24) = "Bank"
        Array_Account_Head(25) = "Bank Account"
        Array_Account_Head(26) = "Axis Bank"
        Array_Account_Head(27) = "KVB"
        Array_Account_Head(28) = "Syndicate Bank"
        Array_Account_Head(29) = "Investment"
        Array_Account_Head(30) = "Closing Stock"
        Array_Account_Head(31) = "Prepaid Expenses"
        Array_Account_Head(32) = "Furniture & Fitting"
        Array_Account_Head(33) = "Plant & Machinery"
        Array_Account_Head(34) = "Computer A/c"
        Array_Account_Head(35) = "Land & Building"
        Array_Account_Head(36) = "Business Premises"
        Array_Account_Head(37) = "Patents & Trad Mark"
        Array_Account_Head(38) = "Goodwill"
        Array_Account_Head(39) = "Other Payment"
        Array_Account_Head(40) = "P & L Dr"
        Array_Account_Head(41) = "Purchase"
        Array_Account_Head(42) = "Puchase A/c"
        Array_Account_Head(43) = "Salary"
        Array_Account_Head(44) = "Salary A/c"
        Array_Account_Head(45) = "Stationeries"
        Array_Account_Head(46) = "Postage Expenses"
        Array_Account_Head(47) = "Insurance"
        Array_Account_Head(48) = "Repairs"
        Array_Account_Head(49) = "Repair A/c"
        Array_Account_Head(50) = "Trading Expenses"
        Array_Account_Head(51) = "Office Expenses"
        Array_Account_Head(52) = "Interest Paid"
        Array_Account_Head(53) = "Bank Charges"
        Array_Account_Head(54) = "Sundry Expenses"
        Array_Account_Head(55) = "Puchase Addl_1 Expenses"
        Array_Account_Head(56) = "Purchase Addl_2 Expenses"
        Array_Account_Head(57) = "Sales Add_1 Recover Exp"
        Array_Account_Head(58) = "Sales Add_2 Recover Exp"
        Array_Account_Head(59) = "Rounded"
        Array_Account_Head(60) = "Commission Paid"
        Array_Account_Head(61) = "Advertisement"
        Array_Account_Head(62) = "Carriage Outward"
        Array_Account_Head(63) = "Travelling Expenses"
        Array_Account_Head(64) = "Petrol Exp v1"
        Array_Account_Head(65) = "Distribution Expenses"
        Array_Account_Head(66) = "Repacking Charges"
        Array_Account_Head(67) = "Bad Debts"
        Array_Account_Head(68) = "Depreciation"
        Array_Account_Head(69) = "Rent & Rates"
        Array_Account_Head(70) = "Courier"
        Array_Account_Head(71) = "Courier A/c"
        Array_Account_Head(72) = "Sales Return"
        Array_Account_Head(73) = "Sales Return A/c"
        Array_Account_Head(74) = "P & L Cr"
        Array_Account_Head(75) = "Sales"
        Array_Account_Head(76) = "Sales A/c"
        Array_Account_Head(77) = "Rent Received"
        Array_Account_Head(78) = "Rent Received A/c"
        Array_Account_Head(79) = "Interest Received"
        Array_Account_Head(80) = "Discount Received"
        Array_Account_Head(81) = "Commission Earned"
        Array_Account_Head(82) = "Advance Return"
        Array_Account_Head(83) = "Advance Return A/c"
        Array_Account_Head(84) = "Service A/c"
        Array_Account_Head(85) = "Service Invoice A/c"
        Array_Account_Head(86) = "Purchase Return"

        Array_Account_Head(87) = "CGST"
        Array_Account_Head(88) = "SGST"
        Array_Account_Head(89) = "IGST"
        Array_Account_Head(90) = "Cess"
        Array_Account_Head(91) = "A_Cess"

        Array_Account_Head(92) = "Short Term Loans and Advances"

        'ENTRY CHECK MANUALLY



        ''''''''''FILL DATA VALUE
        Dim DataBaseName As String = DataBaseName_Module


        ' LCase keeps the table name lower-case, the same form in which the read-back query in
        ' this module names it.
        Dim TableName As String = LCase("dm_accountheads")

        ' An unbound grid that is never displayed serves only as the row container MaxInsert_Mysql
        ' expects. Its column names become the INSERT column list, so they must match the
        ' dm_accountheads columns.
        Dim PVT_DataGrid As New DataGridView
        PVT_DataGrid.Columns.Add("ACID", "ACID")
        PVT_DataGrid.Columns.Add("Account_Head", "Account_Head")
        PVT_DataGrid.Columns.Add("ClientID", "ClientID")

        PVT_DataGrid.Rows.Clear()
        ' Rows.Add(1) appends one row at index J, so each pass writes row J. The bound 92 must
        ' equal the last filled array slot.
        For J = 0 To 92
            PVT_DataGrid.Rows.Add(1)
            ' Val turns the ACID into a number, and SqlTextLiteral later writes it back out as
            ' quoted text.
            PVT_DataGrid(0, J).Value = Val(Array_ID(J))
            PVT_DataGrid(1, J).Value = Array_Account_Head(J)
            ' Every row carries ClientID_Module, which is the value LoadAccountNoandAccountName
            ' filters on when reading the heads back.
            PVT_DataGrid(2, J).Value = ClientID_Module

        Next
        ' No check for existing heads is made before the insert, so a second call for the same
        ' client submits the same 93 rows again.
        MaxInsert_Mysql(DataBaseName_Module, TableName, PVT_DataGrid)


    End Sub
    ''' <summary>
    ''' Builds one multi-row INSERT from a grid. The column names, in grid order, form the column
    ''' list, and each data row becomes a parenthesised tuple of quoted, escaped values. For columns
    ''' A, B and rows (1,x),(2,y) the statement is Insert Into t (A,B) Values ('1','x'),('2','y') ;.
    ''' </summary>
    Sub MaxInsert_Mysql(ByVal DataBaseName As String, ByVal TableName As String, ByVal MaxDGV As DataGridView)

        Dim columname As String = ""
        Dim ValueEntry As String = ""


        Dim SqlStr As String

        ' Comma-joins the column names, opening the bracket on the first one. With the closing
        ' bracket added after the loop, columns ACID, Account_Head, ClientID give
        ' (ACID,Account_Head,ClientID).
        For I = 0 To MaxDGV.Columns.Count - 1
            If (I = 0) Then
                columname = "(" & MaxDGV.Columns(I).Name
            Else
                columname = columname & "," & MaxDGV.Columns(I).Name
            End If
        Next
        columname = columname & ")"

        ' Stops at Rows.Count - 2, so the grid's last row (the blank new-row entry an editable
        ' grid keeps at the end) is not inserted. With no data rows, ValueEntry stays empty and
        ' nothing follows Values in the statement.
        For I = 0 To MaxDGV.Rows.Count - 2
            ' The first tuple starts the list and each later one is prefixed with a comma, so the
            ' tuples are separated with no leading or trailing comma.
            If (I = 0) Then

                For J = 0 To MaxDGV.Columns.Count - 1
                    If (J = 0) Then
                        ' Every value, numbers included, is sent as a quoted string literal,
                        ' leaving any conversion to the column type to the database.
                        ValueEntry = "('" & SqlTextLiteral(MaxDGV(J, I).Value)
                    Else
                        ValueEntry = ValueEntry & "','" & SqlTextLiteral(MaxDGV(J, I).Value)

                    End If
                Next
                ValueEntry = ValueEntry & "')"
            Else

                For J = 0 To MaxDGV.Columns.Count - 1
                    If (J = 0) Then
                        ValueEntry = ValueEntry & ",('" & SqlTextLiteral(MaxDGV(J, I).Value)
                    Else
                        ValueEntry = ValueEntry & "','" & SqlTextLiteral(MaxDGV(J, I).Value)

                    End If
                Next
                ValueEntry = ValueEntry & "')"
            End If
        Next


        SqlStr = ""

        ' The whole batch goes as one statement, so its length grows with the row count.
        ' QueryShowErrorMsg runs it against DataBaseName_Module.
        SqlStr = "Insert Into " & TableName & " " & columname & " Values " & ValueEntry & " ;"
        QueryShowErrorMsg(DataBaseName_Module, SqlStr)
    End Sub
    ''' <summary>
    ''' Turns any value into text for use between single quotes. Concatenating with "" gives an
    ''' empty string for Nothing. For MySQL (DBforAllNo 0) the text is escaped through
    ''' MySqlHelper.EscapeString; any other setting doubles each single quote, so it's becomes
    ''' it''s.
    ''' </summary>
    Private Function SqlTextLiteral(ByVal value As Object) As String
        Dim text As String = "" & value
        If (DBforAllNo = 0) Then
            Return MySqlHelper.EscapeString(text)
        End If
        Return text.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Refills the two module list boxes from dm_accountheads for ClientID_Module, ordered by ACID,
    ''' so the same index in both lists gives one head's number and name. ALL_Account_No_Name_Ref
    ''' depends on both that pairing and that order.
    ''' </summary>
    Sub LoadAccountNoandAccountName()
        Dim ViewTitleTable As String = " dm_accountheads "
        Dim ViewTitle As String = "Select * from "
        Dim Condition As String = " Where  clientID='" & ClientID_Module & "'" & " order by ACID"
        Dim WhereCertCLONo As String = " "


        ' The lists are cleared first, so a database setting other than 0 or 10 leaves them empty
        ' rather than holding the previous contents.
        AccountNo_LB_Module.Items.Clear()
        AccountName_LB_Module.Items.Clear()

        If (DBforAllNo = 0) Then
            ' This assigns the module-level con and later cmd, so the call replaces whatever those
            ' shared fields held.
            con = New MySqlConnection(ConValue)
            Dim DaseSourceClass As OleDb.OleDbConnection
            Dim dataAdapter As MySqlDataAdapter = New MySqlDataAdapter
            Dim sTable As DataTable = New DataTable
            Dim DataBase_Name As String = DataBaseName_Module


            ' Any MySQL error is swallowed without a message, and the lists keep only the rows
            ' read before the failure.
            Try
                con.Open()
                ' The connection opened from ConValue is switched to DataBaseName_Module before
                ' the query runs.
                If con.State = ConnectionState.Open Then
                    con.ChangeDatabase(DataBase_Name)
                    Dim reader As MySqlDataReader
                    Dim ViewTitleCertSql As String = ViewTitle & ViewTitleTable & Condition
                    cmd = New MySqlCommand(ViewTitleCertSql, con)

                    reader = cmd.ExecuteReader
                    While (reader.Read = True)
                        AccountNo_LB_Module.Items.Add(reader("ACID").ToString)
                        AccountName_LB_Module.Items.Add(reader("Account_Head").ToString)

                    End While

                End If
            Catch ex As Exception
            End Try
            con.Close()
        ElseIf (DBforAllNo = 10) Then

            ' The SQL Server connection string is built from _host, _user and _pass with the
            ' module database already named, so no database switch follows.
            Dim sqlConn As New SqlConnection("Data Source=" & _host & "; Database=" & DataBaseName_Module & "; User ID=" & _user & "; Password=" & _pass & ";")


            ' The SQL Server branch does not catch errors, so connection or query errors reach the caller.
            Try
            sqlConn.Open()
            Dim sSQL As String
            Dim cmdSQL As SqlCommand
            Dim drSQL As SqlDataReader
            Dim ViewTitleCertSql As String = ViewTitle & ViewTitleTable & Condition


            sSQL = ViewTitleCertSql
            cmdSQL = New SqlCommand(sSQL, sqlConn)
            drSQL = cmdSQL.ExecuteReader


            While (drSQL.Read() = True)
                AccountNo_LB_Module.Items.Add(drSQL("ACID").ToString)
                AccountName_LB_Module.Items.Add(drSQL("Account_Head").ToString)
            End While
            drSQL.Close()
            cmdSQL.Dispose()
            Finally
                ' The Finally closes the connection whether the read succeeds or throws.
                sqlConn.Close()
            End Try


        Else


        End If

    End Sub
    ''' <summary>
    ''' Returns the Amount of the md_ledger row whose Financial_Year is the current year tag
    ''' followed by DiffinOB. It stays 0 when no row matches, and with several rows the last one
    ''' read wins. The return type is Object because none is declared.
    ''' </summary>
    Function GetOpenBalance()
        Dim OpenBalance As Object = 0
        Dim ViewTitleTable As String = " md_ledger "
        Dim ViewTitle As String = "Select * from "
        Dim Condition As String = " Where  Financial_Year=@Financial_Year "
        Dim DataBase_Name As String = DataBaseName_Module

        Dim WhereCertCLONo As String = ""

        If (DBforAllNo = 0) Then
            con = New MySqlConnection(ConValue)
            Dim DaseSourceClass As OleDb.OleDbConnection
            Dim dataAdapter As MySqlDataAdapter = New MySqlDataAdapter
            Dim sTable As DataTable = New DataTable
            Dim Path As String = " "

            Try
                con.Open()
                If con.State = ConnectionState.Open Then
                    con.ChangeDatabase(DataBase_Name)
                    Dim reader As MySqlDataReader
                    Dim ViewTitleCertSql As String = ViewTitle & ViewTitleTable & Condition
                    cmd = New MySqlCommand(ViewTitleCertSql, con)
                    ' The key is built by appending DiffinOB to Financial_Year_Module and is
                    ' passed as a parameter, so if Financial_Year_Module is X, the row searched
                    ' for has Financial_Year XDiffinOB.
                    cmd.Parameters.AddWithValue("@Financial_Year", Financial_Year_Module & "DiffinOB")
                    reader = cmd.ExecuteReader

                    While (reader.Read = True)
                        ' Val reads the leading numeric text and gives 0 for an empty or
                        ' non-numeric Amount.
                        OpenBalance = Val(reader("Amount").ToString)

                    End While


                End If
            Catch ex As Exception
                ' MySQL errors are shown with a Diff OpenBal tag, and the function still returns
                ' the value held so far, normally 0.
                MsgBox(ex.Message & vbNewLine & "Diff OpenBal")
            End Try
            con.Close()
        ElseIf (DBforAllNo = 10) Then

            ' Unlike the MySQL path, this branch has no Try, so any connection or query error
            ' passes to the caller.
            Dim sqlConn As New SqlConnection("Data Source=" & _host & "; Database=" & DataBaseName_Module & "; User ID=" & _user & "; Password=" & _pass & ";")


            sqlConn.Open()
            Dim sSQL As String
            Dim cmdSQL As SqlCommand
            Dim drSQL As SqlDataReader
            Dim ViewTitleCertSql As String = ViewTitle & ViewTitleTable & Condition


            sSQL = ViewTitleCertSql
            cmdSQL = New SqlCommand(sSQL, sqlConn)
            cmdSQL.Parameters.AddWithValue("@Financial_Year", Financial_Year_Module & "DiffinOB")
            drSQL = cmdSQL.ExecuteReader


            While (drSQL.Read() = True)

                OpenBalance = Val(drSQL("Amount").ToString)

            End While
            drSQL.Close()
            cmdSQL.Dispose()
            sqlConn.Close()

        Else

        End If
        Return (OpenBalance)
    End Function
    ''' <summary>
    ''' Rebuilds ALLView's combined account list from three sources: customers as debtors, vendors
    ''' as creditors, and the account heads just reloaded. It then sorts the list by name and
    ''' mirrors it into three parallel list boxes used for lookup.
    ''' </summary>
    Sub ALL_Account_No_Name_Ref()
        LoadAccountNoandAccountName()
        With ALLView
            .ListAccount_DG.Rows.Clear()
            Dim SrNo As Integer = 0
            Dim ID As String = ""
            Dim NAME As String = ""
            Dim ACnoForSales As String = ""
            ' Both the customer and vendor loops stop at Rows.Count - 2, skipping each grid's
            ' blank last row. SrNo tracks the next row index across all three loops, because each
            ' Rows.Add(1) places the new row at that index.
            For i = 0 To ALLView.Cust_DataGridView.Rows.Count - 2
                .ListAccount_DG.Rows.Add(1)
                ID = ALLView.Cust_DataGridView.Rows(i).Cells("ID").Value
                NAME = ALLView.Cust_DataGridView.Rows(i).Cells("Customer_Name").Value
                ' A customer's account number is 201 followed by the ID minus its first character,
                ' so ID C0005 gives 2010005. The raw ID is kept in the second number column.
                .ListAccount_DG.Rows(SrNo).Cells(.Ld_AccountNo.Name).Value = Val("201" & Mid(ID, 2, Len(ID)))
                .ListAccount_DG.Rows(SrNo).Cells(.Ld_AccountNo_2.Name).Value = ID
                .ListAccount_DG.Rows(SrNo).Cells(.Ld_Name.Name).Value = NAME
                .ListAccount_DG.Rows(SrNo).Cells(.Ld_Ledger.Name).Value = "Debtor"
                SrNo = SrNo + 1
            Next

            For i = 0 To ALLView.Vend_DataGridView.Rows.Count - 2
                .ListAccount_DG.Rows.Add(1)
                ID = ALLView.Vend_DataGridView.Rows(i).Cells("ID").Value
                NAME = ALLView.Vend_DataGridView.Rows(i).Cells("Vendor_Name").Value
                ' Vendors follow the same rule with prefix 101, so V0012 gives 1010012, and they
                ' are filed under Creditor.
                .ListAccount_DG.Rows(SrNo).Cells(.Ld_AccountNo.Name).Value = Val("101" & Mid(ID, 2, Len(ID)))
                .ListAccount_DG.Rows(SrNo).Cells(.Ld_AccountNo_2.Name).Value = ID
                .ListAccount_DG.Rows(SrNo).Cells(.Ld_Name.Name).Value = NAME
                .ListAccount_DG.Rows(SrNo).Cells(.Ld_Ledger.Name).Value = "Creditor"
                SrNo = SrNo + 1
            Next

            ' MajorName holds the name of the most recent root head seen. Because
            ' LoadAccountNoandAccountName returns heads in ACID order, each account is labelled
            ' with the root before it, so 10101 Sundry Creditor A/c gets Balance Sheet
            ' Liabilities.
            Dim MajorName As String = ""

            For S = 0 To AccountNo_LB_Module.Items.Count - 1
                If (Val(AccountNo_LB_Module.Items(S).ToString) = 10000) Then
                    MajorName = AccountName_LB_Module.Items(S).ToString
                ElseIf (Val(AccountNo_LB_Module.Items(S).ToString) = 20000) Then
                    MajorName = AccountName_LB_Module.Items(S).ToString
                ElseIf (Val(AccountNo_LB_Module.Items(S).ToString) = 30000) Then
                    MajorName = AccountName_LB_Module.Items(S).ToString
                ElseIf (Val(AccountNo_LB_Module.Items(S).ToString) = 40000) Then
                    MajorName = AccountName_LB_Module.Items(S).ToString
                Else
                    ' Numbers ending in 00, such as 10100 or 21300, are subgroup headers and are
                    ' left out, so only the remaining heads become rows. An account that appears
                    ' before any root gets an empty ledger name.
                    If (Val(AccountNo_LB_Module.Items(S).ToString) Mod 100 = 0) Then
                    Else
                        .ListAccount_DG.Rows.Add(1)
                        .ListAccount_DG.Rows(SrNo).Cells(.Ld_AccountNo.Name).Value = Val(AccountNo_LB_Module.Items(S).ToString)
                        .ListAccount_DG.Rows(SrNo).Cells(.Ld_AccountNo_2.Name).Value = Val(AccountNo_LB_Module.Items(S).ToString)
                        .ListAccount_DG.Rows(SrNo).Cells(.Ld_Name.Name).Value = AccountName_LB_Module.Items(S).ToString
                        .ListAccount_DG.Rows(SrNo).Cells(.Ld_Ledger.Name).Value = MajorName
                        SrNo = SrNo + 1
                    End If

                End If
            Next
            ' Sorting by name reorders the rows, so the list boxes filled next follow alphabetical
            ' order rather than the order in which rows were added.
            .ListAccount_DG.Sort(.ListAccount_DG.Columns(.Ld_Name.Name), System.ComponentModel.ListSortDirection.Ascending)


            .Ld_Ledger_ListBox.Items.Clear()
            .Ld_Ledger2_ListBox.Items.Clear()
            .Ld_LedgerName_ListBox.Items.Clear()

            ' The three list boxes are filled row by row at the same index, skipping the grid's
            ' last row. Names are upper-cased with spaces removed, so Sales A/c is stored as
            ' SALESA/C, which lets typed names match regardless of case or spacing.
            For I = 0 To .ListAccount_DG.Rows.Count - 2
                .Ld_Ledger_ListBox.Items.Add(.ListAccount_DG.Rows(I).Cells(.Ld_AccountNo.Name).Value)
                .Ld_Ledger2_ListBox.Items.Add(.ListAccount_DG.Rows(I).Cells(.Ld_AccountNo_2.Name).Value)
                .Ld_LedgerName_ListBox.Items.Add(UCase(.ListAccount_DG.Rows(I).Cells(.Ld_Name.Name).Value).ToString.Replace(" ", ""))

            Next

        End With
    End Sub
    ''' <summary>
    ''' Returns one more than the largest IDNO in TableName, so a largest IDNO of 41 gives 42, and
    ''' an empty table gives 1. WhereQuerry is appended straight after the table name, so a caller
    ''' passing a filter must include its leading space and WHERE.
    ''' </summary>
    Function Getid_Module(ByVal TableName As String, ByVal WhereQuerry As String) As Integer


        Dim Number As Integer = 1
        Dim CertshowTitlePath As String

        If (DBforAllNo = 0) Then
            con = New MySqlConnection(ConValue)
            Dim DaseSourceClass As OleDb.OleDbConnection
            Dim dataAdapter As MySqlDataAdapter = New MySqlDataAdapter
            Dim sTable As DataTable = New DataTable
            Dim DataBase_Name As String = DataBaseName_Module
            Try
                con.Open()
                If con.State = ConnectionState.Open Then
                    con.ChangeDatabase(DataBase_Name)
                    Dim reader As MySqlDataReader
                    CertshowTitlePath = "    SELECT MAX(IDNO)  FROM " & TableName & WhereQuerry

                    cmd = New MySqlCommand(CertshowTitlePath, con)
                    reader = cmd.ExecuteReader
                    While (reader.Read = True)


                        ' The MySQL reader looks the value up by the column name MySQL gives the
                        ' unaliased expression, MAX(IDNO). A NULL maximum from an empty table
                        ' prints as empty text, Val turns that into 0, and the number becomes 1.
                        Number = Val(reader("MAX(IDNO)").ToString) + 1

                    End While

                End If
            Catch ex As Exception
                ' On a MySQL error the message is shown and Number stays at its starting value of
                ' 1, as it also does for a database setting other than 0 or 10.
                MsgBox("Get ID New No Module " & ex.Message)
            End Try
            con.Close()
        ElseIf (DBforAllNo = 10) Then
            Dim sqlConn As New SqlConnection("Data Source=" & _host & "; Database=" & DataBaseName_Module & "; User ID=" & _user & "; Password=" & _pass & ";")

            Try
            sqlConn.Open()
            Dim sSQL As String
            Dim cmdSQL As SqlCommand
            Dim drSQL As SqlDataReader

            ' The expression is aliased MAX here so the SQL Server reader below can fetch it by
            ' that name.
            CertshowTitlePath = "    SELECT MAX(IDNO) as MAX  FROM " & TableName & WhereQuerry

            sSQL = CertshowTitlePath
            cmdSQL = New SqlCommand(sSQL, sqlConn)
            drSQL = cmdSQL.ExecuteReader

            While (drSQL.Read() = True)
                Number = Val(drSQL("MAX").ToString) + 1

            End While
            drSQL.Close()
            cmdSQL.Dispose()
            Finally
                ' The connection is closed in the Finally whether the read succeeds or throws,
                ' while errors themselves still reach the caller.
                sqlConn.Close()
            End Try

        Else


        End If
        Return Number
    End Function
End Module
