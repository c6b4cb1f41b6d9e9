Imports MySql.Data.MySqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class Book_Accounts
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim allowCoolMove As Boolean = False
    Dim myCoolPoint As New Point
    Dim Fcolor As Color = Color.NavajoWhite
    Dim Whitecolor As Color = Color.White
    Dim ledgerviewOffTextChange As Integer = 0
    Dim Openingbalanceavailable As Integer = 0
    ''' <summary>
    ''' MainAccount_head_Change_Module as the account list was last loaded; when the module's count
    ''' has moved on (a head saved in any window), the list is loaded again.
    ''' </summary>
    Dim MainAccount_head_Change As String = CStr(MainAccount_head_Change_Module)
    Dim drrow As Integer = 0
    Dim crrow As Integer = 0
    Dim BLdrrow As Integer = 0
    Dim BLcrrow As Integer = 0
    ''' <summary>
    ''' GetOpenBalance runs once, while the form is being constructed and before
    ''' InitializeComponent. If its result cannot convert to Double, CDbl throws and the form is
    ''' never created.
    ''' </summary>
    Dim DiffinOpeningBalance As Double = CDbl(GetOpenBalance())
    Dim ControlList As Integer = 0
    Dim DrLock As Integer = 0
    Dim CrLock As Integer = 0
    Dim ActivateADD01 As Integer = 1
    Dim Itemvisibleco As Integer = 0
    Dim Itemvisiblero As Integer = 0
    Dim PrintRow As Integer = 0
    Dim PrintTotalRow As Integer = 0
    Dim IndividualLedgerName As String = ""
    Dim Trans_DrillNo_Unique As String = ""
    Dim Trans_DrillNo_Module As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes sure the base form is disposed even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
