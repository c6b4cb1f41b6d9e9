Public Class MasterCustomerVendor

    ''' <summary>UniqueKey of the row picked from the list; empty for a new entry.</summary>
    Private Picked_UniqueKey As String = ""

    Public Sub New()
        InitializeComponent()
        ' eInvoice copies CountryTB and Curency from the default instance without showing it, so
        ' both are filled here rather than in Load.
        Fill_Country_Currency()
    End Sub

    ''' <summary>
    ''' Country names and their three-letter currency codes, from the regions the system knows.
    ''' </summary>
    Private Sub Fill_Country_Currency()
        Dim Countries As New SortedSet(Of String)
        Dim Currencies As New SortedSet(Of String)
        For Each CI As Globalization.CultureInfo In Globalization.CultureInfo.GetCultures(Globalization.CultureTypes.SpecificCultures)
            Try
                Dim RI As New Globalization.RegionInfo(CI.Name)
                Countries.Add(RI.EnglishName)
                If Len(RI.ISOCurrencySymbol) = 3 Then Currencies.Add(RI.ISOCurrencySymbol)
            Catch ex As Exception
            End Try
        Next
        CountryTB.Items.AddRange(Countries.ToArray)
        Curency.Items.AddRange(Currencies.ToArray)
    End Sub

    ''' <summary>"Master-Vendor" keeps dm_vendortable; anything else dm_customertable.</summary>
    Private Function IsVendor() As Boolean
        Return StrComp(Current_Master.Text, "Master-Vendor") = 0
    End Function

    Private Sub MasterCustomerVendor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        StateTB.Items.Clear()
        State_Code.Items.Clear()
        For i As Integer = 0 To ALLView.State_Name_ListBox.Items.Count - 1
            StateTB.Items.Add(ALLView.State_Name_ListBox.Items(i).ToString)
            State_Code.Items.Add(Trim(ALLView.State_Code_ListBox.Items(i).ToString))
        Next
        Name_TB_LB.Text = If(IsVendor(), "Vendor Name", "Customer Name")
        Refresh_CV_List()
        New_Entry()
    End Sub

    ''' <summary>
    ''' Reloads ALLView's customer or vendor grid through the module's loader and lists it.
    ''' </summary>
    Public Sub Refresh_CV_List()
        Dim NameCol As String
        If IsVendor() Then
            ALLView.Vend_Code_ListBox.Items.Clear()
            FillRefresh_VendorDG()
            CV_DataGridView.DataSource = Vendor_table
            NameCol = "Vendor_Name"
        Else
            ALLView.Cust_Code_ListBox.Items.Clear()
            FillRefresh_CustomerDG()
            CV_DataGridView.DataSource = Customer_table
            NameCol = "Customer_Name"
        End If
        For Each Col As DataGridViewColumn In CV_DataGridView.Columns
            Col.Visible = (Col.Name = "ID" Or Col.Name = NameCol Or Col.Name = "Tax_No2" Or Col.Name = "State" Or Col.Name = "Category")
        Next
    End Sub

    Public Sub New_Entry()
        Picked_UniqueKey = ""
        ID_TB.Text = ""
        Name_TB.Text = ""
        GSTIN_TB.Text = ""
        Address_TB.Text = ""
        City_TB.Text = ""
        Zip_Code_TB.Text = ""
        Mobile_No_TB.Text = ""
        eMail_ID_TB.Text = ""
        Shipping_Address_TB.Text = ""
        StateTB.Text = CompanyState_Module
        State_Code.Text = CompanyFromStateCode_Module
        CountryTB.Text = "India"
        Curency.Text = "INR"
        Category_CB.Text = "Main"
        Name_TB.Focus()
    End Sub

    Private Sub New_Button_Click(sender As Object, e As EventArgs) Handles New_Button.Click
        New_Entry()
    End Sub

    ''' <summary>Shows list row RowNo in the entry fields for editing.</summary>
    Public Sub Show_CV_Row(RowNo As Integer)
        If RowNo < 0 Or RowNo >= CV_DataGridView.Rows.Count Then Exit Sub
        With CV_DataGridView.Rows(RowNo)
            Picked_UniqueKey = .Cells("UniqueKey").Value.ToString
            ID_TB.Text = .Cells("ID").Value.ToString
            Name_TB.Text = .Cells(If(IsVendor(), "Vendor_Name", "Customer_Name")).Value.ToString
            GSTIN_TB.Text = .Cells("Tax_No2").Value.ToString
            Address_TB.Text = .Cells("Address").Value.ToString
            City_TB.Text = .Cells("City").Value.ToString
            Zip_Code_TB.Text = .Cells("Zip_Code").Value.ToString
            Mobile_No_TB.Text = .Cells("Mobile_No").Value.ToString
            eMail_ID_TB.Text = .Cells("eMail_ID").Value.ToString
            Shipping_Address_TB.Text = .Cells("Shipping_Address").Value.ToString
            StateTB.Text = .Cells("State").Value.ToString
            State_Code.Text = .Cells("State_Code").Value.ToString
            CountryTB.Text = .Cells("Country").Value.ToString
            Curency.Text = .Cells("Currency").Value.ToString
            Category_CB.Text = .Cells("Category").Value.ToString
        End With
    End Sub

    Private Sub CV_DataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles CV_DataGridView.CellClick
        Show_CV_Row(e.RowIndex)
    End Sub

    ''' <summary>A state picked by name brings its code, by the two lists' shared index.</summary>
    Private Sub StateTB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles StateTB.SelectedIndexChanged
        If StateTB.SelectedIndex >= 0 And StateTB.SelectedIndex < State_Code.Items.Count Then
            State_Code.SelectedIndex = StateTB.SelectedIndex
        End If
    End Sub

    Private Sub Save_Button_Click(sender As Object, e As EventArgs) Handles Save_Button.Click
        If Save_CustomerVendor() Then
            MsgBox("Saved " & ID_TB.Text)
        End If
    End Sub

    ''' <summary>
    ''' Writes the entry into dm_customertable or dm_vendortable: a new entry gets the next ID
    ''' ("C12", "V7"), a picked one is updated by its UniqueKey. Then the lists are reloaded.
    ''' </summary>
    Public Function Save_CustomerVendor() As Boolean
        If Len(Trim(Name_TB.Text)) = 0 Then
            MsgBox("Enter the name")
            Return False
        End If
        If Len(Trim(Category_CB.Text)) = 0 Then Category_CB.Text = "Main"
        Dim Table As String = If(IsVendor(), "dm_vendortable", "dm_customertable")
        Dim NameCol As String = If(IsVendor(), "Vendor_Name", "Customer_Name")
        Dim IDNO As Integer
        Dim QuerryText As String
        If Len(Picked_UniqueKey) = 0 Then
            Dim Max_Table As DataTable = Param_Table("SELECT MAX(IDNO) FROM " & Table & " WHERE ClientID=@p0", ClientID_Module)
            If Max_Table.Rows.Count = 0 Then Return False
            IDNO = Val(Max_Table.Rows(0)(0).ToString) + 1
            ID_TB.Text = If(IsVendor(), "V", "C") & IDNO
            QuerryText = "INSERT INTO " & Table & " (ID, IDNO, " & NameCol & ", Tax_No2, Address, City, Zip_Code, Mobile_No, eMail_ID, Shipping_Address, State, State_Code, Country, Currency, Category, UniqueKey, ClientID)" &
                " VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p0)"
        Else
            IDNO = Val(Mid(ID_TB.Text, 2))
            QuerryText = "UPDATE " & Table & " SET " & NameCol & "=@p3, Tax_No2=@p4, Address=@p5, City=@p6, Zip_Code=@p7, Mobile_No=@p8," &
                " eMail_ID=@p9, Shipping_Address=@p10, State=@p11," &
                " State_Code=@p12, Country=@p13, Currency=@p14, Category=@p15, UniqueKey=@p16 WHERE UniqueKey=@p17"
        End If
        Dim NewKey As String = ID_TB.Text & "|-|" & Trim(Category_CB.Text) & "|-|" & ClientID_Module
        If Param_Execute(QuerryText, ClientID_Module, ID_TB.Text, IDNO, Trim(Name_TB.Text), UCase(Trim(GSTIN_TB.Text)), Trim(Address_TB.Text), Trim(City_TB.Text),
                         Trim(Zip_Code_TB.Text), Trim(Mobile_No_TB.Text), Trim(eMail_ID_TB.Text), Trim(Shipping_Address_TB.Text), Trim(StateTB.Text),
                         Trim(State_Code.Text), Trim(CountryTB.Text), Trim(Curency.Text), Trim(Category_CB.Text), NewKey, Picked_UniqueKey) < 0 Then Return False
        Picked_UniqueKey = NewKey
        CustomerorVendorData_Change_Module = CustomerorVendorData_Change_Module + 1
        Refresh_CV_List()
        Return True
    End Function
End Class
