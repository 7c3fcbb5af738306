' Runs one SQL statement that returns no rows on a fresh connection, logging any SqlException
' message and showing the failed statement in the error detail box.
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports RemObjects.DataAbstract
Imports RemObjects.DataAbstract.Linq
Imports RemObjects.SDK
Imports SLR.CoreLibrary.CTCommon

Partial Public Class frmMain
   Inherits Form

   Private Sub ExecuteSQLStmt(ByVal sql As String)

      conn = New SqlClient.SqlConnection(sConnStr)
      Dim cmd As New SqlCommand(sql, conn)

      ' The timeout is in seconds, so 1000 allows about 16.7 minutes.
      cmd.CommandTimeout = 1000
      Try
         If conn.State <> ConnectionState.Open Then conn.Open()
         cmd.ExecuteNonQuery()
      Catch exSql As SqlException
         lstLog.Items.Add(exSql.Message)
         txtErrorDetail.Text = sql
      End Try

      conn.Close()

   End Sub

End Class
