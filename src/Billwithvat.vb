' Opens on the last bill in BILL_NO order, and later on any number typed into txtname, always
' through the VATsmall report whatever the tax amounts. Loading runs fillmaxbillno, which fills
' txtname and then calls fillreport; the find button calls fillreport again with the edited text.
' One connection, created on load, is opened on demand, shared by every query and disposed on
' close.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Public Class Billwithvat
    Dim constr As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim dr As OleDbDataReader
    Dim billno As Integer
    Private Sub Billwithvat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            constr = New OleDbConnection
            constr.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\FlaxBill.accdb;" & "Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            fillmaxbillno()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub fillmaxbillno()
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim dr As OleDbDataReader
            Dim sql As String
            cmd.Connection = constr
            sql = "select * from TBL_BILL_HEADER order by BILL_NO"
            cmd = New OleDbCommand(sql, constr)
            dr = cmd.ExecuteReader()
            Try
                Do While dr.Read()
                    ' Each row overwrites billno and txtname, so after the loop they hold column
                    ' index 1 of the last row; with rows for BILL_NO 3, 7 and 12, the row for 12
                    ' wins. An empty table leaves txtname unchanged.
                    billno = dr.Item(1)
                    txtname.Text = billno
                Loop
            Finally
                ' The reader is closed before fillreport runs new commands on the same connection.
                dr.Close()
            End Try
            fillreport()
        Catch ex As Exception
            ' Rethrown so the load handler shows the message.
            Throw
        End Try
    End Sub
    Private Sub fillreport()
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim rptdoc As ReportDocument
            Dim da As New OleDbDataAdapter("SELECT * FROM `TBL_BILL_HEADER` WHERE BILL_NO = ?", constr)
            ' OleDb matches ? placeholders by position, so "?" is only a label; the value passed
            ' is the trimmed text as a String.
            da.SelectCommand.Parameters.AddWithValue("?", txtname.Text.Trim)
            Dim dt As New DataTable
            da.Fill(dt)
            Dim ds As New DataSet
            da.Fill(ds, "BILL_HEADER")
            Dim da1 As New OleDbDataAdapter("SELECT * FROM `TBL_BILL_DETAIL` WHERE BILL_NO = ?", constr)
            da1.SelectCommand.Parameters.AddWithValue("?", txtname.Text.Trim)
            Dim dt1 As New DataTable
            da1.Fill(dt1)
            da1.Fill(ds, "BILL_DETAIL")
            Dim da2 As New OleDbDataAdapter("SELECT * FROM `TBL_SHOP_DETAILS`", constr)
            Dim dt2 As New DataTable
            da2.Fill(dt2)
            da2.Fill(ds, "SHOP_DETAILS")
            ' No CGST or SGST check here, so every bill uses the VAT layout.
            rptdoc = New VATsmall
            rptdoc.SetDataSource(ds)
            ReplaceReport(Me.CrystalReportViewer1, rptdoc)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnfindbill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfindbill.Click
        Try
            ' fillreport shows its own errors, so this catch stays silent.
            fillreport()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Billwithvat_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ReplaceReport(Me.CrystalReportViewer1, Nothing)
        constr.Dispose()
    End Sub
End Class
