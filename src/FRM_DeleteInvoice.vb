Imports System.Data.OleDb
''' <summary>
''' Deletes a bill. Show loads the valid bill of the number typed in, read-only; DELETE INVOICE
''' voids that bill by setting ISVALID to 'N' on its header, its detail lines and its payment rows.
''' </summary>
Public Class FRM_DeleteInvoice
    Dim constr As New OleDbConnection
    Dim con As New DBConectivity
    ''' <summary>
    ''' The bill on screen. Set only when Show finds a valid bill, and 0 while none is shown; the
    ''' detail load and the three voids key on it.
    ''' </summary>
    Dim InvoiceNo As Integer

    ''' <summary>
    ''' Taken as home calls it (No "NEW", id 0); neither value is used here.
    ''' </summary>
    Public Sub New(ByVal No As String, ByVal id As Integer)
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub FRM_DeleteInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            constr.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\FlaxBill.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            FillInvoiceNo()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Proposes the next bill number as the highest one plus one; an empty table gives 1.
    ''' </summary>
    Private Sub FillInvoiceNo()
        Try
            Dim ds As DataSet
            ds = con.fill("SELECT MAX(BILL_NO)AS BILL_NO FROM TBL_BILL_HEADER")
            txtbillno.Text = ds.Tables(0).Rows(0)("BILL_NO").ToString + 1
        Catch ex As Exception
            txtbillno.Text = 1
        End Try
    End Sub

    ''' <summary>
    ''' The screen is cleared first, so an unknown or voided number leaves it empty.
    ''' </summary>
    Private Sub btnshow_Click(sender As Object, e As EventArgs) Handles btnshow.Click
        Try
            ClearHAll()
            FillHeaderPart()
            FllDetailsPart()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FillHeaderPart()
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim da As New OleDbDataAdapter("SELECT AM.ARCHITECT_NAME,CM.CLIENT_NAME,CM.SUBJECT,BH.BILL_NO,BH.BILL_DATE,BH.TOTAL_SQFT,BH.RATE,BH.ADVANCE,BH.FINAL_AMOUNT,BH.CGSTNUM,BH.CGSTAMOUNT,BH.SGSTNUM,BH.SGSTAMOUNT FROM TBL_BILL_HEADER BH,TBL_ARCHITECT_MASTER AM, TBL_CLIENT_MASTER CM WHERE BH.ARCHITECT_ID= AM.ARCHITECT_ID AND BH.CLIENT_ID=CM.CLIENT_ID AND BH.BILL_NO = ? AND BH.ISVALID='Y'", constr)
            da.SelectCommand.Parameters.AddWithValue("@BILL_NO", Integer.Parse(txtbillno.Text.Trim))
            Dim dt As New DataTable
            da.Fill(dt)
            constr.Close()
            ' With no valid bill of that number Rows(0) throws, and InvoiceNo stays 0.
            txtarchitectname.Text = dt.Rows(0)("ARCHITECT_NAME")
            txtclientname.Text = dt.Rows(0)("CLIENT_NAME")
            txtaddress.Text = dt.Rows(0)("SUBJECT")
            DateTimePicker1.Value = dt.Rows(0)("BILL_DATE")
            txttotalsqft.Text = CDec(dt.Rows(0)("TOTAL_SQFT")).ToString("0.00")
            txtrate.Text = CDec(dt.Rows(0)("RATE")).ToString("0.00")
            txtadvance.Text = CDec(dt.Rows(0)("ADVANCE")).ToString("0.00")
            txtfinalamount.Text = CDec(dt.Rows(0)("FINAL_AMOUNT")).ToString("0.00")
            txtcgstnum.Text = dt.Rows(0)("CGSTNUM")
            txtcgstamount.Text = CDec(dt.Rows(0)("CGSTAMOUNT")).ToString("0.00")
            txtsgstnum.Text = dt.Rows(0)("SGSTNUM")
            txtsgstamount.Text = CDec(dt.Rows(0)("SGSTAMOUNT")).ToString("0.00")
            ' Balance is final amount minus advance, for example 14750.00 - 5000.00 = 9750.00.
            txtpendingamount.Text = (CDec(dt.Rows(0)("FINAL_AMOUNT")) - CDec(dt.Rows(0)("ADVANCE"))).ToString("0.00")
            InvoiceNo = dt.Rows(0)("BILL_NO")
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FllDetailsPart()
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim da As New OleDbDataAdapter("SELECT FM.FLOOR_NAME,BD.WORKINSQFT FROM TBL_BILL_DETAIL BD, TBL_FLOOR_MASTER FM WHERE FM.FLOOR_ID = BD.FLOOR_ID AND BD.BILL_NO = ? AND BD.ISVALID='Y' ORDER BY FM.FLOOR_ID", constr)
            da.SelectCommand.Parameters.AddWithValue("@BILL_NO", InvoiceNo)
            Dim dt As New DataTable
            da.Fill(dt)
            constr.Close()
            DataGridView1.DataSource = dt
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Voids the bill on screen after a Yes, then clears the screen and proposes the next number.
    ''' </summary>
    Private Sub btnDeleteInvoice_Click(sender As Object, e As EventArgs) Handles btnDeleteInvoice.Click
        Try
            If InvoiceNo = 0 Then
                MessageBox.Show("Please Show The Bill To Delete", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If
            Dim res As DialogResult = MessageBox.Show("Do You Want To Delete Bill", "Title", MessageBoxButtons.YesNo)
            If res = Windows.Forms.DialogResult.Yes Then
                ' Voiding only sets ISVALID to 'N', so the rows stay in the tables. A failing
                ' statement ends the click before the success message.
                VoidBill("UPDATE TBL_BILL_HEADER SET [ISVALID]='N' WHERE BILL_NO=?")
                VoidBill("UPDATE TBL_BILL_DETAIL SET [ISVALID]='N' WHERE BILL_NO=?")
                VoidBill("UPDATE TBL_PAY_DETAIL SET [ISVALID]='N' WHERE BILL_NO=?")
                ClearHAll()
                FillInvoiceNo()
                MessageBox.Show("Invoice Delete Succesfully !", "OK", MessageBoxButtons.OK)
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub VoidBill(ByVal sql As String)
        If constr.State <> ConnectionState.Open Then
            constr.Open()
        End If
        Dim cmd As New OleDbCommand(sql, constr)
        cmd.Parameters.AddWithValue("@BILL_NO", InvoiceNo)
        cmd.ExecuteNonQuery()
        constr.Close()
    End Sub
    Private Sub ClearHAll()
        Try
            InvoiceNo = 0
            txtarchitectname.Text = ""
            txtclientname.Text = ""
            txtaddress.Text = ""
            DateTimePicker1.Value = Now.Date
            DataGridView1.DataSource = Nothing
            txttotalsqft.Text = ""
            txtrate.Text = ""
            txtadvance.Text = ""
            txtfinalamount.Text = ""
            txtcgstnum.Text = ""
            txtcgstamount.Text = ""
            txtsgstnum.Text = ""
            txtsgstamount.Text = ""
            txtpendingamount.Text = ""
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
