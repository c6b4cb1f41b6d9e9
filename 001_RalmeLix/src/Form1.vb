' Partial declaration of the main window form, marked as designer-generated, holding private
' references to several other form types plus a Boolean flag, a point and a string, with no
' methods here.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim allowCoolMove As Boolean
    Dim myCoolPoint As Point
    ''' <summary>
    ''' Each of these fields can hold one instance of a separate form type; nothing in this part
    ''' assigns them, so they start as Nothing.
    ''' </summary>
    Private ZFmyFormJob_First_Form As Job_First_Form
    Private ZFmyForm1 As MasterCustomerVendor
    Private ZFmyEdgeLicence As EdgeLicence
    Private ZFmyForm1P As MasterItem
    Private ZAccountBook As Book_Accounts
    Private ZProductVsCustomer As ProductVsCustomer
    Private ZFmyFormReport As Report
    Private ZFmyFormManufacturer As Manufacturer
    Dim AppDataF As String
    Private components As System.ComponentModel.IContainer

End Class
