' Shows a Crystal report of bills whose pending amount is above zero, first for every customer and
' then, on request, for the customer chosen in a combo box. Load sets the connection, then fills
' the report and the customer list. Both report paths build a DataSet with BILL_HEADER and
' SHOP_DETAILS tables for rptPendingAmount. The connection is left open between calls and disposed
' when the form closes.
Imports System.Data.OleDb
Public Class PendingRpt
    Dim rs As New ResizeControl
    Dim rs1 As New ShapedForm
    Dim constr As New OleDbConnection()
    Dim cmd As New OleDbCommand()
    Dim da As New OleDbDataAdapter()
    Dim dr As OleDbDataReader
    Private billno As Integer
    Private Sub PendingRpt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            constr = New OleDbConnection()
            constr.ConnectionString = _
     "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\FlaxBill.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            fillreport()
            FillCustomerlist()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FillCustomerlist()
        Try
            If constr.State <> ConnectionState.Open Then constr.Open()
            cmd.Connection = constr
            Dim ds = New OleDbDataAdapter("select distinct(CUSTOMER_NAME) from TBL_BILL_HEADER", constr)
            Dim dt = New DataTable
            ds.Fill(dt)
            ' The placeholder goes in at index 0 before any names are added, so it stays first and
            ' is selected; the distinct customer names follow it.
            comboprinttype.Items.Insert(0, "- SELECT -")
            comboprinttype.SelectedIndex = 0
            For i As Integer = 0 To dt.Rows.Count - 1
                comboprinttype.Items.Add(dt.Rows(i)(0).ToString)
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub fillreport()
        Try
            If constr.State <> ConnectionState.Open Then constr.Open()


            Dim crd As CrystalDecisions.CrystalReports.Engine.ReportDocument
            ' Only rows with PENDING_AMOUNT above 0.00 are kept, so fully paid bills never reach
            ' the report.
            Dim dscmd As New OleDbDataAdapter("select * from TBL_BILL_HEADER where PENDING_AMOUNT >0.00", constr)

            Dim dt As New DataTable
            dscmd.Fill(dt)
            Dim ds As New DataSet
            ' The DataSet carries the bill rows under the name BILL_HEADER and the shop rows under
            ' SHOP_DETAILS, and both are handed to the report together.
            dscmd.Fill(ds, "BILL_HEADER")
            Dim da2 As New OleDbDataAdapter("SELECT * FROM `TBL_SHOP_DETAILS`", constr)
            Dim dt2 As New DataTable
            da2.Fill(dt2)
            da2.Fill(ds, "SHOP_DETAILS")
            crd = New rptPendingAmount
            crd.SetDataSource(ds)
            ReplaceReport(CrystalReportViewer1, crd)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub btnfindbill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfindbill.Click
        Try
            If constr.State <> ConnectionState.Open Then constr.Open()
            Dim crd As CrystalDecisions.CrystalReports.Engine.ReportDocument
            ' OleDb binds the ? placeholder by position, not by the parameter name added below.
            ' The combo's current text is matched exactly, so a name must be chosen for any bills
            ' to show.
            Dim dscmd As New OleDbDataAdapter("select * from TBL_BILL_HEADER where PENDING_AMOUNT >0.00 and CUSTOMER_NAME=?", constr)
            dscmd.SelectCommand.Parameters.AddWithValue("@CUSTOMER_NAME", comboprinttype.Text.ToString)
            Dim dt As New DataTable
            dscmd.Fill(dt)
            Dim ds As New DataSet
            dscmd.Fill(ds, "BILL_HEADER")
            Dim da2 As New OleDbDataAdapter("SELECT * FROM `TBL_SHOP_DETAILS`", constr)
            Dim dt2 As New DataTable
            da2.Fill(dt2)
            da2.Fill(ds, "SHOP_DETAILS")
            crd = New rptPendingAmount
            crd.SetDataSource(ds)
            ReplaceReport(CrystalReportViewer1, crd)
        Catch ex As Exception
            ' On failure the viewer is cleared rather than left showing the previous report.
            CrystalReportViewer1.ReportSource = Nothing
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PendingRpt_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Disposing here releases the connection that the load and search handlers leave open.
        constr.Dispose()
    End Sub
End Class
