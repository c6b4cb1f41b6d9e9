Imports MySql.Data.MySqlClient
Imports System.Data
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Xml
Imports Newtonsoft.Json.Linq
Imports System.IO.Compression
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports Newtonsoft.Json
Partial Module Module1

    ''' <summary>
    ''' Brings one table up to the column layout written in this method; for WayNo 0 it creates the
    ''' database instead. WayNo picks the target, and a value that matches no branch does nothing.
    ''' DBforAllNo picks the dialect. 0 sends MySQL statements, with ENGINE/CHARSET clauses and
    ''' CREATE UNIQUE INDEX. 10 sends SQL Server statements, with plain types and ALTER TABLE ...
    ''' ADD CONSTRAINT ... UNIQUE. For any other DBforAllNo no table is created and CheckTable is
    ''' never called, although the column lists are still filled. Every table branch keeps the same
    ''' order: create a one-column seed table if missing, fill the column lists, call CheckTable,
    ''' then add unique keys. Later steps rely on columns that CheckTable puts in place, so this
    ''' order has to hold.
    ''' </summary>
    Public Sub UpdateDatabase(ByVal WayNo As Int32)

        Dim BatchNo As Int32 = 0
        ' DFLWODbox is the only list cleared here at the top; FNLbox, SZLbox and DFLbox are
        ' cleared inside the table branches. Each call runs exactly one branch, so clearing
        ' DFLWODbox once per call is enough to keep it aligned, index for index, with the other
        ' three lists. WayNo 0 and 1 fill no list, so after those calls DFLWODbox is empty while
        ' the other three still hold what an earlier call put in them.
        DFLWODbox.Items.Clear()

        ' WayNo values are separate table codes, not a sequence: 42, 342, 3421, 8680 and 1111131
        ' each pick one table, and 343 and 3431 share one branch. The ElseIf chain runs at most
        ' one branch per call. A new table needs its own ElseIf with a number that no other branch
        ' tests.
        If WayNo = 0 Then

            ' The database does not exist yet, so the CREATE is sent through the server's system
            ' database ("mysql" or "Msdb") rather than DataBaseName_Module. Every other branch
            ' connects to DataBaseName_Module, so this step has to run before them.
            If DBforAllNo = 0 Then
                '  Create Tbales If Synchronize Database Do The Script For DataBase Query
                QueryShowNoPrompt("mysql", "Create Database " & DataBaseName_Module & ";")
            ElseIf DBforAllNo = 10 Then
                ' The SQL Server variant connects through Msdb. For any DBforAllNo other than 0 or
                ' 10, this branch sends nothing, so no database is created.
                QueryShowNoPrompt("Msdb", "Create Database " & DataBaseName_Module & ";")
            End If

        ElseIf WayNo = 1 Then


            ' Unlike the other branches, this one sends CREATE without first asking
            ' Table_Available. No spec or CheckTable follows, so dm_accountheads gets exactly the
            ' three columns written here.
            If DBforAllNo = 0 Then
                ' MySQL accepts a display width as in int(11); SQL Server does not accept a width
                ' on int, so the SQL Server variant uses plain int.
                QueryShowNoPrompt(DataBaseName_Module, "Create Table dm_accountheads ( ACID	int(11),   Account_Head	varchar(150), ClientID	int(11) ) ;")
            ElseIf DBforAllNo = 10 Then
                ' No existence check comes before this CREATE, so a second call with WayNo 1 sends
                ' it for a table that already exists, and both MySQL and SQL Server reject that
                ' statement. The result then depends on how QueryShowNoPrompt handles the error.
                ' An existing dm_accountheads keeps whatever columns it already has, because this
                ' branch sends no ALTER.
                QueryShowNoPrompt(DataBaseName_Module, "Create Table dm_accountheads ( ACID	int,   Account_Head	varchar(150), ClientID	int ) ;")

            End If

        ElseIf WayNo = 2 Then
            '  FinTable settings column
            Dim SettingTably As String = "dm_setting01"

            ' The lists are shared, module-level state. They are cleared so that the previous
            ' branch's columns are not checked against this table.
            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()

            ' Only a return of 0 leads to CREATE; any other value is treated as the table being
            ' present.
            Dim Chal As Int32 = Table_Available(DataBaseName_Module, SettingTably)

            ' Table_Available is asked once, just before this test, and nothing rechecks
            ' afterwards. The seed CREATE runs only if the table was absent at that moment. When
            ' the table exists, no seed is sent, and its current first column is left as it is,
            ' whatever its type.
            If Chal = 0 Then
                '  ' Create Tbales If Synchronize Database
                If DBforAllNo = 0 Then
                    ' The seed holds a single column and CheckTable adds the rest. Its name must
                    ' match the first entry of the spec, or the table ends up with an extra column
                    ' beside the listed one. utf8 in MySQL is the three-byte form, so characters
                    ' outside the Basic Multilingual Plane cannot be stored in these tables.
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & SettingTably & " ( FStr01	Varchar(100))ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    ' The SQL Server seed drops the ENGINE and CHARSET clauses, which SQL Server
                    ' does not accept. Character storage for varchar columns then follows the
                    ' database collation's code page, not utf8.
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & SettingTably & " ( FStr01	Varchar(100))")
                End If
            End If

            '  ' Create Tbales With All column :
            Dim FieldFULL As String = EA_DataBaseMaster_Module(2)
            ' Spec format: entries are separated by "|", and each entry is "name / type / default"
            ' separated by "/". Every entry must contain at least two "/", because index 2 is read
            ' unconditionally. An entry with fewer throws IndexOutOfRangeException partway through
            ' the loop, leaving the lists half filled. So a spec must not end with a trailing "|",
            ' and no name or type may contain "/" or "|".
            Dim FNLArray() As String = FieldFULL.Split("|")
            ' If EA_DataBaseMaster_Module(2) is Nothing, the Split above throws
            ' NullReferenceException before any list gets an item. If it is an empty string, Split
            ' returns one empty piece, so the loop runs once and throws when it reads index 1. By
            ' then FNLbox has already gained one item that the other lists lack.
            Dim FNLArray1() As String
            ' A spec with n "|"-separated entries runs this loop n times, from i = 0 to n - 1.
            ' Each pass appends one item to each of the four lists in a fixed order: FNLbox,
            ' SZLbox, DFLbox, DFLWODbox.
            For i = 0 To FNLArray.Length - 1
                ' Worked split: " ID / varchar(25) /  not null default 0 " gives " ID ", "
                ' varchar(25) " and "  not null default 0 ", with surrounding spaces kept. An
                ' entry whose default part is empty, such as " Trans01 / varchar(25) /    ", still
                ' yields three parts; the third is just blanks.
                FNLArray1 = FNLArray(i).Split("/")
                ' Each part is wrapped in one more space on each side, so " ID " is stored as "
                ' ID  ". The four lists are filled in step, so position i in each one describes
                ' the same column. Anything reading them by index relies on that alignment, and
                ' every entry must add to all four lists.
                FNLbox.Items.Add(" " & FNLArray1(0).ToString & " ")
                ' SZLbox holds the type text exactly as the spec writes it, plus one space on each
                ' side. " varchar(100) " is stored as "  varchar(100)  ". On MySQL this text
                ' reaches CheckTable unchanged by this method; only the SQL Server path calls
                ' Change_Mysql_Field_TypeTo_Sql first.
                SZLbox.Items.Add(" " & FNLArray1(1).ToString & " ")
                ' DFLbox keeps the whole default clause in padded form. "  not null default 0 " is
                ' stored as "   not null default 0  ". The next line derives the bare value from
                ' the same part, so DFLbox and DFLWODbox describe one column's default in two
                ' forms at the same index.
                DFLbox.Items.Add(" " & FNLArray1(2).ToString & " ")
                ' DFLWODbox keeps only the default value. "  not null default 0 " becomes "0", "
                ' not null default CURRENT_TIMESTAMP" becomes "CURRENT_TIMESTAMP", and a blank
                ' default becomes "". The text is matched exactly as "not null default", so the
                ' spec must use the same wording for the value to be isolated.
                DFLWODbox.Items.Add(Trim(Replace(FNLArray1(2).ToString, "not null default", "")))

            Next i
            ' CheckTable & Update Missing Column !
            If DBforAllNo = 0 Then
                ' CheckTable receives only the table name, so the expected columns reach it
                ' through the list boxes filled above. The lists must be complete before this
                ' call, and must not be cleared or refilled for another table until it returns.
                CheckTable(SettingTably)
            ElseIf DBforAllNo = 10 Then
                ' On SQL Server this runs after the lists are filled and before CheckTable. The
                ' specs are written with MySQL type names such as int(11), mediumint, Double and
                ' TimeStamp. If the call moves before the loop, it runs while the lists still hold
                ' the previous contents.
                Change_Mysql_Field_TypeTo_Sql()
                ' Within this method the spec is the same for both dialects. The only
                ' dialect-specific steps are the seed CREATE, the Change_Mysql_Field_TypeTo_Sql
                ' call on SQL Server and, in keyed branches, the unique key statement.
                CheckTable(SettingTably)
            End If

        ElseIf WayNo = 3 Then

            ' The customer spec below has 51 entries. After the loop, each of the four lists holds
            ' 51 items indexed 0 to 50, with ID at 0, UniqueKey at 48, ClientID at 49 and
            ' TimeStamp at 50.
            Dim Customer_Table As String = "dm_customertable"
            Dim Chal As Int32 = 0

            Chal = Table_Available(DataBaseName_Module, Customer_Table)
            If Chal = 0 Then
                ' MySQL stores the numeric default 0 on this varchar column as the string '0'.
                ' That is the same value DFLWODbox records for ID once the spec is parsed.
                If DBforAllNo = 0 Then
                    ' The seed ID column is declared exactly as the first spec entry below:
                    ' varchar(25), not null, default 0.
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & Customer_Table & " ( ID	Varchar(25) not null default 0 )ENGINE=InnoDB DEFAULT CHARSET=utf8;")

                ElseIf DBforAllNo = 10 Then
                    ' On SQL Server, default 0 on a varchar column is stored through implicit
                    ' conversion as '0'. This seed ends with a semicolon, unlike the dm_setting01
                    ' seed; SQL Server accepts either form.
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & Customer_Table & " ( ID	Varchar(25) not null default 0 );")
                End If
            End If


            ' Items.Add only appends, so these lists must be cleared before the loop. Without the
            ' Clear calls, a second WayNo 3 call in the same session would leave 102 items in each
            ' list for 51 columns. Index i would then no longer name one column across all four
            ' lists.
            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' Customer layout. Its first entry matches the seed column, and it carries the
            ' UniqueKey and TimeStamp columns that the steps after CheckTable depend on.
            Dim MembersEditDatas As String = " ID / varchar(25) /  not null default 0 | IDNO / int(11) /  not null default 0 | Trans01 / varchar(25) /    | Customer_Name / varchar(150) /    | Short_Name / varchar(150) /    | Statement_Name / varchar(150) /    | Contact_Person / varchar(150) /    | Destination / varchar(150) /    | Mobile_No / varchar(150) /    | eMail_ID / varchar(150) /    | DoorNo / varchar(150) /    | Street / varchar(150) /    | Area / varchar(150) /    | Locality / varchar(150) /    | LandMark / varchar(150) /    | City / varchar(150) /    | State / varchar(150) /    | State_Code / varchar(50) /    | Country / varchar(150) /    | Zip_Code / varchar(150) /    | Address / varchar(450) /    | Shipping_Address / varchar(450) /    | Ship_Default_Code / varchar(10) /    | Print_Method / varchar(3) /    | Currency / varchar(3) /    | Tax_No1 / varchar(25) /    | Tax_No2 / varchar(25) /    | Tax_No3 / varchar(25) /    | Tax_No4 / varchar(25) /    | Tax_No5 / varchar(25) /    | Payments_Terms / varchar(100) /    | Mode_of_Transport / varchar(100) /    | Vendor_Code / varchar(50) /    | Category / varchar(10) /    | Due_Days / int(4) /  not null default 0 | Field01 / varchar(250) /    | Field02 / varchar(250) /    | Field03 / varchar(250) /    | Field04 / varchar(250) /    | Field05 / varchar(250) /    | Field06 / varchar(250) /    | Field07 / varchar(250) /    | Field08 / varchar(250) /    | Field09 / varchar(250) /    | Field10 / varchar(250) /    | Field11 / varchar(250) /    | Field12 / varchar(250) /    | Field13 / varchar(250) /    | UniqueKey / varchar(100) /    | ClientID / int(11) /  not null default 0 | TimeStamp / TimeStamp /  not null default CURRENT_TIMESTAMP "
            ' This literal splits into 51 pieces. It has no trailing "|", so the last piece is the
            ' complete TimeStamp entry, not an empty string that would fail on its missing "/"
            ' parts.
            Dim Collectheaders() As String = MembersEditDatas.Split("|")
            Dim Collectheaders1() As String
            ' The three index reads happen in order. If an entry had no "/" at all, FNLbox would
            ' gain its item and the read of index 1 would throw before SZLbox did, leaving the
            ' lists misaligned by one.
            For i = 0 To Collectheaders.Length - 1
                ' " Due_Days / int(4) /  not null default 0 " splits into " Due_Days ", " int(4) "
                ' and "  not null default 0 ". The name and type parts keep their single
                ' surrounding spaces, and the default part keeps its two leading blanks.
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                ' On MySQL, int(4) sets only a display width. Due_Days still holds the full signed
                ' int range, -2147483648 to 2147483647. The width syntax is MySQL-only; on SQL
                ' Server it is Change_Mysql_Field_TypeTo_Sql that runs on these lists before
                ' CheckTable.
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                ' Five entries carry a default clause: ID, IDNO, Due_Days and ClientID have "not
                ' null default 0", and TimeStamp has "not null default CURRENT_TIMESTAMP". The
                ' other 46 default parts are only blanks.
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                ' For this table DFLWODbox ends up holding "0" at positions 0, 1, 34 and 49,
                ' "CURRENT_TIMESTAMP" at 50, and "" at every other position.
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))


            Next i

            ' The unique key goes on only after CheckTable, because the seed table holds just ID
            ' and the UniqueKey column exists only once CheckTable has added it. Creating the
            ' index first would name a column that is not there.
            If DBforAllNo = 0 Then
                ' Nothing in this branch removes duplicate values. If two existing rows share a
                ' non-NULL UniqueKey, the index statement after this call fails on MySQL.
                ' UniqueKey is varchar(100), so under utf8 the key needs at most 300 bytes, within
                ' InnoDB's 767-byte per-column limit.
                CheckTable(Customer_Table)
                ' MySQL index names are scoped to their table, so the fixed name UniqueKey_INDEX
                ' can repeat across tables. On a second run the index already exists under that
                ' name and the server rejects the statement. MySQL's unique index admits any
                ' number of NULL UniqueKey values.
                QueryShowNoPrompt(DataBaseName_Module, "CREATE UNIQUE index UniqueKey_INDEX ON " & Customer_Table & " (UniqueKey)")
                ' Sets TimeStamp only on rows that have none (NULL); the others keep their own.
                ' The format gives only a date, so the time part becomes midnight. The "-" separators
                ' in "yyyy-MM-dd" are literal, so the text keeps the same form under any culture.
                ' This must follow CheckTable, since the seed table has no TimeStamp column.
                QueryShowNoPrompt(DataBaseName_Module, "UPDATE " & Customer_Table & "  SET TimeStamp = '" & Now.ToString("yyyy-MM-dd") & "' WHERE TimeStamp IS NULL ")
            ElseIf DBforAllNo = 10 Then
                ' Change_Mysql_Field_TypeTo_Sql takes no arguments, so whatever it changes comes
                ' from module-level state. At this point the lists have just been filled with the
                ' 51 dm_customertable entries.
                Change_Mysql_Field_TypeTo_Sql()
                ' Trim is applied to a literal that has no spaces, so the constraint added next is
                ' named exactly "dm_customertable_UC_UniqueKey". A second run meets a constraint
                ' of that name already in the schema, and SQL Server rejects the duplicate.
                CheckTable(Customer_Table)
                ' SQL Server constraint names are unique across the schema, not per table, so the
                ' name is prefixed with the table: here it becomes
                ' "dm_customertable_UC_UniqueKey". A UNIQUE constraint on SQL Server treats NULLs
                ' as equal. It cannot be added while two or more rows hold NULL in UniqueKey,
                ' which is the state of existing rows right after the column is added.
                QueryShowNoPrompt(DataBaseName_Module, "ALTER TABLE " & Customer_Table & " ADD CONSTRAINT " & Trim(Customer_Table) & "_UC_UniqueKey UNIQUE (UniqueKey)")
                ' On SQL Server, how the 'yyyy-MM-dd' literal is read depends on the type
                ' Change_Mysql_Field_TypeTo_Sql gave TimeStamp. The date and datetime2 types read
                ' that form the same way under any DATEFORMAT setting, while datetime follows the
                ' session's DATEFORMAT.
                QueryShowNoPrompt(DataBaseName_Module, "UPDATE " & Customer_Table & "  SET TimeStamp = '" & Now.ToString("yyyy-MM-dd") & "' WHERE TimeStamp IS NULL ")

            End If

        ElseIf WayNo = 4 Then
            ' Unlike dm_setting01, whose layout comes from EA_DataBaseMaster_Module(2),
            ' dm_setting00 takes its layout from the literal below. Changing one of the two
            ' setting layouts does not affect the other.
            Dim SettingTably As String = "dm_setting00"
            Dim Chal As Int32 = Table_Available(DataBaseName_Module, SettingTably)
            Dim EditRate As String = ""
            Dim EditRate_INCL_VAT As String = ""

            If Chal = 0 Then
                '  ' Create Tbales If Synchronize Database
                If DBforAllNo = 0 Then
                    ' The seed Field0 matches the first spec entry, including not null default 0.
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & SettingTably & " ( Field0	Varchar(250) not null default 0 )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    ' On SQL Server, default 0 on this varchar(250) column becomes the string '0'.
                    ' That matches the "0" that DFLWODbox records for every Field column of this
                    ' table.
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & SettingTably & " ( Field0	Varchar(250) not null default 0 );")
                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' Every setting00 column is varchar(250), not null, default 0, so each of the 16
            ' DFLWODbox entries is "0".
            Dim MembersEditDatas As String = " Field0 / varchar(250) /  not null default 0 | Field1 / varchar(250) /  not null default 0 | Field2 / varchar(250) /  not null default 0 | Field3 / varchar(250) /  not null default 0 | Field4 / varchar(250) /  not null default 0 | Field5 / varchar(250) /  not null default 0 | Field6 / varchar(250) /  not null default 0 | Field7 / varchar(250) /  not null default 0 | Field8 / varchar(250) /  not null default 0 | Field9 / varchar(250) /  not null default 0 | Field10 / varchar(250) /  not null default 0 | Field11 / varchar(250) /  not null default 0 | Field12 / varchar(250) /  not null default 0 | Field13 / varchar(250) /  not null default 0 | Field14 / varchar(250) /  not null default 0 | Field15 / varchar(250) /  not null default 0 "
            ' Splitting gives 16 pieces, so each list ends with 16 items indexed 0 to 15, with
            ' Field0 at 0 and Field15 at 15.
            Dim Collectheaders() As String = MembersEditDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                ' Every entry's default part is "  not null default 0 ", with two leading blanks
                ' from the spec. The extra padding turns it into "   not null default 0  " in
                ' DFLbox.
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")

                ' The Replace runs first, turning "  not null default 0 " into "   0 ", and Trim
                ' then reduces that to "0". The phrase must sit inside the default part in exactly
                ' this lower case, because Replace compares case-sensitively by default.
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))
            Next i
            ' CheckTable & Update Missing Column !
            If DBforAllNo = 0 Then
                CheckTable(SettingTably)
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(SettingTably)
            End If

        ElseIf WayNo = 5 Then

            ' dm_vendortable follows the 51-entry customer layout position for position. DFLWODbox
            ' therefore gets "0" at 0, 1, 34 and 49, "CURRENT_TIMESTAMP" at 50, and "" elsewhere.
            Dim Vendor_Table As String = "dm_vendortable"
            Dim Chal As Int32 = 0

            Chal = Table_Available(DataBaseName_Module, Vendor_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    ' Same seed as the customer table. The vendor spec differs in Vendor_Name and
                    ' in the wider Payments_Terms and Mode_of_Transport columns (250 against 100).
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & Vendor_Table & " ( ID	Varchar(25) not null default 0 )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    ' This is the same ID seed as the SQL Server customer seed, so on SQL Server
                    ' ID also receives the string default '0'.
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & Vendor_Table & " ( ID	Varchar(25) not null default 0 );")
                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' Vendor layout. It keeps UniqueKey and TimeStamp, so the index and the TimeStamp
            ' update below have their columns once CheckTable has run.
            Dim MembersEditDatas As String = " ID / varchar(25) /  not null default 0 | IDNO / int(11) /  not null default 0 | Trans01 / varchar(25) /    | Vendor_Name / varchar(150) /    | Short_Name / varchar(150) /    | Statement_Name / varchar(150) /    | Contact_Person / varchar(150) /    | Destination / varchar(150) /    | Mobile_No / varchar(150) /    | eMail_ID / varchar(150) /    | DoorNo / varchar(150) /    | Street / varchar(150) /    | Area / varchar(150) /    | Locality / varchar(150) /    | LandMark / varchar(150) /    | City / varchar(150) /    | State / varchar(150) /    | State_Code / varchar(50) /    | Country / varchar(150) /    | Zip_Code / varchar(150) /    | Address / varchar(450) /    | Shipping_Address / varchar(450) /    | Ship_Default_Code / varchar(10) /    | Print_Method / varchar(3) /    | Currency / varchar(3) /    | Tax_No1 / varchar(25) /    | Tax_No2 / varchar(25) /    | Tax_No3 / varchar(25) /    | Tax_No4 / varchar(25) /    | Tax_No5 / varchar(25) /    | Payments_Terms / varchar(250) /    | Mode_of_Transport / varchar(250) /    | Vendor_Code / varchar(50) /    | Category / varchar(10) /    | Due_Days / int(4) /  not null default 0 | Field01 / varchar(250) /    | Field02 / varchar(250) /    | Field03 / varchar(250) /    | Field04 / varchar(250) /    | Field05 / varchar(250) /    | Field06 / varchar(250) /    | Field07 / varchar(250) /    | Field08 / varchar(250) /    | Field09 / varchar(250) /    | Field10 / varchar(250) /    | Field11 / varchar(250) /    | Field12 / varchar(250) /    | Field13 / varchar(250) /    | UniqueKey / varchar(100) /    | ClientID / int(11) /  not null default 0 | TimeStamp / TimeStamp /  not null default CURRENT_TIMESTAMP "
            ' Only positions 3, 30 and 31 differ from the customer literal: Vendor_Name, then
            ' Payments_Terms and Mode_of_Transport at 250 instead of 100. The two layouts are
            ' separate literals, so a change meant for both tables must be made in both.
            Dim Collectheaders() As String = MembersEditDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")

                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))
            Next i

            ' Same three-step order as the customer branch on each dialect: CheckTable, then the
            ' unique key, then the TimeStamp fill. Each later step uses a column that the seed
            ' table lacks.
            If DBforAllNo = 0 Then
                ' Nothing here removes duplicate values. If existing vendor rows share a non-NULL
                ' UniqueKey, the index statement after this call fails on MySQL.
                CheckTable(Vendor_Table)
                QueryShowNoPrompt(DataBaseName_Module, "CREATE UNIQUE index UniqueKey_INDEX ON " & Vendor_Table & " (UniqueKey)")
                ' Like the customer branch, this sets today's date, at midnight, only on vendor
                ' rows that have no TimeStamp.
                QueryShowNoPrompt(DataBaseName_Module, "UPDATE " & Vendor_Table & "  SET TimeStamp = '" & Now.ToString("yyyy-MM-dd") & "' WHERE TimeStamp IS NULL ")
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(Vendor_Table)
                ' The constraint name becomes "dm_vendortable_UC_UniqueKey". NULL UniqueKey values
                ' on more than one row block it on SQL Server.
                QueryShowNoPrompt(DataBaseName_Module, "ALTER TABLE " & Vendor_Table & " ADD CONSTRAINT " & Trim(Vendor_Table) & "_UC_UniqueKey UNIQUE (UniqueKey)")
                ' The date comes from the client's clock through Now, not from the server. If
                ' client and server run in different time zones, this value and the column's
                ' CURRENT_TIMESTAMP default can fall on different days.
                QueryShowNoPrompt(DataBaseName_Module, "UPDATE " & Vendor_Table & "  SET TimeStamp = '" & Now.ToString("yyyy-MM-dd") & "' WHERE TimeStamp IS NULL ")
            End If

        ElseIf WayNo = 6 Then
            '  database ITEM

            Dim Item_Table As String = "dm_itemtable"
            Dim Chal As Int32 = 0

            ' The dm_itemtable seed is ItemCode varchar(50) with no NOT NULL and no default,
            ' unlike the customer seed's ID column.
            Chal = Table_Available(DataBaseName_Module, Item_Table)
            If Chal = 0 Then
                '  ' Create Tbales If Synchronize Database
                If DBforAllNo = 0 Then
                    ' ItemCode is nullable with no default, so on MySQL a row inserted without an
                    ' ItemCode stores NULL there.
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & Item_Table & " ( ItemCode	Varchar(50)  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & Item_Table & " ( ItemCode	Varchar(50)  );")
                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()

            ' The item layout comes from entry 5 of EA_DataBaseMaster_Module. The seed holds only
            ' ItemCode, so UniqueKey and UniqueBarCode must both come from that entry for the keys
            ' below to be created.
            Dim FieldFULL As String = EA_DataBaseMaster_Module(5)
            ' EA_DataBaseMaster_Module is read at index 2, 5 and 12 in this method, and each index
            ' selects one table's layout. Reordering that array changes which table receives which
            ' columns.
            Dim FNLArray() As String = FieldFULL.Split("|")
            Dim FNLArray1() As String
            For i = 0 To FNLArray.Length - 1
                FNLArray1 = FNLArray(i).Split("/")
                FNLbox.Items.Add(" " & FNLArray1(0).ToString & " ")
                SZLbox.Items.Add(" " & FNLArray1(1).ToString & " ")
                DFLbox.Items.Add(" " & FNLArray1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(FNLArray1(2).ToString, "not null default", "")))
            Next i


            If DBforAllNo = 0 Then
                CheckTable(Item_Table)
                ' Two unique keys with different index names, because both are on dm_itemtable and
                ' MySQL index names must differ within a table.
                QueryShowNoPrompt(DataBaseName_Module, "CREATE UNIQUE index UniqueKey_INDEX ON " & Item_Table & " (UniqueKey)")
                ' On MySQL, any number of items may have no barcode (NULL). On SQL Server the
                ' matching constraint permits at most one NULL UniqueBarCode.
                QueryShowNoPrompt(DataBaseName_Module, "CREATE UNIQUE index UniqueBarCode_INDEX ON " & Item_Table & " (UniqueBarCode)")
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(Item_Table)
                ' Here the constraint is named "dm_itemtable_UC_UniqueKey"; the barcode constraint
                ' below becomes "dm_itemtable_UC_UniqueBarCode".
                QueryShowNoPrompt(DataBaseName_Module, "ALTER TABLE " & Item_Table & " ADD CONSTRAINT " & Trim(Item_Table) & "_UC_UniqueKey UNIQUE (UniqueKey)")
                ' The table-prefixed names keep the two SQL Server constraints distinct from each
                ' other and from other tables' UniqueKey constraints.
                QueryShowNoPrompt(DataBaseName_Module, "ALTER TABLE " & Item_Table & " ADD CONSTRAINT " & Trim(Item_Table) & "_UC_UniqueBarCode UNIQUE (UniqueBarCode)")
            End If

        ElseIf WayNo = 7 Then

            ' dm_producttable is seeded with Product_Code, the first of its four spec entries.
            ' After the loop, each of the four lists holds 4 items.
            Dim ProductTable As String = "dm_producttable"
            Dim Chal As Int32 = 0

            Chal = Table_Available(DataBaseName_Module, ProductTable)
            If Chal = 0 Then
                '  ' Create Tbales If Synchronize Database
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & ProductTable & " ( Product_Code	Varchar(50)  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & ProductTable & " ( Product_Code	Varchar(50)  );")
                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()

            ' Short product layout. ClientID has no default here, so DFLWODbox gets "" for every
            ' entry.
            Dim Leadgeredit As String = " Product_Code / varchar(50) /    | Product_Name / varchar(150) /    | ClientID / int(11) /    | UniqueKey / varchar(100) /    "

            ' This gives four pieces: Product_Code, Product_Name, ClientID and UniqueKey. None has
            ' a default clause, so DFLbox receives four blank-padded strings and DFLWODbox four
            ' empty strings.
            Dim Collectheaders() As String = Leadgeredit.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))
            Next i

            If DBforAllNo = 0 Then
                ' UniqueKey is varchar(100), so under utf8 the index needs at most 300 bytes. That
                ' is within the 767-byte per-column limit InnoDB applies under the COMPACT and
                ' REDUNDANT row formats, so no prefix length is needed.
                CheckTable(ProductTable)
                ' The index relies on UniqueKey, the last spec entry, which CheckTable has just
                ' added.
                QueryShowNoPrompt(DataBaseName_Module, "CREATE UNIQUE index UniqueKey_INDEX ON " & ProductTable & " (UniqueKey)")
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(ProductTable)
                ' The constraint name becomes "dm_producttable_UC_UniqueKey".
                QueryShowNoPrompt(DataBaseName_Module, "ALTER TABLE " & ProductTable & " ADD CONSTRAINT " & Trim(ProductTable) & "_UC_UniqueKey UNIQUE (UniqueKey)")
            End If

        ElseIf WayNo = 8 Then

            ' dm_brandtable uses the same four-entry pattern as the product table, but Brand_Name
            ' is varchar(100) where Product_Name is varchar(150).
            Dim BrandTable As String = "dm_brandtable"
            Dim Chal As Int32 = 0

            Chal = Table_Available(DataBaseName_Module, BrandTable)
            If Chal = 0 Then
                '  ' Create Tbales If Synchronize Database
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & BrandTable & " (  Brand_Code	Varchar(50)  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & BrandTable & " (  Brand_Code	Varchar(50)  );")
                End If
            End If


            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()

            ' Brand layout with the same shape as the product table: code, name, ClientID and
            ' UniqueKey.
            Dim Leadgeredit As String = " Brand_Code / varchar(50) /    | Brand_Name / varchar(100) /    | ClientID / int(11) /    | UniqueKey / varchar(100) /    "

            Dim Collectheaders() As String = Leadgeredit.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(BrandTable)
                ' Runs after CheckTable for the same reason as in the product branch.
                QueryShowNoPrompt(DataBaseName_Module, "CREATE UNIQUE index UniqueKey_INDEX ON " & BrandTable & " (UniqueKey)")
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(BrandTable)
                ' The constraint name becomes "dm_brandtable_UC_UniqueKey".
                QueryShowNoPrompt(DataBaseName_Module, "ALTER TABLE " & BrandTable & " ADD CONSTRAINT " & Trim(BrandTable) & "_UC_UniqueKey UNIQUE (UniqueKey)")
            End If

        ElseIf WayNo = 9 Then
            Dim OtherSettingTable As String
            ' dm_othersettingtable has no UniqueKey column, so this branch ends with CheckTable
            ' and adds no unique key.
            OtherSettingTable = "dm_othersettingtable"
            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, OtherSettingTable)
            If Chal = 0 Then
                ' Create Tbales If Synchronize Database
                If DBforAllNo = 0 Then
                    ' mediumint is MySQL only, so the SQL Server seed below uses Int for IDNo.
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & OtherSettingTable & " (   IDNo	mediumint(9)  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    ' On SQL Server, Int is four bytes and holds -2147483648 to 2147483647.
                    ' MySQL's mediumint holds -8388608 to 8388607, so the same IDNo column can
                    ' store larger values on SQL Server than on MySQL.
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & OtherSettingTable & " (   IDNo	Int    );")
                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' All defaults here are blank, so DFLWODbox gets "" for every entry whatever casing
            ' the Replace pattern uses.
            Dim OtherSettingLeadgeredit As String = " IDNo / mediumint(9) /    | HeadName / varchar(250) /    | Namegiven / varchar(250) /    | FD1 / varchar(250) /    | FD2 / varchar(250) /    | FD3 / varchar(250) /    | FD4 / varchar(250) /    | FD5 / varchar(250) /    | FD6 / varchar(250) /    | ClientID / int(11) /    "
            ' The spec splits into ten pieces: IDNo, HeadName, Namegiven, FD1 to FD6, and
            ' ClientID.
            Dim OtherSettingCollectheaders() As String = OtherSettingLeadgeredit.Split("|")

            Dim OtherSettingCollectheaders1() As String

            For i = 0 To OtherSettingCollectheaders.Length - 1
                OtherSettingCollectheaders1 = OtherSettingCollectheaders(i).Split("/")
                FNLbox.Items.Add(" " & OtherSettingCollectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & OtherSettingCollectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & OtherSettingCollectheaders1(2).ToString & " ")
                ' This branch searches for "Not null Default" in that casing; with the blank
                ' defaults above the result is "" either way.
                DFLWODbox.Items.Add(Trim(Replace(OtherSettingCollectheaders1(2).ToString, "Not null Default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(OtherSettingTable)
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(OtherSettingTable)
            End If

        ElseIf WayNo = 10 Then

            ' The dm_settingtable spec has 15 entries and none has a default. Its last entry is
            ' spelled clientID, and MySQL treats column names without regard to case.
            Dim SettingTable As String = "dm_settingtable"

            Dim Chal As Int32 = 0

            Chal = Table_Available(DataBaseName_Module, SettingTable)
            If Chal = 0 Then
                ' Create Tbales If Synchronize Database
                If DBforAllNo = 0 Then
                    ' This seed writes "Default CHARSET" with a capital D. MySQL keywords ignore
                    ' case, so it means the same as the DEFAULT CHARSET in other seeds.
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & SettingTable & " (   Pur_or_Sale	varchar(150)  )ENGINE=InnoDB Default CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & SettingTable & " (   Pur_or_Sale	varchar(150)  );")
                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' Decimal(10,2) holds ten digits, two of them after the point, so the largest value is
            ' 99999999.99.
            Dim SettTableEditDatas As String = " Pur_or_Sale / varchar(150) /    | FieldTagNo / int(11) /    | Checked / varchar(2884) /    | Width / Decimal(10,2) /    | NamePosition / varchar(150) /    | FD1 / int(11) /    | FD2 / int(11) /    | FD3 / int(11) /    | FDS1 / varchar(75) /    | FDS2 / varchar(75) /    | FDS3 / varchar(75) /    | FDS4 / varchar(75) /    | FDD1 / Decimal(10,2) /    | FDD2 / Decimal(10,2) /    | clientID / int(11) /    "
            ' Checked is varchar(2884). Under utf8 that is up to 8652 bytes, a share of MySQL's
            ' 65535-byte row limit that all columns together must fit in. On SQL Server the length
            ' stays under the 8000 limit for a non-MAX varchar.
            Dim Collectheaders() As String = SettTableEditDatas.Split("|")
            Dim Collectheaders1() As String

            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                ' Every default in this spec is blank, so each DFLWODbox entry is "".
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "Not null Default", "")))
            Next i


            If DBforAllNo = 0 Then
                CheckTable(SettingTable)
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(SettingTable)
            End If
        ElseIf WayNo = 11 Then
            ' This is the dm_ table. The md_ tables handled in other branches are separate tables.
            Dim TransactionMains_Table As String
            ' The dm_transaction_main spec has 13 entries, IDNo through SortRowNo, then UniqueKey
            ' at index 11 and clientID at 12.
            TransactionMains_Table = "dm_transaction_main"
            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, TransactionMains_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   IDNo	int(11)  )ENGINE=InnoDB Default CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   IDNo	Int  );")

                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' The layout ends with UniqueKey, which the unique key added after CheckTable
            ' requires.
            Dim TransactionMainsDatas As String = " IDNo / int(11) /    | Title / varchar(150) /    | Document / varchar(50) /    | Stock_Validated / varchar(50) /    | Layout / varchar(50) /    | To_From / varchar(75) /    | LedgerPosting / varchar(50) /    | Document_Type / varchar(50) /    | PrivateHost / varchar(50) /    | ShortKey / varchar(50) /    | SortRowNo / int(11) /    | UniqueKey / varchar(100) /    | clientID / int(11) /    "
            Dim Collectheaders() As String = TransactionMainsDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                ' Defaults in this spec are all blank, so each DFLWODbox entry is "".
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "Not null Default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(TransactionMains_Table)
                QueryShowNoPrompt(DataBaseName_Module, "CREATE UNIQUE index UniqueKey_INDEX On " & TransactionMains_Table & " (UniqueKey)")
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(TransactionMains_Table)
                ' The constraint name becomes "dm_transaction_main_UC_UniqueKey". Because the
                ' prefix is the full table name, it cannot clash with
                ' "md_transaction_main_UC_UniqueKey" from the md_ branch.
                QueryShowNoPrompt(DataBaseName_Module, "ALTER TABLE " & TransactionMains_Table & " ADD CONSTRAINT " & Trim(TransactionMains_Table) & "_UC_UniqueKey UNIQUE (UniqueKey)")

            End If

        ElseIf WayNo = 105656560011 Then


            Dim TransactionMains_Table As String
            TransactionMains_Table = "md_transaction_main"
            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, TransactionMains_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    ' Seeded with a Date column named Dated, the same seed used by
                    ' md_Ledger_transaction_main, the Invmd tables and the einv tables.
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	Date  )ENGINE=InnoDB Default CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	Date  );")

                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()

            ' Entry 12 of EA_DataBaseMaster_Module also defines md_Ledger_transaction_main. A
            ' change to it alters both tables.
            Dim FieldFULL As String = EA_DataBaseMaster_Module(12)
            Dim FNLArray() As String = FieldFULL.Split("|")
            Dim FNLArray1() As String
            For i = 0 To FNLArray.Length - 1
                FNLArray1 = FNLArray(i).Split("/")
                FNLbox.Items.Add(" " & FNLArray1(0).ToString & " ")
                SZLbox.Items.Add(" " & FNLArray1(1).ToString & " ")
                DFLbox.Items.Add(" " & FNLArray1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(FNLArray1(2).ToString, "Not null Default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(TransactionMains_Table)
                QueryShowNoPrompt(DataBaseName_Module, "CREATE UNIQUE index UniqueKey_INDEX On " & TransactionMains_Table & " (UniqueKey)")
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(TransactionMains_Table)
                QueryShowNoPrompt(DataBaseName_Module, "ALTER TABLE " & TransactionMains_Table & " ADD CONSTRAINT " & Trim(TransactionMains_Table) & "_UC_UniqueKey UNIQUE (UniqueKey)")

            End If

        ElseIf WayNo = 1000011 Then


            Dim TransactionMains_Table As String
            ' md_Ledger_transaction_main gets the same Dated seed and the same entry 12 layout as
            ' md_transaction_main. On SQL Server its constraint is named
            ' "md_Ledger_transaction_main_UC_UniqueKey".
            TransactionMains_Table = "md_Ledger_transaction_main"

            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, TransactionMains_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	Date  )ENGINE=InnoDB Default CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	Date  );")

                End If
            End If


            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()

            ' Same entry 12 as md_transaction_main, so the two tables share one column layout.
            Dim FieldFULL As String = EA_DataBaseMaster_Module(12)
            Dim FNLArray() As String = FieldFULL.Split("|")
            Dim FNLArray1() As String
            For i = 0 To FNLArray.Length - 1
                FNLArray1 = FNLArray(i).Split("/")
                FNLbox.Items.Add(" " & FNLArray1(0).ToString & " ")
                SZLbox.Items.Add(" " & FNLArray1(1).ToString & " ")
                DFLbox.Items.Add(" " & FNLArray1(2).ToString & " ")
                ' This line searches for "Not null Default" in that exact casing, and VB's Replace
                ' compares case-sensitively by default. A default part in entry 12 written as "not
                ' null default" would therefore reach DFLWODbox whole, trimmed, rather than as the
                ' bare value.
                DFLWODbox.Items.Add(Trim(Replace(FNLArray1(2).ToString, "Not null Default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(TransactionMains_Table)
                ' The UniqueKey index depends on entry 12 containing a UniqueKey column.
                QueryShowNoPrompt(DataBaseName_Module, "CREATE UNIQUE index UniqueKey_INDEX On " & TransactionMains_Table & " (UniqueKey)")
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(TransactionMains_Table)
                QueryShowNoPrompt(DataBaseName_Module, "ALTER TABLE " & TransactionMains_Table & " ADD CONSTRAINT " & Trim(TransactionMains_Table) & "_UC_UniqueKey UNIQUE (UniqueKey)")

            End If

        ElseIf WayNo = 42 Then
            '   Database GST E INV Table transaction_main
            Dim TransactionMains_Table As String
            ' Invmd_transaction_main is seeded with Dated and filled from the literal below. On
            ' MySQL its key uses the shared name UniqueKey_INDEX; on SQL Server the name becomes
            ' "Invmd_transaction_main_UC_UniqueKey".
            TransactionMains_Table = "Invmd_transaction_main"
            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, TransactionMains_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	Date  )ENGINE=InnoDB Default CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	Date  );")

                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' Columns declared as Double carry no precision and store binary floating-point
            ' values. The spec spells the key column "Uniquekey", while the index names
            ' "UniqueKey". MySQL column names are case-insensitive; on SQL Server the match
            ' depends on the database collation.
            Dim TransactionMainsDatas As String = " Dated / Date /    | Transaction_1 / varchar(101) /    | Transaction_2 / varchar(101) /    | No_ / int(11) /    | A_No_ / varchar(101) /    | A_Dated / Date /    | Branch_Code / varchar(61) /    | Branch / varchar(61) /    | Location / varchar(61) /    | Dept_Code / varchar(61) /    | Dept_Name / varchar(61) /    | Division_Code / varchar(61) /    | Division_Name / varchar(61) /    | SubDiv_Code / varchar(61) /    | SubDiv_Name / varchar(61) /    | Incharge1_Ecode / varchar(61) /    | Incharge2_Ecode / varchar(61) /    | Job_No / int(11) /    | Code / varchar(21) /    | Name / varchar(101) /    | Billaddress / varchar(600) /    | State / varchar(70) /    | State_Code / varchar(70) /    | UniqueID / varchar(70) /    | Ship_Code / varchar(21) /    | Ship_Name / varchar(101) /    | Shippingaddress / varchar(250) /    | Ship_State / varchar(70) /    | Ship_State_Code / varchar(70) /    | Ship_UniqueID / varchar(70) /    | Paymentterms / varchar(61) /    | Modeoftransport / varchar(101) /    | Remarks / varchar(151) /    | Duedate / varchar(21) /    | T_Sub1 / Double /    | T_Sub2 / Double /    | T_Sub3 / Double /    | Total_Sub / Double /    | Discount_1 / Double /    | Discount_2 / Double /    | Discount_3 / Double /    | Total_Discount / Double /    | Total_Amount / Double /    | Tax1_No / varchar(101) /    | Tax2_No / varchar(101) /    | Tax3_No / varchar(101) /    | Tax4_No / varchar(101) /    | Tax5_No / varchar(101) /    | Tax1 / Double /    | Tax2 / Double /    | Tax3 / Double /    | Tax4 / Double /    | Tax5 / Double /    | Total_Tax / Double /    | Add1name / varchar(91) /    | Add1 / Double /    | Add2name / varchar(91) /    | Add2 / Double /    | Add3name / varchar(91) /    | Add3 / Double /    | Add4name / varchar(91) /    | Add4 / Double /    | Add5name / varchar(91) /    | Add5 / Double /    | Add_Total / Double /    | Round / Double /    | Gross_Total / Double /    | Common_NoS / varchar(249) /    | PO_No / varchar(249) /    | PO_Date / Date /    | DC_No / varchar(249) /    | DC_Date / Date /    | INDC_No / varchar(249) /    | INDC_Date / Date /    | Common_NoM / varchar(249) /    | Mfg_Date / Date /    | Exp_Date / Date /    | Process_Stage / varchar(50) /    | Common_NoE / varchar(249) /    | OTNo_1 / varchar(91) /    | Otdate_1 / Date /    | OTNo_2 / varchar(91) /    | Otdate_2 / Date /    | OTNo_3 / varchar(91) /    | Otdate_3 / Date /    | OTNo_4 / varchar(91) /    | Otdate_4 / Date /    | OTNo_5 / varchar(91) /    | Otdate_5 / Date /    | Note01 / varchar(250) /    | Note02 / varchar(250) /    | Note03 / varchar(250) /    | Note04 / varchar(250) /    | Note05 / varchar(250) /    | Note06 / varchar(250) /    | Note07 / varchar(250) /    | Note08 / varchar(250) /    | Note09 / varchar(250) /    | Note10 / varchar(250) /    | UniqueRefID / varchar(250) /    | Other_Unique / varchar(250) /    | Companyid / int(11) /    | Financial_Year / varchar(50) /    | Uniquekey / varchar(150) /    | Clientid / int(11) /    "
            ' Date columns such as A_Dated, PO_Date, DC_Date and the Otdate_ columns have no
            ' default clause, so each of them gets "" in DFLWODbox.
            Dim Collectheaders() As String = TransactionMainsDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                ' Every default part in this literal is blank. The "Not null Default" casing here
                ' therefore makes no difference: each DFLWODbox item is "".
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "Not null Default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(TransactionMains_Table)
                ' Runs after CheckTable, once Uniquekey has been added.
                QueryShowNoPrompt(DataBaseName_Module, "CREATE UNIQUE index UniqueKey_INDEX On " & TransactionMains_Table & " (UniqueKey)")
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(TransactionMains_Table)
                QueryShowNoPrompt(DataBaseName_Module, "ALTER TABLE " & TransactionMains_Table & " ADD CONSTRAINT " & Trim(TransactionMains_Table) & "_UC_UniqueKey UNIQUE (UniqueKey)")

            End If

        ElseIf WayNo = 43 Then
            '   Database GST E INV Table transaction_Items
            Dim TransactionMains_Table As String
            ' The items table holds line rows with Date, Double and varchar columns. Unlike
            ' Invmd_transaction_main, its spec ends with UniqueKey, not Clientid.
            TransactionMains_Table = "Invmd_transaction_items"

            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, TransactionMains_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	Date  )ENGINE=InnoDB Default CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	Date  );")

                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' The "Common_NoE / varchar(249) / " entry has an empty default part. It still splits
            ' into three parts, so it gets "" in DFLWODbox.
            Dim TransactionMainsDatas As String = " Dated / Date /    | Transaction_1 / varchar(101) /    | Transaction_2 / varchar(101) /    | No_ / int(11) /    | A_No_ / varchar(101) /    | A_Dated / Date /    | Branch_Code / varchar(61) /    | Branch / varchar(61) /    | Location / varchar(61) /    | NCode / varchar(21) /    | Name / varchar(101) /    | ItemCode / varchar(50) /    | ItemName / varchar(250) /    | ItemNameLocalLanguage / varchar(250) /    | ItemNameLocalLangEng / varchar(250) /    | ItemBarcodeNo / varchar(250) /    | AddColumn1 / varchar(250) /    | AddColumn2 / text /    | AddColumn3 / varchar(250) /    | AddColumn4 / varchar(250) /    | Price / Double /    | Quantity / Double /    | Weight / Double /    | Wgt_Unit / varchar(100) /    | Unit / varchar(100) /    | Amount / Double /    | Dis_Percent / Double /    | Dis_Amt / Double /    | Dis_Share / Double /    | Dis_Specific / Double /    | Adjust / Double /    | Total_Amount / Double /    | Tax1_Per / Double /    | Tax1_Name / varchar(90) /    | Tax1 / Double /    | Tax2_Per / Double /    | Tax2_Name / varchar(90) /    | Tax2 / Double /    | Tax3_Per / Double /    | Tax3_Name / varchar(90) /    | Tax3 / Double /    | Tax4_Per / Double /    | Tax4_Name / varchar(90) /    | Tax4 / Double /    | Tax5_Per / Double /    | Tax5_Name / varchar(90) /    | Tax5 / double /    | Gross_Amount / double /    | MSP / double /    | MRP / double /    | SPrice01 / double /    | SPrice02 / double /    | SPrice03 / double /    | Field1 / varchar(250) /    | Field2 / varchar(250) /    | Field3 / varchar(250) /    | TariffNo / varchar(250) /    | BCodeAdd / varchar(250) /    | Warranty / varchar(250) /    | Stock / double /    | Other1 / varchar(250) /    | Other2 / varchar(250) /    | Other3 / varchar(250) /    | Common_NoS / varchar(249) /    | PO_No / varchar(249) /    | PO_Date / date /    | DC_No / varchar(249) /    | DC_Date / date /    | INDC_No / varchar(249) /    | INDC_Date / date /    | Common_NoM / varchar(249) /    | Color / varchar(249) /    | Size / varchar(50) /    | Style / varchar(75) /    | SerialNo / varchar(50) /    | BatchNo / varchar(75) /    | BatchDate / date /    | Mfg_Date / date /    | Exp_Date / date /    | Common_NoE / varchar(249) / | DDS / varchar(250) /    | Process / varchar(50) /    | Process_Start_Date / date /    | Process_Stage / varchar(50) /    | Process_Stage_Date / date /    | Int_Extra_1 / decimal(10,2) /    | Int_Extra_2 / decimal(10,2) /    | Var_Extra_1 / varchar(50) /    | Var_Extra_2 / varchar(50) /    | BrTransfer_No / varchar(50) /    | BrTransfer_Fron / varchar(50) /    | BrTransfer_To / varchar(50) /    | BrTran_OutNo / varchar(50) /    | BrTran_INNo / varchar(50) /    | Date_Extra_1 / date /    | Date_Extra_2 / date /    | HSN / varchar(10) /    | Is_Service_HSN / varchar(5) /    | UniqueRefID / varchar(250) /    | Other_Unique / varchar(250) /    | CompanyID / int(11) /    | Financial_Year / varchar(250) /    | Clientid / int(11) /    | UniqueKey / varchar(150) /    "
            ' AddColumn2 is the only text column in this literal. On MySQL a text column holds up
            ' to 65535 bytes, and it is not counted in full toward the row size limit that varchar
            ' columns share.
            Dim Collectheaders() As String = TransactionMainsDatas.Split("|")

            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                ' This branch searches in lower case, while Invmd_transaction_main uses "Not null
                ' Default". Both specs have only blank defaults, so each DFLWODbox item comes out
                ' as "" either way.
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))
            Next i

            ' No unique key is added for this table, although the spec includes UniqueKey.
            If DBforAllNo = 0 Then
                CheckTable(TransactionMains_Table)
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(TransactionMains_Table)
            End If
        ElseIf WayNo = 1515 Then
            'GST_E_InvEWB
            Dim TransactionMains_Table As String
            ' GST_E_InvEWB is seeded with ID varchar(50). Its spec begins with two spaces, so
            ' FNLbox stores the first name as "   ID  ", with three leading and two trailing
            ' spaces.
            TransactionMains_Table = "GST_E_InvEWB"
            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, TransactionMains_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (  ID	varchar(50)  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (  ID	varchar(50)  );")
                End If
            End If
            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' DateTime01 is the only column with a default; DFLWODbox gets "CURRENT_TIMESTAMP" for
            ' it and "" for the rest.
            Dim TransactionMainsDatas As String = "  ID / varchar(50) /    | IDNO / int(11) /    | GSP / varchar(17) /  | Trans01 / varchar(50) /    | Trans02 / varchar(50) /    | Trans03 / varchar(50) /    | SandBox_Or_Production / varchar(15) /    | supply_type / varchar(50) /    | document_type / varchar(50) /    | QRCodeUrl / varchar(250) /    | EWayBillPDF / varchar(250) /    | EinvoicePdf / varchar(250) /    | EWayPdf / varchar(250) /    | status / varchar(50) /    | code / varchar(50) /    | requestId / varchar(150) /    | EwbNo / varchar(50) /    | EwbDt / varchar(50) /    | EwbValidTill / varchar(50) /    | Ewb_Sub_supply_type / varchar(50) /    | Ewb_sub_supply_description / varchar(50) /    | Ewb_transportation_mode / varchar(20) /    | Ewb_Distance / varchar(50) /    | Ewb_Vehicle_Number / varchar(20) /    | Ewb_Vehicle_Type / varchar(20) /    | Ewb_Transporter_id / varchar(20) /    | Ewb_Transporter_name / varchar(50) /    | Ewb_Transporter_Number / varchar(20) /    | Ewb_Transporter_Dt / varchar(22) /    | Despatcher_id / varchar(10) /    | Despatcher_Name / varchar(100) /    | Shipper_id / varchar(10) /    | Shipper_Name / varchar(100) /    | Customer_id / varchar(10) /    | Customer_Name / varchar(100) /    | InvNo / varchar(20) /    | InvDt / varchar(10)  /    | InvAmt / double /    | GSTNo / varchar(25) /    | AckNo / varchar(50) /    | AckD / varchar(150) /    | AckD_Str / varchar(50) /    | Irn / varchar(250) /    | SignedInvoice / text /    | SignedQRCode / text /    | Json_File / text /    | Json_Main_File / text /    | Json_Option_File / text /    | Json_Product_File / text /    | Json_Inv_EwayBill_File / text /    | Json_DC_EwayBill_File / text /    | Error_Text / text /    | GSP_Provider / varchar(50) /    | Way_Program / varchar(50) /    | Json_CancelInvoiceIrn_File / text /    | CancelDate / varchar(50) /    | Json_CancelWaybill_File / text /    | CancelDate_Waybill / varchar(50) /    | UniqueKey / varchar(250) /    | TUniqueKey / varchar(250) /    | DateTime01 / TimeStamp /  not null default CURRENT_TIMESTAMP | ClientID / int(11) /    "
            ' The InvDt entry is written "varchar(10)  /", so its SZLbox item carries the extra
            ' blanks: "  varchar(10)   ", with two leading and three trailing spaces.
            Dim Collectheaders() As String = TransactionMainsDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                ' GSP's default part is only two blanks, because its entry ends "/  |". Trim
                ' reduces that to "", the same result as the longer blank parts of the other
                ' entries.
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))
            Next i
            If DBforAllNo = 0 Then
                CheckTable(TransactionMains_Table)
                ' UniqueKey is varchar(250) here, so the index key can reach 750 bytes under utf8.
                ' That is just under InnoDB's 767-byte per-column limit for the COMPACT and
                ' REDUNDANT row formats. TUniqueKey receives no index.
                QueryShowNoPrompt(DataBaseName_Module, "CREATE UNIQUE index UniqueKey_INDEX ON " & TransactionMains_Table & " (UniqueKey)")
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(TransactionMains_Table)
                QueryShowNoPrompt(DataBaseName_Module, "ALTER TABLE " & TransactionMains_Table & " ADD CONSTRAINT " & Trim(TransactionMains_Table) & "_UC_UniqueKey UNIQUE (UniqueKey)")
            End If

        ElseIf WayNo = 342 Then
            '   Database GST E INV Table transaction_main
            Dim TransactionMains_Table As String
            ' einv_main is seeded with Dated. Most entries after the first six end with "/  |", so
            ' their default parts are single blanks that Trim turns into "".
            TransactionMains_Table = "einv_main"

            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, TransactionMains_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	Date  )ENGINE=InnoDB Default CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	Date  );")

                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' Double(14,2) is MySQL syntax. It rounds stored values to 2 decimals and allows 12
            ' digits before the point, up to 999999999999.99. SMALLINT Payment_Days holds -32768
            ' to 32767.
            Dim TransactionMainsDatas As String = " Dated / Date /    | Transaction_1 / varchar(40) /    | Transaction_2 / varchar(30) /    | No_ / int(11) /    | A_No_ / varchar(20) /    | A_Dated / Date /    | credit_cash_bank / varchar(10) /  | transction_supply_type / varchar(10) /  | transction_charge_type / varchar(1) /  | transction_Igst_on_intra / varchar(1) /  | transction_ecommerce_gstin / varchar(15) /  | document_document_type / varchar(11) /  | document_document_number / varchar(16) /  | document_document_date / varchar(21) /  | Co_VCode / varchar(10) /  | Co_gstin / varchar(18) /  | Co_legal_name / varchar(100) /  | Co_Name / varchar(100) /  | Co_address1 / varchar(100) /  | Co_address2 / varchar(100) /  | Co_location / varchar(50) /  | Co_pincode / varchar(10) /  | Co_state_code / varchar(5) /  | Co_state_Name / varchar(21) /  | Co_Country / varchar(21) /  | Co_Code_Country / varchar(10) /  | Co_phone_number / varchar(12) /  | Co_email / varchar(50) /  | Name / varchar(60) /  | CV_Code / varchar(10) /  | CV_gstin / varchar(18) /  | CV_Name / varchar(100) /  | CV_trade_name / varchar(100) /  | CV_place_of_supply / varchar(30) /  | CV_address1 / varchar(100) /  | CV_address2 / varchar(100) /  | CV_address_200 / text /  | CV_address_350 / text /  | CV_address_370_GSTNo / text /  | CV_location / varchar(30) /  | CV_pincode / varchar(15) /  | CV_state_code / varchar(5) /  | CV_state_Name / varchar(30) /  | CV_Country / varchar(30) /  | CV_Code_Country_ / varchar(10) /  | CV_phone_number / varchar(12) /  | CV_email / varchar(50) /  | dispatch_VCode / varchar(10) /  | dispatch_company_name / varchar(100) /  | dispatch_address1 / varchar(100) /  | dispatch_address2 / varchar(100) /  | dispatch_location / varchar(30) /  | dispatch_pincode / varchar(15) /  | dispatch_state_code / varchar(5) /  | dispatch_state_Name / varchar(30) /  | ship_VCode / varchar(21) /  | ship_gstin / varchar(21) /  | ship_legal_name / varchar(100) /  | ship_trade_name / varchar(100) /  | ship_address1 / varchar(100) /  | ship_address2 / varchar(100) /  | ship_address_200 / text /  | ship_address_350 / text /  | ship_address_370_GSTNo / text /  | ship_location / varchar(30) /  | ship_pincode / varchar(15) /  | ship_state_code / varchar(5) /  | ship_Country / varchar(30) /  | ship_Code_Country_ / varchar(10) /  | ship_state_Name / varchar(30) /  | ship_MobileNo / varchar(12) /  | ship_eMailid / varchar(50) /  | Place_Of_Supply_State / varchar(30) /  | Place_Of_Supply_StateCode / varchar(5) /  | exp_ship_bill_number / varchar(21) /  | exp_ship_bill_date /  varchar(10) /  | exp_port_code / varchar(11) /  | exp_refund_claim / varchar(1) /  | exp_foreign_currency / varchar(21) /  | exp_country_code / varchar(2) /  | exp_export_duty / Double(14,2) /  | exp_Currency_Symble / varchar(21) /  | exp_FC_Symbol / varchar(5) /  | F_Total_Amount / Double(14,2) /  | F_Rounded / Double(14,2) /  | F_Net_Amount / Double(14,2) /  | exp_Exchange_Value / Double(15,2) /  | value_details_total_assessable_value / Double(15,2) /  | value_details_total_cgst_value / Double(14,2) /  | value_details_total_sgst_value / Double(14,2) /  | value_details_total_igst_value / Double(14,2) /  | value_details_total_cess_value_MA / Double(15,2) /  | value_details_total_cess_value_of_state / Double(14,2) /  | value_details_round_off_amount / Double(14,2) /  | value_details_total_invoice_value_MA / Double(15,2) /  | value_details_total_discount / Double(14,2) /  | value_details_total_other_charge / Double(14,2) /  | value_details_total_invoice_value_additional_currency / Double(15,2) /  | print_method / varchar(3) /  | Remarks / text /  | Duedate / varchar(11) /  | Total_Sub / Double(14,2) /  | Discount_1 / Double(14,2) /  | Discount_2 / Double(14,2) /  | Discount_3 / Double(14,2) /  | Total_Discount / Double(14,2) /  | Total_Amount / Double(15,2) /  | Tax1_No /  text /  | Tax2_No /  text /  | Tax3_No /  text /  | Tax4_No / text /  | Tax5_No / text /  | Tax1 / Double(14,2) /  | Tax2 / Double(14,2) /  | Tax3 / Double(14,2) /  | Tax4 / Double(14,2) /  | Tax5 / Double(14,2) /  | Total_Tax_GST / Double(14,2) /  | Total_Tax_Cess / Double(14,2) /  | Total_Tax / Double(14,2) /  | Total_QTY / Double(14,2) /  | Add1name / text /  | Add1 / Double(14,2) /  | Add2name / text /  | Add2 / Double(14,2) /  | Add3name / text /  | Add3 / Double(14,2) /  | Add4name / text /  | Add4 / Double(14,2) /  | Add5name / text /  | Add5 / Double(14,2) /  | Add_Total / Double(14,2) /  | TCS_Per / Double(14,2) /  | TCS_Amt / Double(14,2) /  | Net_Total / Double(16,2) /  | Paymentterms / text /  | Payment_Days / SMALLINT /  | Modeoftransport / text /  | Vehcle_No / text /  | Document_Against / text /  | Document_usage / text /  | PO_No / text /  | PO_Date / Date /  | DC_No / text /  | DC_Date / Date /  | INDC_No / text /  | INDC_Date / Date /  | SO_No / text /  | SO_Date / Date /  | VPO_No / text /  | VPO_Date / Date /  | VInv_No / text /  | VInv_Date / Date / | OTNo_1 / text /  | Otdate_1 / Date /  | OTNo_2 / text /  | Otdate_2 / Date /  | OTNo_3 / text /  | Otdate_3 / Date /  | OTNo_4 / text /  | Otdate_4 / Date /  | OTNo_5 / text /  | Otdate_5 / Date /  | Note01 / text /  | Note02 / text /  | Note03 / text /  | Note04 / text /  | Note05 / text /  | Note06 / text /  | Note07 / text /  | Note08 / text /  | Note09 / text /  | Note10 / text /  | UniqueRefID / text /  | Other_Unique / text /  | Common_NoS / text /  | Common_NoM / text /  | Mfg_Date / Date /  | Exp_Date / Date /  | Process_Stage / text /  | Common_NoE / text /  | Other_Reference / text /  | Country_of_Orgin_of_Goods / text /  | Country_of_Final_Discharge / text /  | Terms_of_Delivery / text /  | Pre_Carriage_by / text /  | Place_of_Receipt / text /  | Vessel_Flight_No / text /  | Port_of_Loading / text /  | Port_of_Discharge / text /  | Final_Destination / text /  | LUT_ARN / text /  | LUD_Dt / text /  | Branch_Code / text /  | Branch / text /  | Location / text /  | Dept_Code / text /  | Dept_Name / text /  | Division_Code / text /  | Division_Name / text /  | SubDiv_Code / text /  | SubDiv_Name / text /  | Incharge1_Ecode / text /  | Incharge2_Ecode / text /  | Job_No / int(11) /  | EmpNo / varchar(20) /  | EmpName / varchar(61) /  | Department / varchar(31) /  | Approval_101 / varchar(31) /  | Approval_102 / varchar(31) /  | Approval_201 / varchar(31) /  | Approval_202 / varchar(31) /  | Approval_301 / varchar(31) /  | Approval_302 / varchar(31) /  | Companyid / int(11) /    | Financial_Year / varchar(50) /    | Uniquekey / varchar(150) /    | Clientid / int(11) /    "
            ' The exp_ship_bill_date entry has two spaces before varchar(10), so SZLbox holds "
            ' varchar(10)  ". Tax1_No to Tax3_No likewise carry an extra blank before text. The
            ' padding reaches the lists exactly as written.
            Dim Collectheaders() As String = TransactionMainsDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                ' Net_Total is Double(16,2), leaving 14 digits before the point, up to
                ' 99999999999999.99. The Double(15,2) columns allow 13 digits before the point.
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "Not null Default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(TransactionMains_Table)
                ' Runs after CheckTable, once the spec's Uniquekey column exists.
                QueryShowNoPrompt(DataBaseName_Module, "CREATE UNIQUE index UniqueKey_INDEX On " & TransactionMains_Table & " (UniqueKey)")
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(TransactionMains_Table)
                ' The constraint name becomes "einv_main_UC_UniqueKey".
                QueryShowNoPrompt(DataBaseName_Module, "ALTER TABLE " & TransactionMains_Table & " ADD CONSTRAINT " & Trim(TransactionMains_Table) & "_UC_UniqueKey UNIQUE (UniqueKey)")

            End If
        ElseIf WayNo = 3421 Then
            '   Database GST E INV Table transaction_main
            Dim TransactionMains_Table As String
            ' einv_main_Site shares the Dated seed with einv_main and holds payment, reference,
            ' e-way bill and extra tax columns, keyed on Uniquekey.
            TransactionMains_Table = "einv_main_Site"
            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, TransactionMains_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	Date  )ENGINE=InnoDB Default CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	Date  );")

                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' Entries such as "ABTax1/ Double /" have no space before the slash. The split is on
            ' "/" alone, so they still give three parts.
            Dim TransactionMainsDatas As String = " Dated / Date /    | Transaction_1 / varchar(101) /    | payment_bank_account_number / varchar(21) /  | payment_paid_balance_amount / Double /  | payment_credit_days / int(11) /  | payment_credit_transfer / varchar(100) /  | payment_direct_debit / varchar(100) /  | payment_branch_or_ifsc / varchar(21) /  | payment_payment_mode / varchar(21) /  | payment_payee_name / varchar(100) /  | payment_outstanding_amount / Double /  | payment_payment_instruction / varchar(100) /  | payment_payment_term / varchar(100) /  | reference_details_other_reference / varchar(21) /  | document_period_invoice_period_start_date / varchar(21) /  | document_period_invoice_period_end_date / varchar(21) /  | document_period_invoice_reference_number / varchar(21) /  | document_period_invoice_remarks / varchar(100) /  | preceding_document_reference_of_original_invoice / varchar(21) /  | preceding_document_preceding_invoice_date / varchar(21) /  | preceding_document_other_reference / varchar(21) /  | contact_project_reference_number / varchar(21) /  | contact_receipt_advice_number / varchar(21) /  | contact_receipt_advice_date / varchar(21) /  | contact_batch_reference_number / varchar(21) /  | contact_contract_reference_number / varchar(21) /  | contact_other_reference / varchar(21) /  | contact_project_reference_number / varchar(21) /  | contact_vendor_po_reference_number / varchar(21) /  | contact_vendor_po_reference_date / varchar(21) /  | additional_document_supporting_document_ur / varchar(100) /  | additional_document_supporting_document / varchar(100) /  | additional_document_additional_information / varchar(100) /  | ewaybill_transporter_id / varchar(21) /  | ewaybill_transporter_name / varchar(100) /  | ewaybill_transportation_mode / varchar(1) /  | ewaybill_transportation_distance / varchar(21) /  | ewaybill_transporter_document_number / varchar(21) /  | ewaybill_transporter_document_date / varchar(21) /  | ewaybill_vehicle_number / varchar(21) /  | ewaybill_vehicle_type / varchar(1) /  | T_Sub1 / Double /  | T_Sub2 / Double /  | T_Sub3 / Double /  | BTax1 / Double /  | BTax2 / Double /  | BTax3 / Double /  | ABTax1/ Double /  | ABTax2/ Double /  | ABTax3/ Double /  | LBTax1/ Double /  | AATax1/ Double /  | AATax2/ Double /  | AATax3/ Double /  | LATax1/ Double /  | LATax2/ Double /  | Companyid / int(11) /    | Financial_Year / varchar(50) /    | Uniquekey / varchar(150) /    | Clientid / int(11) /    "
            ' ewaybill_transportation_mode and ewaybill_vehicle_type are varchar(1), so each holds
            ' a single character. payment_credit_days is int(11), and the amount columns are
            ' Double.
            Dim Collectheaders() As String = TransactionMainsDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "Not null Default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(TransactionMains_Table)
                ' Like einv_main, the spec spells Uniquekey and the index names UniqueKey.
                QueryShowNoPrompt(DataBaseName_Module, "CREATE UNIQUE index UniqueKey_INDEX On " & TransactionMains_Table & " (UniqueKey)")
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(TransactionMains_Table)
                ' The constraint name becomes "einv_main_Site_UC_UniqueKey".
                QueryShowNoPrompt(DataBaseName_Module, "ALTER TABLE " & TransactionMains_Table & " ADD CONSTRAINT " & Trim(TransactionMains_Table) & "_UC_UniqueKey UNIQUE (UniqueKey)")

            End If

        ElseIf WayNo = 343 Or WayNo = 3431 Then
            '   Database GST E INV Table transaction_Items
            Dim TransactionMains_Table As String
            ' einv_items is the default name; the If below swaps in md_manufacturer_items only for
            ' 3431. Every statement after that uses TransactionMains_Table, so the rest of the
            ' branch serves whichever table was chosen.
            TransactionMains_Table = "einv_items"
            ' WayNo 3431 gives md_manufacturer_items the same layout as einv_items; only the table
            ' name differs.
            If WayNo = 3431 Then
                TransactionMains_Table = "md_manufacturer_items"
            End If

            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, TransactionMains_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	Date  )ENGINE=InnoDB Default CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	Date  );")

                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' Items layout shared by einv_items and md_manufacturer_items. A change here alters
            ' both tables.
            Dim TransactionMainsDatas As String = " Dated / Date /    | Transaction_1 / varchar(101) /    | Transaction_2 / varchar(101) /    | No_ / int(11) /    | A_No_ / varchar(101) /    | A_Dated / Date /    | Supply_Type / varchar(10) /  | Charge_Type / varchar(1) /  | Igst_On_Intra / varchar(1) /  | Document_Type / varchar(21) /  | Document_Number / varchar(21) /  | Document_Date / Date /  | Co_VCode / varchar(21) /  | Co_gstin / varchar(21) /  | Co_name / varchar(100) /  | CV_Code / varchar(21) /  | CV_gstin / varchar(21) /  | CV_Name / varchar(100) /  | ItemCode / varchar(21) /  | ItemName / Text /    | ItemNameLocalLanguage / Text /    | ItemNameLocalLangEng / Text /    | ItemBarcodeNo / varchar(150) /    | ItemName02 / Text /  | ItemName03 / Text /  | AddColumn1 / Text /  | AddColumn2 / Text /  | AddColumn3 /Text /  | AddColumn4 / Text /  | Tray_x_Qty / varchar(31) /  | Weight / Double /  | Wgt_Unit / Double /  | Length / Double /  | Breath / Double /  | Height / Double /  | Dis_Percent / Double /  | Dis_Amt / Double /  | Dis_Share / Double /  | Dis_Specific / Double /  | Adjust / Double /  | Item_Serial_Number / varchar(100) /  | Product_Description / varchar(100) /  | Is_Service / varchar(21) /  | Is_Service_HSN / varchar(2) /  | Hsn_Code / varchar(21) /  | RMethod / varchar(21) /  | RMethod_MtrKg / varchar(21) /  | RMethod_Rate / Double /  | Bar_Code / varchar(100) /  | Quantity / Double /  | Free_Quantity / Double /  | Price / Double /  | Price_FC / Double /  | ExchangeValue_FC / Double /  | Amount_FC / Double /  | Tax_FC / Double /  | Gross_FC / Double /  | Price_Fix / Double /  | Unit / varchar(21) /  | Total_Amount / Double /  | Discount / Double /  | Pre_Tax_Value / Double /  | Other_Charge / Double /  | Assessable_Value / Double /  | Gst_Rate / Double /  | Igst_Rate / Double /  | Cgst_Rate / Double /  | Sgst_Rate / Double /  | Igst_Amount / Double /  | Cgst_Amount / Double /  | Sgst_Amount / Double /  | Cesrt / Double /  | Cess_Nonadvol_Amount / Double /  | Cess_Amount / Double /  | Statecesrt / Double /  | State_Cess_Amount / Double /  | State_Cess_Nonadvol_Amount / Double /  | Order_Line_Reference / varchar(100) /  | Country_Origin / varchar(100) /  | Product_Serial_Number / varchar(100) /  | Item_Attribute_Details / varchar(100) /  | Item_Attribute_Value / varchar(100) /  | BTax1_Per / Double /  | BTax1_Name / varchar(100) /  | BTax1 / Double /  | BTax2_Per / Double /  | BTax2_Name / varchar(100) /  | BTax2 / Double /  | BTax3_Per / Double /  | BTax3_Name / varchar(21) /  | BTax3 / Double /  | Tax1_Per / Double /  | Tax1_Name / varchar(100) /  | Tax1 / Double /  | Tax2_Per / Double /  | Tax2_Name / varchar(100) /  | Tax2 / Double /  | Tax3_Per / Double /  | Tax3_Name / varchar(21) /  | Tax3 / Double /  | Tax4_Per / Double /  | Tax4_Name / varchar(21) /  | Tax4 / Double /  | Tax5_Per / Double /  | Tax5_Name / varchar(21) /  | Tax5 / Double /  | Total_GST / Double /  | Total_Cess / Double /  | Total_Tax / Double /  | Total_Item_Value / Double /  | Gross_Amount / double /    | Stock / Double /  | Stock_PL / Double /  | Stock_PL_Plus / Double /  | Stock_PL_Minus / Double /  | Stock_SO / Double /  | Stock_VPO / Double /  | Stock_OutDC / Double /  | Stock_InDC / Double /  | MSP / Double /  | MRP / Double /  | SPrice01 / Double /  | SPrice02 / Double /  | SPrice03 / Double /  | RackNo / varchar(50) /  | Brand / varchar(50) /  | Product / varchar(50) /  | Category / varchar(50) /  | Color / varchar(50) /  | Size / varchar(50) /  | Style / varchar(50) /  | Model / varchar(50) /  | Field1 / varchar(100) /  | Field2 / varchar(100) /  | Field3 / varchar(100) /  | TariffNo / varchar(100) /  | BCodeAdd / varchar(100) /  | Warranty / varchar(100) /  | Other1 / varchar(100) /  | Other2 / varchar(100) /  | Other3 / varchar(100) /  | Document_Against / varchar(50) /  | Document_usage / varchar(100) /  | Common_NoS / varchar(251) /  | PO_No / varchar(101) /  | PO_Date / Date /  | DC_No / varchar(101) /  | DC_Date / Date /  | INDC_No / varchar(101) /  | INDC_Date / Date /  | SO_No / varchar(101) /  | SO_Date / Date /  | VPO_No / varchar(101) /  | VPO_Date / Date /  | VInv_No / varchar(101) /  | VInv_Date / Date / | SerialNo / varchar(250) /  | BatchNo / varchar(151) /  | BatchDate / date /  | Mfg_Date / date /  | Exp_Date / date /  | expiry_date / date /  | warranty_period / varchar(151) /  | warranty_date / Date /  | Common_NoM / Double /  | Common_NoE / Double /  | DDS / Double /  | Process / Double /  | Process_Start_Date / varchar(20) /  | Process_Stage / varchar(50) /  | Process_At / varchar(20) /  | Process_ToFrom / varchar(20) /  | Process_Stage_Date / varchar(20) /  | Int_Extra_1 / varchar(101) /  | Int_Extra_2 / varchar(101) /  | Var_Extra_1 / varchar(101) /  | Var_Extra_2 / varchar(101) /  | BrTransfer_No / varchar(61) /  | BrTransfer_From / varchar(61) /  | BrTransfer_To / varchar(61) /  | BrTran_OutNo / varchar(61) /  | BrTran_INNo / varchar(61) /  | Date_Extra_1 / Date /  | Date_Extra_2 / Date /  | HSN / varchar(61) /  | UniqueRefID / varchar(250) /  | Other_Unique / varchar(61) /  | Department / varchar(61) /  | Dept_Code / varchar(61) /  | Branch_Code / varchar(61) /  | Branch / varchar(61) /  | Location / varchar(101) /  | CompanyID / int(11) /    | Financial_Year / varchar(250) /    | Clientid / int(11) /    | UniqueKey / varchar(150) /    "
            ' In this layout Common_NoM, Common_NoE, DDS and Process are Double. The Invmd items
            ' layout declares them as varchar columns, so code that reads these columns must not
            ' assume one layout's types for the other table.
            Dim Collectheaders() As String = TransactionMainsDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                ' The AddColumn3 entry is written "/Text /" with no space after the first slash.
                ' The split is on "/" alone, so it still yields " AddColumn3 ", "Text " and a
                ' blank default part.
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))
            Next i
            If DBforAllNo = 0 Then
                ' No unique key follows for einv_items or md_manufacturer_items, so their
                ' UniqueKey values are not enforced as unique by this method.
                CheckTable(TransactionMains_Table)
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(TransactionMains_Table)
            End If

        ElseIf WayNo = 44 Then
            ' The lists are cleared before the existence check. The CREATE does not use them, so
            ' this order has no effect.
            Dim SettingTably As String = "Invdm_setting01"

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()

            Dim Chal As Int32 = Table_Available(DataBaseName_Module, SettingTably)

            If Chal = 0 Then
                '  ' Create Tbales If Synchronize Database
                If DBforAllNo = 0 Then
                    ' This is the same FStr01 varchar(100) seed as dm_setting01, but the columns
                    ' for Invdm_setting01 come from the literal below, not from
                    ' EA_DataBaseMaster_Module(2). The two setting tables can therefore hold
                    ' different layouts.
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & SettingTably & " ( FStr01	Varchar(100))ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & SettingTably & " ( FStr01	Varchar(100));")
                End If
            End If

            ' Dec01 to Dec05 default to 0.00, so DFLWODbox gets "0.00" for them, "0" for Int01 to
            ' Int05 and "CURRENT_TIMESTAMP" for DateTime01.
            Dim FieldFULL As String = " FStr01 / varchar(100) /  | FStr02 / varchar(100) /    | FStr03 / varchar(100) /    | FStr04 / varchar(100) /    | FStr05 / varchar(100) /    | FStr230 / varchar(230) /    | Int01 / int /  not null default 0 | Int02 / int /  not null default 0 | Int03 / int /  not null default 0 | Int04 / int /  not null default 0 | Int05 / int /  not null default 0 | Dec01 / DECIMAL(10,2) /  not null default 0.00 | Dec02 / DECIMAL(10,2) /  not null default 0.00 | Dec03 / DECIMAL(10,2) /  not null default 0.00 | Dec04 / DECIMAL(10,2) /  not null default 0.00 | Dec05 / DECIMAL(10,2) /  not null default 0.00 | Date01 / Date /    | Date02 / Date /    | Date03 / Date /    | Date04 / Date /    | Date05 / Date /    | DateTime01 / TimeStamp /  not null default CURRENT_TIMESTAMP | SLNo1 / varchar(100) /    | SLNo2 / varchar(100) /    | FStr06 / varchar(100) /    | FStr07 / varchar(100) /    | FStr08 / varchar(100) /    | FStr09 / varchar(100) /    | FStr10 / varchar(100) /    | FStr11 / varchar(100) /    | FStr12 / varchar(100) /    | FStr13 / varchar(100) /    | FStr14 / varchar(100) /    | FStr15 / varchar(100) /    | FStr16 / varchar(100) /    | FStr17 / varchar(100) /    | FStr18 / varchar(100) /    | FStr19 / varchar(100) /    | FStr20 / varchar(100) /    | FStr21 / varchar(100) /    | FStr22 / varchar(100) /    | FStr23 / varchar(100) /    | FStr24 / varchar(100) /    | FStr25 / varchar(100) /    | FStr26 / varchar(100) /    | FStr27 / varchar(100) /    | FStr28 / varchar(100) /    | FStr29 / varchar(100) /    | FStr30 / varchar(100) /    | FStrText / text /    | Transaction_FStr / varchar(100) /    | UniqueKey / varchar(100) /   | ClientID / int(11) /    "

            ' Int01 to Int05 are plain int with no display width. DFLbox gets "   not null default
            ' 0  " for each of them.
            Dim FNLArray() As String = FieldFULL.Split("|")
            Dim FNLArray1() As String
            For i = 0 To FNLArray.Length - 1
                FNLArray1 = FNLArray(i).Split("/")
                FNLbox.Items.Add(" " & FNLArray1(0).ToString & " ")
                SZLbox.Items.Add(" " & FNLArray1(1).ToString & " ")
                DFLbox.Items.Add(" " & FNLArray1(2).ToString & " ")
                ' For Dec01, Replace turns "  not null default 0.00 " into "   0.00 ", and Trim
                ' gives "0.00". The default keeps the two decimals written in the spec.
                DFLWODbox.Items.Add(Trim(Replace(FNLArray1(2).ToString, "not null default", "")))
            Next i

            If DBforAllNo = 0 Then
                ' The layout includes UniqueKey, but this branch adds no unique key, so duplicate
                ' values are accepted there.
                CheckTable(SettingTably)
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(SettingTably)
            End If
        ElseIf WayNo = 45 Then
            ' employees is seeded with EmployeeId int(11). Its spec places UniqueKey second to
            ' last, before ClientID, and the unique key statements after CheckTable rely on that
            ' column.
            Dim SettingTably As String = "employees"
            ' Table_Available is called before the lists are cleared; neither step affects the
            ' other.
            Dim Chal As Int32 = Table_Available(DataBaseName_Module, SettingTably)
            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            If Chal = 0 Then
                '  ' Create Tbales If Synchronize Database
                If DBforAllNo = 0 Then
                    ' The EmployeeId seed is int(11) on MySQL and plain Int on SQL Server,
                    ' matching the first spec entry.
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & SettingTably & " (  EmployeeId  int(11)  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & SettingTably & " (  EmployeeId  Int  );")
                End If
            End If

            ' tinyint is signed on MySQL (-128 to 127) and unsigned on SQL Server (0 to 255).
            ' decimal(6,2) leave balances reach at most 9999.99, and each of them gets "0" in
            ' DFLWODbox.
            Dim FieldFULL As String = " EmployeeId / int(11) /    | EmployeeName / varchar(50) /    | EmployeeCode / varchar(50) /    | StringCode / varchar(50) /    | NumericCode / int(11) /    | Gender / varchar(50) /    | CompanyId / int(11) /    | DepartmentId / int(11) /    | Designation / varchar(50) /    | BranchCode / varchar(50) /    | ERP_Position_Code / varchar(50) /    | ERP_WorkHour_Code / varchar(50) /    | Location / varchar(50) /    | CategoryId / int(11) /    | DOJ / date /    | DOR / date /    | DOC / date /    | EmployeeCodeInDevice / varchar(50) /    | EmployeeRFIDNumber / varchar(50) /    | EmployementType / varchar(50) /    | Status / varchar(50) /    | EmployeeDevicePassword / varchar(50) /    | EmployeeDeviceGroup / varchar(50) /    | FatherName / varchar(50) /    | MotherName / varchar(50) /    | ResidentialAddress / varchar(250) /    | PermanentAddress / varchar(250) /    | ContactNo / varchar(250) /    | Email / varchar(250) /    | DOB / date /    | PlaceOfBirth / varchar(50) /    | Nomenee1 / varchar(50) /    | Nomenee2 / varchar(50) /    | Remarks / varchar(250) /    | RecordStatus / int(11) /    | C1 / varchar(250) /    | C2 / varchar(250) /    | C3 / varchar(250) /    | C4 / varchar(250) /    | C5 / varchar(250) /    | C6 / varchar(250) /    | C7 / varchar(250) /    | BloodGroup / varchar(50) /    | WorkPlace / varchar(50) /    | ExtensionNo / varchar(50) /    | LoginName / varchar(50) /    | LoginPassword / varchar(50) /    | Grade / varchar(50) /    | Team / varchar(50) /    | IsRecieveNotification / tinyint(4) /    | HolidayGroup / int(11) /    | ShiftGroupId / int(11) /    | ShiftRosterId / int(11) /    | LastModifiedBy / varchar(250) /    | BankName / varchar(250) /    | BankAccountNo / varchar(250) /    | PFNo / varchar(50) /    | ESINo / varchar(50) /    | PANNo / varchar(50) /    | AadharNo / varchar(50) /    | Basic / int(11) /    | HRA / int(11) /    | DA / int(11) /    | Conveyance / int(11) /    | OtherAllow_1 / int(11) /    | OtherAllow_2 / int(11) /    | OtherAllow_3 / int(11) /    | OtherAllow_4 / int(11) /    | FixedIncentive / int(11) /    | Local_Mobile / int(11) /    | CasualLeave / decimal(6,2) /  not null default 0 | PaidLeave / decimal(6,2) /  not null default 0 | SickLeave / decimal(6,2) /  not null default 0 | LoanAmt / int(11) /    | LoanMonthDeduct / int(11) /    | Head_id / varchar(50) /    | Head_Name / varchar(50) /    | UniqueKey / varchar(100) /   | ClientID / int(11) /    "
            ' CasualLeave, PaidLeave and SickLeave are the only entries with a default clause.
            ' DFLbox holds "   not null default 0  " for each of them, and every other default
            ' part is blank.
            Dim FNLArray() As String = FieldFULL.Split("|")
            Dim FNLArray1() As String
            For i = 0 To FNLArray.Length - 1
                FNLArray1 = FNLArray(i).Split("/")
                FNLbox.Items.Add(" " & FNLArray1(0).ToString & " ")
                SZLbox.Items.Add(" " & FNLArray1(1).ToString & " ")
                DFLbox.Items.Add(" " & FNLArray1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(FNLArray1(2).ToString, "not null default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(SettingTably)
                ' Runs after CheckTable, since the EmployeeId seed has no UniqueKey column.
                QueryShowNoPrompt(DataBaseName_Module, "CREATE UNIQUE index UniqueKey_INDEX ON " & SettingTably & " (UniqueKey)")
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(SettingTably)
                ' The constraint name becomes "employees_UC_UniqueKey".
                QueryShowNoPrompt(DataBaseName_Module, "ALTER TABLE " & SettingTably & " ADD CONSTRAINT " & Trim(SettingTably) & "_UC_UniqueKey UNIQUE (UniqueKey)")

            End If

        ElseIf WayNo = 111111013 Then
            Dim TransactionMains_Table As String
            ' md_transaction_items gets only CheckTable; no unique key statement follows for it.
            TransactionMains_Table = "md_transaction_items"

            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, TransactionMains_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    ' The seed has blanks before Dated and a tab after it. Whitespace inside the
                    ' column list does not change the table that is created.
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (    Dated 	date  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (    Dated 	date  );")
                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' Item-line layout for md_transaction_items. The same literal appears again for
            ' md_Ledger_transaction_items, so both must be edited to keep those tables alike.
            Dim TransactionMainsDatas As String = " Dated / date /    | Transaction_1 / varchar(101) /    | Transaction_2 / varchar(101) /    | No_ / int(11) /    | A_No_ / varchar(101) /    | A_Dated / date /    | Location / varchar(61) /    | NCode / varchar(21) /    | Name / varchar(101) /    | ItemCode / varchar(50) /    | ItemName / varchar(250) /    | ItemNameLocalLanguage / varchar(250) /    | ItemNameLocalLangEng / varchar(250) /    | ItemBarcodeNo / varchar(250) /    | AddColumn1 / varchar(250) /    | AddColumn2 / text /    | AddColumn3 / varchar(250) /    | AddColumn4 / varchar(250) /    | Price / double /    | Quantity / double /    | Unit / varchar(100) /    | Amount / double /    | Dis_Percent / double /    | Dis_Amt / double /    | Dis_Share / double /    | Dis_Specific / double /    | Adjust / double /    | Total_Amount / double /    | Tax1_Per / double /    | Tax1_Name / varchar(90) /    | Tax1 / double /    | Tax2_Per / double /    | Tax2_Name / varchar(90) /    | Tax2 / double /    | Tax3_Per / double /    | Tax3_Name / varchar(90) /    | Tax3 / double /    | Tax4_Per / double /    | Tax4_Name / varchar(90) /    | Tax4 / double /    | Tax5_Per / double /    | Tax5_Name / varchar(90) /    | Tax5 / double /    | Gross_Amount / double /    | MSP / double /    | MRP / double /    | SPrice01 / double /    | SPrice02 / double /    | SPrice03 / double /    | Field1 / varchar(250) /    | Field2 / varchar(250) /    | Field3 / varchar(250) /    | TariffNo / varchar(250) /    | BCodeAdd / varchar(250) /    | Warranty / varchar(250) /    | Stock / double /    | Stock_2 / double /    | Other1 / varchar(250) /    | Other2 / varchar(250) /    | Other3 / varchar(250) /    | SerialNo / varchar(50) /    | Exp_Date / date /    | Int_Extra_1 / decimal(10,2) /    | Int_Extra_2 / decimal(10,2) /    | Var_Extra_1 / varchar(50) /    | Var_Extra_2 / varchar(50) /    | Date_Extra_1 / date /    | Date_Extra_2 / date /    | HSN / varchar(100) /    | Is_Service_HSN / varchar(5) /    | CompanyID / int(11) /    | Financial_Year / varchar(250) /    | Clientid / int(11) /    | UniqueKey / varchar(150) /    "
            Dim AddMorefieldD11 As String = "| IPONo_1 / varchar(92) /    | IPOdate_1 / date /    | IDCNo_2 / varchar(92) /    | IDCdate_2 / date /    "

            ' The spec ends with "UniqueKey / varchar(150) /" followed by blanks, so the final
            ' piece has a blank default part and the last DFLWODbox item is "".
            Dim Collectheaders() As String = TransactionMainsDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))
            Next i


            If DBforAllNo = 0 Then
                CheckTable(TransactionMains_Table)
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(TransactionMains_Table)
            End If

        ElseIf WayNo = 1000012 Then
            Dim TransactionMains_Table As String
            ' md_Ledger_transaction_items uses the same Dated seed and a separate copy of the
            ' md_transaction_items literal, and like it receives no unique key.
            TransactionMains_Table = "md_Ledger_transaction_items"

            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, TransactionMains_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (    Dated 	date  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (    Dated 	date  );")
                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' Same layout as md_transaction_items, written out as its own literal.
            Dim TransactionMainsDatas As String = " Dated / date /    | Transaction_1 / varchar(101) /    | Transaction_2 / varchar(101) /    | No_ / int(11) /    | A_No_ / varchar(101) /    | A_Dated / date /    | Location / varchar(61) /    | NCode / varchar(21) /    | Name / varchar(101) /    | ItemCode / varchar(50) /    | ItemName / varchar(250) /    | ItemNameLocalLanguage / varchar(250) /    | ItemNameLocalLangEng / varchar(250) /    | ItemBarcodeNo / varchar(250) /    | AddColumn1 / varchar(250) /    | AddColumn2 / text /    | AddColumn3 / varchar(250) /    | AddColumn4 / varchar(250) /    | Price / double /    | Quantity / double /    | Unit / varchar(100) /    | Amount / double /    | Dis_Percent / double /    | Dis_Amt / double /    | Dis_Share / double /    | Dis_Specific / double /    | Adjust / double /    | Total_Amount / double /    | Tax1_Per / double /    | Tax1_Name / varchar(90) /    | Tax1 / double /    | Tax2_Per / double /    | Tax2_Name / varchar(90) /    | Tax2 / double /    | Tax3_Per / double /    | Tax3_Name / varchar(90) /    | Tax3 / double /    | Tax4_Per / double /    | Tax4_Name / varchar(90) /    | Tax4 / double /    | Tax5_Per / double /    | Tax5_Name / varchar(90) /    | Tax5 / double /    | Gross_Amount / double /    | MSP / double /    | MRP / double /    | SPrice01 / double /    | SPrice02 / double /    | SPrice03 / double /    | Field1 / varchar(250) /    | Field2 / varchar(250) /    | Field3 / varchar(250) /    | TariffNo / varchar(250) /    | BCodeAdd / varchar(250) /    | Warranty / varchar(250) /    | Stock / double /    | Stock_2 / double /    | Other1 / varchar(250) /    | Other2 / varchar(250) /    | Other3 / varchar(250) /    | SerialNo / varchar(50) /    | Exp_Date / date /    | Int_Extra_1 / decimal(10,2) /    | Int_Extra_2 / decimal(10,2) /    | Var_Extra_1 / varchar(50) /    | Var_Extra_2 / varchar(50) /    | Date_Extra_1 / date /    | Date_Extra_2 / date /    | HSN / varchar(100) /    | Is_Service_HSN / varchar(5) /    | CompanyID / int(11) /    | Financial_Year / varchar(250) /    | Clientid / int(11) /    | UniqueKey / varchar(150) /    "
            Dim AddMorefieldD11 As String = "| IPONo_1 / varchar(92) /    | IPOdate_1 / date /    | IDCNo_2 / varchar(92) /    | IDCdate_2 / date /    "

            Dim Collectheaders() As String = TransactionMainsDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(TransactionMains_Table)
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(TransactionMains_Table)
            End If

        ElseIf WayNo = 14 Then


            Dim TransactionMains_Table As String
            ' md_ledger has 37 entries: dates, document numbers, debit and credit accounts and
            ' amounts, narration, and the Unique_ link columns. No unique key follows.
            TransactionMains_Table = "md_ledger"

            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, TransactionMains_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (    Dated 	date  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (    Dated 	date  );")
                End If
            End If
            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' Dr_No_CP and Cr_No_CP are bigint, while Dr_No and Cr_No are int(11). Narration is
            ' text, with no length limit in the spec.
            Dim TransactionMainsDatas As String = " Dated / date /    | Transaction_1 / varchar(101) /    | Transaction_2 / varchar(101) /    | No_ / int(11) /    | A_No_ / varchar(101) /    | A_Dated / date /    | Location / varchar(61) /    | NCode / varchar(21) /    | Name / varchar(101) /    | DRCR / varchar(21) /    | DR_ID / varchar(21) /    | Dr_No / int(11) /    | Dr_No_CP / bigint /    | DR_Name / varchar(150) /    | CN_ID / varchar(21) /    | CN_Name / varchar(150) /    | Cr_No / int(11) /    | Cr_No_CP / bigint /    | Amount_Dr / double /    | Amount_Cr / double /    | Amount / double /    | Narration / text /    | Tran_Details / varchar(250) /    | Tran_Dated / date /    | Tran_Details_1 / varchar(250) /    | Tran_Details_2 / varchar(250) /    | Tran_Details_3 / varchar(250) /    | Tran_Details_4 / varchar(250) /    | Tran_Details_5 / varchar(250) /    | Unique_PayRec / varchar(101) /    | Unique_SalePur / varchar(101) /    | Unique_Other / varchar(101) /    | Unique_Other2 / varchar(101) /    | CompanyID / int(11) /    | Financial_Year / varchar(50) /    | UniqueKey / varchar(150) /    | ClientID / int(11) /    "

            ' Dr_No_CP and Cr_No_CP are bigint and hold up to 9223372036854775807. Dr_No and Cr_No
            ' are int(11) and stop at 2147483647.
            Dim Collectheaders() As String = TransactionMainsDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))
            Next i
            If DBforAllNo = 0 Then
                CheckTable(TransactionMains_Table)
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(TransactionMains_Table)
            End If

        ElseIf WayNo = 11111015 Then


            Dim ManufacturingMachine As String
            ' md_retail_customer is seeded with ID varchar(50). Its 27 entries start with ID and
            ' end with UniqueKey and ClientID.
            ManufacturingMachine = "md_retail_customer"
            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, ManufacturingMachine)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & ManufacturingMachine & " (  ID	varchar(50)  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & ManufacturingMachine & " (  ID	varchar(50)  );")
                End If
            End If
            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' Retail customer layout. It ends with UniqueKey and ClientID, which the unique key
            ' below requires.
            Dim TransactionMainsDatas As String = "  ID / varchar(50) /    | IDNO / int(11) /    | Trans01 / varchar(50) /    | Trans02 / varchar(50) /    | Customer_Name / varchar(250) /    | Mobile_No / varchar(250) /    | Mobile_No_Alter / varchar(250) /    | eMail_ID / varchar(250) /    | Address / varchar(250) /    | City_Location / varchar(250) /    | AadharNo / varchar(50) /    | DOB / date /    | An_DOB / date /    | Gener / varchar(50) /    | Area / varchar(75) /    | Spouse / varchar(250) /    | SpDob / date /    | Child1Name / varchar(250) /    | Child1Dob / date /    | Child2Name / varchar(250) /    | Child2Dob / date /    | Child3Name / varchar(250) /    | Child3Dob / date /    | Location / varchar(100) /    | Enquriry / varchar(250) /    | UniqueKey / varchar(250) /    | ClientID / int(11) /    "
            ' DOB, An_DOB, SpDob and the three child Dob columns are date columns with no default,
            ' so DFLWODbox gets "" for each.
            Dim Collectheaders() As String = TransactionMainsDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))
            Next i

            If DBforAllNo = 0 Then

                CheckTable(ManufacturingMachine)
                ' Runs after CheckTable, once UniqueKey is present.
                QueryShowNoPrompt(DataBaseName_Module, "CREATE UNIQUE index UniqueKey_INDEX ON " & ManufacturingMachine & " (UniqueKey)")
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(ManufacturingMachine)
                ' The constraint name becomes "md_retail_customer_UC_UniqueKey". On MySQL the
                ' matching index covers UniqueKey varchar(250), up to 750 bytes under utf8.
                QueryShowNoPrompt(DataBaseName_Module, "ALTER TABLE " & ManufacturingMachine & " ADD CONSTRAINT " & Trim(ManufacturingMachine) & "_UC_UniqueKey UNIQUE (UniqueKey)")

            End If

        ElseIf WayNo = 11111016 Then


            Dim Vehical_Main As String
            ' md_retail_payment holds one row per payment line, with 19 columns. Amount is double,
            ' so it stores binary floating-point values.
            Vehical_Main = "md_retail_payment"

            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, Vehical_Main)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & Vehical_Main & " (   Dated	date  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & Vehical_Main & " (   Dated	date  );")

                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()

            ' Payment rows carry UniqueKey, but this branch adds no unique key on it.
            Dim MemberDatas As String = " Dated / date /    | Transaction_1 / varchar(101) /    | Transaction_2 / varchar(101) /    | No_ / int(11) /    | ID / varchar(25) /    | Location / varchar(61) /    | MobileNo / varchar(21) /    | Name / varchar(101) /    | CN_Name / varchar(150) /    | Pay_Method / varchar(150) /    | Pay_Type / varchar(150) /    | Pay_No / varchar(150) /    | Pay_Remark / varchar(150) /    | Pay_ACNo / varchar(150) /    | Amount / double /    | CompanyID / int(11) /    | Financial_Year / varchar(50) /    | UniqueKey / varchar(150) /    | ClientID / int(11) /    "
            ' This gives 19 pieces. Pay_Method through Pay_ACNo are varchar(150), and UniqueKey is
            ' listed second to last.
            Dim EditFields() As String = MemberDatas.Split("|")
            Dim EditFields1() As String
            For i = 0 To EditFields.Length - 1
                EditFields1 = EditFields(i).Split("/")
                FNLbox.Items.Add(" " & EditFields1(0).ToString & " ")
                SZLbox.Items.Add(" " & EditFields1(1).ToString & " ")
                DFLbox.Items.Add(" " & EditFields1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(EditFields1(2).ToString, "not null default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(Vehical_Main)
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(Vehical_Main)
            End If

        ElseIf WayNo = 166 Then
            '   Master Approval Table
            Dim MasterMenuMasterTable As String
            ' md_approval has 23 entries and is seeded with Dated.
            MasterMenuMasterTable = "md_approval"

            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, MasterMenuMasterTable)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & MasterMenuMasterTable & " (   Dated	date  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & MasterMenuMasterTable & " (   Dated	date  );")
                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()

            ' Approval layout. No unique key step follows, so UniqueKey here is not enforced as
            ' unique.
            Dim MasterMenuAddEdit As String = " Dated / date /    | Transaction_1 / varchar(101) /    | Transaction_2 / varchar(101) /    | No_ / int(11) /    | ID / varchar(25) /    | Location / varchar(61) /    | Branch / varchar(61) /    | Department / varchar(61) /    | SubDepartment / varchar(61) /    | MobileNo / varchar(21) /    | Name / varchar(101) /    | Designation / varchar(61) /    | EmpCode / varchar(61) /    | Other01 / varchar(150) /    | Other02 / varchar(150) /    | Other03 / varchar(150) /    | Other04 / varchar(150) /    | Remark / varchar(150) /    | Note / varchar(150) /    | CompanyID / int(11) /    | Financial_Year / varchar(50) /    | UniqueKey / varchar(150) /    | ClientID / int(11) /    "
            ' Other01 to Other04 are varchar(150), the same width as Remark and Note. None of the
            ' 23 entries has a default.
            Dim collectmenu() As String = MasterMenuAddEdit.Split("|")
            Dim collectmenu1() As String


            For i = 0 To collectmenu.Length - 1
                collectmenu1 = collectmenu(i).Split("/")
                FNLbox.Items.Add(" " & collectmenu1(0).ToString & " ")
                SZLbox.Items.Add(" " & collectmenu1(1).ToString & " ")
                DFLbox.Items.Add(" " & collectmenu1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(collectmenu1(2).ToString, "not null default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(MasterMenuMasterTable)
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(MasterMenuMasterTable)

            End If

        ElseIf WayNo = 167 Then
            Dim MasterMenuMasterTable As String
            ' md_activity has 8 entries, from Dated to ClientID, and no UniqueKey.
            MasterMenuMasterTable = "md_activity"

            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, MasterMenuMasterTable)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & MasterMenuMasterTable & " (   Dated	date  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & MasterMenuMasterTable & " (   Dated	date  );")
                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()

            ' The activity log has no UniqueKey column, so this branch adds no unique key.
            ' LoginPing is datetime, while Dated is date only.
            Dim MasterMenuAddEdit As String = " Dated / date /    | EmployeeCode / varchar(101) /    | Details / varchar(101) /    | Device_ID / varchar(20) /    | No_ / int(11) /    | LoginPing / datetime /    | PingType / varchar(61) /    | ClientID / int(11) /    "
            Dim collectmenu() As String = MasterMenuAddEdit.Split("|")
            Dim collectmenu1() As String


            For i = 0 To collectmenu.Length - 1
                collectmenu1 = collectmenu(i).Split("/")
                FNLbox.Items.Add(" " & collectmenu1(0).ToString & " ")
                SZLbox.Items.Add(" " & collectmenu1(1).ToString & " ")
                DFLbox.Items.Add(" " & collectmenu1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(collectmenu1(2).ToString, "not null default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(MasterMenuMasterTable)
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(MasterMenuMasterTable)
            End If

        ElseIf WayNo = 168 Then
            Dim MasterMenuMasterTable As String
            ' md_user_activity has 8 entries. MacDevice_ID, at varchar(200), is ten times the
            ' width of Device_ID at varchar(20).
            MasterMenuMasterTable = "md_user_activity"

            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, MasterMenuMasterTable)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & MasterMenuMasterTable & " (   Dated	date  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & MasterMenuMasterTable & " (   Dated	date  );")
                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()

            ' The device activity layout has no UniqueKey either, so no unique key step follows.
            Dim MasterMenuAddEdit As String = " Dated / date /    | EmployeeCode / varchar(101) /    | Device_ID / varchar(20) /    | MacDevice_ID / varchar(200) /    | Status / varchar(61) /    | Device_Type / varchar(61) /    | Device_Property / varchar(61) /    | ClientID / int(11) /    "
            Dim collectmenu() As String = MasterMenuAddEdit.Split("|")
            Dim collectmenu1() As String


            For i = 0 To collectmenu.Length - 1
                collectmenu1 = collectmenu(i).Split("/")
                FNLbox.Items.Add(" " & collectmenu1(0).ToString & " ")
                SZLbox.Items.Add(" " & collectmenu1(1).ToString & " ")
                DFLbox.Items.Add(" " & collectmenu1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(collectmenu1(2).ToString, "not null default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(MasterMenuMasterTable)
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(MasterMenuMasterTable)
            End If

        ElseIf WayNo = 8680 Then
            '   Database MD Manufacturer Main
            Dim TransactionMains_Table As String
            ' md_Manufacturer_Main lists Uniquekey in its layout, but no unique key statement
            ' follows for this table.
            TransactionMains_Table = "md_Manufacturer_Main"
            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, TransactionMains_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	date  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	date  );")

                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' From_Dated and To_Dated are Datetime, so they keep the time of day. Dated and
            ' A_Dated keep only the date.
            Dim TransactionMainsDatas As String = " Dated / date /    | Transaction_1 / varchar(101) /    | Transaction_2 / varchar(101) /    | Trans_Type / varchar(101) /    | No_ / int(11) /    | A_No_ / varchar(101) /    | A_Dated / Date /    | CV_Code / varchar(10) /    | From_Dated / Datetime /    | To_Dated / Datetime /    | Machine_ID / varchar(20) /    | Machine_Name / varchar(120) /    | ShiftPeriod / varchar(20) /    | Dept_Code / varchar(61) /  | Dept_Name / varchar(61) /  | Division_Code / varchar(61) /  | Division_Name / varchar(61) /  | SubDiv_Code / varchar(61) /  | SubDiv_Name / varchar(61) /  | Incharge1_Ecode / varchar(61) /  | Incharge2_Ecode / varchar(61) /  | Job_No / int(11) /  | Material_Manipulate / varchar(61) /  | EmpNo / varchar(61) /  | EmpName / varchar(61) /  | Department / varchar(61) /  | Branch_Code / varchar(61) /  | Branch / varchar(61) /  | Process_At / varchar(20) /  | Process_ToFrom / varchar(20) /  | Location / varchar(61) /  | Approval_101 / varchar(61) /  | Approval_102 / varchar(61) /  | Approval_201 / varchar(61) /  | Approval_202 / varchar(61) /  | Approval_301 / varchar(61) /  | Approval_302 / varchar(61) /  | LoginID / varchar(61) /  | Companyid / int(11) /    | Financial_Year / varchar(50) /    | Uniquekey / varchar(150) /    | Clientid / int(11) /    "
            ' Approval_101 to Approval_302 are six varchar(61) columns here; einv_main declares
            ' the same six names as varchar(31).
            Dim Collectheaders() As String = TransactionMainsDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(TransactionMains_Table)
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(TransactionMains_Table)
            End If
        ElseIf WayNo = 8681 Then
            '   Database MD Manufacturer Normal Items
            Dim TransactionItems_Table As String
            ' md_Manufacturer_NormItem lists Uniquekey, but no unique key statement follows for
            ' it.
            TransactionItems_Table = "md_Manufacturer_NormItem"
            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, TransactionItems_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionItems_Table & " (   Dated	date  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionItems_Table & " (   Dated	date  );")

                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' Item rows for manufacturing. ItemCode and MasterItemCode are varchar(21), and
            ' Method_ItemCode is twice that width (42).
            Dim TransactionItemsDatas As String = " Dated / date /    | Transaction_1 / varchar(101) /    | Transaction_2 / varchar(101) /    | Trans_Type / varchar(101) /    | No_ / int(11) /    | A_No_ / varchar(101) /    | A_Dated / Date /    | FMorRM / varchar(10) /  | Method / varchar(21) /  | ItemCode / varchar(21) /  | ItemName / varchar(250) /    | ItemNameLocalLanguage / varchar(250) /    | ItemNameLocalLangEng / varchar(250) /    | ItemBarcodeNo / varchar(250) /    | Method_ItemCode / varchar(42) /  | Quantity / Double /  | Free_Quantity / Double /  | UOM / varchar(12) /  | Category / varchar(61) /  | MasterItemCode / varchar(21) /  | LoginID / varchar(61) /  | Companyid / int(11) /    | Financial_Year / varchar(50) /    | Uniquekey / varchar(150) /    | Clientid / int(11) /    "
            ' Quantity and Free_Quantity are Double. UOM is varchar(12), and Category is
            ' varchar(61).
            Dim Collectheaders() As String = TransactionItemsDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(TransactionItems_Table)
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(TransactionItems_Table)
            End If

        ElseIf WayNo = 8682 Then
            '   Database MD Manufacturer Normal Process in Detail
            Dim TransactionItems_Table As String
            ' md_Manufacturer_Process has 11 entries, from Dated to ClientID, with no UniqueKey
            ' column.
            TransactionItems_Table = "md_Manufacturer_Process"
            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, TransactionItems_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionItems_Table & " (   Dated	date  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionItems_Table & " (   Dated	date  );")

                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' The process layout has no UniqueKey, so only CheckTable runs for it.
            Dim TransactionItemsDatas As String = " Dated / date /    | ItemCode / varchar(21) /  | Method / varchar(100) /  | Process / varchar(100) /  | Process_Name / varchar(100) /  | Process_No / Double /  | Elapse_Minutes / Double /  | Wgt / Double /  | Wgt_Method / varchar(5) /  | Companyid / int(11) /    | ClientID / int(11) /     "
            ' Process_No and Elapse_Minutes are Double, so whole numbers such as 3 or 45 are
            ' stored as floating-point values.
            Dim Collectheaders() As String = TransactionItemsDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(TransactionItems_Table)
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(TransactionItems_Table)
            End If

        ElseIf WayNo = 8683 Then
            '   Database MD Manufacturer Machine
            Dim TransactionItems_Table As String
            ' md_Manufacturer_Machine has 21 entries and is keyed on Uniquekey once CheckTable has
            ' run.
            TransactionItems_Table = "md_Manufacturer_Machine"
            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, TransactionItems_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionItems_Table & " (   Dated	date  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionItems_Table & " (   Dated	date  );")

                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' The spec spells "Uniquekey" and the key below names "UniqueKey", with the same case
            ' rules as the einv tables.
            Dim TransactionItemsDatas As String = " Dated / date /    | Machine_id / varchar(21) /  | Machine_Description / varchar(50) /  | Make / varchar(50) /  | Model / varchar(50) /  | Type / varchar(50) /  | Department / varchar(50) /  | Location / varchar(50) /  | Process_No / Double /  | RatePerHr / Double /  | Wgt / Double /  | Str01 / varchar(50) /  | Str02 / varchar(50) /  | Str03 / varchar(50) /  | Val01 / Double /  | Val02 / Double /  | Val03 / Double /  | Other_Data / text /  | Companyid / int(11) /    | Uniquekey / varchar(150) /    | ClientID / int(11) /     "
            ' RatePerHr, Wgt and Val01 to Val03 are Double, and Other_Data is text. None of the 21
            ' entries has a default.
            Dim Collectheaders() As String = TransactionItemsDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(TransactionItems_Table)
                ' Runs after CheckTable, once Uniquekey has been added.
                QueryShowNoPrompt(DataBaseName_Module, "CREATE UNIQUE index UniqueKey_INDEX ON " & TransactionItems_Table & " (UniqueKey)")
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(TransactionItems_Table)
                ' The constraint name becomes "md_Manufacturer_Machine_UC_UniqueKey".
                QueryShowNoPrompt(DataBaseName_Module, "ALTER TABLE " & TransactionItems_Table & " ADD CONSTRAINT " & Trim(TransactionItems_Table) & "_UC_UniqueKey UNIQUE (UniqueKey)")

            End If

        ElseIf WayNo = 300 Then


            Dim ManufacturingMachine As String
            ' md_cvpt_activity_No is seeded with Dated and gets only CheckTable.
            ManufacturingMachine = "md_cvpt_activity_No"
            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, ManufacturingMachine)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & ManufacturingMachine & " (   Dated	date  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & ManufacturingMachine & " (   Dated	date  );")
                End If
            End If
            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' Four columns. DFLWODbox gets "" for each, since none has a default.
            Dim TransactionMainsDatas As String = " Dated / date /    | Device_CVPT_ID / varchar(20) /   | Device_CVPT_No / int(11) /    | ClientID / int(11) /     "
            Dim Collectheaders() As String = TransactionMainsDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(ManufacturingMachine)
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(ManufacturingMachine)
            End If

        ElseIf WayNo = 9500 Then
            Dim TransactionMains_Table As String
            ' md_Product_Dispatch_Main has 7 entries. Uniquekey is varchar(250) and receives no
            ' unique key here.
            TransactionMains_Table = "md_Product_Dispatch_Main"
            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, TransactionMains_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	date  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	date  );")

                End If
            End If


            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' Month_Year is stored as Double, while Month_Control is int(11).
            Dim TransactionMainsDatas As String = " Dated / date /    | CV_Code / varchar(21) /  | Month_Year / Double /  | Month_Control / int(11) /  | Companyid / int(11) /  | Uniquekey / varchar(250) /  | ClientID / int(11) /     "
            Dim Collectheaders() As String = TransactionMainsDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(TransactionMains_Table)
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(TransactionMains_Table)
            End If
        ElseIf WayNo = 9501 Then
            Dim TransactionMains_Table As String
            ' md_Product_Dispatch_item has 16 entries. The Opening, Inward, Outward and Closing
            ' quantities are Double columns.
            TransactionMains_Table = "md_Product_Dispatch_item"
            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, TransactionMains_Table)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	date  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & TransactionMains_Table & " (   Dated	date  );")

                End If
            End If


            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()
            ' Quantities are Double. Priority and Month_Control are int(11).
            Dim TransactionMainsDatas As String = " Dated / date /    | Year_month_no / Double /  | CV_Code / varchar(21) /  | ItemCode / varchar(21) /  | ItemName / varchar(250) /  | ItemNameLocalLanguage / varchar(250) /  | Month_Control / int(11) /  | Month_Ctrl_Qty / Double /  | Opening_Qty / Double /  | Inward_Qty / Double /  | Outward_Qty / Double /  | Closing_Qty / Double /  | Priority / int(11) /  | Companyid / int(11) /  | Uniquekey / varchar(250) /  | ClientID / int(11) /     "
            Dim Collectheaders() As String = TransactionMainsDatas.Split("|")
            Dim Collectheaders1() As String
            For i = 0 To Collectheaders.Length - 1
                Collectheaders1 = Collectheaders(i).Split("/")
                FNLbox.Items.Add(" " & Collectheaders1(0).ToString & " ")
                SZLbox.Items.Add(" " & Collectheaders1(1).ToString & " ")
                DFLbox.Items.Add(" " & Collectheaders1(2).ToString & " ")
                DFLWODbox.Items.Add(Trim(Replace(Collectheaders1(2).ToString, "not null default", "")))
            Next i

            If DBforAllNo = 0 Then
                CheckTable(TransactionMains_Table)

            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(TransactionMains_Table)
            End If


        ElseIf WayNo = 1111131 Then


            Dim Vehical_Main As String
            ' Vehicle_Main is keyed on UniqueKey and has a TimeStamp column with default
            ' CURRENT_TIMESTAMP. Unlike the customer and vendor branches, no UPDATE here fills
            ' missing TimeStamp values.
            Vehical_Main = "Vehicle_Main"

            Dim Chal As Int32
            Chal = Table_Available(DataBaseName_Module, Vehical_Main)
            If Chal = 0 Then
                If DBforAllNo = 0 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & Vehical_Main & " (   Dated	date  )ENGINE=InnoDB DEFAULT CHARSET=utf8;")
                ElseIf DBforAllNo = 10 Then
                    QueryShowNoPrompt(DataBaseName_Module, "Create Table " & Vehical_Main & " (   Dated	date  );")

                End If
            End If

            FNLbox.Items.Clear()
            SZLbox.Items.Clear()
            DFLbox.Items.Clear()

            'Vehicle_Main
            Dim MemberDatas As String = " Dated / date /    | No_ / int(11) /    | Transaction_1 / varchar(101) /    | Transaction_2 / varchar(101) /    | RefNo / varchar(101) /    | BillNo / int(11) /    | Bill_Dated / date /    | Bill_Amount / decimal(10,2) /    | Bill_Type / varchar(30) /    | Bill_Transaction / varchar(101) /    | Location / varchar(30) /    | CustID / varchar(30) /    | Name / varchar(101) /    | MobileNo / varchar(101) /    | Address / varchar(301) /    | City / varchar(50) /    | Zip_Code / varchar(30) /    | State / varchar(50) /    | State_Code / varchar(30) /    | GSTNo / varchar(30) /    | RegNo / varchar(30) /    | EngNo / varchar(30) /    | FrameNo / varchar(30) /    | DtOfSale / date /    | TypeOfJob / varchar(30) /    | Make / varchar(30) /    | Model / varchar(30) /    | Color / varchar(30) /    | KeyNo / varchar(30) /    | RemDay / int(11) /    | KMS / int(11) /    | SerAdvice / varchar(301) /    | Mechanic / varchar(30) /    | Supervisor / varchar(30) /    | Est_Part / int(11) /    | Est_Lab / int(11) /    | Apx_Part / int(11) /    | Apx_Lab / int(11) /    | Ser_InDT / datetime /    | Ser_OutDT / datetime /    | COA / text /    | Remark / varchar(301) /    | InDt / date /    | DelvDt / date /    | RTO / varchar(101) /    | RTODt / date /    | RCDt / date /    | RTOInChg / varchar(101) /    | DealerName / varchar(101) /    | Type / varchar(30) /    | EMILoan / varchar(30) /    | Ex_Veh / varchar(101) /    | Ex_RegNo / varchar(101) /    | Ex_Color / varchar(30) /    | Ex_Other / varchar(301) /    | Ex_DtOfSale / date /    | Ex_ToSalePerson / varchar(301) /    | FatherName / varchar(30) /    | AadharNo / varchar(30) /    | EX01 / varchar(101) /    | EX02 / varchar(101) /    | EX03 / varchar(101) /    | EX04 / varchar(101) /    | EX05 / varchar(101) /    | EX06 / varchar(101) /    | EX07 / varchar(101) /    | EX08 / varchar(101) /    | EX09 / varchar(101) /    | EX10 / varchar(101) /    | EX11 / varchar(101) /    | EX12 / varchar(101) /    | EX13 / varchar(101) /    | EX14 / varchar(101) /    | EX15 / varchar(101) /    | EXINT01 / int(11) /    | EXINT02 / int(11) /    | EXINT03 / decimal(10,2) /    | EXINT04 / decimal(10,2) /    | EXINT05 / decimal(10,2) /    | TimeStamp / timestamp /  not null default CURRENT_TIMESTAMP | CompanyID / int(11) /    | Financial_Year / varchar(50) /    | UniqueKey / varchar(150) /    | ClientID / int(11) /    "
            ' Bill_Amount and EXINT03 to EXINT05 are decimal(10,2), up to 99999999.99. Est_Part,
            ' Est_Lab, Apx_Part and Apx_Lab are int(11).
            Dim EditFields() As String = MemberDatas.Split("|")
            Dim EditFields1() As String
            For i = 0 To EditFields.Length - 1
                EditFields1 = EditFields(i).Split("/")
                FNLbox.Items.Add(" " & EditFields1(0).ToString & " ")
                SZLbox.Items.Add(" " & EditFields1(1).ToString & " ")
                DFLbox.Items.Add(" " & EditFields1(2).ToString & " ")
                ' Only the TimeStamp entry has a default clause, so DFLWODbox gets
                ' "CURRENT_TIMESTAMP" for it and "" for every other entry.
                DFLWODbox.Items.Add(Trim(Replace(EditFields1(2).ToString, "not null default", "")))
            Next i

            If DBforAllNo = 0 Then
                ' UniqueKey is varchar(150), up to 450 bytes under utf8, so the MySQL index that
                ' follows fits within InnoDB's 767-byte per-column limit.
                CheckTable(Vehical_Main)
                ' Runs after CheckTable, once the UniqueKey column from the spec exists.
                QueryShowNoPrompt(DataBaseName_Module, "CREATE UNIQUE index UniqueKey_INDEX ON " & Vehical_Main & " (UniqueKey)")
            ElseIf DBforAllNo = 10 Then
                Change_Mysql_Field_TypeTo_Sql()
                CheckTable(Vehical_Main)
                ' The constraint name becomes "Vehicle_Main_UC_UniqueKey". More than one NULL
                ' UniqueKey blocks it on SQL Server.
                QueryShowNoPrompt(DataBaseName_Module, "ALTER TABLE " & Vehical_Main & " ADD CONSTRAINT " & Trim(Vehical_Main) & "_UC_UniqueKey UNIQUE (UniqueKey)")
            End If

        End If

    End Sub

End Module
