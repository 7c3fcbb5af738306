Imports System.Linq

''' <summary>Repost missing cash sales (btnRepostCS) against both stand-ins.</summary>
Public Class RepostTests
    Private Shared Sub Sale(ByVal s As Site, ByVal documentNo As String, ByVal day As Date, ByVal isSync As String, ByVal onServer As Boolean)
        ' Each local sale gets counter and terminal '01' and ReSync 'N'; only IsSync and the date
        ' vary.
        Site.Execute(s.Pos, "Insert Into AcCSM (DocumentNo, DocumentDate, Counter, Terminal, Amount, Deposit, Status, IsSync, ReSync) Values (@p0, @p1, '01', '01', 10, 0, 'C', @p2, 'N')", documentNo, day, isSync)
        ' When onServer is True the server gets a matching upload row with ReSync 'N'; with no
        ' row, the sale counts as missing there.
        If onServer Then Site.Execute(s.Hq, "Insert Into AcCSMPosUpload (DocumentNo, DocumentDate, Counter, ReSync) Values (@p0, @p1, '01', 'N')", documentNo, day)
    End Sub

    Private Shared Function Local(ByVal s As Site, ByVal documentNo As String) As String
        Dim row As DataRow = Site.Query(s.Pos, "Select IsSync, ReSync From AcCSM Where DocumentNo = @p0", documentNo).Rows(0)
        ' IsSync and ReSync are concatenated, so a sent sale that was not reposted reads "YN".
        Return row("IsSync").ToString & row("ReSync").ToString
    End Function

    Private Shared Function OnServer(ByVal s As Site, ByVal documentNo As String) As String
        ' The ReSync of every matching server row is joined with commas: "" means no row, and a
        ' second upload would show as two values.
        Return String.Join(",", Site.Query(s.Hq, "Select ReSync From AcCSMPosUpload Where DocumentNo = @p0", documentNo).Rows.Cast(Of DataRow).Select(Function(r) r("ReSync").ToString))
    End Function

    Private Shared Function Repost(ByVal s As Site, ByVal startDate As Date) As String
        Dim form As ZenroTro.frmMain = s.StartProgram()
        Dim log As String = ""
        Ui.Run(Sub()
                   ' The log is cleared first so the returned text holds only this repost's
                   ' entries.
                   form.lstLog.Items.Clear()
                   form.dtpStartDate.Value = startDate
                   Ui.Click(form.btnRepostCS)
                   log = String.Join(vbLf, form.lstLog.Items.Cast(Of Object))
               End Sub)
        Return log
    End Function

    <Fact>
    Public Sub TheSaleMissingOnTheServerInTheRangeIsRepostedAndArrives()
        Using s As New Site()
            ' With the start date three days back, CS-OLD falls before the range and CS-NEXT after
            ' it; CS-2 is the only sale in range missing on the server.
            Sale(s, "CS-OLD", Today.AddDays(-10), "Y", False)
            Sale(s, "CS-1", Today.AddDays(-2), "Y", True)
            Sale(s, "CS-2", Today.AddDays(-1).AddHours(15), "Y", False)
            Sale(s, "CS-3", Today.AddHours(18), "Y", True)
            Sale(s, "CS-NEXT", Today.AddDays(1), "Y", False)

            Dim log As String = Repost(s, Today.AddDays(-3))

            Assert.Contains("Repost Cash Sales No = CS-2", log)
            ' The reposted sale is marked ReSync 'Y' locally, and its server row arrives with 'Y'.
            Assert.Equal("YY", Local(s, "CS-2"))
            Assert.Equal("Y", OnServer(s, "CS-2"))
            For Each doc In {"CS-1", "CS-3"}
                Assert.Equal("YN", Local(s, doc))
                Assert.Equal("N", OnServer(s, doc))
            Next
            For Each doc In {"CS-OLD", "CS-NEXT"}
                Assert.Equal("YN", Local(s, doc))
                Assert.Equal("", OnServer(s, doc))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub WithNoSaleMissingNothingIsSentAndTheLogSaysSo()
        Using s As New Site()
            Sale(s, "CS-1", Today, "Y", True)
            ' CS-WAITING is unsent ('N') and dated before the start date, so it must not be
            ' reposted.
            Sale(s, "CS-WAITING", Today.AddDays(-5), "N", False)

            Dim log As String = Repost(s, Today.AddDays(-1))

            Assert.Contains("No Missing Cash Sales Found", log)
            Assert.Equal("", OnServer(s, "CS-WAITING"))
            Assert.Equal("N", OnServer(s, "CS-1"))
        End Using
    End Sub

    <Fact>
    Public Sub AnIncompatibleServerVersionStopsTheRepost()
        ' The server reports a version newer than this client.
        Using s As New Site("2099.1 Build 0001")
            Sale(s, "CS-2", Today, "Y", False)

            Repost(s, Today)

            Assert.Equal("YN", Local(s, "CS-2"))
            Assert.Equal("", OnServer(s, "CS-2"))
        End Using
        ' The database asks for the tenth release of 2014, newer than this client's 2014.2.
        Using s As New Site()
            ' This time the version requirement comes from the POS database rather than from the
            ' server.
            Site.Execute(s.Pos, "Update SysParam Set ClientSocketCompatibleVersion = @p0", "2014.10 Build 0001")
            Sale(s, "CS-2", Today, "Y", False)

            Repost(s, Today)

            Assert.Equal("", OnServer(s, "CS-2"))
        End Using
    End Sub
End Class
