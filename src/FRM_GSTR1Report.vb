Imports System.Data.OleDb
''' <summary>
''' GST R1 Report: the valid bills dated From to To (both days included) that carry CGST or SGST,
''' with the amount before tax, each tax and the office's GST number. FRM_GSTR2Report is this
''' screen with another report.
''' </summary>
Public Class FRM_GSTR1Report

    Dim constr As New OleDbConnection

    ''' <summary>The ShowReport name the rows are shown with.</summary>
    Protected Overridable ReadOnly Property ReportName() As String
        Get
            Return "GSTInvoicePrint"
        End Get
    End Property

    Private Sub FRM_GSTR1Report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            constr.ConnectionString = _
     "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\FlaxBill.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnprint_Click(sender As System.Object, e As System.EventArgs) Handles btnprint.Click
        Try
            Dim da As New OleDbDataAdapter("SELECT BH.BILL_NO AS BILL_NO,BH.BILL_DATE AS BILL_DATE,AM.ARCHITECT_NAME AS ARCHITECT_NAME,CM.CLIENT_NAME AS CLIENT_NAME,BH.TOTAL_SQFT*BH.RATE AS AMOUNT,BH.CGSTNUM AS CGSTNUM,BH.CGSTAMOUNT AS CGSTAMOUNT,BH.SGSTNUM AS SGSTNUM,BH.SGSTAMOUNT AS SGSTAMOUNT,BH.FINAL_AMOUNT AS FINAL_AMOUNT,SM.SHOP_GSTNO AS SHOP_GSTNO FROM TBL_BILL_HEADER BH,TBL_ARCHITECT_MASTER AM,TBL_CLIENT_MASTER CM,TBL_SHOP_DETAILS SM WHERE BH.ARCHITECT_ID=AM.ARCHITECT_ID AND BH.CLIENT_ID=CM.CLIENT_ID AND SM.SHOP_ID=BH.OFFICEID AND BH.ISVALID='Y' AND (BH.CGSTAMOUNT > 0 OR BH.SGSTAMOUNT > 0) AND BH.BILL_DATE BETWEEN ? AND ? ORDER BY BH.BILL_DATE,BH.BILL_NO", constr)
            da.SelectCommand.Parameters.AddWithValue("@FROM_DATE", DateTimePicker1.Value.Date)
            da.SelectCommand.Parameters.AddWithValue("@TO_DATE", DateTimePicker2.Value.Date)
            Dim ds As New DataSet
            da.Fill(ds, "INVOICEPRINT")
            Dim FM As ShowReport
            FM = New ShowReport(ds, ReportName)
            FM.Show()
            Me.Close()

        Catch ex As Exception

        End Try
    End Sub
End Class
