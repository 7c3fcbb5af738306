' Loads pairs of XML files from the folder in txtImportDir into SQL Server tables and writes
' progress and errors to lstLog. Each dataset comes as a data file plus a matching Col file. The
' first line of the Col file is a pipe-separated list of column names, used to build an untyped
' DataTable before ReadXml fills it. ImportMiscData runs salesperson and default account sections,
' plus five POS menu and modifier sections when chkMenuManual is ticked; ImportCategoryData merges
' categories. Both methods share the form's Conn, table adapters and helpers, and any exception
' ends the whole method.
Imports System
Imports System.IO
Imports System.Data
Imports System.Data.SqlClient
Imports System.Xml
Imports Microsoft.VisualBasic
Imports Microsoft.Win32

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs seven sections in a fixed order. They share the same DataTables, readers and counters
    ''' but otherwise do not depend on each other. A section whose file pair is missing is logged
    ''' and skipped while later sections still run. The first exception in any section jumps to the
    ''' Catch, so every section after it is skipped.
    ''' </summary>
    Private Sub ImportMiscData()
        Dim xa() As String

        ' Holds the salesperson rows and then the default account rows; dtPos below is reused for
        ' all five menu and modifier files.
        Dim dtRead As DataTable
        Dim dtPos As DataTable
        Dim i As Integer
        Dim cnt As Integer
        Dim idx As Integer

        Dim sSQL As String

        ' Both readers start as Nothing so the Catch block can tell whether a reader was ever
        ' opened before it closes it.
        Dim SR As IO.StreamReader = Nothing
        Dim SRCol As IO.StreamReader = Nothing
        Dim Col As String

        Dim objCommand As SqlCommand
        Dim drRead As DataRow

        Dim drMenu As DataRow
        Dim drMenuCat As DataRow
        Dim drMenuItem As DataRow

        Dim drModifierGroup As DataRow
        Dim drModifier As DataRow

        Try
            sSQL = ""
            dtRead = New DataTable
            dtPos = New DataTable
            sSQL = ""
            i = 0


            sSQL = ""
            i = 0

            '************************* Update Acsm **********************')
            If Not (IsFileExist(Me.txtImportDir.Text & "\AcSM.xml") And IsFileExist(Me.txtImportDir.Text & "\AcSMCol.xml")) Then
                ' Reached when either file of the pair is missing; only this section is skipped.
                lstLog.Items.Add("Salesperson File Not Found...")
            Else
                SR = New StreamReader(Me.txtImportDir.Text & "\AcSM.xml")
                SRCol = New StreamReader(Me.txtImportDir.Text & "\AcSMCol.xml")
                Col = ""
                ' Only the first line of the Col file is used, so a line such as
                ' Code|Name|Commission yields three columns. On an empty Col file ReadLine returns
                ' Nothing, ToString then throws, and the Catch ends the import.
                Col = SRCol.ReadLine().ToString
                dtRead.Dispose()
                dtRead.TableName = "AcSM"
                xa = Col.Split("|"c)
                For idx = 0 To xa.GetUpperBound(0)
                    ' Columns.Add with just a name creates String columns, so every value from the
                    ' XML stays text until it is converted below.
                    dtRead.Columns.Add(xa(idx))
                Next
                ' Fills rows into the columns defined above from the data file; the readers are
                ' closed straight after, because the table now holds all the data.
                dtRead.ReadXml(SR)
                SR.Close()
                SRCol.Close()


                lstLog.Items.Add("Importing Salesperson Record..." & Now.ToLongTimeString)
                Me.Refresh()
                cnt = dtRead.Rows.Count
                lstLog.Items.Add("Total Salesperson Record to be update :" & cnt.ToString)
                lstLog.Items.Add("Updating Salesperson Record..." & Now.ToLongTimeString)
                Me.Refresh()
                ' With zero rows nothing is inserted and no completion line is logged for
                ' salespeople.
                If cnt > 0 Then
                    ' Points the adapter at the shared Conn so its count and insert run against
                    ' the same database as the rest of the import.
                    AcSmTableAdapter.Connection = Conn

                    For Each drRead In dtRead.Rows
                        i = i + 1
                        ' Insert-only: a row is added when NoOfRec for its code returns 0, and any
                        ' other result leaves the existing salesperson unchanged, so changed names
                        ' or commissions are not applied.
                        If AcSmTableAdapter.NoOfRec(drRead("Code").ToString).ToString = "0" Then
                            ' CType converts the text values. An empty or non-numeric Commission,
                            ' or text that is not a date, throws and aborts this and every later
                            ' section. The last argument is the literal N for every inserted row.
                            AcSmTableAdapter.Insert(drRead("Code").ToString, drRead("Name").ToString, CType(drRead("Commission"), Double), drRead("CreateBy").ToString, CType(drRead("CreateDate"), Date), drRead("EditBy").ToString, CType(drRead("EditDate"), Date), "N")
                        End If

                    Next


                    lstLog.Items.Add("Update Salesperson Completed..." & Now.ToLongTimeString)
                    Me.Refresh()
                End If

            End If

            '*********************** Default Account ************************')
            If Not (IsFileExist(Me.txtImportDir.Text & "\AcDefAcc.xml") And IsFileExist(Me.txtImportDir.Text & "\AcDefAccCol.xml")) Then
                lstLog.Items.Add("Default Account File Not Found...")
            Else
                i = 0
                SR = New StreamReader(Me.txtImportDir.Text & "\AcDefAcc.xml")
                SRCol = New StreamReader(Me.txtImportDir.Text & "\AcDefAccCol.xml")
                Col = ""
                Col = SRCol.ReadLine().ToString
                ' Rows and then columns are cleared so the column list from AcDefAccCol.xml
                ' replaces the salesperson columns instead of adding to them.
                dtRead.Clear()
                dtRead.Columns.Clear()
                dtRead.Dispose()
                dtRead.TableName = "AcDefAcc"
                xa = Col.Split("|"c)
                For idx = 0 To xa.GetUpperBound(0)
                    dtRead.Columns.Add(xa(idx))
                Next
                dtRead.ReadXml(SR)
                SR.Close()
                SRCol.Close()

                lstLog.Items.Add("Importing Default Setting..." & Now.ToLongTimeString)
                Me.Refresh()
                ' File columns CardN hold the account and CardNDesc the description; they are
                ' written to CardNAccount and CardN respectively, for N from 1 to 5.
                For Each drRead In dtRead.Rows

                    ' The statement has no Where clause, so every row of AcDefacc gets these
                    ' values. When the file has several rows, each update overwrites the one
                    ' before, and the last row's values remain. Text goes through stQuotedStr.
                    ' Numbers go through Val and the invariant culture, so 2.5 is written with a
                    ' period on any locale; Val gives 0 for text that does not start with a
                    ' number.
                    sSQL = " Update AcDefacc Set PwpGrp1 = " & stQuotedStr(drRead("PWpGrp1").ToString) & "," & _
                                "PwpGrp2 = " & stQuotedStr(drRead("PwpGrp2").ToString) & "," & _
                                "PwpGrp3 =" & stQuotedStr(drRead("PWpGrp3").ToString) & " ," & _
                                "PointAmount = " & Val(drRead("PointAmount").ToString).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & _
                                "Points = " & Val(drRead("Points").ToString).ToString(System.Globalization.CultureInfo.InvariantCulture) & " ," & _
                                "AllowPoint = " & stQuotedStr(drRead("AllowPoint").ToString) & "," & _
                                "Card1Account = " & stQuotedStr(drRead("Card1").ToString) & "," & _
                                "Card1 = " & stQuotedStr(drRead("Card1Desc").ToString) & "," & _
                                "Card2Account = " & stQuotedStr(drRead("Card2").ToString) & "," & _
                                "Card2 = " & stQuotedStr(drRead("Card2Desc").ToString) & "," & _
                                "Card3Account = " & stQuotedStr(drRead("Card3").ToString) & "," & _
                                "Card3 = " & stQuotedStr(drRead("Card3Desc").ToString) & "," & _
                                "Card4Account = " & stQuotedStr(drRead("Card4").ToString) & "," & _
                                "Card4 = " & stQuotedStr(drRead("Card4Desc").ToString) & "," & _
                                "Card5Account = " & stQuotedStr(drRead("Card5").ToString) & "," & _
                                "Card5 = " & stQuotedStr(drRead("Card5Desc").ToString)
                    ' Runs once for each row of the default account file.
                    ExecuteSQLStmt(sSQL)
                Next

                lstLog.Items.Add("Update Default Setting Completed..." & Now.ToLongTimeString)
            End If

            ' The five menu and modifier sections run only when the manual menu option is ticked;
            ' otherwise those tables keep their current contents.
            If chkMenuManual.Checked = True Then
                '******************** Menu POS ******************
                If Not (IsFileExist(Me.txtImportDir.Text & "\AcPosMenu.xml") And IsFileExist(Me.txtImportDir.Text & "\AcPosMenuCol.xml")) Then
                    lstLog.Items.Add("POS Menu File Not Found...")
                Else
                    i = 0
                    SR = New StreamReader(Me.txtImportDir.Text & "\AcPosMenu.xml")
                    SRCol = New StreamReader(Me.txtImportDir.Text & "\AcPosMenuCol.xml")
                    Col = ""
                    Col = SRCol.ReadLine().ToString
                    ' Resets dtPos so each menu file gets only the columns listed in its own Col
                    ' file.
                    dtPos.Columns.Clear()
                    dtPos.Clear()
                    dtPos.TableName = "AcPosMenu"
                    xa = Col.Split("|"c)
                    For idx = 0 To xa.GetUpperBound(0)
                        dtPos.Columns.Add(xa(idx))
                    Next
                    dtPos.ReadXml(SR)
                    SR.Close()
                    SRCol.Close()

                    lstLog.Items.Add("Importing POS Menu ..." & Now.ToLongTimeString)
                    Me.Refresh()

                    ' The table is emptied before any insert, so the file replaces its contents
                    ' completely. If an insert fails partway, the table keeps only the rows
                    ' inserted before the failure.
                    ExecuteSQLStmt("Truncate Table AcPosMenu")
                    For Each drMenu In dtPos.Rows
                        sSQL = " Insert Into AcPosMenu(code, Description)"
                        sSQL = sSQL & " VALUES(@code, @Description)"
                        ' A new parameterised command is built for every row, and values are bound
                        ' as parameters rather than joined into the SQL text.
                        objCommand = New SqlCommand(sSQL, Conn)

                        'add command parameters
                        objCommand.Parameters.Add(New SqlParameter("@code", SqlDbType.VarChar, 50))
                        ' A VarChar parameter with a size sends at most that many characters, so a
                        ' code longer than 50 characters is cut to 50.
                        objCommand.Parameters("@code").Value = drMenu("Code").ToString


                        objCommand.Parameters.Add(New SqlParameter("@Description", SqlDbType.VarChar, 100))
                        objCommand.Parameters("@Description").Value = drMenu("Description").ToString

                        ' The connection is opened and closed around each insert. Conn must
                        ' therefore be closed when the loop starts, or Open throws. The Catch
                        ' closes it if an insert fails while it is open.
                        Conn.Open()
                        objCommand.ExecuteNonQuery()
                        Conn.Close()
                        sSQL = ""

                    Next

                    lstLog.Items.Add("Update POS Menu Completed..." & Now.ToLongTimeString)

                End If

                '*********** Category Menu ********************
                If Not (IsFileExist(Me.txtImportDir.Text & "\AcPosCatMenu.xml") And IsFileExist(Me.txtImportDir.Text & "\AcPosCatMenuCol.xml")) Then
                    lstLog.Items.Add("POS Category Menu File Not Found...")
                Else
                    i = 0
                    SR = New StreamReader(Me.txtImportDir.Text & "\AcPosCatMenu.xml")
                    SRCol = New StreamReader(Me.txtImportDir.Text & "\AcPosCatMenuCol.xml")
                    Col = ""
                    Col = SRCol.ReadLine().ToString
                    dtPos.Columns.Clear()
                    dtPos.Clear()
                    dtPos.TableName = "AcPosCatMenu"
                    xa = Col.Split("|"c)
                    For idx = 0 To xa.GetUpperBound(0)
                        dtPos.Columns.Add(xa(idx))
                    Next
                    dtPos.ReadXml(SR)
                    SR.Close()
                    SRCol.Close()

                    lstLog.Items.Add("Importing POS Category Menu ..." & Now.ToLongTimeString)
                    Me.Refresh()
                    ' Emptied first, so the category layout in the file fully replaces the one in
                    ' the database.
                    ExecuteSQLStmt("Truncate Table AcPosCatMenu")

                    For Each drMenuCat In dtPos.Rows
                        sSQL = " Insert Into AcPosCatMenu(Menu,Page,Position,Category)"
                        sSQL = sSQL & " VALUES(@Menu,@Page,@Position,@Category)"
                        objCommand = New SqlCommand(sSQL, Conn)

                        'add command parameters
                        objCommand.Parameters.Add(New SqlParameter("@Menu", SqlDbType.VarChar, 30))
                        objCommand.Parameters("@Menu").Value = drMenuCat("Menu").ToString


                        ' Size is ignored for Int because it is a fixed-length type. CType turns
                        ' the Page text into an Integer and throws on empty or non-numeric text,
                        ' which ends the import with AcPosCatMenu already truncated.
                        objCommand.Parameters.Add(New SqlParameter("@Page", SqlDbType.Int, 8))
                        objCommand.Parameters("@Page").Value = CType(drMenuCat("Page"), Integer)

                        objCommand.Parameters.Add(New SqlParameter("@Position", SqlDbType.Int, 8))
                        objCommand.Parameters("@Position").Value = CType(drMenuCat("Position"), Integer)

                        objCommand.Parameters.Add(New SqlParameter("@Category", SqlDbType.VarChar, 10))
                        objCommand.Parameters("@Category").Value = drMenuCat("Category").ToString

                        Conn.Open()
                        objCommand.ExecuteNonQuery()
                        Conn.Close()
                        sSQL = ""
                    Next

                    lstLog.Items.Add("Update POS Category Menu Completed..." & Now.ToLongTimeString)

                End If
                '****************** Item Pos Menu ***********************
                If Not (IsFileExist(Me.txtImportDir.Text & "\AcPosItemMenu.xml") And IsFileExist(Me.txtImportDir.Text & "\AcPosItemMenuCol.xml")) Then
                    lstLog.Items.Add("POS Item Menu File Not Found...")
                Else
                    i = 0
                    SR = New StreamReader(Me.txtImportDir.Text & "\AcPosItemMenu.xml")
                    SRCol = New StreamReader(Me.txtImportDir.Text & "\AcPosItemMenuCol.xml")
                    Col = ""
                    Col = SRCol.ReadLine().ToString
                    dtPos.Columns.Clear()
                    dtPos.Clear()
                    dtPos.TableName = "AcPosItemMenu"
                    xa = Col.Split("|"c)
                    For idx = 0 To xa.GetUpperBound(0)
                        dtPos.Columns.Add(xa(idx))
                    Next
                    dtPos.ReadXml(SR)
                    SR.Close()
                    SRCol.Close()

                    lstLog.Items.Add("Importing POS Item Menu ..." & Now.ToLongTimeString)
                    Me.Refresh()

                    ' Same replace-all pattern: the item menu table is emptied before the file
                    ' rows are inserted.
                    ExecuteSQLStmt("Truncate Table AcPosItemMenu")

                    For Each drMenuItem In dtPos.Rows
                        sSQL = " Insert Into AcPosItemMenu(Barcode,Menu,Category,Page,Position)"
                        sSQL = sSQL & " VALUES(@Barcode,@Menu,@Category,@Page,@Position)"
                        objCommand = New SqlCommand(sSQL, Conn)

                        'add command parameters
                        objCommand.Parameters.Add(New SqlParameter("@Barcode", SqlDbType.VarChar, 20))
                        ' Barcode is sent as VarChar of 20, so a longer barcode reaches the table
                        ' cut to 20 characters.
                        objCommand.Parameters("@Barcode").Value = drMenuItem("Barcode").ToString

                        objCommand.Parameters.Add(New SqlParameter("@Menu", SqlDbType.VarChar, 30))
                        objCommand.Parameters("@Menu").Value = drMenuItem("Menu").ToString

                        objCommand.Parameters.Add(New SqlParameter("@Category", SqlDbType.VarChar, 10))
                        objCommand.Parameters("@Category").Value = drMenuItem("Category").ToString

                        objCommand.Parameters.Add(New SqlParameter("@Page", SqlDbType.Int, 8))
                        ' Page and Position must hold whole numbers as text; for example "3"
                        ' becomes 3, while an empty value throws.
                        objCommand.Parameters("@Page").Value = CType(drMenuItem("Page"), Integer)

                        objCommand.Parameters.Add(New SqlParameter("@Position", SqlDbType.Int, 8))
                        objCommand.Parameters("@Position").Value = CType(drMenuItem("Position"), Integer)

                        Conn.Open()
                        objCommand.ExecuteNonQuery()
                        Conn.Close()
                        sSQL = ""
                    Next

                    lstLog.Items.Add("Update POS Item Menu Completed..." & Now.ToLongTimeString)

                End If
                '*********************** Modiifer Group Item ************
                If Not (IsFileExist(Me.txtImportDir.Text & "\AcPosModifierGroup.xml") And IsFileExist(Me.txtImportDir.Text & "\AcPosModifierGroupCol.xml")) Then
                    lstLog.Items.Add("POS Modifier Group File Not Found...")
                Else
                    i = 0
                    SR = New StreamReader(Me.txtImportDir.Text & "\AcPosModifierGroup.xml")
                    SRCol = New StreamReader(Me.txtImportDir.Text & "\AcPosModifierGroupCol.xml")
                    Col = ""
                    Col = SRCol.ReadLine().ToString
                    dtPos.Columns.Clear()
                    dtPos.Clear()
                    dtPos.TableName = "AcPosModifierGroup"
                    xa = Col.Split("|"c)
                    For idx = 0 To xa.GetUpperBound(0)
                        dtPos.Columns.Add(xa(idx))
                    Next
                    dtPos.ReadXml(SR)
                    SR.Close()
                    SRCol.Close()

                    lstLog.Items.Add("Importing Modifier Group Item ..." & Now.ToLongTimeString)
                    Me.Refresh()

                    ' Rows from AcPosModifierGroup.xml are written to AcModifierGroup, which is
                    ' emptied first.
                    ExecuteSQLStmt("Truncate Table AcModifierGroup")

                    For Each drModifierGroup In dtPos.Rows
                        sSQL = " Insert Into AcModifierGroup(Code)"
                        sSQL = sSQL & "Values (@Code)"
                        objCommand = New SqlCommand(sSQL, Conn)

                        'add command parameters
                        objCommand.Parameters.Add(New SqlParameter("@Code", SqlDbType.VarChar, 20))
                        objCommand.Parameters("@Code").Value = drModifierGroup("Code").ToString

                        Conn.Open()
                        objCommand.ExecuteNonQuery()
                        Conn.Close()
                        sSQL = ""
                    Next

                    lstLog.Items.Add("Update Modifier Group Item Completed..." & Now.ToLongTimeString)

                End If
                '************************ Modifier Item ***********************
                If Not (IsFileExist(Me.txtImportDir.Text & "\AcPosModifier.xml") And IsFileExist(Me.txtImportDir.Text & "\AcPosModifierCol.xml")) Then
                    lstLog.Items.Add("POS Modifier Item File Not Found...")
                Else
                    i = 0
                    SR = New StreamReader(Me.txtImportDir.Text & "\AcPosModifier.xml")
                    SRCol = New StreamReader(Me.txtImportDir.Text & "\AcPosModifierCol.xml")
                    Col = ""
                    Col = SRCol.ReadLine().ToString
                    dtPos.Columns.Clear()
                    dtPos.Clear()
                    dtPos.TableName = "AcPosModifier"
                    xa = Col.Split("|"c)
                    For idx = 0 To xa.GetUpperBound(0)
                        dtPos.Columns.Add(xa(idx))
                    Next
                    dtPos.ReadXml(SR)
                    SR.Close()
                    SRCol.Close()

                    lstLog.Items.Add("Importing Modifier Group Item ..." & Now.ToLongTimeString)
                    Me.Refresh()

                    ' Rows from AcPosModifier.xml go into AcModifier, each row storing a
                    ' ModifierGroup and Modifier pair.
                    ExecuteSQLStmt("Truncate Table AcModifier")

                    For Each drModifier In dtPos.Rows
                        sSQL = "Insert Into AcModifier(ModifierGroup,Modifier)"
                        sSQL = sSQL & " VALUES(@ModifierGroup,@Modifier)"
                        objCommand = New SqlCommand(sSQL, Conn)

                        'add command parameters
                        objCommand.Parameters.Add(New SqlParameter("@ModifierGroup", SqlDbType.VarChar, 50))
                        objCommand.Parameters("@ModifierGroup").Value = drModifier("ModifierGroup").ToString

                        objCommand.Parameters.Add(New SqlParameter("@Modifier", SqlDbType.VarChar, 50))
                        objCommand.Parameters("@Modifier").Value = drModifier("Modifier").ToString

                        Conn.Open()
                        objCommand.ExecuteNonQuery()
                        Conn.Close()
                        sSQL = ""
                    Next

                    lstLog.Items.Add("Update Modifier Group Item Completed..." & Now.ToLongTimeString)

                End If

            End If

            ' Logged after all sections finish, including when some were skipped for missing
            ' files; not reached when an exception occurs.
            lstLog.Items.Add("Download Data Completed." & Now.ToLongTimeString)


        Catch ex As Exception
            ' Any failure lands here: the message is logged, open readers and the shared
            ' connection are closed, and the remaining sections are not run. Rows already written
            ' or tables already truncated stay as they are.
            lstLog.Items.Add("Error Update Misc Data " & ex.Message)
            If SR IsNot Nothing Then SR.Close()
            If SRCol IsNot Nothing Then SRCol.Close()
            If Conn.State = ConnectionState.Open Then Conn.Close()
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Merges AcCat.xml into Accat. New codes are inserted, existing codes get only their
    ''' Description updated, and printer1 values not found among acmultiprinter codes are then
    ''' cleared. A missing file pair ends the method at once.
    ''' </summary>
    Private Sub ImportCategoryData()
        Dim xa() As String

        Dim dtRead As DataTable
        Dim i, cnt, idx As Integer

        Dim SR As IO.StreamReader = Nothing
        Dim SRCol As IO.StreamReader = Nothing
        Dim Col As String


        Dim dtCat As DataTable
        Dim drRead As DataRow


        Try

            dtRead = New DataTable
            i = 0

            If Not (IsFileExist(Me.txtImportDir.Text & "\AcCat.xml") And IsFileExist(Me.txtImportDir.Text & "\AcCatCol.xml")) Then
                lstLog.Items.Add("Category File Not Found...")
                Exit Sub
            Else
                SR = New StreamReader(Me.txtImportDir.Text & "\AcCat.xml")
                SRCol = New StreamReader(Me.txtImportDir.Text & "\AcCatCol.xml")
                Col = ""
                ' As in ImportMiscData, only the first line of AcCatCol.xml supplies the
                ' pipe-separated column names.
                Col = SRCol.ReadLine().ToString
                dtRead.TableName = "AcCat"
                xa = Col.Split("|"c)
                For idx = 0 To xa.GetUpperBound(0)
                    dtRead.Columns.Add(xa(idx))
                Next
                dtRead.ReadXml(SR)
                SR.Close()
                SRCol.Close()


                lstLog.Items.Add("Importing Category Record..." & Now.ToLongTimeString)
                Me.Refresh()
                cnt = dtRead.Rows.Count
                lstLog.Items.Add("Total Item to be update :" & cnt.ToString)
                lstLog.Items.Add("Updating Category Record..." & Now.ToLongTimeString)
                Me.Refresh()
                If cnt > 0 Then
                    AcCatTableAdapter.Connection = Conn

                    ' This empty table is replaced on every pass of the loop by the result of
                    ' OpenSql.
                    dtCat = New DataTable
                    For Each drRead In dtRead.Rows
                        i = i + 1

                        ' Looks up the code with a quoted literal, and zero rows means the
                        ' category is new. Example: a file row with code DRINK and no matching
                        ' Accat row is inserted, while a matching row only has its Description
                        ' overwritten.
                        dtCat = OpenSql("Select code from Accat where Code = " & stQuotedStr(drRead("code").ToString))
                        If dtCat.Rows.Count = 0 Then
                            ' New categories take their audit fields from the file and 0 as the
                            ' last value. CType throws on text that is not a date, which ends the
                            ' import with earlier rows already saved.
                            AcCatTableAdapter.Insert(drRead("Code").ToString, drRead("Description").ToString, drRead("CreateBy").ToString, CType(drRead("CreateDate"), Date), drRead("EditBy").ToString, CType(drRead("EditDate"), Date), 0)
                        Else
                            ' Existing categories keep every other column, including their audit
                            ' fields and printer1.
                            ExecuteSQLStmt("Update Accat Set Description = " & stQuotedStr(drRead("Description").ToString) & " Where Code = " & stQuotedStr(drRead("code").ToString))
                        End If
                        ' Shows progress as, for example, Process Record 3 of 10, using i, which
                        ' counts from 1 for each file row.
                        lblProcess.Text = "Process Record " & i.ToString & " of " & cnt.ToString
                        Me.Refresh()
                    Next

                    ' Runs once after all rows: any category whose printer1 is not among the codes
                    ' in acmultiprinter has it set to Null.
                    ExecuteSQLStmt("update accat set printer1 = Null where printer1 not in (select code from acmultiprinter)")
                    lstLog.Items.Add("Update Category Completed..." & Now.ToLongTimeString)

                End If

            End If


        Catch ex As Exception
            ' Logs the message and closes any open reader; the connection is not touched here, and
            ' categories saved before the failure remain.
            lstLog.Items.Add("Error Update Category Data " & ex.Message)
            If SR IsNot Nothing Then SR.Close()
            If SRCol IsNot Nothing Then SRCol.Close()
        End Try

    End Sub

End Class
