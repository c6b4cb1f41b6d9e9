Imports Xunit
Imports RalmeLix

''' <summary>
''' Customer and vendor master (MasterCustomerVendor) as Form1 opens it, read back by eInvoice's
''' FillData and the module's loader. Runs on the MariaDB of this machine, database party_test.
''' </summary>
Public Class MastersPartyTests

    Private Shared ReadOnly Property ALLView As ALLView
        Get
            Return RalmeLix.My.MyProject.Forms.ALLView
        End Get
    End Property

    ''' <summary>A fresh database with the party tables, made by the program's UpdateDatabase.</summary>
    Private Shared Function NewPartyForm(Master As String) As MasterCustomerVendor
        DataBaseName_Module = "party_test"
        QueryShowNoPrompt("mysql", "DROP DATABASE IF EXISTS party_test")
        UpdateDatabase(0)
        UpdateDatabase(3)
        UpdateDatabase(5)
        Dim F As New MasterCustomerVendor
        F.Current_Master.Text = Master
        Return F
    End Function

    <Fact>
    Public Sub Customer_Saved_Is_Picked_By_Name_In_A_Sales_Invoice()
        Dim F As MasterCustomerVendor = NewPartyForm("Master-Customer")
        F.New_Entry()
        F.Name_TB.Text = "Arun Traders"
        F.GSTIN_TB.Text = "33aaaaa0000a1z5"
        F.StateTB.Text = "Tamil Nadu"
        F.State_Code.Text = "33"
        Assert.True(F.Save_CustomerVendor())
        Assert.Equal("C1", F.ID_TB.Text)

        ' The invoice as Form1's Transaction menu opens it, in today's financial year (as Form1
        ' sets it); the name typed and Enter run FillData.
        Financial_Year_Module = RalmeLix.My.MyProject.Forms.Form1.GetFinancialYear(Today)
        RalmeLix.My.MyProject.Forms.Form1.Start_Folders()
        For Each WayNo In {2, 14, 44, 342, 343}
            UpdateDatabase(WayNo)
        Next
        Dim Closer As Timer = Message_Closer()
        MenuStripCall_Transaction_Main("Sales")
        Application.DoEvents()
        Dim Inv As eInvoice = Application.OpenForms.OfType(Of eInvoice)().Last()
        Inv.De_Name_TB.Text = "Arun Traders"
        GetType(eInvoice).GetMethod("De_Name_TB_KeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Inv, {Inv.De_Name_TB, New KeyEventArgs(Keys.Enter)})
        Assert.Equal("C1", Inv.Cust_ID.Text)
        Assert.Equal("33AAAAA0000A1Z5", Inv.J_GSTNo.Text)
        Assert.Equal("33", Inv.State_Code.Text)
        Inv.Close()
        Closer.Stop()
    End Sub

    <Fact>
    Public Sub Vendor_Picked_From_List_And_Edited_Keeps_Its_ID()
        Dim F As MasterCustomerVendor = NewPartyForm("Master-Vendor")
        F.New_Entry()
        F.Name_TB.Text = "Bala Metals"
        Assert.True(F.Save_CustomerVendor())
        F.New_Entry()
        F.Name_TB.Text = "Chitra Steels"
        Assert.True(F.Save_CustomerVendor())
        Assert.Equal("V2", F.ID_TB.Text)

        ' The list is ordered by name, so row 0 is Bala Metals.
        F.Show_CV_Row(0)
        Assert.Equal("V1", F.ID_TB.Text)
        F.Name_TB.Text = "Bala Metals Ltd"
        Assert.True(F.Save_CustomerVendor())

        Assert.Equal(2, ALLView.Vend_Code_ListBox.Items.Count)
        Assert.Equal("V1", ALLView.Vend_DataGridView.Rows(0).Cells("ID").Value)
        Assert.Equal("Bala Metals Ltd", ALLView.Vend_DataGridView.Rows(0).Cells("Vendor_Name").Value)
    End Sub
End Class
