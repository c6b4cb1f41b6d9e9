Imports System.IO
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports RalmeLix
Imports Xunit

' Product master (MasterItem) and its tax display for an HSN, against MariaDB on this machine in
' a database of their own.
Public Class MastersItemTests

    Private Const TestDb As String = "masters_test"

    Private Shared Sub UseTestDatabase()
        DataBaseName_Module = TestDb
        Using Conn As New MySqlConnection(ConValue)
            Conn.Open()
            Call New MySqlCommand("DROP DATABASE IF EXISTS " & TestDb, Conn).ExecuteNonQuery()
        End Using
        UpdateDatabase(0)
        UpdateDatabase(2)
        UpdateDatabase(6)
        Load_Hsn_Seed(TestDb)
    End Sub

    Private Shared Function OpenProductMaster() As MasterItem
        Dim F As New MasterItem
        F.TabControl1.TabPages.Remove(F.TabPage6)
        F.Show()
        Application.DoEvents()
        Return F
    End Function

    <Fact>
    Public Sub Product_IsSaved_Listed_AndDeleted()
        UseTestDatabase()
        Dim F = OpenProductMaster()
        Dim T = Auto_Answer(F)
        F.TextBox8.Text = "H3P1"
        F.TextBox5.Text = "Laptop 14"
        F.Field_3_TB.Text = "NOS"
        F.TariffNo.Text = "8471"
        F.TextBox12.Text = "55000"
        F.OpenStock_TB.Text = "4"
        F.Button1.PerformClick()
        Dim Row = AV.ListItemCode.FindStringExact("H3P1")
        Assert.NotEqual(-1, Row)
        Dim Saved = TryCast(AV.Item_DataGridView.DataSource, DataTable).Select("ItemCode='H3P1'")(0)
        Assert.Equal("Laptop 14", Saved("ItemName"))
        Assert.Equal("8471", Saved("TariffNo"))
        Assert.Equal(55000.0, CDbl(Saved("MRP")))
        Assert.Equal(4.0, CDbl(Saved("Stock")))
        ' Loaded by its code, the item shows its own open stock, not the last one typed, unticked.
        F.OpenStock_TB.Text = "9" : F.UpDateOpenStockCheckBox.Checked = True
        F.TextBox8.Text = "H3P1"
        Run(F, "TextBox8_KeyDown", F.TextBox8, New KeyEventArgs(Keys.Enter))
        Assert.Equal("4", F.OpenStock_TB.Text)
        Assert.False(F.UpDateOpenStockCheckBox.Checked)
        ' Delete is switched on in the settings panel the Setting button shows.
        F.Setting_Button.PerformClick()
        Assert.True(F.Setting_GroupBox1.Visible)
        F.Delete_Button_Enable.Checked = True
        F.Delete_Btn.PerformClick()
        Assert.Equal(-1, AV.ListItemCode.FindStringExact("H3P1"))
        T.Stop()
        F.Close()
    End Sub

    <Fact>
    Public Sub Product_WithoutCode_IsNotSaved()
        UseTestDatabase()
        Dim F = OpenProductMaster()
        Dim T = Auto_Answer(F)
        F.TextBox8.Text = ""
        F.TextBox5.Text = "No code"
        F.Button1.PerformClick()
        Assert.Equal(0, TryCast(AV.Item_DataGridView.DataSource, DataTable).Rows.Count)
        T.Stop()
        F.Close()
    End Sub

    <Fact>
    Public Sub Tariff_ShowsItsHsnTax()
        UseTestDatabase()
        Dim F = OpenProductMaster()
        F.TariffNo.SelectedIndex = F.TariffNo.FindStringExact("8471")
        Assert.Contains("CGST = 9  SGST=9  IGST=18", F.ShowTax_LB.Text)
        Assert.Equal("18", F.MM_IGST.Text)
        F.Close()
    End Sub

End Class
