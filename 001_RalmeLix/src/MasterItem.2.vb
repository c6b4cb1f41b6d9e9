' Windows Forms item-master screen state: integer flags and counters, drag-tracking fields, a
' keyboard-shortcut help text and a print document. The constructor builds the controls, and
' Dispose releases designer components before the base form.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports MySql.Data.MySqlClient
Imports System.Resources
Imports System.Runtime.InteropServices
Imports EwayBill

Partial Public Class MasterItem
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms

    Dim LanguageKeybordAvail As Integer = 0
    Dim FirstIteamManipulationEntry As Integer = 0
    Dim ItemManipulationExecuted As Integer = 0
    ''' <summary>
    ''' Field initializers run once when the form is created, so this copies the module's Integer
    ''' value at that moment and later module changes don't reach it.
    ''' </summary>
    Dim HSNDataChanged_Private As Integer = Module1.HSNDataChanged_Module
    Dim BarcodeLoaded As Integer = 0
    Dim pageno As Integer = 1
    Dim ActivateADD01 As Int32 = 0
    Dim HsnEntry As Integer = 1
    Dim Focus_Location As Integer = 0
    Private allowCoolMove As Boolean = False
    Dim myCoolPoint As New Point
    Dim ItemUOM_SelectionOK As Integer = 0

    ''' <summary>
    ''' Shortcut help lines are joined with vbCrLf so each shortcut shows on its own line.
    ''' </summary>
    Dim ALL_Help_TB11 As String = "Press Alt + F1  View Help Window / Ctrl + F1 Close Help Window " & vbCrLf & "Press Ctrl + N for Refresh New " & vbCrLf & "Press Ctrl + S for Save " & vbCrLf _
        & "Press F5 Copy - Already existed Items Field " & vbCrLf _
        & "Press F8 Focus Item Name" & vbCrLf _
        & "Press F9 Focus Brand or Product" & vbCrLf _
        & "Press ALT + M for Setting"

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to this document's print events.
    ''' </summary>
    Friend WithEvents printDoc As New Printing.PrintDocument

    ''' <summary>
    ''' InitializeComponent must run first so the controls exist before any other code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures the base form is disposed even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
