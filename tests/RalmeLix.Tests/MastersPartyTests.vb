Imports Xunit
Imports RalmeLix

''' <summary>
''' Customer and vendor master (MasterCustomerVendor) as Form1 opens it, read back through the
''' module's own loaders. Runs on the MariaDB of this machine, database h2_party_test.
''' </summary>
Public Class MastersPartyTests

    Private Shared ReadOnly Property ALLView As ALLView
        Get
            Return RalmeLix.My.MyProject.Forms.ALLView
        End Get
    End Property

    ''' <summary>A fresh database with the party tables, made by the program's UpdateDatabase.</summary>
    Private Shared Function NewPartyForm(Master As String) As MasterCustomerVendor
        DataBaseName_Module = "h2_party_test"
        QueryShowNoPrompt("mysql", "DROP DATABASE IF EXISTS h2_party_test")
        UpdateDatabase(0)
        UpdateDatabase(3)
        UpdateDatabase(5)
        Dim F As New MasterCustomerVendor
        F.Current_Master.Text = Master
        Return F
    End Function

    <Fact>
    Public Sub Customer_Saved_Then_Read_By_Module_Loader()
        Dim F As MasterCustomerVendor = NewPartyForm("Master-Customer")
        F.New_Entry()
        F.Name_TB.Text = "Arun Traders"
        F.GSTIN_TB.Text = "33aaaaa0000a1z5"
        F.StateTB.Text = "Tamil Nadu"
        F.State_Code.Text = "33"
        Assert.True(F.Save_CustomerVendor())
        Assert.Equal("C1", F.ID_TB.Text)

        ALLView.Cust_Code_ListBox.Items.Clear()
        FillRefresh_CustomerDG()
        Dim Row As DataGridViewRow = ALLView.Cust_DataGridView.Rows(0)
        Assert.Equal("C1", Row.Cells("ID").Value)
        Assert.Equal("Arun Traders", Row.Cells("Customer_Name").Value)
        Assert.Equal("33AAAAA0000A1Z5", Row.Cells("Tax_No2").Value)
        Assert.Equal("33", Row.Cells("State_Code").Value)
        Assert.Equal("INR", Row.Cells("Currency").Value)
        Assert.Equal("Main", Row.Cells("Category").Value)
        Assert.Equal("C1", ALLView.Cust_Code_ListBox.Items(0))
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
