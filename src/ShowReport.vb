' Shows one of several bill, invoice, statement and receipt reports in a Crystal Reports viewer,
' choosing the report class from the name passed to the constructor. The caller supplies the row
' data as a DataSet. For most report names the form also reads the shop details table through its
' database helper and binds that as a second report table. All of this runs in the constructor
' after InitializeComponent, so the viewer already holds its report when the form is shown. A name
' that matches no branch leaves the viewer without a report source.
Imports System.Data.SqlClient
Public Class ShowReport
    ''' <summary>
    ''' Database helper used here only to fetch shop details; its fill result is cast to DataSet
    ''' before use.
    ''' </summary>
    Dim con As New DBConectivity
    Sub New(ByVal ds As DataSet, ByVal rptname As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Any failure is caught below, such as a report table name the report does not define or a
        ' missing DataSet table, and the form still opens.
        Try
            Dim BillReport As New CrystalDecisions.CrystalReports.Engine.ReportDocument

            ' Names are compared as plain strings, so the caller must pass exactly one of the
            ' literals tested in this chain.
            If rptname = "BILLPRINT" Then
                Dim cryrpt As New rptBill
                ' The cast exposes the ReportDocument Database API, and the table name must match
                ' a table defined inside the report.
                CType(cryrpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Database.Tables("BILLPRINT").SetDataSource(ds.Tables(0))
                ' Shop details are queried again each time a report that needs them is shown, and
                ' the first table of the result feeds the SHOP_DETAILS table.
                Dim ds1 As DataSet = CType(con.fill("SELECT * FROM TBL_SHOP_DETAILS"), DataSet)
                CType(cryrpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Database.Tables("SHOP_DETAILS").SetDataSource(ds1.Tables(0))
                CrystalReportViewer1.ReportSource = cryrpt
                ' Refresh runs after ReportSource is assigned so the viewer renders the newly
                ' bound data.
                CrystalReportViewer1.Refresh()
            ElseIf rptname = "BILLPRINTGST" Then
                Dim cryrpt As New rptBillGST
                CType(cryrpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Database.Tables("BILLPRINT").SetDataSource(ds.Tables(0))
                Dim ds1 As DataSet = CType(con.fill("SELECT * FROM TBL_SHOP_DETAILS"), DataSet)
                CType(cryrpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Database.Tables("SHOP_DETAILS").SetDataSource(ds1.Tables(0))
                CrystalReportViewer1.ReportSource = cryrpt
                CrystalReportViewer1.Refresh()
            ElseIf rptname = "GSTInvoicePrint" Then
                Dim cryrpt As New rptGSTBill
                ' The GST invoice binds to INVOICEPRINT and, like GSTR2, gets no shop details
                ' table.
                CType(cryrpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Database.Tables("INVOICEPRINT").SetDataSource(ds.Tables(0))
                CrystalReportViewer1.ReportSource = cryrpt
                CrystalReportViewer1.Refresh()
            ElseIf rptname = "Printsqft" Then
                Dim cryrpt As New rptsizewise
                CType(cryrpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Database.Tables("BILLPRINT").SetDataSource(ds.Tables(0))
                Dim ds1 As DataSet = CType(con.fill("SELECT * FROM TBL_SHOP_DETAILS"), DataSet)
                CType(cryrpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Database.Tables("SHOP_DETAILS").SetDataSource(ds1.Tables(0))
                CrystalReportViewer1.ReportSource = cryrpt
                CrystalReportViewer1.Refresh()
            ElseIf rptname = "BillStatement" Then
                Dim cryrpt As New RPT_BillStatement
                CType(cryrpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Database.Tables("BILLPRINT").SetDataSource(ds.Tables(0))
                Dim ds1 As DataSet = CType(con.fill("SELECT * FROM TBL_SHOP_DETAILS"), DataSet)
                CType(cryrpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Database.Tables("SHOP_DETAILS").SetDataSource(ds1.Tables(0))
                CrystalReportViewer1.ReportSource = cryrpt
                CrystalReportViewer1.Refresh()
            ElseIf rptname = "ShowStatement" Then
                Dim cryrpt As New RPT_BillStatement1
                ' This variant binds only the caller's rows and no shop details, unlike
                ' BillStatement.
                CType(cryrpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Database.Tables("BILLPRINT").SetDataSource(ds.Tables(0))
                CrystalReportViewer1.ReportSource = cryrpt
                CrystalReportViewer1.Refresh()
            ElseIf rptname = "FLOORDETAILS" Then
                Dim cryrpt As New RPT_FLOOR_DETAILS
                CType(cryrpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Database.Tables("BILLPRINT").SetDataSource(ds.Tables(0))
                CrystalReportViewer1.ReportSource = cryrpt
                CrystalReportViewer1.Refresh()
            ElseIf rptname = "GSTR2" Then
                Dim cryrpt As New rptGSTR2
                CType(cryrpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Database.Tables("INVOICEPRINT").SetDataSource(ds.Tables(0))
                CrystalReportViewer1.ReportSource = cryrpt
                CrystalReportViewer1.Refresh()
            ElseIf rptname = "PendingDetails" Then
                Dim cryrpt As New RptPendingAmountDetail
                CType(cryrpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Database.Tables("BILLPRINT").SetDataSource(ds.Tables(0))
                ' This report needs two caller tables: index 0 feeds BILLPRINT and index 1 feeds
                ' BILL_DETAILS, so a one-table DataSet ends in the error message.
                CType(cryrpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Database.Tables("BILL_DETAILS").SetDataSource(ds.Tables(1))
                Dim ds1 As DataSet = CType(con.fill("SELECT * FROM TBL_SHOP_DETAILS"), DataSet)
                CType(cryrpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Database.Tables("SHOP_DETAILS").SetDataSource(ds1.Tables(0))
                CrystalReportViewer1.ReportSource = cryrpt
                CrystalReportViewer1.Refresh()
            ElseIf rptname = "RECEIPT" Then
                Dim cryrpt As New RptReceipt
                ' The receipt rows go to a table named RECEIPT rather than BILLPRINT.
                CType(cryrpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Database.Tables("RECEIPT").SetDataSource(ds.Tables(0))
                Dim ds1 As DataSet = CType(con.fill("SELECT * FROM TBL_SHOP_DETAILS"), DataSet)
                CType(cryrpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Database.Tables("SHOP_DETAILS").SetDataSource(ds1.Tables(0))
                CrystalReportViewer1.ReportSource = cryrpt
                CrystalReportViewer1.Refresh()
            End If
        Catch ex As Exception
            ' Only the exception message is shown and nothing is rethrown, so the caller cannot
            ' tell that binding failed.
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Empty, because all report setup happens in the constructor.
    ''' </summary>
    Private Sub ShowReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
