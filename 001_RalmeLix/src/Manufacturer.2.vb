' Manufacturer form's constructor and designer-component disposal, plus form-level counters,
' positions, names and flags kept as fields.
Partial Public Class Manufacturer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim SearchItemNameIName As Int32 = 0
    Dim GCol As Int32 = 0
    Dim GRow As Int32 = 0
    Dim dGCol As Int32 = 0
    Dim dGRow As Int32 = 0
    Dim currentrow As Integer = 0
    Dim currentcol As Integer = 0
    Dim PageSave As Integer = 0
    Dim VCName As String = ""
    Dim ActivateADD01 As Integer = 0
    Dim For_Stock_Update_ItemCode_ListBox As String = ""
    ''' <summary>
    ''' Takes the value of ProductData_Change_Module when each form instance is created.
    ''' </summary>
    Dim ProductData_Change_Transaction As Integer = ProductData_Change_Module
    Dim allowCoolMove As Boolean = False
    Dim myCoolPoint As New Point

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form dispose itself even if releasing the components throws.
        Try
            ' Components are released only on explicit disposal and only if the container was
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
