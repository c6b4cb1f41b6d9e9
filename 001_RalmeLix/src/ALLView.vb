' Recomputes each item's stock as the sum of its transaction stock and writes it to dm_itemtable.
' Transaction_Stock_update collects item codes in StockControl_List and builds a matching WHERE
' clause in StockControl_RTB. The worker's DoWork sums Stock per ItemCode, limited to that clause
' once it holds one, and sends one UPDATE per item in a single call. RunWorkerCompleted then
' refreshes the product grid, and DoWork and RunWorkerCompleted each raise
' ProductData_Change_Module.
Imports System.Data.OleDb
Imports System.ComponentModel
Imports MySql.Data.MySqlClient

Partial Public Class ALLView
    Inherits System.Windows.Forms.Form

    Private Sub ALLView_Load(sender As Object, e As EventArgs)
    End Sub
    Sub Transaction_Stock_update(UpdateString As String)
        ' An empty clause means this is the first item, so the list is cleared to start in step
        ' with the clause.
        If Len(StockControl_RTB.Text) = 0 Then

            StockControl_RTB.Text = "  where clientid='" & ClientID_Module & "' and  ItemCode='" & MySqlHelper.EscapeString(If(UpdateString, "")) & "' and CompanyID=" & Val(CompanyID_Module)
            StockControl_List.Items.Clear()

            StockControl_List.Items.Add(UpdateString)
        Else


            ' FindStringExact returns -1 only when the code is absent, so repeated item codes add
            ' nothing.
            If StockControl_List.FindStringExact(UpdateString) = -1 Then
                StockControl_List.Items.Add(UpdateString)
                ' AND binds tighter than OR in SQL, so each appended term is a complete client,
                ' item and company match.
                StockControl_RTB.Text = StockControl_RTB.Text & " or  clientid='" & ClientID_Module & "' and  ItemCode='" & MySqlHelper.EscapeString(If(UpdateString, "")) & "' and CompanyID=" & Val(CompanyID_Module)
            End If


        End If

    End Sub
    Sub PubBackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles PubBackgroundWorker1.DoWork

        Dim DatabaseMain As String = DataBaseName_Module
        Dim TableName As String = emd_transaction_items_Module
        Dim FieldString As String = " Stock, ItemCode "
        Dim SearchQuery As String = "SELECT SUM(Stock) as Stock ,ItemCode  from " & TableName & "  where clientid='" & ClientID_Module & "' and   CompanyID=" & Val(CompanyID_Module) & " Group by ItemCode "
        ' A collected clause is longer than 20 characters, so only the listed items are summed;
        ' otherwise every item of the client and company is.
        If Len(StockControl_RTB.Text) > 20 Then
            ' The clause already starts with a space and "where", so it follows the table name
            ' directly.
            SearchQuery = "SELECT SUM(Stock) as Stock ,ItemCode  from " & TableName & StockControl_RTB.Text & " Group by ItemCode "
        End If

        BackGround_Execute_Querry_With_Error(DataBaseName_Module, SearchQuery, 1)

        ' The worker thread reads the result table itself; the grid belongs to the UI thread.
        Dim Query = ""
        Dim MainTableName$ = ""
        Dim ItemCode$ = ""
        Dim Stock As Double = 0
        MainTableName = " dm_itemtable "
        Query = ""


        For i = 0 To BG_ALLDG_01_table.Rows.Count - 1
            ' A SUM over only null stock gives null, and such items are left unchanged.
            If IsDBNull(BG_ALLDG_01_table.Rows(i)("Stock")) Then
            Else
                ItemCode = Trim(BG_ALLDG_01_table.Rows(i)("ItemCode"))

                Stock = Val(BG_ALLDG_01_table.Rows(i)("Stock"))
                ' For example, ItemCode "A1" with stock 5 adds " Update  dm_itemtable   Set Stock
                ' = '5' WHERE ItemCode ='A1';".
                Query = Query & " Update " & MainTableName & "  Set Stock = '" & Stock & "' WHERE ItemCode ='" & MySqlHelper.EscapeString(ItemCode) & "';"

            End If

        Next
        ' With no rows, no update call is made.
        If Len(Query) > 0 Then
            Execute_Querry_With_Error(DataBaseName_Module, Query, 1)
        End If
        ProductData_Change_Module = ProductData_Change_Module + 1

    End Sub

    Sub PubBackgroundWorker1_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles PubBackgroundWorker1.ProgressChanged

        Dim DatabaseMain As String = DataBaseName_Module
        Dim TableName As String = emd_transaction_items_Module
        Dim FieldString As String = " Stock, ItemCode "
        ' Unlike DoWork, this always sums every item, ignoring StockControl_RTB.
        Dim SearchQuery As String = "SELECT SUM(Stock) as Stock ,ItemCode  from " & TableName & "  where clientid='" & ClientID_Module & "' and   CompanyID=" & Val(CompanyID_Module) & " Group by ItemCode "
        BackGround_Execute_Querry_With_Error(DataBaseName_Module, SearchQuery, 1)

        BG_DG.DataSource = BG_ALLDG_01_table
        Dim Query = ""
        Dim MainTableName$ = ""
        Dim ItemCode$ = ""
        Dim Stock As Double = 0
        MainTableName = " dm_itemtable "
        Query = ""


        ' The loop stops one row short of Rows.Count, leaving the grid's last row out.
        For i = 0 To BG_DG.Rows.Count - 2
            If IsDBNull(BG_DG.Rows(i).Cells("Stock").Value) Then
            Else
                ItemCode = Trim(BG_DG.Rows(i).Cells("ItemCode").Value)

                Stock = Val(BG_DG.Rows(i).Cells("Stock").Value)
                Query = Query & " Update " & MainTableName & "  Set Stock = '" & Stock & "' WHERE ItemCode ='" & MySqlHelper.EscapeString(ItemCode) & "';"

            End If

        Next
        If Len(Query) > 0 Then
            Execute_Querry_With_Error(DataBaseName_Module, Query, 1)
        End If

    End Sub

    Sub PubBackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles PubBackgroundWorker1.RunWorkerCompleted
        ' Back on the UI thread: the product grid shows the new stock.
        FillRefresh_ProductDG()

        ProductData_Change_Module = ProductData_Change_Module + 1


    End Sub
    Sub PubBackgroundWorker1_Disposed(sender As Object, e As EventArgs) Handles PubBackgroundWorker1.Disposed

    End Sub
End Class
