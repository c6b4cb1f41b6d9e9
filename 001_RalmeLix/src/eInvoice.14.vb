' Finds a totals-grid row by its TG_DBName cell and deletes the current document's entries from
' md_ledger using a composite key.
Imports MySql.Data.MySqlClient
Imports System.Math
Imports Newtonsoft.Json
Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    Public Function Return_Total_help_CB_RowNo(ByVal TG_DBNameF As String) As Double
        ' Stays -1 when no row matches; the loop stops at Count-2, so the last grid row is never
        ' checked, and the first case-sensitive match wins.
        Return_Total_help_CB_RowNo = -1
        With Total_Main_DG
            For K = 0 To .Rows.Count - 2
                If StrComp(.Rows(K).Cells(TG_DBName.Name).Value, TG_DBNameF, CompareMethod.Binary) = 0 Then
                    Return_Total_help_CB_RowNo = K
                    Exit For
                End If
            Next
        End With
    End Function


    Private Sub Delete_if_Ledger_There()
        ' Val reads leading digits, so a De_No of "12abc" becomes 12 and non-numeric text becomes
        ' 0.
        Dim Uniquekey As String = Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(De_No.Text)
        Dim cmd_line As String
        Dim TN As String = "md_ledger"
        Dim DBF As String = DataBaseName_Module
        ' The key is escaped before it goes into the SQL text.
        Dim ST As String = " Where Uniquekey='" & MySqlHelper.EscapeString(Uniquekey) & "'"
        cmd_line = "Delete  from  " & TN & ST
        QueryShowErrorMsg(DBF, cmd_line)
    End Sub

End Class
