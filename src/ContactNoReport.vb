' Builds a Crystal report of bill headers whose contact number contains the text typed in the
' search box, plus the shop details. Load only sets the connection string. The find button calls
' fillreport, which opens the shared connection, fills a DataSet with two named tables, binds it
' to a new rptPendingAmount and passes it to ReplaceReport with the viewer. The connection is
' disposed when the form closes.
Imports System.Data
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Public Class ContactNoReport
    Dim constr As OleDbConnection = New OleDbConnection
    Dim cmd As OleDbCommand = New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim dr As OleDbDataReader

    Private Sub ContactNoReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            constr = New OleDbConnection
            constr.ConnectionString = ("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\FlaxBill.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")

        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnfindbill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfindbill.Click
        Try
            fillreport()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub fillreport()
        Try
            ' This depends on Load having set the connection string. The connection stays open
            ' after a search, so this check keeps a repeat search from reopening it.
            If Not constr.State = ConnectionState.Open Then constr.Open()
            Dim rpt As ReportDocument = New ReportDocument
            Dim da As New OleDbDataAdapter("select * from TBL_BILL_HEADER where CONTACT_NO like ? ", constr)
            ' OleDb binds ? placeholders by position. The surrounding % signs make this a
            ' substring match: typing 98 matches any contact number containing 98, and an empty
            ' box matches every row.
            da.SelectCommand.Parameters.AddWithValue("@contact", "%" & txtname.Text.ToString() & "%")
            Dim dt As New DataTable
            da.Fill(dt)
            Dim ds As New DataSet
            da.Fill(ds, "BILL_HEADER")
            Dim da1 As New OleDbDataAdapter("SELECT * FROM `TBL_SHOP_DETAILS`", constr)
            Dim dt1 As New DataTable
            da1.Fill(dt1)
            da1.Fill(ds, "SHOP_DETAILS")
            rpt = New rptPendingAmount
            rpt.SetDataSource(ds)
            ReplaceReport(CrystalReportViewer1, rpt)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ContactNoReport_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        constr.Dispose()
    End Sub

End Class
