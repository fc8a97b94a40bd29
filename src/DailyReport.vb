' Builds a Crystal report of the bill headers dated on the day picked in the date picker, plus the
' shop details. Load only sets the connection string. The find button calls fillreport, which
' queries both tables into one DataSet, binds it to a new rptPendingAmount, shows it through
' ReplaceReport, and closes the connection in Finally.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Public Class DailyReport

    Dim constr As OleDbConnection = New OleDbConnection
    Dim cmd As OleDbCommand = New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim dr As OleDbDataReader

    Private Sub btnfindbill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfindbill.Click
        Try
            fillreport()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub fillreport()
        Try
            If Not constr.State = ConnectionState.Open Then constr.Open()
            Dim rpt As ReportDocument
            ' The year, month and day are passed to Date_Pass_ToDB one at a time, and its result
            ' is placed inside an Access cdate literal. Only the date part of the picker's value
            ' takes part in the match.
            Dim da As New OleDbDataAdapter("select * from TBL_BILL_HEADER where BILL_DATE= cdate('" & New Common_Functions().Date_Pass_ToDB(DateTimePicker1.Value.Year, DateTimePicker1.Value.Month, DateTimePicker1.Value.Day) & "')", constr)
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
        Finally
            constr.Close()
        End Try
    End Sub

    Private Sub DailyReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            constr = New OleDbConnection
            constr.ConnectionString = ("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\FlaxBill.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")

        Catch ex As Exception
        End Try
    End Sub
End Class
