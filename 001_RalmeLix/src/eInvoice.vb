' Holds the per-instance state of a Windows Forms window, including grid position counters, print
' paging counters, default tax strings, and values copied from module-level settings when the form
' is created. The constructor builds the designer controls, and Dispose releases the designer's
' component container before handing off to the base form's cleanup.
Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim ActivateADD01 As Integer = 0
    Dim HelpViewTakenno As Integer = 11
    Dim DGkeyEnter As Integer = 0

    Dim GCol As Integer = 0, GRow As Integer = 0, PGRow As Integer = 0
    Dim AutoSlNo As Integer = 1

    Dim PrintRow As Integer = 1
    Dim PrintTotalRow As Integer = 0
    Dim PrintPageNo As Integer = 1
    Dim PrintMaxPage As Integer = 1
    Dim FirstPagePrint As Integer = 0
    Dim LastSeperatePagePrint As Integer = 0
    Dim PrintTransacation As Integer = 0
    Dim NewPrintTransacation As Integer = 1
    Dim CurrentPageCopy As Integer = 1
    Dim PrintCopies As Integer = 1

    Dim CustomerSignImageFileName As String = ""

    Private allowCoolMove As Boolean = False
    ''' <summary>
    ''' Assigning Nothing to a Point structure gives its default value of (0, 0), not a null
    ''' reference.
    ''' </summary>
    Private myCoolPoint As Point = Nothing

    Dim Def_Tax1 As String = ""
    Dim Def_Tax2 As String = ""
    Dim Def_Tax3 As String = ""
    Dim Def_Tax4 As String = ""
    Dim Def_Tax5 As String = ""

    Dim ItemEditExecute As Integer = 1

    Dim de_MainHeight As Integer = 0

    Dim VCName As String = ""

    ''' <summary>
    ''' These initializers read the module-level values once, when the form instance is built, so
    ''' later reassignments of those module values do not reach this form.
    ''' </summary>
    Dim Trans_md_transaction_main_Form As String = emd_transaction_main_Module
    Dim Trans_md_transaction_item_Form As String = emd_transaction_items_Module

    'Transaction 
    Dim RateQtyAmtUnit As Integer = 0
    Private HEADITEM_PRINT As Integer = 0
    Private HEADFFTT_COUNT As Integer = 0
    Dim GST_Irn_Time_Counter As Integer = 1
    Dim CustomerorVendorData_Change_Transaction As Integer = CustomerorVendorData_Change_Module
    Dim ProductData_Change_Transaction As Integer = ProductData_Change_Module
    Dim HSNDataChanged_Private As Integer = HSNDataChanged_Module
    Private BSSorEED As Integer = 123

    Dim Trans_DrillNo_Unique As String = ""
    Dim Trans_DrillNo_Module As Integer = 0

    Dim PrintOut_File_Location_Tran As String = ""
    Dim PrintOut_File_Location_TranLocation As String = ""

    Dim SELECT_STATEORSTATECODE As Integer = 0

    ''' <summary>
    ''' Field initializers run before InitializeComponent, so all the fields above already hold
    ''' their starting values when the controls are built.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose call (disposing is True), not
            ' during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
