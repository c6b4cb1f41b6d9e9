''' <summary>
''' Role of this installation, held in Module1's ServerorClient (Integer, 0 by default). Server is
''' the machine that holds the database and the print-out folder; Client reaches them over the
''' network, so Print_Report_Form collapses doubled backslashes in the paths it opens.
''' </summary>
Public Enum ServerClientEnum As Integer
    Server = 0
    Client = 1
End Enum
