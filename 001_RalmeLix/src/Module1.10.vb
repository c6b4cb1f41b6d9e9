' Brings a database table's columns in line with an expected column list held in parallel list
' boxes: names in FNLbox, type text in SZLbox, and default clauses in DFLbox and DFLWODbox, all
' read by the same index. CheckTable reads the live columns into the EdgeLicence.MDGV02 grid
' through QueryShowNoPrompt_MDGV02 and copies their names into SFNLbox. It then adds each expected
' column that is absent and rewrites each present one whose type or default may differ. DBforAllNo
' picks the dialect: 0 issues MySQL statements, 10 issues SQL Server ones, and any other value
' does nothing, with statements sent through QueryShowNoPrompt against DataBaseName_Module.
Imports MySql.Data.MySqlClient
Imports System.Environment
Imports System.Drawing.Printing
Imports System.Reflection
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq


Partial Module Module1

    ''' <summary>
    ''' The four list boxes must hold equal item counts, since index j is read from each of them;
    ''' index 0 of FNLbox is never checked itself and serves only as the AFTER anchor for index 1.
    ''' </summary>
    Private Sub CheckTable(TableName As String)
        If DBforAllNo = 0 Then
            Dim counter As Integer, MySQL_command As String
            Dim fld, sz, df, aftr As String
            Dim Flag As Integer
            Dim j As Integer
            Flag = 0
            counter = 0
            QueryShowNoPrompt_MDGV02(DataBaseName_Module, "SHOW COLUMNS FROM " & TableName & ";")
            SFNLbox.Items.Clear()
            ' The loop stops at Rows.Count - 2, so it leaves out the grid's last row and copies
            ' every other row's first cell.
            For j = 0 To EdgeLicence.MDGV02.Rows.Count - 2
                SFNLbox.Items.Add(EdgeLicence.MDGV02.Item(0, j).Value)
            Next
            ' FindStringExact returns -1 when the name is not in SFNLbox. Such columns get ADD
            ' COLUMN placed right after the previous expected name: with an expected list of id,
            ' name and qty where qty is missing, the statement is ADD COLUMN qty ... AFTER name.
            For j = 1 To FNLbox.Items.Count - 1
                counter = SFNLbox.FindStringExact(Trim(FNLbox.Items(j).ToString))
                If counter = -1 Then
                    fld = FNLbox.Items(j).ToString
                    sz = SZLbox.Items(j).ToString
                    df = DFLbox.Items(j).ToString
                    aftr = FNLbox.Items(j - 1).ToString
                    MySQL_command = "ALTER TABLE " & TableName & " ADD COLUMN " & fld & "  " & sz & " " & df & "  AFTER " & aftr & ";"
                    QueryShowNoPrompt(DataBaseName_Module, MySQL_command)
                    Flag = 1
                End If
            Next
            ' The grid is reloaded after any ADD so that counter in the next pass indexes rows of
            ' the refreshed grid, which now include the new columns.
            If Flag = 1 Then
                QueryShowNoPrompt_MDGV02(DataBaseName_Module, "SHOW COLUMNS FROM " & TableName & ";")
                SFNLbox.Items.Clear()
                For j = 0 To EdgeLicence.MDGV02.Rows.Count - 2
                    SFNLbox.Items.Add(EdgeLicence.MDGV02.Item(0, j).Value)
                Next
            End If
            Flag = 0
            For j = 1 To FNLbox.Items.Count - 1
                ' A column whose ADD failed is still absent (-1) and is skipped, as in the SQL
                ' Server path.
                counter = SFNLbox.FindStringExact(Trim(FNLbox.Items(j).ToString))
                If counter = -1 Then Continue For
                Flag = 0
                ' Types match only through a case-sensitive compare of the lower-cased expected
                ' type with the stored Type cell text, so a match needs the same spelling, e.g.
                ' "int(11)" against "int(11)".
                If StrComp(Trim(SZLbox.Items(j).ToString.ToLower), Trim(EdgeLicence.MDGV02.Rows(counter).Cells("Type").Value), CompareMethod.Binary) = 0 Then
                Else
                    Flag = 1
                End If
                If Flag = 0 Then
                    ' When the types match, the column is left alone only if the stored default is
                    ' DBNull and the DFLWODbox entry is blank. Both inner branches set Flag, so
                    ' any stored or expected default leads to a MODIFY.
                    If IsDBNull(EdgeLicence.MDGV02.Rows(counter).Cells("Default").Value) And Len(Trim(DFLWODbox.Items(j).ToString)) = 0 Then
                    Else
                        If IsDBNull(EdgeLicence.MDGV02.Rows(counter).Cells("Default").Value) Then
                            Flag = 1
                        Else
                            Flag = 1
                        End If
                    End If
                End If
                If Flag = 1 Then
                    fld = FNLbox.Items(j).ToString
                    sz = LCase(SZLbox.Items(j).ToString)
                    df = DFLbox.Items(j).ToString
                    aftr = FNLbox.Items(j - 1).ToString
                    If Len(Trim(df)) = 0 Then
                        df = "  not null default ''  "
                    End If

                    ' Type checks run in order on the lower-cased type: "datetime" or "text" drop
                    ' the default clause, "int(11)" or "decimal(10,2)" get default '0', and
                    ' "varchar(50)" gets default ''. Any other type keeps the DFLbox clause or the
                    ' not null default '' fallback.
                    If sz.Contains("date") Or sz.Contains("text") Then
                        df = ""
                    ElseIf sz.Contains("int") Or sz.Contains("decimal") Or sz.Contains("double") Or sz.Contains("mediumint") Then
                        df = " default '0' "
                    ElseIf sz.Contains("varchar") Then
                        df = " default '' "
                    End If
                    MySQL_command = "ALTER TABLE " & TableName & "  MODIFY  " & fld & "  " & sz & " " & df & " ;"
                    QueryShowNoPrompt(DataBaseName_Module, MySQL_command)
                    ' Each MODIFY is appended to QuerryView_TextBox as a running log.
                    EdgeLicence.QuerryView_TextBox.Text = EdgeLicence.QuerryView_TextBox.Text & vbNewLine & MySQL_command
                End If
            Next
        ElseIf DBforAllNo = 10 Then
            Dim counter As Integer, MySQL_command As String
            Dim fld, sz, df, aftr As String
            Dim Flag As Integer
            Dim j As Integer
            Flag = 0
            counter = 0
            ' sp_columns yields COLUMN_NAME, TYPE_NAME and COLUMN_DEF, which this path reads where
            ' the MySQL path reads the first column, Type and Default.
            QueryShowNoPrompt_MDGV02(DataBaseName_Module, " exec sp_columns " & TableName & ";")
            SFNLbox.Items.Clear()
            For j = 0 To EdgeLicence.MDGV02.Rows.Count - 2
                SFNLbox.Items.Add(EdgeLicence.MDGV02.Rows(j).Cells("COLUMN_NAME").Value)
            Next
            For j = 1 To FNLbox.Items.Count - 1
                counter = SFNLbox.FindStringExact(Trim(FNLbox.Items(j).ToString))
                If counter = -1 Then
                    fld = FNLbox.Items(j).ToString
                    sz = SZLbox.Items(j).ToString
                    df = DFLbox.Items(j).ToString
                    aftr = FNLbox.Items(j - 1).ToString
                    ' SQL Server's ADD takes no position clause, so the new column goes at the end
                    ' of the table and aftr is not used.
                    MySQL_command = "ALTER TABLE " & TableName & " ADD  " & fld & "  " & sz & " " & df & "  "
                    MySQL_command = MySQL_command & ";"
                    QueryShowNoPrompt(DataBaseName_Module, MySQL_command)
                    Flag = 1
                End If
            Next
            If Flag = 1 Then
                QueryShowNoPrompt_MDGV02(DataBaseName_Module, "exec sp_columns " & TableName & ";")
                SFNLbox.Items.Clear()
                For j = 0 To EdgeLicence.MDGV02.Rows.Count - 2
                    SFNLbox.Items.Add(EdgeLicence.MDGV02.Rows(j).Cells("COLUMN_NAME").Value)
                Next
            End If
            Flag = 0
            For j = 1 To FNLbox.Items.Count - 1
                counter = SFNLbox.FindStringExact(Trim(FNLbox.Items(j).ToString))
                Flag = 0
                ' Columns still missing after the adds are skipped by this empty branch.
                If counter = -1 Then
                Else
                    If StrComp(Trim(SZLbox.Items(j).ToString.ToLower), Trim(EdgeLicence.MDGV02.Rows(counter).Cells("TYPE_NAME").Value), CompareMethod.Binary) = 0 Then
                    Else
                        Flag = 1
                    End If
                    If Flag = 0 Then
                        If IsDBNull(EdgeLicence.MDGV02.Rows(counter).Cells("COLUMN_DEF").Value) And Len(Trim(DFLWODbox.Items(j).ToString)) = 0 Then
                        Else
                            If IsDBNull(EdgeLicence.MDGV02.Rows(counter).Cells("COLUMN_DEF").Value) Then
                                Flag = 1
                            Else
                                Flag = 1
                            End If
                        End If
                    End If
                    If Flag = 1 Then
                        fld = FNLbox.Items(j).ToString
                        sz = LCase(SZLbox.Items(j).ToString)
                        df = DFLbox.Items(j).ToString
                        aftr = FNLbox.Items(j - 1).ToString
                        If Len(Trim(df)) = 0 Then
                            df = "   ''  "
                        End If
                        If sz.Contains("date") Or sz.Contains("text") Then
                            df = ""
                        ElseIf sz.Contains("int") Or sz.Contains("money") Then
                            df = " default '0' "
                        ElseIf sz.Contains("varchar") Then
                            df = "  '' "
                            ' The default lives in a constraint named from table and column, e.g.
                            ' table orders and column note give orders_df_note. It is dropped and
                            ' re-added with '' before the column type is altered.
                            MySQL_command = "ALTER TABLE " & TableName & " DROP  CONSTRAINT " & Trim(TableName) & "_df_" & Trim(fld) & "  ;"
                            QueryShowNoPrompt(DataBaseName_Module, MySQL_command)
                            MySQL_command = "ALTER TABLE " & TableName & " ADD CONSTRAINT " & Trim(TableName) & "_df_" & Trim(fld) & "  Default   " & df & " FOR " & fld & "    ;"
                            QueryShowNoPrompt(DataBaseName_Module, MySQL_command)
                            MySQL_command = "ALTER TABLE " & TableName & " ALTER COLUMN " & fld & " " & Trim(sz) & "  ;"
                            QueryShowNoPrompt(DataBaseName_Module, MySQL_command)
                        End If
                    End If
                End If
            Next
        End If
    End Sub


End Module
