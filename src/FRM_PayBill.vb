' Records a payment against one of a client's outstanding bills. Picking a consultant loads that
' consultant's clients. Picking a client loads that client's unpaid bills into the grid. Clicking
' a bill copies its amounts into the form, and typing a pay amount recomputes the new advance and
' the remaining credit. The receive button writes the new advance back to the bill and inserts a
' payment row. Every handler catches and ignores its own exceptions, so a failing step silently
' skips the rest of that block.
Imports System.Data.OleDb
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Public Class FRM_PayBill
    Dim rs As New ResizeControl
    Dim rs1 As New ShapedForm
    Dim commac As String
    Dim constr As New OleDb.OleDbConnection
    Dim cmd As New OleDb.OleDbCommand
    Dim da As New OleDb.OleDbDataAdapter
    Dim dr As OleDb.OleDbDataReader
    ''' <summary>
    ''' All reads go through con.fill, which returns a DataSet whose first table is bound directly.
    ''' All writes go through con.executequery.
    ''' </summary>
    Dim con As New DBConectivity
    Dim customerid As Integer
    ''' <summary>
    ''' These hold the bill last clicked in the grid. txtPayAmount_TextChanged recomputes from these
    ''' stored values, not from the text boxes, so successive edits do not pile up: with a credit of
    ''' 500, typing "1" and then "10" shows 499.00 and then 490.00.
    ''' </summary>
    Dim InvoiceNo As Integer
    Dim FinalAmount As Decimal
    Dim AdvanceAmount As Decimal
    Dim CreditAmount As Decimal
    Dim PayAmount As Decimal
    Dim Balance As Decimal
    Dim PayAmt As Decimal
    Private Sub FRM_PayBill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            FillArchitectName()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The inserted row at index 0 is a placeholder with no ARCHITECT_ID. Every "nothing chosen"
    ''' check in the form tests for SelectedIndex = 0.
    ''' </summary>
    Sub FillArchitectName()
        Try
            Dim ds As DataSet = con.fill("SELECT ARCHITECT_ID,ARCHITECT_NAME FROM TBL_ARCHITECT_MASTER WHERE ISVALID ='Y'")
            ddlarchitectname.DataSource = ds.Tables(0)
            ddlarchitectname.ValueMember = ds.Tables(0).Columns(0).ToString()
            ddlarchitectname.DisplayMember = ds.Tables(0).Columns(1).ToString()
            Dim dr As DataRow = ds.Tables(0).NewRow
            dr(1) = "- SELECT CONSULTANT ENG -"
            ' The placeholder is inserted into the already-bound table, and the combo shows it as
            ' its first item.
            ds.Tables(0).Rows.InsertAt(dr, 0)
            ddlarchitectname.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FillClientName()
        Try
            ' Clients are filtered by the consultant's ID. SUBJECT is fetched but not displayed;
            ' FillAddress queries it again.
            Dim ds As DataSet = con.fill("SELECT CLIENT_ID,CLIENT_NAME,SUBJECT FROM TBL_CLIENT_MASTER WHERE ARCHITECT_ID=" & ddlarchitectname.SelectedValue.ToString & " AND ISVALID ='Y'")
            ddlclientname.DataSource = ds.Tables(0)
            ddlclientname.ValueMember = ds.Tables(0).Columns(0).ToString()
            ddlclientname.DisplayMember = ds.Tables(0).Columns(1).ToString()
            Dim dr As DataRow = ds.Tables(0).NewRow
            dr(1) = "- SELECT CLIENT NAME -"
            ds.Tables(0).Rows.InsertAt(dr, 0)
            ddlclientname.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtcustomername_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlarchitectname.SelectedIndexChanged
        Try
            ' Choosing the placeholder consultant empties the grid and resets the pending total.
            If ddlarchitectname.SelectedIndex = 0 Then
                DataGridView1.DataSource = Nothing
                txttotalpending.Text = "0.00"
            End If
        Catch ex As Exception

        End Try
    End Sub
    Sub FillPendingInvoice()
        Try
            ' This query's column order (BILL_NO, FINAL_AMOUNT, ADVANCE, PENDING_AMOUNT) differs
            ' from RefressData's, which changes what CalculatePendingAmount's positional cells
            ' mean.
            Dim ds As DataSet = con.fill("SELECT BILL_NO,FINAL_AMOUNT,ADVANCE,PENDING_AMOUNT FROM TBL_BILL_HEADER WHERE CUSTOMER=" & customerid & "AND PENDING_AMOUNT >" & 0)
            DataGridView1.DataSource = ds.Tables(0)
            CalculatePendingAmount()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reads cells by position, so the result depends on which query bound the grid. With
    ''' RefressData's columns, cell 3 is FINAL_AMOUNT and cell 2 is ADVANCE. For bills (1000, 400)
    ''' and (500, 0), the total is 1500 - 400 = 1100.
    ''' </summary>
    Private Sub CalculatePendingAmount()
        Try

            Dim FinalValue As Decimal
            Dim AdvanceValue As Decimal
            For Each Row As DataGridViewRow In DataGridView1.Rows
                If Row.Cells(3).Value > 0 Then
                    FinalValue = FinalValue + Decimal.Parse(Row.Cells(3).Value)
                    AdvanceValue = AdvanceValue + Decimal.Parse(Row.Cells(2).Value)
                Else

                End If
            Next
            ' The Decimal is assigned without a format string, unlike the "0.00" used in
            ' CalculateCredit.
            txttotalpending.Text = FinalValue - AdvanceValue
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtcustomername_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlarchitectname.SelectedValueChanged
        Try
            If ddlarchitectname.Text = "" Or CDbl(ddlarchitectname.SelectedValue.ToString()) = 0 Or ddlarchitectname.Text = "- ENTER NAME -" Or ddlarchitectname.SelectedIndex = 0 Then
                customerid = ""
            Else
                ' customerid is the filter value used by FillPendingInvoice.
                customerid = ddlarchitectname.SelectedValue.ToString
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reads the first selected row rather than the clicked cell's row, using column names so
    ''' column order does not matter. Setting txtTotalAmount and txtAdvance fires CalculateCredit,
    ''' but the credit box ends up holding the value written afterwards: final 1000 and advance 400
    ''' give 600.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            If DataGridView1.Rows.Count > 0 Then
                If DataGridView1.SelectedRows.Count > 0 Then
                    txtinvoiceno.Text = DataGridView1.SelectedRows.Item(0).Cells("BILL_NO").Value
                    InvoiceNo = DataGridView1.SelectedRows.Item(0).Cells("BILL_NO").Value
                    txtTotalAmount.Text = DataGridView1.SelectedRows.Item(0).Cells("FINAL_AMOUNT").Value
                    FinalAmount = DataGridView1.SelectedRows.Item(0).Cells("FINAL_AMOUNT").Value
                    txtAdvance.Text = DataGridView1.SelectedRows.Item(0).Cells("ADVANCE").Value
                    AdvanceAmount = DataGridView1.SelectedRows.Item(0).Cells("ADVANCE").Value
                    txtCreditAmount.Text = FinalAmount - AdvanceAmount
                    CreditAmount = FinalAmount - AdvanceAmount
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtPayAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPayAmount.TextChanged
        Try
            ' Writing 0 back re-raises this handler once, so an emptied box is treated as a zero
            ' payment.
            If txtPayAmount.Text = "" Then
                txtPayAmount.Text = 0
            End If
        Catch ex As Exception
        End Try
        Try
            ' With a stored credit of 600 and a payment of 250, the credit box shows 350.00.
            Balance = CreditAmount - Decimal.Parse(txtPayAmount.Text.Trim)
            txtCreditAmount.Text = Balance.ToString("0.00")
        Catch ex As Exception

        End Try
        Try
            ' The advance becomes 400 + 250 = 650.00. This also fires CalculateCredit, which
            ' yields the same 1000 - 650 = 350.00.
            PayAmt = AdvanceAmount + Decimal.Parse(txtPayAmount.Text.Trim)
            txtAdvance.Text = PayAmt.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnRecieveAmt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecieveAmt.Click
        Try
            If ddlarchitectname.SelectedIndex = 0 Then
                MessageBox.Show("Please Consultant Enginer", "ERROR", MessageBoxButtons.OK)
                Return
            End If
            If ddlclientname.SelectedIndex = 0 Then
                MessageBox.Show("Please Select Client Name", "ERROR", MessageBoxButtons.OK)
                Return
            End If
            ' A negative remaining credit means the payment exceeds what is owed; paying 700 on
            ' 600 leaves -100 and is rejected. If the box cannot be read as a number, the
            ' comparison throws and nothing is saved.
            If txtCreditAmount.Text < 0 Then
                MessageBox.Show("Please Enter Valid Pay Amount", "OK", MessageBoxButtons.OK)
                Return
            End If
            Dim architectid As Integer = ddlarchitectname.SelectedValue.ToString
            Dim clientid As Integer = ddlclientname.SelectedValue.ToString
            ' The amounts are written with invariant culture, so the SQL literals always use '.'
            ' as the decimal separator. All three are read before anything is written.
            Dim advanceValue As String = CDec(txtAdvance.Text.Trim).ToString(System.Globalization.CultureInfo.InvariantCulture)
            Dim creditValue As String = CDec(txtCreditAmount.Text.Trim).ToString(System.Globalization.CultureInfo.InvariantCulture)
            Dim payValue As String = CDec(txtPayAmount.Text.Trim).ToString(System.Globalization.CultureInfo.InvariantCulture)
            ' ADVANCE is overwritten with the cumulative advance (old advance plus this payment).
            ' Once it reaches FINAL_AMOUNT, RefressData no longer lists the bill.
            con.executequery("UPDATE TBL_BILL_HEADER SET [ADVANCE]=" & advanceValue & " WHERE BILL_NO=" & InvoiceNo)
            ' DEBIT gets this payment and CREDIT gets the balance still owed. Both dates are
            ' stored as dd-MM-yyyy text. Single quotes in the description are doubled so it stays
            ' one SQL literal.
            con.executequery("INSERT INTO TBL_PAY_DETAIL (BILL_NO,ARCHITECT_ID,CLIENT_ID,PAY_DATE,DEBIT,CREDIT,TRANS_DATE,PAY_DESC,ISVALID) VALUES(" & InvoiceNo & "," & architectid & "," & clientid & ",'" & DateTimePicker1.Value.ToString("dd-MM-yyyy") & "'," & payValue & "," & creditValue & ",'" & DateTime.Now.ToString("dd-MM-yyyy") & "','" & txtpaydesc.Text.ToString().Replace("'", "''") & "','Y')")
            MessageBox.Show("Payment Recieved Successfully", "OK", MessageBoxButtons.OK)
            RefressData()
            Clearall()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' txtPayAmount is cleared first because its TextChanged handler writes "0" back and refills
    ''' the credit and advance boxes. The later Clear calls then blank those boxes again, leaving
    ''' the pay box showing 0.
    ''' </summary>
    Private Sub Clearall()
        Try
            txtinvoiceno.Clear()
            txtPayAmount.Clear()
            txtTotalAmount.Clear()
            txtAdvance.Clear()
            txtCreditAmount.Clear()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ddlclientname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlclientname.SelectedIndexChanged
        Try
            ' A user pick raises both this event and SelectionChangeCommitted, so the data is
            ' reloaded twice. Programmatic changes raise only this one. With the placeholder
            ' selected, the Integer conversion in RefressData throws and the grid is left as it
            ' was.
            RefressData()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub RefressData()
        Try
            Dim architectid As Integer = ddlarchitectname.SelectedValue.ToString
            Dim clientid As Integer = ddlclientname.SelectedValue.ToString
            ' Lists only valid bills where ADVANCE < FINAL_AMOUNT, i.e. bills that still owe
            ' something, for the chosen consultant and client.
            Dim ds As DataSet = con.fill("SELECT ID,BILL_NO,ADVANCE,FINAL_AMOUNT FROM TBL_BILL_HEADER WHERE ARCHITECT_ID =" & architectid & "AND CLIENT_ID =" & clientid & "AND ISVALID ='Y'AND ADVANCE < FINAL_AMOUNT")
            DataGridView1.DataSource = ds.Tables(0)
            FillAddress()
            CalculatePendingAmount()
            CalculateCredit()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FillAddress()
        Try
            Dim ds As DataSet = con.fill("SELECT SUBJECT FROM TBL_CLIENT_MASTER WHERE CLIENT_ID=" & ddlclientname.SelectedValue.ToString & " AND ISVALID='Y'")
            ' If the client has no valid row, Rows(0) throws and txtaddress keeps its previous
            ' text.
            txtaddress.Text = ds.Tables(0).Rows(0).Item("SUBJECT")
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ddlclientname_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlclientname.SelectionChangeCommitted
        Try
            RefressData()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtTotalAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalAmount.TextChanged
        Try
            CalculateCredit()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Works from the text boxes themselves, so "1000" and "650" give "350.00". If either box is
    ''' blank the conversion throws and the credit box is left unchanged.
    ''' </summary>
    Private Sub CalculateCredit()
        Try
            Dim Totalamt As Decimal
            Dim Advance As Decimal
            Dim Total As Decimal
            Totalamt = txtTotalAmount.Text.Trim
            Advance = txtAdvance.Text.Trim
            Total = Totalamt - Advance
            txtCreditAmount.Text = Total.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtAdvance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAdvance.TextChanged
        Try
            CalculateCredit()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtPayAmount_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPayAmount.KeyPress
        Try
            ' Accepts digits, backspace (code 8), and a single decimal separator, either '.' or
            ' ','. The separator is allowed only while the text has neither, so after "12.5" a ','
            ' is refused.
            e.Handled = Not ((Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8) Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ddlarchitectname_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlarchitectname.SelectionChangeCommitted
        Try
            ' A real consultant clears the grid, reloads the client list, resets it to the
            ' placeholder and enables it. The placeholder resets and disables the client list
            ' instead.
            If ddlarchitectname.SelectedIndex > 0 Then
                DataGridView1.DataSource = Nothing
                FillClientName()
                ddlclientname.SelectedIndex = 0
                ddlclientname.Enabled = True
            Else
                ddlclientname.SelectedIndex = 0
                ddlclientname.Enabled = False
                DataGridView1.DataSource = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnpaymentdetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpaymentdetails.Click
        Try
            ' The details form is shown through its default instance. This form is hidden rather
            ' than closed, so its selections survive until it is shown again.
            FRM_PayBillDetails.Show()
            Me.Hide()
        Catch ex As Exception

        End Try
    End Sub
End Class
