' Looks up one bill by the number in txtbillno, loads its header rows, its detail rows and every
' shop-details row into one DataSet, and binds that set to one of two Crystal reports shown in the
' viewer. The load handler only prepares the connection; fillreport opens it on first use and
' keeps reusing it, and the close handler disposes it.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
''' <summary>
''' Opens a saved bill by the number typed in, choosing the plain or VAT layout from the header's
''' CGST and SGST amounts.
''' </summary>
Public Class BilllPrint
    ''' <summary>
    ''' Created in the load handler and disposed on close; fillreport opens it only when it is not
    ''' already open, so repeated searches share one open connection.
    ''' </summary>
    Dim constr As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim dr As OleDbDataReader
    Dim billno As Integer
    Private Sub BilllPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            constr = New OleDbConnection
            constr.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\FlaxBill.accdb;" & "Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BilllPrint_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ReplaceReport(Me.CrystalReportViewer1, Nothing)
        constr.Dispose()
    End Sub
    Private Sub btnfindbill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfindbill.Click
        ' fillreport catches and shows its own errors, so this outer catch stays silent.
        Try
            fillreport()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub fillreport()
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim rptdoc As ReportDocument
            ' The text is converted implicitly to Integer, so " 42 " becomes 42, while blank or
            ' non-numeric text throws before any query runs and fillreport shows that message.
            billno = txtbillno.Text.Trim
            Dim da As New OleDbDataAdapter("SELECT * FROM `TBL_BILL_HEADER` WHERE BILL_NO = " & billno & "", constr)
            Dim dt As New DataTable
            da.Fill(dt)
            Dim ds As New DataSet
            da.Fill(ds, "BILL_HEADER")
            Dim da1 As New OleDbDataAdapter("SELECT * FROM `TBL_BILL_DETAIL` WHERE BILL_NO = " & billno & "", constr)
            Dim dt1 As New DataTable
            da1.Fill(dt1)
            da1.Fill(ds, "BILL_DETAIL")
            ' Not filtered by bill, so every shop row goes into the set.
            Dim da2 As New OleDbDataAdapter("SELECT * FROM `TBL_SHOP_DETAILS`", constr)
            Dim dt2 As New DataTable
            da2.Fill(dt2)
            da2.Fill(ds, "SHOP_DETAILS")
            Dim VatDet As String
            ' ds.Tables(0) is the header table because it was filled first. If no header has this
            ' number, Rows(0) throws and the message box reports it. Example: CGSTAMOUNT 0 with
            ' SGSTAMOUNT 4.5 gives "GST" and the VATsmall report, while both at 0 give "-". Or
            ' evaluates both sides.
            VatDet = If(ds.Tables(0).Rows(0).Item("CGSTAMOUNT") > 0 Or ds.Tables(0).Rows(0).Item("SGSTAMOUNT") > 0, "GST", "-")
            ' A bill with tax (CGST or SGST amount above zero) takes the VAT layout; one without
            ' tax ("-") takes the plain layout.
            If VatDet = "-" Then
                rptdoc = New small
                rptdoc.SetDataSource(ds)
                ReplaceReport(Me.CrystalReportViewer1, rptdoc)
            Else
                rptdoc = New VATsmall
                rptdoc.SetDataSource(ds)
                ReplaceReport(Me.CrystalReportViewer1, rptdoc)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
