Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents AutoBackupTimer As Timer
    Friend WithEvents Manufacturer_MenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripCreate As ToolStripMenuItem
    Friend WithEvents MachineToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EmployeeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NormsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AutomaticConversionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DirectConversionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProcessMachiningToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProcessVendorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OutwardToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InwardToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ProductVsCustomerToolStripMenuItem As ToolStripMenuItem
End Class
