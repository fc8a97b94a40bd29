' Shows the payment rows recorded for one bill in a grid. The constructor stores the bill number,
' Load builds the connection, and fillreport queries TBL_PAY_DETAIL for that number and binds the
' rows to the grid.
Imports System.Data.OleDb
Public Class PayDetail
    Sub New(ByVal No As String)

        ' This call is required by the designer.
        InitializeComponent()
        ' No is converted to the Integer billno here, so it must hold numeric text such as "42";
        ' fillreport later puts that number into its query.
        billno = No
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Dim constr As New OleDbConnection()
    Dim cmd As New OleDbCommand()
    Dim da As New OleDbDataAdapter()
    Dim dr As OleDbDataReader
    Dim billno As Integer
    Private Sub PayDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            constr = New OleDbConnection()
            constr.ConnectionString = _
     "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\FlaxBill.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            fillreport()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub fillreport()
        Try
            Dim dscmd As OleDbDataAdapter
            If constr.State <> ConnectionState.Open Then constr.Open()
            ' Rows come back in ID order, and the connection is closed on both the success and
            ' error paths, so each call reopens it.
            dscmd = New OleDbDataAdapter("SELECT CUSTOMER_NAME,PAY_DATE,PAY_AMOUNT,REMAINING_AMOUNT FROM `TBL_PAY_DETAIL` WHERE BILL_NO = " & billno & " order by ID", constr)
            Dim dt1 As New DataTable
            dscmd.Fill(dt1)
            dgvtypeofwork.DataSource = dt1
            constr.Close()
        Catch ex As Exception
            constr.Close()
            MessageBox.Show(ex.Message)

        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
