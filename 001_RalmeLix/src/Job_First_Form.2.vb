' Holds the form's per-instance fields with their starting values, its constructor and its
' disposal, which releases designer components before the base form.
Imports MySql.Data.MySqlClient
Imports System.Math

Partial Public Class Job_First_Form
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim HelpViewTakenno As Integer = 11
    Dim DGkeyEnter As Integer = 0
    Dim AutoSlNo As Integer = 1
    Dim PrintRow As Integer = 1
    Dim PrintTotalRow As Integer = 0
    Dim PrintPageNo As Integer = 1
    Dim PrintMaxPage As Integer = 1
    Dim allowCoolMove As Boolean = False
    Dim myCoolPoint As New Point

    Dim Def_Tax1 As String = ""
    Dim Def_Tax2 As String = ""
    Dim Def_Tax3 As String = ""
    Dim Def_Tax4 As String = ""
    Dim Def_Tax5 As String = ""

    Dim ItemEditExecute As Integer = 1
    Dim de_MainHeight As Integer = 0
    Dim VCName As String = ""

    ''' <summary>
    ''' InitializeComponent builds the designer-defined controls, so anything touching them must
    ''' come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components is Nothing when nothing was added to the container, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
