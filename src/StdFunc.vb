Imports System.Data.SqlClient

Module StdFunc

  ' ----------------------------------------------------------------------------------
  ' Get contents of file fullpath (text file only)
  ' ----------------------------------------------------------------------------------
  Public Function GetFileContents(ByVal FullPath As String) As String

    Dim strContents As String
    Dim objReader As System.IO.StreamReader

    Try

      objReader = New System.IO.StreamReader(FullPath)
      ' On any error the message is shown and the function returns Nothing.
      strContents = objReader.ReadToEnd()
      objReader.Close()

      GetFileContents = strContents

    Catch Ex As Exception
      ' handle the error
      MsgBox(Ex.Message)
    End Try

  End Function

  ' ----------------------------------------------------------------------------------
  ' Save strData to file fullpath, if any error then ErrInfo contain error msg
  ' ----------------------------------------------------------------------------------
  Public Function SaveTextToFile(ByVal strData As String, ByVal FullPath As String, Optional ByRef ErrInfo As String = "") As Boolean
    Dim bAns As Boolean = False
    Dim objReader As System.IO.StreamWriter
    Try

      objReader = New System.IO.StreamWriter(FullPath)
      objReader.Write(strData)
      objReader.Close()

      bAns = True
    Catch Ex As Exception
      ' Error
      ErrInfo = Ex.Message
    End Try

    Return bAns
  End Function

  Public Function stSqlDateTime(ByVal dDate As DateTime) As String
    ' Parts are not zero-padded: month 3, day 5, hour 9, minute 7, second 0 give "3-5 9:7:0" after
    ' the year. The value is wrapped in single quotes for direct use in SQL text.
    Return "'" + dDate.Year.ToString + "-" + dDate.Month.ToString + "-" + dDate.Day.ToString + " " + dDate.Hour.ToString + ":" + dDate.Minute.ToString + ":" + dDate.Second.ToString + "'"
  End Function

  Public Function stIsExist(ByVal sTable As String, ByVal sField As String, ByVal sValue As String) As Integer
    ' Select Count(TableID_) from {TableName} where TableID_ = {sValue}
    Dim sSqlStr As String = "Select Count(" + sField + ") as iCount From " + sTable + " where " + sField + " = @Value"

    Dim adapter As New SqlDataAdapter(sSqlStr, frmMain.sConnStr)
    ' A Nothing value is sent as an empty string.
    adapter.SelectCommand.Parameters.AddWithValue("@Value", If(sValue, String.Empty))
    Dim table As New DataTable
    adapter.Fill(table)
    adapter.Dispose()

    ' Count always returns one row, so Rows(0) exists even when nothing matches.
    Return CInt(table.Rows(0).Item("iCount").ToString())
  End Function

  Public Sub ImportDataXml()
    Dim sField As String = "Line 0|Line 1|Line 2|Line 3"
    Dim objReader, oRead As System.IO.StreamReader
    objReader = New System.IO.StreamReader("C:\SmartPOS\AcCSM.xml")
    oRead = Nothing
    Try
      oRead = New System.IO.StreamReader("C:\SmartPOS\AcCSMCol.xml")
      Dim tblData As New DataTable
      Dim stmp As String = ""
      ' The first line of the column file, split on "|", gives the column names. An empty file makes
      ' ReadLine return Nothing and this line throws.
      stmp = oRead.ReadLine.ToString
      Dim asField() As String = stmp.Split("|"c)
      Dim i As Integer
      For i = 0 To asField.GetUpperBound(0)
        tblData.Columns.Add(asField(i))
      Next i

      ' Columns and table name are set before ReadXml, which matches the XML elements against them.
      tblData.TableName = "AcCSM"

      tblData.ReadXml(objReader)

      ' Each row read is added to AcCSM. A value is converted to the type of its AcCSM column, as
      ' the export wrote it as text, and an element missing from a row is stored as NULL.
      Dim tblAcCSM As DataTable = OpenSql("Select * From AcCSM Where 1 = 0")
      Dim sInsert As String = "Insert Into AcCSM(" & String.Join(",", asField) & ") Values(@" & String.Join(",@", asField) & ")"
      Using conn As New SqlConnection(frmMain.sConnStr)
        conn.Open()
        For Each row As DataRow In tblData.Rows
          Dim cmd As New SqlCommand(sInsert, conn)
          For i = 0 To asField.GetUpperBound(0)
            cmd.Parameters.AddWithValue("@" & asField(i), If(IsDBNull(row(i)), DBNull.Value, Convert.ChangeType(row(i), tblAcCSM.Columns(asField(i)).DataType, Globalization.CultureInfo.InvariantCulture)))
          Next i
          cmd.ExecuteNonQuery()
        Next
      End Using
    Finally
      objReader.Close()
      If oRead IsNot Nothing Then oRead.Close()
    End Try
  End Sub

  Public Function IsFileExist(ByVal sPath As String) As Boolean
    ' The file is opened as the import then reads it: under Mono with MONO_IOMAP=all a "\" path is
    ' mapped when a file is opened, but not by FileInfo.Exists.
    Try
      Using New System.IO.FileStream(sPath, System.IO.FileMode.Open, System.IO.FileAccess.Read)
      End Using
      IsFileExist = True
    Catch
      IsFileExist = False
    End Try
  End Function

  Public Function GetIP(ByVal sHost As String) As String
    Dim tmpHost As System.Net.IPHostEntry
    tmpHost = System.Net.Dns.GetHostByName(sHost)
    For Each tmpIPAddr As System.Net.IPAddress In tmpHost.AddressList
      ' Only the first address is returned; an empty list gives an empty string.
      Return tmpIPAddr.ToString
    Next
    Return ""
  End Function

  Public Function OpenSql(ByVal sql As String) As DataTable
    Dim adapter As New SqlDataAdapter(sql, frmMain.sConnStr)
    Dim table As New DataTable
    adapter.Fill(table)
    adapter.Dispose()
    Return table
  End Function

End Module
