Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports RalmeLix

''' <summary>
''' Set-up the test classes share: a database of a class's own made by Form1's start-up, a
''' closer for the program's message boxes and a one-value query.
''' </summary>
Friend Module TestSupport

    ''' <summary>Drops Db and makes it afresh through Form1's start-up (database, every table, the
    ''' seed rows); the modules then point at it as client 10, company 1.</summary>
    Friend Function Start_Test_Database(ByVal Db As String) As Integer
        DataBaseName_Module = Db
        ClientID_Module = 10 : CompanyID_Module = 1
        Using con As New MySqlConnection("Port=" & _port & ";Server=" & _host & ";User Id=" & _user & ";Password=" & _pass & ";")
            con.Open()
            Call New MySqlCommand("DROP DATABASE IF EXISTS " & Db, con).ExecuteNonQuery()
        End Using
        Start_Test_Database = Global.RalmeLix.My.MyProject.Forms.Form1.Start_Database()
        ' The start-up reads the client and company of the saved host settings.
        ClientID_Module = 10 : CompanyID_Module = 1
    End Function

    ''' <summary>Message boxes are modal: closes each one as it appears so a job runs through.</summary>
    Friend Function Message_Closer() As Timer
        Dim Closer As New Timer With {.Interval = 200}
        AddHandler Closer.Tick, Sub()
                                    For Each M As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If M.GetType().Name = "MessageBoxForm" Then M.Close()
                                    Next
                                End Sub
        Closer.Start()
        Return Closer
    End Function

    ''' <summary>Waits for ALLView's stock worker a save started, so its refresh of the product list
    ''' runs against this class's database and not the next class's.</summary>
    Friend Sub Wait_Stock_Worker()
        Dim Till As Date = Now.AddSeconds(20)
        Do While Global.RalmeLix.My.MyProject.Forms.ALLView.PubBackgroundWorker1.IsBusy And Now < Till
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Friend Function Scalar(ByVal Db As String, ByVal Sql As String) As Double
        Using con As New MySqlConnection("Port=" & _port & ";Server=" & _host & ";User Id=" & _user & ";Password=" & _pass & ";Character Set=utf8;Database=" & Db)
            con.Open()
            Return Val(New MySqlCommand(Sql, con).ExecuteScalar() & "")
        End Using
    End Function

    ''' <summary>The hidden lists eInvoice picks from, as ALLView's preload fills them: customers C1
    ''' (Anna Traders, state 33) and C2 (Bala Stores, state 29); items IT001 and IT002, HSN 8471 at
    ''' 18 % (CGST 9 + SGST 9).</summary>
    Friend Sub Fill_Sales_Masters()
        Dim AV As ALLView = Global.RalmeLix.My.MyProject.Forms.ALLView
        Dim Cust As New DataTable()
        For Each C In {"ID", "Customer_Name", "Tax_No2", "State", "State_Code", "City", "Zip_Code", "Address", "Category"}
            Cust.Columns.Add(C)
        Next
        Cust.Rows.Add("C1", "Anna Traders", "33AAAAA1111A1Z1", "Tamil Nadu", "33", "Chennai", "600001", "1 Main Road", "Main")
        Cust.Rows.Add("C2", "Bala Stores", "29BBBBB2222B1Z2", "Karnataka", "29", "Bengaluru", "560001", "2 Park Road", "Main")
        AV.Cust_DataGridView.DataSource = Cust
        Dim Item As New DataTable()
        For Each C In {"ItemCode", "ItemName", "TariffNo", "HSN_Ref", "Field3", "MRP", "SPrice01"}
            Item.Columns.Add(C)
        Next
        Item.Rows.Add("IT001", "Keyboard", "8471", "1", "NOS", "500", "400")
        Item.Rows.Add("IT002", "Mouse", "8471", "1", "NOS", "300", "250")
        AV.Item_DataGridView.DataSource = Item
        With AV
            For Each C In {.HSN_Code, .HSN_Tax1, .HSN_Tax2, .HSN_Tax3, .HSN_Tax4, .HSN_Tax5, .HSN_RefNo}
                If Not .HSNDataGridView.Columns.Contains("D_" & C.Name) Then .HSNDataGridView.Columns.Add("D_" & C.Name, C.Name)
            Next
            Dim R As Integer = .HSNDataGridView.Rows.Add()
            For Each Cell In {(.HSN_Code, "8471"), (.HSN_Tax1, "9"), (.HSN_Tax2, "9"), (.HSN_Tax3, "18"), (.HSN_RefNo, "1")}
                .HSNDataGridView.Rows(R).Cells("D_" & Cell.Item1.Name).Value = Cell.Item2
            Next
            .HSN_ListBox.Items.Add("8471-1")
        End With
    End Sub

    ''' <summary>Runs a form's private member (an event handler) as its event would.</summary>
    Friend Function Run(ByVal F As Object, ByVal Name As String, ParamArray Args() As Object) As Object
        Return F.GetType().GetMethod(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(F, Args)
    End Function

    Friend Iterator Function All_Buttons(ByVal C As Control) As IEnumerable(Of Button)
        For Each X As Control In C.Controls
            If TypeOf X Is Button Then Yield DirectCast(X, Button)
            For Each Y In All_Buttons(X) : Yield Y : Next
        Next
    End Function
End Module
