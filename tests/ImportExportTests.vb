Imports System.Collections.Generic
Imports System.Linq

''' <summary>
''' Import (btnImport), Export (btnExportData) and Check updates (btnCheckUpdates) through the default
''' frmMain. The program joins folder and file name with "\" (txtImportDir.Text &amp; "\AcCard.xml");
''' the test runner has no MONO_IOMAP, so the test writes and reads files at that same joined path.
''' </summary>
Public Class ImportExportTests
    ''' <summary>
    ''' The order of these names is the order StockRow builds values in and the order WriteTable
    ''' adds columns in, so each "|"-joined row lines up field by field; the same string is written
    ''' unchanged as the single line of AcStkAllCol.xml.
    ''' </summary>
    Private Const StockColumns As String = "StockID|Uom|IsBaseUom|BarCode|POSPrice|Description|Description1|Category|Cost|Price1|Price2|Price3|Price4|Price5|BalanceQty|Notes|Grp|Brand|Colour|Sizes|MinimumPrice|POSPoints|POSRedeemPoints|ISBN|Pwp|PwpDate|POSPwpAmount|POSPwpPrice|MixID|DiscQty|Discount|POSIsFreeOne|PromoPrice|PromoStaTime|PromoEndTime|StkStaDate|PwpEndDate|FreeStaDate|FreeEndDate|ChPriceExc|Counter|EditDate|MixStaDate|MixEndDate|MixDiscount|Tax|ArticleNo|Active|AcGstTaxCodeSupply|IsOpenNotes|sIsGSTCom|sIsGSTItem"
    ''' <summary>
    ''' The import test builds one card row over these names in this order, so a value's position in
    ''' the joined string picks its column.
    ''' </summary>
    Private Const CardColumns As String = "Code|Name|Address1|Address2|Address3|Address4|Area|Tel1|Tel2|Fax|Email|Race|DOB|Occupation|MaritalStatus|IncomeCode|CreateBy|CreateDate|EditBy|EditDate|SalesPerson|Gender|Name1|HandPhone|Contact1|Contact2|AllowExceed|IsMember|ICNo|MemberNo|PointMethod|PriceCode|CustomerDiscount1|CustomerDiscount2|CustomerDiscount3|CustomerDiscount4|CardGroup|CustomerTermId|JoinDate|ExpireDate|MarriageDate|PointBal1|PointBal2|Notes"

    ''' <summary>The path the program builds for a file in a folder.</summary>
    Private Shared Function At(ByVal folder As String, ByVal name As String) As String
        ' A literal "\" is used instead of Path.Combine, which would insert the platform separator
        ' and miss the file when that separator is "/".
        Return folder & "\" & name
    End Function

    ''' <summary>Writes &lt;table&gt;.xml and &lt;table&gt;Col.xml as the export does; each row is "|"-separated.</summary>
    Private Shared Sub WriteTable(ByVal folder As String, ByVal table As String, ByVal columns As String, ByVal ParamArray rows As String())
        ' The table name becomes the element name of each row in WriteXml, and ReadTable creates
        ' its table under the same name so ReadXml matches those elements; columns are added
        ' untyped, so every value is stored and written as text.
        Dim dt As New DataTable(table)
        For Each c As String In columns.Split("|"c)
            dt.Columns.Add(c)
        Next
        For Each r As String In rows
            ' Rows.Add assigns the split values by position, so a row string with more fields than
            ' the column list throws, and one with fewer leaves the remaining fields null.
            dt.Rows.Add(r.Split("|"c))
        Next
        ' WriteXml is called without a schema, so the file holds only row data; the column names
        ' travel separately in the Col file.
        dt.WriteXml(At(folder, table & ".xml"))
        ' The Col file is the column list on one line with no line break, which is the form
        ' ReadTable expects.
        File.WriteAllText(At(folder, table & "Col.xml"), columns)
    End Sub

    ''' <summary>Reads a table file back as the import reads it: names from the Col file, rows by ReadXml.</summary>
    Private Shared Function ReadTable(ByVal folder As String, ByVal table As String) As DataTable
        Dim dt As New DataTable(table)
        ' Only the first line of the Col file is used; the rebuilt columns are plain strings, so
        ' callers convert with CDec or CDate before comparing.
        For Each c As String In File.ReadAllLines(At(folder, table & "Col.xml"))(0).Split("|"c)
            dt.Columns.Add(c)
        Next
        ' ReadXml fills the existing columns by element name; a column whose element is absent for
        ' a row is left null.
        Using r As New StreamReader(At(folder, table & ".xml"))
            dt.ReadXml(r)
        End Using
        Return dt
    End Function

    ''' <summary>A stock row: numbers 0, dates 2024-01-01, text empty, except the given values.</summary>
    Private Shared Function StockRow(ByVal code As String, ByVal barcode As String, ByVal description As String, ByVal price As String) As String
        ' Values are appended in StockColumns order; StockRow("S1", "B1", "Pen", "2.5") begins
        ' "S1|UNIT||B1|2.5|Pen", where IsBaseUom falls to the empty-text case.
        Dim values As New List(Of String)
        For Each c As String In StockColumns.Split("|"c)
            Select Case c
                Case "StockID" : values.Add(code)
                Case "Uom" : values.Add("UNIT")
                Case "BarCode" : values.Add(barcode)
                Case "Description" : values.Add(description)
                Case "POSPrice" : values.Add(price)
                Case "Cost", "Price1", "Price2", "Price3", "Price4", "Price5", "BalanceQty", "MinimumPrice", "POSPoints", "POSRedeemPoints", _
                     "POSPwpAmount", "POSPwpPrice", "DiscQty", "Discount", "PromoPrice", "MixDiscount", "Tax"
                    values.Add("0")
                Case Else
                    ' Any column ending in "Date" or "Time" (for example PwpDate, PromoStaTime,
                    ' EditDate) gets the date; other unlisted columns such as Notes or ISBN stay
                    ' empty.
                    values.Add(If(c.EndsWith("Date") OrElse c.EndsWith("Time"), "2024-01-01", ""))
            End Select
        Next
        ' No argument may contain "|", or WriteTable's split would shift every later value into
        ' the wrong column.
        Return String.Join("|", values)
    End Function

    ''' <summary>Clicks a button; a timer on the UI thread answers each message box as a user does and
    ''' the captions it answered are returned.</summary>
    Private Shared Function ClickAnswering(ByVal button As Control) As List(Of String)
        ' The captions list is filled from the Tick handler, which runs on the same UI thread as
        ' the click.
        Dim captions As New List(Of String)
        ' A WinForms timer ticks only when the UI thread pumps messages, which happens inside a
        ' modal message box's loop, so a box shown during Ui.Click is answered from within that
        ' same click.
        Using t As New Timer()
            t.Interval = 100
            AddHandler t.Tick, Sub()
                                   ' OpenForms is copied to a list first because answering a box
                                   ' closes it and changes the collection while it is being
                                   ' walked.
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       ' Forms are matched by runtime type name and visibility, so
                                       ' frmMain and any hidden form are never clicked.
                                       If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                                           captions.Add(f.Text)
                                           ' The first button in the box's Controls is clicked,
                                           ' whichever choice that is.
                                           Ui.Click(f.Controls.OfType(Of Button)().First())
                                       End If
                                   Next
                               End Sub
            ' The timer starts before the click, since the click does not return while a modal box
            ' is open.
            t.Start()
            Ui.Click(button)
        End Using
        Return captions
    End Function

    Private Shared Function Log(ByVal form As ZenroTro.frmMain) As String
        ' Log items are joined with line feeds so Assert.Contains can look for one entry as a
        ' substring of the whole log.
        Return String.Join(vbLf, form.lstLog.Items.Cast(Of Object)())
    End Function

    <Fact>
    Public Sub ImportLoadsStockItemsGroupsCategoriesAndCards()
        Using s As New Site()
            Dim folder As String = Path.Combine(s.Folder, "import")
            Directory.CreateDirectory(folder)
            ' S1 already exists with a PicturePath the import file does not carry; the assertions
            ' later require that path to be unchanged while Description and POSPrice take the
            ' file's values.
            Site.Execute(s.Pos, "Insert Into AcStkAll(Code, Uom, BarCode, Description, PicturePath) Values ('S1', 'UNIT', 'B1', 'Old', @p0)", "/pic/b1.png")
            ' C1 already exists with CreateBy 'KEEP'; after the import C1 is expected to keep
            ' 'KEEP' while the new C2 takes 'ADM' from the file.
            Site.Execute(s.Pos, "Insert Into AcCat(Code, Description, CreateBy) Values ('C1', 'Old', 'KEEP')")
            WriteTable(folder, "AcStkAll", StockColumns, StockRow("S1", "B1", "Pen", "2.5"), StockRow("S2", "B2", "Ink", "7"))
            ' Items without promotion dates or tax: the export leaves those elements out.
            Dim stockFile As String = At(folder, "AcStkAll.xml")
            ' The backreference \1 makes each closing tag match its opening name, so every
            ' PromoStaTime, PromoEndTime and Tax element is removed along with its text.
            File.WriteAllText(stockFile, Text.RegularExpressions.Regex.Replace(File.ReadAllText(stockFile), "<(PromoStaTime|PromoEndTime|Tax)>[^<]*</\1>", ""))
            WriteTable(folder, "AcGroup", "Code|Description|CreateBy|CreateDate|EditBy|EditDate|Points|PointAmount", "G1|Stationery|ADM|2024-01-02|ADM|2024-01-03|1|10")
            WriteTable(folder, "AcCat", "Code|Description|CreateBy|CreateDate|EditBy|EditDate", "C1|Writing|ADM|2024-01-02|ADM|2024-01-03", "C2|Paper|ADM|2024-01-02|ADM|2024-01-03")
            Dim card As New List(Of String)
            For Each c As String In CardColumns.Split("|"c)
                ' Checks run in order: Code gives "M1", Name "Tan", any "...Date" column or DOB
                ' "2024-01-01", CustomerDiscount1-4, PointBal1-2 and PriceCode "0", and every
                ' other column is empty.
                card.Add(If(c = "Code", "M1", If(c = "Name", "Tan", If(c.EndsWith("Date") OrElse c = "DOB", "2024-01-01", If(c.StartsWith("CustomerDiscount") OrElse c.StartsWith("PointBal") OrElse c = "PriceCode", "0", "")))))
            Next
            WriteTable(folder, "AcCard", CardColumns, String.Join("|", card))
            Dim form As ZenroTro.frmMain = s.StartProgram()
            Dim captions As List(Of String) = Nothing
            ' The folder is set and the button clicked inside Ui.Run because the answering timer
            ' only ticks on the UI thread.
            Ui.Run(Sub()
                       form.txtImportDir.Text = folder
                       captions = ClickAnswering(form.btnImport)
                   End Sub)

            ' Exactly one box, captioned "Import", must appear; any further box, such as an error,
            ' fails this assertion.
            Assert.Equal({"Import"}, captions)
            Dim stock As DataTable = Site.Query(s.Pos, "Select Code, Description, POSPrice, PicturePath From AcStkAll Order By Code")
            Assert.Equal({"S1", "S2"}, stock.Rows.Cast(Of DataRow)().Select(Function(r) r("Code").ToString()))
            ' POSPrice is formatted with "0.##" so a stored 2.50 compares as "2.5" whatever scale
            ' the column has.
            Assert.Equal({"Pen", "2.5", "/pic/b1.png"}, {stock.Rows(0)("Description").ToString(), CDec(stock.Rows(0)("POSPrice")).ToString("0.##"), stock.Rows(0)("PicturePath").ToString()})
            ' The removed elements must arrive as null rather than as a default date or zero.
            Assert.Equal(0, Site.Query(s.Pos, "Select Code From AcStkAll Where PromoStaTime Is Not Null Or Tax Is Not Null").Rows.Count)
            Assert.Equal("Stationery", Site.Query(s.Pos, "Select Description From AcGroup Where Code = @p0", "G1").Rows(0)(0))
            Dim cats As DataTable = Site.Query(s.Pos, "Select Code, Description, CreateBy From AcCat Order By Code")
            ' Each row's ItemArray joined with spaces gives, for example, "C1 Writing KEEP".
            Assert.Equal("C1 Writing KEEP|C2 Paper ADM", String.Join("|", cats.Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r.ItemArray))))
            Assert.Equal("Tan", Site.Query(s.Pos, "Select Name From AcCard Where Code = @p0", "M1").Rows(0)(0))
        End Using
    End Sub

    ''' <summary>The first files missing: each is logged, and the sections after them still import,
    ''' salespeople and categories on their own connections, the card group discount flagging its cards.</summary>
    <Fact>
    Public Sub MissingFilesAreLoggedAndTheRestStillImports()
        Using s As New Site()
            Dim folder As String = Path.Combine(s.Folder, "import")
            Directory.CreateDirectory(folder)
            ' M9 starts with IsCardGroupDisc 'N'; its group GOLD gets a discount from the file
            ' below, and the last assertion expects 'Y'.
            Site.Execute(s.Pos, "Insert Into AcCard(Code, Name, CardGroup, IsCardGroupDisc) Values ('M9', 'Lee', 'GOLD', 'N')")
            ' Only the category, salesperson and card-group discount files are written, so the
            ' stock, group, card and default account files are all absent.
            WriteTable(folder, "AcCat", "Code|Description|CreateBy|CreateDate|EditBy|EditDate", "C1|Writing|ADM|2024-01-02|ADM|2024-01-03")
            WriteTable(folder, "AcSM", "Code|Name|Commission|CreateBy|CreateDate|EditBy|EditDate", "SM1|Ali|1.5|ADM|2024-01-02|ADM|2024-01-03")
            WriteTable(folder, "AcDrataZoPromoCardGroup", "CardGroup|DiscountType|DiscountTypeDesc|Discount|DateStart|DateEnd|TimeStart|TimeEnd", "GOLD|P|Percent|5|2024-03-05|2024-04-05|2024-03-05 08:00|2024-03-05 22:00")
            Dim form As ZenroTro.frmMain = s.StartProgram()
            Dim captions As List(Of String) = Nothing
            Ui.Run(Sub()
                       form.txtImportDir.Text = folder
                       captions = ClickAnswering(form.btnImport)
                   End Sub)

            Assert.Equal({"Import"}, captions)
            ' Each missing file must leave its own entry in lstLog.
            For Each line As String In {"Stock Item File Not Found...", "Group File Not Found...", "Card File Not Found...", "Default Account File Not Found..."}
                Assert.Contains(line, Log(form))
            Next
            Assert.Equal("Writing", Site.Query(s.Pos, "Select Description From AcCat Where Code = @p0", "C1").Rows(0)(0))
            Assert.Equal("Ali", Site.Query(s.Pos, "Select Name From AcSM Where Code = @p0", "SM1").Rows(0)(0))
            Assert.Equal(5D, CDec(Site.Query(s.Pos, "Select Discount From AcDrataZoPromoCardGroup Where CardGroup = @p0", "GOLD").Rows(0)(0)))
            ' M9 is the only card, so the single row returned must be it.
            Assert.Equal("Lee Y", String.Join(" ", Site.Query(s.Pos, "Select Name, IsCardGroupDisc From AcCard").Rows(0).ItemArray))
        End Using
    End Sub

    ''' <summary>Unsent cash sales with their lines, cash in/out, closed cash counts and new salespeople
    ''' come out in the import's format, what was sent or is still open stays out, and Import reads the
    ''' salespeople back.</summary>
    <Fact>
    Public Sub ExportWritesUnsentTransactionsThatImportReadsBack()
        Using s As New Site()
            ' The test does not create this folder; the reads below require the export to create
            ' it.
            Dim folder As String = Path.Combine(s.Folder, "export")
            ' D1 is closed and unsent with a time of 09:07, which the reimport must keep; D0 below
            ' is already sent ('Y') and must be left out.
            Site.Execute(s.Pos, "Insert Into AcCSM(DocumentNo, DocumentDate, UploadDate, Status, IsSync, NetAmount) Values ('D1', @p0, @p0, 'C', 'N', 12.5)", New Date(2024, 3, 5, 9, 7, 0))
            Site.Execute(s.Pos, "Insert Into AcCSM(DocumentNo, DocumentDate, Status, IsSync, NetAmount) Values ('D0', @p0, 'C', 'Y', 1)", New Date(2024, 3, 4))
            Site.Execute(s.Pos, "Insert Into AcCSD(DocumentNo, ItemNo, StockID, Qty, Price) Values ('D1', 1, 'S1', 2, 6.25)")
            Site.Execute(s.Pos, "Insert Into AcCSD(DocumentNo, ItemNo, StockID, Qty, Price) Values ('D0', 1, 'S1', 1, 1)")
            Site.Execute(s.Pos, "Insert Into AcCshInOut(DocumentNo, Amount, CshInOut, IsSync) Values ('IO1', 50, 'IN', 'N')")
            ' CC1 is closed and unsent, CC0 is still open, so only CC1 may be exported.
            Site.Execute(s.Pos, "Insert Into AcCshCnt(DocumentNo, IsClosed, IsSync, CountTotal) Values ('CC1', 'Y', 'N', 300)")
            Site.Execute(s.Pos, "Insert Into AcCshCnt(DocumentNo, IsClosed, IsSync, CountTotal) Values ('CC0', 'N', 'N', 1)")
            ' IsNew 'Y' is what marks SM1 as a new salesperson for the export.
            Site.Execute(s.Pos, "Insert Into AcSM(Code, Name, Commission, CreateBy, CreateDate, EditBy, EditDate, IsNew) Values ('SM1', 'Ali', 1.5, 'ADM', @p0, 'ADM', @p0, 'Y')", New Date(2024, 3, 5))
            Dim form As ZenroTro.frmMain = s.StartProgram()
            Dim captions As List(Of String) = Nothing
            Ui.Run(Sub()
                       form.txtExportDir.Text = folder
                       captions = ClickAnswering(form.btnExportData)
                   End Sub)

            Assert.Equal({"Export"}, captions)
            ' Only D1 appears; D0's IsSync 'Y' keeps it out.
            Assert.Equal("D1 12.5", String.Join("|", ReadTable(folder, "AcCSM").Rows.Cast(Of DataRow)().Select(Function(r) r("DocumentNo").ToString() & " " & CDec(r("NetAmount")).ToString("0.##"))))
            Assert.Equal("D1 S1 6.25", String.Join("|", ReadTable(folder, "AcCSD").Rows.Cast(Of DataRow)().Select(Function(r) r("DocumentNo").ToString() & " " & r("StockID").ToString() & " " & CDec(r("Price")).ToString("0.##"))))
            Assert.Equal("IO1", ReadTable(folder, "AcCshInOut").Rows.Cast(Of DataRow)().Single()("DocumentNo"))
            Assert.Equal("CC1", ReadTable(folder, "AcCshCnt").Rows.Cast(Of DataRow)().Single()("DocumentNo"))

            ' ImportDataXml reads the exported sales from its fixed C:\SmartPOS files back into AcCSM.
            For Each name As String In {"AcCSM.xml", "AcCSMCol.xml"}
                ' Where "\" is not a separator and "C:" is not a root, Path.Combine treats the
                ' whole string as one file name under s.Folder.
                File.Copy(At(folder, name), Path.Combine(s.Folder, "C:\SmartPOS\" & name))
            Next
            ' AcCSM is emptied so the single row found afterwards can only have come from the
            ' copied file.
            Site.Execute(s.Pos, "Delete From AcCSM")
            ' ImportDataXml is called directly rather than through a button, but still on the UI
            ' thread.
            Ui.Run(Sub() ZenroTro.StdFunc.ImportDataXml())
            Dim sale As DataRow = Site.Query(s.Pos, "Select DocumentNo, DocumentDate, NetAmount, IsSync From AcCSM").Rows.Cast(Of DataRow)().Single()
            ' The reimported sale must keep DocumentDate to the minute and come back with IsSync
            ' 'N'.
            Assert.Equal("D1 2024-03-05 09:07 12.5 N", String.Join(" ", sale("DocumentNo"), CDate(sale("DocumentDate")).ToString("yyyy-MM-dd HH:mm"), CDec(sale("NetAmount")).ToString("0.##"), sale("IsSync")))

            ' AcSM is emptied so SM1 can only return by importing the AcSM files the export wrote
            ' to the same folder.
            Site.Execute(s.Pos, "Delete From AcSM")
            Ui.Run(Sub()
                       form.txtImportDir.Text = folder
                       captions = ClickAnswering(form.btnImport)
                   End Sub)
            Assert.Equal({"Import"}, captions)
            Dim sm As DataRow = Site.Query(s.Pos, "Select Name, Commission, CreateDate From AcSM Where Code = @p0", "SM1").Rows(0)
            ' Commission is compared through CDbl, so the stored 1.5 prints as "1.5"; CreateDate
            ' must survive the round trip to the day.
            Assert.Equal({"Ali", "1.5", "2024-03-05"}, {sm("Name").ToString(), CDbl(sm("Commission")).ToString(), CDate(sm("CreateDate")).ToString("yyyy-MM-dd")})
        End Using
    End Sub

    ''' <summary>With the licence stand-in (no key, no cover) the updater starts at SmartUpdaterPath. Mono
    ''' runs a .exe there as "mono <that path> arguments", and that mono, under MONO_IOMAP=all as the
    ''' program runs, opens the path without its drive letter and with "/" for "\".</summary>
    <Fact>
    Public Sub CheckUpdatesStartsTheUpdaterWithTheProgramCommand()
        Using s As New Site()
            ' Substring(2) drops the two-character drive prefix and "\" becomes "/", giving the
            ' path where the stub must be placed.
            Dim installed As String = ZenroTro.SmartUpdaterInfo.SmartUpdaterPath.Substring(2).Replace("\"c, "/"c)
            Directory.CreateDirectory(Path.GetDirectoryName(installed))
            ' The copy overwrites, so a stub left from an earlier run does not make File.Copy
            ' throw.
            File.Copy(Path.Combine(s.Root, "stubs", "Updater", "bin", "Debug", "net48", "SmartUpdater.exe"), installed, True)
            ' The assertion reads the updater's command text from this file.
            Dim record As String = Path.Combine(s.Folder, "SmartUpdater.txt")
            Dim form As ZenroTro.frmMain = s.StartProgram()
            Dim iomap As String = Environment.GetEnvironmentVariable("MONO_IOMAP")
            Dim captions As List(Of String) = Nothing
            ' The variable is set only around the click so the started process inherits it;
            ' Finally restores the previous value so later tests run without it, as the path joins
            ' in this class require.
            Environment.SetEnvironmentVariable("MONO_IOMAP", "all")
            Try
                Ui.Run(Sub() captions = ClickAnswering(form.btnCheckUpdates))
            Finally
                Environment.SetEnvironmentVariable("MONO_IOMAP", iomap)
            End Try
            ' The updater is a separate process that may write after the click returns, so the
            ' file is polled up to 200 times at 50 ms (about 10 seconds); an empty file counts as
            ' not yet written.
            For i As Integer = 1 To 200
                If File.Exists(record) AndAlso File.ReadAllText(record) <> "" Then Exit For
                Threading.Thread.Sleep(50)
            Next

            ' No message box may appear while starting the updater.
            Assert.Empty(captions)
            Assert.Equal("ProgramName=TouchNPOSClientSocket;ProgramVersion=2014.2;ProgramBuild=0007;ProgramPath=" & Application.ExecutablePath & ";CoverYearVersion=0", File.ReadAllText(record))
        End Using
    End Sub
End Class
