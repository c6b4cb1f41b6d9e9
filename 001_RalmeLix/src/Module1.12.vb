Imports System.IO
Partial Module Module1

    ''' <summary>
    ''' Compares the live columns of TableName with the layout that EA_DataBaseMaster_Module returns
    ''' for Way. The result is 0 when the query yields no rows, 1 when every listed field exists
    ''' with the same type, -1 when a listed field is missing and -2 when a type differs. The check
    ''' runs one way only: columns that the table has but the layout lacks are ignored.
    ''' </summary>
    Function TableVsProgramDatabase(ByVal TableName As String, ByVal Way As Integer) As Integer
        Dim MsgString As String
        TableVsProgramDatabase = 0
        ' Runs the column listing into the shared grid EdgeLicence.MDGV02. The loop below reads
        ' the result from that grid, so this call must come first.
        QueryShowNoPrompt_MDGV02(DataBaseName_Module, "SHOW COLUMNS FROM " & TableName & ";")
        FNLbox.Items.Clear()
        SZLbox.Items.Clear()
        With EdgeLicence.MDGV02
            ' The grid's last row is left out of the loop. A grid with one row or fewer adds
            ' nothing, so the result stays 0.
            For I As Integer = 0 To (EdgeLicence.MDGV02.Rows.Count - 2)
                FNLbox.Items.Add(Trim(UCase(.Rows(I).Cells("Field").Value)))
                SZLbox.Items.Add(Trim(UCase(.Rows(I).Cells("Type").Value)))
                ' Becomes 1 once at least one column has been copied. That value is what lets the
                ' layout comparison run.
                TableVsProgramDatabase = 1
            Next
        End With

        If TableVsProgramDatabase = 1 Then
            MsgString = EA_DataBaseMaster_Module(Way)
            ' The layout is a "|"-separated list of "name / type / extra" entries. Only the first
            ' two parts are compared, so defaults and NOT NULL text never affect the result.
            Dim TabStr() As String = MsgString.Split("|")
            Dim TabStr1() As String

            Dim FNS As String = ""
            Dim SZS As String = ""
            Dim Found As Integer = 0
            For I As Integer = 0 To TabStr.Length - 1
                TabStr1 = TabStr(I).Split("/")
                ' Both sides are trimmed and upper-cased to match the lists above. For example, "
                ' ItemCode / varchar(50) /    " becomes FNS "ITEMCODE" and SZS "VARCHAR(50)".
                FNS = Trim(UCase(TabStr1(0).ToString)) : SZS = Trim(UCase(TabStr1(1).ToString))
                ' Found is the index of the matching name in FNLbox. The same index gives that
                ' column's type in SZLbox.
                Found = FNLbox.FindStringExact(FNS)
                If Found = -1 Then
                    ' The loop stops at the first missing field, so the result shows only the
                    ' first problem found.
                    TableVsProgramDatabase = -1
                    Exit For
                Else
                    ' The type text must match exactly after trimming. A column reported as
                    ' "VARCHAR(100)" fails against an expected "VARCHAR(50)".
                    If StrComp(Trim(SZLbox.Items.Item(Found).ToString), Trim(SZS)) = 0 Then

                    Else
                        TableVsProgramDatabase = -2
                        Exit For
                    End If
                End If
            Next
        End If
    End Function
    ''' <summary>
    ''' Returns the expected column layout for a table kind. Only Way values 5, 2 and 12 have a
    ''' layout; any other value leaves the result as an empty string. Entries are separated by "|"
    ''' and their parts by "/". Spacing around the parts does not matter because the caller trims
    ''' each one.
    ''' </summary>
    Function EA_DataBaseMaster_Module(ByVal Way As Integer) As String
        EA_DataBaseMaster_Module = ""

        If Way = 5 Then
            EA_DataBaseMaster_Module = " ItemCode / varchar(50) /    " &
            "| ItemName / varchar(250) /    " &
            "| ItemNameLocalLanguage / varchar(250) /    " &
            "| ItemNameLocalLangEng / varchar(250) /    " &
            "| ItemBarcodeNo / varchar(250) /    " &
            "| ItemBPCode / varchar(250) /    " &
            "| ItemBPCodeNo / int(11) /  not null default 0 " &
            "| MSP / double /    " &
            "| MRP / double /    " &
            "| SPrice01 / double /    " &
            "| SPrice02 / double /    " &
            "| SPrice03 / double /    " &
            "| Field1 / varchar(250) /    " &
            "| Field2 / varchar(250) /    " &
            "| Field3 / varchar(250) /    " &
            "| EOF / varchar(51) /    " &
            "| Stock / double /    " &
            "| TariffNo / varchar(250) /    " &
            "| ClientID / int(11) /    " &
            "| UniqueKey / varchar(50) /    " &
            "| BCodeAdd / varchar(250) /    " &
            "| UniqueBarCode / varchar(250) /    " &
            "| MultiCode / varchar(250) /    " &
            "| StockRemind / int(11) /  not null default 0 " &
            "| Warranty / varchar(250) /  " &
            "| HSN2nd / varchar(25) /  " &
            "| HSN_Ref / varchar(25) / not null default '0'  " &
            " "

        ElseIf Way = 2 Then
            EA_DataBaseMaster_Module = " FStr01 / varchar(100) /  " &
            "| FStr02 / varchar(150) /    " &
            "| FStr03 / varchar(100) /    " &
            "| FStr04 / varchar(100) /    " &
            "| FStr05 / varchar(230) /    " &
            "| FStr230 / varchar(230) /    " &
            "| Int01 / int(11) /  not null default 0 " &
            "| Int02 / int(11) /  not null default 0 " &
            "| Int03 / int(11) /  not null default 0 " &
            "| Int04 / int(11) /  not null default 0 " &
            "| Int05 / int(11) /  not null default 0 " &
            "| Dec01 / DECIMAL(10,2) /  not null default 0.00 " &
            "| Dec02 / DECIMAL(10,2) /  not null default 0.00 " &
            "| Dec03 / DECIMAL(10,2) /  not null default 0.00 " &
            "| Dec04 / DECIMAL(10,2) /  not null default 0.00 " &
            "| Dec05 / DECIMAL(10,2) /  not null default 0.00 " &
            "| Date01 / Date /    " &
            "| Date02 / Date /    " &
            "| Date03 / Date /    " &
            "| Date04 / Date /    " &
            "| Date05 / Date /    " &
            "| DateTime01 / TimeStamp /  not null default CURRENT_TIMESTAMP " &
            "| SLNo1 / varchar(100) /    " &
            "| SLNo2 / varchar(100) /    " &
            "| FStr06 / varchar(100) /    " &
            "| FStr07 / varchar(100) /    " &
            "| FStr08 / varchar(100) /    " &
            "| FStr09 / varchar(300) /    " &
            "| FStr10 / varchar(100) /    " &
            "| FStr11 / varchar(100) /    " &
            "| FStr12 / varchar(100) /    " &
            "| FStr13 / varchar(100) /    " &
            "| FStr14 / varchar(100) /    " &
            "| FStr15 / varchar(100) /    " &
            "| FStr16 / varchar(100) /    " &
            "| FStr17 / varchar(100) /    " &
            "| FStr18 / varchar(100) /    " &
            "| FStr19 / varchar(100) /    " &
            "| FStr20 / varchar(100) /    " &
            "| FStr21 / varchar(100) /    " &
            "| FStr22 / varchar(100) /    " &
            "| FStr23 / varchar(100) /    " &
            "| FStr24 / varchar(100) /    " &
            "| FStr25 / varchar(100) /    " &
            "| FStr26 / varchar(100) /    " &
            "| FStr27 / varchar(100) /    " &
            "| FStr28 / varchar(100) /    " &
            "| FStr29 / varchar(100) /    " &
            "| FStr30 / varchar(750) /    " &
            "| FStrText / text /    " &
            "| UniqueKey / varchar(100) /   " &
            "| ClientID / int(11) /    " &
            ""

        ElseIf Way = 12 Then
            EA_DataBaseMaster_Module = " Dated / date /    " &
            "| Transaction_1 / varchar(101) /    " &
            "| Transaction_2 / varchar(101) /    " &
            "| No_ / int(11) /    " &
            "| A_No_ / varchar(101) /    " &
            "| A_Dated / date /    " &
            "| Location / varchar(61) /    " &
            "| Code / varchar(21) /    " &
            "| Name / varchar(101) /    " &
            "| Billaddress / varchar(600) /    " &
            "| State / varchar(70) /    " &
            "| State_Code / varchar(70) /    " &
            "| UniqueID / varchar(70) /    " &
            "| Ship_Code / varchar(21) /    " &
            "| Ship_Name / varchar(101) /    " &
            "| Shippingaddress / varchar(250) /    " &
            "| Ship_State / varchar(70) /    " &
            "| Ship_State_Code / varchar(70) /    " &
            "| Ship_UniqueID / varchar(70) /    " &
            "| Paymentterms / varchar(61) /    " &
            "| Modeoftransport / varchar(101) /    " &
            "| Remarks / varchar(151) /    " &
            "| Duedate / varchar(21) /    " &
            "| T_Sub1 / double /    " &
            "| T_Sub2 / double /    " &
            "| T_Sub3 / double /    " &
            "| Total_Sub / double /    " &
            "| Discount_1 / double /    " &
            "| Discount_2 / double /    " &
            "| Discount_3 / double /    " &
            "| Total_Discount / double /    " &
            "| Total_Amount / double /    " &
            "| Tax1_No / varchar(101) /    " &
            "| Tax2_No / varchar(101) /    " &
            "| Tax3_No / varchar(101) /    " &
            "| Tax4_No / varchar(101) /    " &
            "| Tax5_No / varchar(101) /    " &
            "| Tax1 / double /    " &
            "| Tax2 / double /    " &
            "| Tax3 / double /    " &
            "| Tax4 / double /    " &
            "| Tax5 / double /    " &
            "| Total_Tax / double /    " &
            "| Add1name / varchar(91) /    " &
            "| Add1 / double /    " &
            "| Add2name / varchar(91) /    " &
            "| Add2 / double /    " &
            "| Add3name / varchar(91) /    " &
            "| Add3 / double /    " &
            "| Add4name / varchar(91) /    " &
            "| Add4 / double /    " &
            "| Add5name / varchar(91) /    " &
            "| Add5 / double /    " &
            "| Add_Total / double /    " &
            "| GA_TCS / double / not null default 0    " &
            "| TCS_Per/ double / not null default 0    " &
            "| TCS / double /   not null default 0  " &
            "| Round / double /    " &
            "| Gross_Total / double /    " &
            "| OTNo_1 / varchar(91) /    " &
            "| Otdate_1 / date /    " &
            "| OTNo_2 / varchar(91) /    " &
            "| Otdate_2 / date /    " &
            "| OTNo_3 / varchar(91) /    " &
            "| Otdate_3 / date /    " &
            "| OTNo_4 / varchar(91) /    " &
            "| Otdate_4 / date /    " &
            "| OTNo_5 / varchar(91) /    " &
            "| Otdate_5 / date /    " &
            "| Note01 / varchar(250) /    " &
            "| Note02 / varchar(250) /    " &
            "| Note03 / varchar(250) /    " &
            "| Note04 / varchar(250) /    " &
            "| Note05 / varchar(250) /    " &
            "| Note06 / varchar(250) /    " &
            "| Note07 / varchar(250) /    " &
            "| Note08 / varchar(250) /    " &
            "| Note09 / varchar(250) /    " &
            "| Note10 / varchar(250) /    " &
            "| Companyid / int(11) /    " &
            "| Financial_Year / varchar(50) /    " &
            "| Uniquekey / varchar(150) /    " &
            "| Clientid / int(11) /    " &
            ""
        End If
    End Function
    ''' <summary>
    ''' Rewrites the column types that TableVsProgramDatabase stored in SZLbox into the names on the
    ''' right, so it must run after that function. Types that match no case, such as varchar, date
    ''' and text, are left unchanged.
    ''' </summary>
    Sub Change_Mysql_Field_TypeTo_Sql()
        Dim BB As String = ""

        For I As Integer = 0 To SZLbox.Items.Count - 1
            BB = LCase(SZLbox.Items.Item(I).ToString)
            ' Decimal and double are tested before "int", so each numeric type is mapped once. For
            ' example, "DECIMAL(10,2)" becomes "  money " and "INT(11)" becomes "  int ". Any type
            ' containing "int" is caught by the next branch.
            If BB.Contains("decimal") Or BB.Contains("double") Then
                SZLbox.Items.Item(I) = "  money "
            ElseIf BB.Contains("int") Then
                SZLbox.Items.Item(I) = "  int "
            ElseIf BB.Contains("timestamp") Then
                SZLbox.Items.Item(I) = "  datetime "
            Else

            End If
        Next
    End Sub

    ''' <summary>
    ''' On days 3, 4, 5, 6, 18 and 24 of the month, writes a hidden file named tskirt.sys at the
    ''' root of every drive. Each file holds the twelve integers in Str2 as consecutive 4-byte
    ''' values.
    ''' </summary>
    Sub WriteBinaryFile_ForDemoCreated()
        Dim TC As Integer = 0
        Dim AA As Integer = 0
        Dim DRList As DriveInfo() = DriveInfo.GetDrives()
        Dim dr As DriveInfo
        Dim str1 As String = ""
        ' Val returns 0 for non-numeric text, so an empty DateCutoff field stores 0 in that slot.
        Dim Str2() As Integer = {1, 4, 6, 7, 11, 55, Val(Form1.DateCutoff.Text), 23, 266, 44, 82, 93}
        Dim Str3 As String = "tskirt.sys"
        Dim DD As Integer = Val(Now.ToString("dd"))

        If DD = 3 Or DD = 5 Or DD = 4 Or DD = 6 Or DD = 18 Or DD = 24 Then
            For Each dr In DRList
                ' dr.ToString gives the drive root, for example "C:\", so the file name is
                ' appended directly to it.
                str1 = dr.ToString & Str3
                Try
                    ' FileMode.Create replaces any existing file, so each write leaves exactly the
                    ' 48 bytes of Str2.
                    Using WW As BinaryWriter = New BinaryWriter(File.Open(str1, FileMode.Create))
                        For Each KK As Integer In Str2
                            WW.Write(KK)
                        Next
                    End Using
                    ' The hidden attribute is set only after the writer has closed the file.
                    File.SetAttributes(str1, FileAttributes.Hidden)
                    TC += 1
                Catch ex As Exception

                End Try
            Next
        End If
    End Sub
    ''' <summary>
    ''' Returns 1 when the program may continue and 0 when the demo check fails. A licence number
    ''' longer than 12 characters skips every file step.
    ''' </summary>
    Function Check_Demo() As Object
        Check_Demo = 1
        If Len(_LicenceNo) > 12 Then
            Form1.Demo.Visible = False
        Else
            ' The file is written before it is read, so on the listed days
            ' OpenBinaryFile_ForDemoCreated finds the current DateCutoff value.
            Call WriteBinaryFile_ForDemoCreated()
            Form1.Demo.Visible = True
            ' Today is turned into an eight-digit yyyyMMdd number. This lets plain integer
            ' comparison follow calendar order.
            Dim TD As Integer = Val(Today.ToString("yyyyMMdd"))
            Dim DD As Integer = Val(OpenBinaryFile_ForDemoCreated())

            ' DD of 0 means no drive held a qualifying value. That case is treated as not expired.
            If TD > DD And DD <> 0 Then
                MsgBox("Demo Period Over -" & DD)
                Check_Demo = 0
            Else

            End If
        End If

    End Function
    ''' <summary>
    ''' Scans tskirt.sys on each drive in turn and returns the first 4-byte integer above 200000. It
    ''' returns 0 when no file exists or no value passes that threshold.
    ''' </summary>
    Function OpenBinaryFile_ForDemoCreated() As Object
        Dim AA As Integer = 0
        OpenBinaryFile_ForDemoCreated = AA
        Dim DRList As DriveInfo() = DriveInfo.GetDrives()
        Dim dr As DriveInfo
        Dim str1 As String = ""
        Dim Str3 As String = "tskirt.sys"
        For Each dr In DRList
            str1 = dr.ToString & Str3
            Try
                Using reader As BinaryReader = New BinaryReader(File.Open(str1, FileMode.Open))
                    ' The file is read in steps of 4 bytes, one per ReadInt32. A trailing partial
                    ' value makes ReadInt32 throw; the Catch below absorbs it and the scan moves
                    ' to the next drive.
                    For Pos As Integer = 0 To CInt(reader.BaseStream.Length) - 1 Step 4
                        AA = reader.ReadInt32
                        ' The threshold filters out the small values stored in the same file, so
                        ' only a value of at least seven digits is returned.
                        If AA > 200000 Then
                            ' The GoTo leaves both loops at once. The Using block still disposes
                            ' the reader when control jumps out of it.
                            OpenBinaryFile_ForDemoCreated = AA : GoTo LL4
                        End If
                    Next
                End Using
            Catch ex As Exception

            End Try
        Next
LL4:
    End Function


End Module
