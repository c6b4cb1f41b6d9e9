Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports RalmeLix

''' <summary>
''' Set-up the test classes share: a database of a class's own made by Form1's start-up, a
''' closer for the program's message boxes and a one-value query.
''' </summary>
Friend Module TestSupport

    ''' <summary>The program's default ALLView instance (its preloaded lists).</summary>
    Friend ReadOnly Property AV As ALLView
        Get
            Return Global.RalmeLix.My.MyProject.Forms.ALLView
        End Get
    End Property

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

    ''' <summary>While set, a Yes/No question is answered Yes instead of being closed.</summary>
    Friend AnswerYes As Boolean = False

    ''' <summary>Message boxes are modal: closes each one as it appears so a job runs through.</summary>
    Friend Function Message_Closer() As Timer
        Dim Closer As New Timer With {.Interval = 200}
        AddHandler Closer.Tick, Sub()
                                    For Each M As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If M.GetType().Name <> "MessageBoxForm" Then Continue For
                                        Dim Yes = M.Controls.OfType(Of Button)().FirstOrDefault(Function(B) B.Text.Replace("&", "") = "Yes")
                                        If AnswerYes And Yes IsNot Nothing Then Yes.PerformClick() Else M.Close()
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

    ''' <summary>A database for the document tests as a new user makes it: Form1's start-up, the
    ''' company details set by SQL and config/hsn-seed.sql run as the README says, the parties and
    ''' products saved through the master screens Form1 opens, then the session's ALLView preload.
    ''' Company 33ABCDE1234F1Z5 (state 33); customers C1 Anna Traders (33, registered), C2 Bala
    ''' Stores (29, registered), C3 Cash Buyer (33, unregistered); vendor V1 Chitra Metals (33);
    ''' items IT001 Keyboard and IT002 Mouse, HSN 8471 at 18 %.</summary>
    Friend Sub Start_Document_Database(ByVal Db As String)
        Dim Closer As Timer = Message_Closer()
        Start_Test_Database(Db)
        Load_Hsn_Seed(Db)
        Scalar(Db, "UPDATE invdm_setting01 SET FStr02='Test Company', FStr04='33ABCDE1234F1Z5', FStr05='1 Mount Road', FStr09='Chennai', FStr11='600001', FStr14='Tamil Nadu', FStr15='33' WHERE UniqueKey='Company_Information|-|1|-|10'")
        Dim F1 As Form1 = Global.RalmeLix.My.MyProject.Forms.Form1
        For Each P In {({"Master-Customer", "Anna Traders", "33AAAAA1111A1Z1", "Tamil Nadu", "33", "Chennai", "600001"}),
                       ({"Master-Customer", "Bala Stores", "29BBBBB2222B1Z2", "Karnataka", "29", "Bengaluru", "560001"}),
                       ({"Master-Customer", "Cash Buyer", "", "Tamil Nadu", "33", "Chennai", "600002"}),
                       ({"Master-Vendor", "Chitra Metals", "33CCCCC3333C1Z3", "Tamil Nadu", "33", "Madurai", "625001"})}
            F1.CustomerOrVendor_Create_Open(P(0), P(0), Drawing.Color.Honeydew)
            Dim CV As MasterCustomerVendor = Application.OpenForms.OfType(Of MasterCustomerVendor)().Last()
            CV.New_Entry()
            CV.Name_TB.Text = P(1) : CV.GSTIN_TB.Text = P(2) : CV.StateTB.Text = P(3) : CV.State_Code.Text = P(4)
            CV.City_TB.Text = P(5) : CV.Zip_Code_TB.Text = P(6) : CV.Address_TB.Text = "1 " & P(5) & " Road"
            CV.Save_Button.PerformClick()
            CV.Close()
        Next
        For Each Item In {({"IT001", "Keyboard", "500"}), ({"IT002", "Mouse", "300"})}
            F1.Product_Create_Open()
            Dim M As MasterItem = Application.OpenForms.OfType(Of MasterItem)().Last()
            M.TextBox8.Text = Item(0) : M.TextBox5.Text = Item(1) : M.Field_3_TB.Text = "NOS" : M.TariffNo.Text = "8471" : M.TextBox12.Text = Item(2)
            M.Button1.PerformClick()
            M.Close()
        Next
        F1.Start_Session()
        Closer.Stop()
    End Sub

    ''' <summary>Runs config/hsn-seed.sql with the mysql client, as the README has it, into Db.</summary>
    Friend Sub Load_Hsn_Seed(ByVal Db As String)
        Dim Mysql As New ProcessStartInfo("mysql", "-u" & _user & " -p" & _pass & " -h" & _host & " -P" & _port) With {.UseShellExecute = False, .RedirectStandardInput = True}
        Using P As Process = Process.Start(Mysql)
            P.StandardInput.Write(IO.File.ReadAllText(IO.Path.Combine(Repository_Root(), "config", "hsn-seed.sql")).Replace("ZalbeVik", Db))
            P.StandardInput.Close()
            P.WaitForExit()
        End Using
    End Sub

    ''' <summary>The repository's root (the folder holding config and stubs), found from this source file.</summary>
    Friend Function Repository_Root(<Runtime.CompilerServices.CallerFilePath> Optional Source As String = "") As String
        Return IO.Path.GetFullPath(IO.Path.Combine(IO.Path.GetDirectoryName(Source), "..", ".."))
    End Function

    ''' <summary>Picks the customer by typing its name and Enter, then each item from the product list with its quantity and price.</summary>
    Friend Sub Fill(ByVal F As eInvoice, ByVal Customer As String, ParamArray Lines() As Double)
        F.De_Name_TB.Focus()
        F.De_Name_TB.Text = Customer
        Run(F, "De_Name_TB_KeyDown", F.De_Name_TB, New KeyEventArgs(Keys.Enter))
        For L As Integer = 0 To Lines.Length \ 3 - 1
            Dim G As DataGridView = F.De_Item_Main_Generator_DG
            G.CurrentCell = G.Rows(G.Rows.Count - 1).Cells("ItemCode")
            F.De_ProductDataGridView.CurrentCell = F.De_ProductDataGridView.Rows(CInt(Lines(L * 3))).Cells("ItemCode")
            Run(F, "De_ProductDataGridView_KeyDown", F.De_ProductDataGridView, New KeyEventArgs(Keys.Enter))
            Dim R As Integer = G.CurrentCell.RowIndex
            G.Rows(R).Cells("Quantity").Value = Lines(L * 3 + 1)
            G.Rows(R).Cells("Price").Value = Lines(L * 3 + 2)
            Run(F, "De_Item_Main_Generator_DG_CellEndEdit", G, New DataGridViewCellEventArgs(G.Columns("Price").Index, R))
        Next
    End Sub

    ''' <summary>Answers every dialog the program opens (message boxes, the save dialog) with its
    ''' accept / Yes / OK button, as a user would, while the test's own forms stay.</summary>
    Friend Function Auto_Answer(ParamArray Keep() As Form) As Timer
        Dim T As New Timer With {.Interval = 200}
        AddHandler T.Tick, Sub()
                               Dim F = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Modal AndAlso Not Keep.Contains(x))
                               If F Is Nothing Then Return
                               Dim B = TryCast(F.AcceptButton, Button)
                               If B Is Nothing Then B = All_Buttons(F).FirstOrDefault(Function(x) x.DialogResult = DialogResult.Yes OrElse x.DialogResult = DialogResult.OK)
                               If B IsNot Nothing Then B.PerformClick()
                           End Sub
        T.Start()
        Return T
    End Function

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
