Imports System.Data.OleDb
''' <summary>
''' Shows the bills dated between the two pickers, along with the shop details.
''' </summary>
Public Class MonthlyReport

    Dim constr As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim dr As OleDbDataReader

    Private Sub MonthlyReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            constr = New OleDbConnection               'create connection object (Microsoft Access connectivity)'
            ' The database file is expected in the same folder as the executable.
            constr.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\FlaxBill.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub fillreport()
        Try
            ' Opened on the first search and reused for later searches.
            If constr.State <> ConnectionState.Open Then constr.Open()
            Dim rptDoc As CrystalDecisions.CrystalReports.Engine.ReportDocument 'create report object'
            Dim ds As New DataSet                    'create dataset object'

            ' BETWEEN includes both dates; only year, month and day are passed, so the picker's
            ' time is dropped.
            Dim da1 As New OleDbDataAdapter("select * from TBL_BILL_HEADER where BILL_DATE between cdate('" & New Common_Functions().Date_Pass_ToDB(DateTimePicker1.Value.Year, DateTimePicker1.Value.Month, DateTimePicker1.Value.Day) & "') and cdate('" & New Common_Functions().Date_Pass_ToDB(DateTimePicker2.Value.Year, DateTimePicker2.Value.Month, DateTimePicker2.Value.Day) & "')", constr)  ''select query to access data from access database'
            Dim dt1 As New DataTable
            da1.Fill(dt1)
            ' Crystal Reports matches DataSet tables to report tables by name, so this name and
            ' SHOP_DETAILS tie to rptPendingAmount.
            da1.Fill(ds, "BILL_HEADER") 'fill data into dataset (ds)'

            Dim da2 As New OleDbDataAdapter("SELECT * FROM `TBL_SHOP_DETAILS`", constr)  ''select query to access data from access database'
            Dim dt2 As New DataTable
            da2.Fill(dt2)
            da2.Fill(ds, "SHOP_DETAILS") 'fill data into dataset (ds)'

            rptDoc = New rptPendingAmount 'create object of crystal report
            rptDoc.SetDataSource(ds)   'set datasource for rptdoc object.

            ReplaceReport(CrystalReportViewer1, rptDoc) 'assign report to the viewer'
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub btnfindbill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfindbill.Click
        Try
            fillreport()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MonthlyReport_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ReplaceReport(CrystalReportViewer1, Nothing)
        constr.Dispose()
    End Sub
End Class
