' Lets a user record payments to a consultant engineer and see how much of that engineer's billing
' is still unpaid. On load, the engineer drop-down is filled from TBL_ARCHITECT_MASTER, and a
' placeholder row is put at index 0. Committing a choice runs FillPendingInvoice, which totals the
' billed amount, loads that engineer's payment rows into the grid and calls CalculatePendingAmount
' to work out paid and pending figures. The receive button inserts a debit row into TBL_PAY_DETAIL
' and reloads the totals. The fields customerid and InvoiceNo carry the current engineer and bill
' between these handlers, and every handler swallows exceptions in an empty Catch.
Imports System.Data.OleDb
Public Class FRM_PayBill1
    Dim rs As New ResizeControl
    Dim rs1 As New ShapedForm
    Dim commac As String


    Dim constr As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim dr As OleDbDataReader
    Dim con As New DBConectivity
    ''' <summary>
    ''' Set by FillPendingInvoice (0 for the placeholder) and later used by btnpaymentdetails_Click
    ''' to choose whose statement is reported.
    ''' </summary>
    Dim customerid As Integer
    ''' <summary>
    ''' Bill number that btnRecieveAmt_Click writes into the new payment row; set by
    ''' CalculatePendingAmount and by clicking a grid row.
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


            ' Filling here leaves the placeholder selected, so the grid and totals stay empty
            ' until a real engineer is committed.
            FillArchitectName()



        Catch ex As Exception

        End Try
    End Sub
    Sub FillArchitectName()
        Try
            Dim ds As DataSet = con.fill("SELECT ARCHITECT_ID,ARCHITECT_NAME FROM TBL_ARCHITECT_MASTER WHERE ISVALID ='Y'")
            ddlarchitectname.DataSource = ds.Tables(0)
            ddlarchitectname.ValueMember = ds.Tables(0).Columns(0).ToString
            ddlarchitectname.DisplayMember = ds.Tables(0).Columns(1).ToString
            ' The placeholder row is added after binding and has only its name set, so its
            ' ARCHITECT_ID stays DBNull. Handlers treat SelectedIndex 0 as "nothing chosen".
            Dim newrow1 As DataRow = ds.Tables(0).NewRow
            newrow1(1) = "- SELECT CONSULTANT ENG -"
            ds.Tables(0).Rows.InsertAt(newrow1, 0)
            ddlarchitectname.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtcustomername_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If ddlarchitectname.SelectedIndex = 0 Then
                DataGridView1.DataSource = Nothing

                txttotalpending.Text = "0.00"
            End If

        Catch ex As Exception

        End Try
    End Sub
    Sub FillPendingInvoice()
        Try
            ' The placeholder resets all totals and clears customerid, so a later statement
            ' request uses id 0.
            If ddlarchitectname.SelectedIndex = 0 Then
                customerid = 0
                DataGridView1.DataSource = Nothing
                totalpending.Text = ""
                totalpaid.Text = ""
                txttotalpending.Text = "0.00"
                Exit Sub
            End If
            ' SelectedValue is turned into a string and then implicitly converted into the Integer
            ' field.
            customerid = ddlarchitectname.SelectedValue.ToString
            Dim ds As DataSet = con.fill("SELECT SUM(FINAL_AMOUNT) AS FINAL_AMOUNT  FROM TBL_BILL_HEADER WHERE ARCHITECT_ID=" & customerid)
            ' SUM gives DBNull when the engineer has no bills, so the billed total shows "0"
            ' instead of failing.
            totalpending.Text = If(IsDBNull(ds.Tables(0).Rows(0).Item(0)), "0", ds.Tables(0).Rows(0).Item(0).ToString)


            ' DEBIT is the third column here, and CalculatePendingAmount reads it by index 2, so
            ' the column order matters.
            Dim ds1 As DataSet = con.fill("SELECT BILL_NO,PAY_DATE,DEBIT FROM TBL_PAY_DETAIL WHERE ARCHITECT_ID=" & customerid)
            DataGridView1.DataSource = ds1.Tables(0)
            CalculatePendingAmount()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub CalculatePendingAmount()

        Try
            Dim ITR As DataGridViewRow

            Dim total As Decimal
            Dim TotaPending As Decimal
            InvoiceNo = 0
            ' Only rows with a positive DEBIT are added up. InvoiceNo ends as the BILL_NO of the
            ' last such row, for example rows (7,…,1000) then (9,…,1500) give total 2500 and
            ' InvoiceNo 9.
            For Each ITR In DataGridView1.Rows
                If ITR.Cells(2).Value > 0 Then
                    total = total + Decimal.Parse(ITR.Cells(2).Value)
                    InvoiceNo = Decimal.Parse(ITR.Cells(0).Value)
                Else

                End If

            Next
            totalpaid.Text = total.ToString("0.00")
            ' The label text is implicitly converted to a number before subtracting. For example,
            ' a billed "5000" minus 2500 paid shows "2500" without the fixed two decimals used for
            ' totalpaid.
            txttotalpending.Text = totalpending.Text - total

        Catch ex As Exception

        End Try
    End Sub


    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtcustomername_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If (ddlarchitectname.Text = "") Or (ddlarchitectname.SelectedValue.ToString() = 0) Or (ddlarchitectname.Text = "- ENTER NAME -") Or (ddlarchitectname.SelectedIndex = 0) Then
                customerid = ("")

            Else
                customerid = ddlarchitectname.SelectedValue.ToString

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try

            If DataGridView1.Rows.Count > 0 Then
                If DataGridView1.SelectedRows.Count > 0 Then

                    ' InvoiceNo is assigned before the other cells are read, so it changes even if
                    ' a later column is missing and the Catch ends the handler.
                    InvoiceNo = DataGridView1.SelectedRows(0).Cells("BILL_NO").Value
                    FinalAmount = DataGridView1.SelectedRows(0).Cells("FINAL_AMOUNT").Value
                    CreditAmount = DataGridView1.SelectedRows(0).Cells("PENDING_AMOUNT").Value

                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtPayAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPayAmount.TextChanged
        Try
            If txtPayAmount.Text = "" Then
                ' An emptied box turns back into "0", which raises TextChanged once more with a
                ' non-empty value. Clearall therefore leaves "0" behind, which the receive check
                ' rejects until a new amount is typed.
                txtPayAmount.Text = 0
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRecieveAmt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecieveAmt.Click
        Try
            If ddlarchitectname.SelectedIndex = 0 Then
                MessageBox.Show("Please Select Consultant Enginer", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If
            ' This blocks only the exact texts "" and "0", so an entry like "0.00" still goes
            ' through.
            If txtPayAmount.Text = "" Or txtPayAmount.Text = "0" Then
                MessageBox.Show("Please Enter Amount To Pay", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If
            Dim architectid As Integer = ddlarchitectname.SelectedValue.ToString
            ' Parsing uses the current culture, and a value that will not parse ends the handler
            ' through the Catch before any insert.
            Dim debitAmount As Decimal = Decimal.Parse(txtPayAmount.Text.Trim)

            ' The new row is a debit only: CLIENT_ID and CREDIT are 0, and both dates are stored
            ' as dd-MM-yyyy text. The amount is written with invariant formatting so the SQL
            ' always gets a '.' decimal point. Single quotes in the description are doubled so
            ' they stay inside the string literal.
            con.executequery("INSERT INTO TBL_PAY_DETAIL (BILL_NO,ARCHITECT_ID,CLIENT_ID,PAY_DATE,DEBIT,CREDIT,TRANS_DATE,PAY_DESC,ISVALID) VALUES(" & InvoiceNo & "," & architectid & "," & 0 & ",'" & DateTimePicker1.Value.ToString("dd-MM-yyyy") & "'," & debitAmount.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & 0 & ",'" & Date.Now.ToString("dd-MM-yyyy") & "','" & txtpaydesc.Text.ToString.Replace("'", "''") & "','Y')")
            MessageBox.Show("Payment Recieved Successfully", "OK", MessageBoxButtons.OK)
            ' Reloading before Clearall shows the new payment in the grid and totals at once.
            FillPendingInvoice()
            Clearall()
        Catch ex As Exception

        End Try
    End Sub

    Sub Clearall()
        Try
            txtPayAmount.Clear()
            txtpaydesc.Clear()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ddlclientname_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            RefressData()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RefressData()
        Try
            Dim archid As Integer = ddlarchitectname.SelectedValue.ToString
            Dim ds As DataSet = con.fill("SELECT ID,BILL_NO,ADVANCE,FINAL_AMOUNT FROM TBL_BILL_HEADER WHERE ARCHITECT_ID =" & archid & "AND ISVALID ='Y'AND ADVANCE < FINAL_AMOUNT")
            DataGridView1.DataSource = ds.Tables(0)
            CalculatePendingAmount()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtTotalAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

        Catch ex As Exception

        End Try
    End Sub


    Private Sub txtPayAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPayAmount.KeyPress
        Try

            ' Accepts digits, backspace (code 8) and one decimal separator, either '.' or ','. A
            ' second separator is refused once either one is present; for example, typing ","
            ' after "12." is blocked.
            e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ddlarchitectname_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If ddlarchitectname.SelectedIndex > 0 Then
                DataGridView1.Rows.Clear()
            Else
                DataGridView1.Rows.Clear()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnpaymentdetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpaymentdetails.Click
        Try
            ' Uses customerid from the last FillPendingInvoice, so the statement follows the last
            ' committed engineer, not just the current text in the drop-down.
            Dim ds As DataSet = con.fill("SELECT PD.*,AM.* FROM TBL_PAY_DETAIL PD,TBL_ARCHITECT_MASTER AM  WHERE AM.ARCHITECT_ID =PD.ARCHITECT_ID AND PD.ARCHITECT_ID = AM.ARCHITECT_ID AND PD.ARCHITECT_ID = " & customerid)
            Dim objf As New ShowReport(ds, "ShowStatement")
            objf.Show()
            ' The form is hidden rather than closed, so it keeps its state while the report is
            ' shown.
            Me.Hide()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This is the handler wired to the drop-down, so each committed selection reloads totals and
    ''' payment rows.
    ''' </summary>
    Private Sub ddlarchitectname_SelectionChangeCommitted_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlarchitectname.SelectionChangeCommitted
        Try
            FillPendingInvoice()
        Catch ex As Exception

        End Try
    End Sub

End Class
