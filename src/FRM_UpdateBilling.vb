' Reopens an existing bill by number, shows its header and line items for editing, and writes the
' changes back to the bill tables. Show loads the customer list, the header and the detail rows. A
' chain of TextChanged handlers keeps the figures current: size, rate and quantity give the line
' amount, the grid sums to the total, GST rates give tax amounts, and design charges and advance
' give the final and pending amounts. Each grid row carries a FLAG cell that decides how it is
' saved: "N" rows are inserted, "U" rows are updated by ID, and loaded "A" rows are left alone.
' The fields rowindex, updateid, customerid and InvoiceNo are set by earlier events and read by
' later handlers, and most handlers swallow exceptions silently.
Imports System.Windows
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Globalization
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class FRM_UpdateBilling
    Dim rs As New ResizeControl  ' ADD Form resize control
    Dim rs1 As New ShapedForm  ' ADD Form resize control
    Dim commac As String  ' STORE USER SELECT RESIZE OR NOT
    ''' <summary>
    ''' Shared connection used by the direct ADO.NET routines; each routine opens it only when it is
    ''' not already open, and only some of them close it again.
    ''' </summary>
    Dim constr As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim dr As OleDbDataReader
    ''' <summary>
    ''' Scratch value shared by calculatefinalamt and the pending-amount handlers, so it holds
    ''' whichever figure was computed last.
    ''' </summary>
    Dim finalamt As Decimal
    Dim user As String
    ''' <summary>
    ''' Most SQL in the form goes through this helper's fill and executequery calls rather than
    ''' through constr.
    ''' </summary>
    Dim con As New DBConectivity
    ''' <summary>
    ''' Database ID of the detail row last left-clicked; the context-menu delete marks that ID as
    ''' invalid.
    ''' </summary>
    Dim updateid As Integer
    ''' <summary>
    ''' Grid position of the row being edited or deleted. CellClick sets it from the NO cell minus
    ''' one, and the right-click handler sets it from the clicked row index.
    ''' </summary>
    Dim rowindex As Integer
    Dim GSTNO As String
    ''' <summary>
    ''' Comes from the constructor and is written as KEEPER into each payment row.
    ''' </summary>
    Dim keeperid As Integer
    ''' <summary>
    ''' ID of the chosen customer. It is set when the customer combo's selection changes, including
    ''' when FillHeaderData assigns SelectedValue, and it is read by the header update, the payment
    ''' insert and the GST number lookup.
    ''' </summary>
    Dim customerid As Integer
    ''' <summary>
    ''' Bill number captured by Show for the header and detail queries; the save path reads
    ''' txtbillno instead, so both must name the same bill.
    ''' </summary>
    Dim InvoiceNo As Integer
    


    ''' <summary>
    ''' Turns user text into a culture-independent SQL numeric literal. It parses with thousands
    ''' separators allowed and always prints with a dot, so " 1,250.50 " becomes "1250.50". Empty or
    ''' non-numeric text throws FormatException, and because each caller builds its whole statement
    ''' in one expression, that statement is never sent.
    ''' </summary>
    Private Function SqlNumber(ByVal text As String) As String
        Return Decimal.Parse(text.Trim, NumberStyles.Number, CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' On load, suggests a bill number and fills the print-type list; any failure leaves the
    ''' controls as designed.
    ''' </summary>
    Private Sub Billing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            FillInvoiceNo()
            fillprinttype()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows one more than the highest stored bill number. VB's + converts the string "41" to a
    ''' number, so the box gets 42. An empty table gives NULL, its empty string cannot be converted,
    ''' and the Catch sets 1. The result is a number no bill has yet, so Show finds no header for it
    ''' until the user types an existing number.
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
    ''' Binds the active print types, then inserts a placeholder row with no ID at position 0. Index
    ''' 0 is the "nothing chosen" state that btnadd rejects and ClearAll restores.
    ''' </summary>
    Private Sub fillprinttype()
        Try
            Dim ds As DataSet
            ds = con.fill("SELECT PRINT_TYPE_ID,PRINT_TYPE FROM TBL_PRINT_TYPE_MASTER WHERE ISVALID='Y'")
            comboprinttype.DataSource = ds.Tables(0)
            comboprinttype.ValueMember = ds.Tables(0).Columns(0).ToString
            comboprinttype.DisplayMember = ds.Tables(0).Columns(1).ToString
            Dim row As DataRow
            row = ds.Tables(0).NewRow
            row(1) = "- SELECT PRINT TYPE -"
            ' Inserting into the bound table after binding makes the placeholder appear as the
            ' combo's first item.
            ds.Tables(0).Rows.InsertAt(row, 0)
            comboprinttype.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same binding pattern for customers. Index 0 is the "- ENTER NAME -" placeholder with a null
    ''' ID, which the selection handler treats as no customer.
    ''' </summary>
    Private Sub fillclientname()
        Try
            Dim ds As DataSet
            ds = con.fill("SELECT CUSTOMER_ID,CUSTOMER_NAME FROM TBL_CUSTOMER_MASTER")
            txtcustomername.DataSource = ds.Tables(0)
            txtcustomername.ValueMember = ds.Tables(0).Columns(0).ToString
            txtcustomername.DisplayMember = ds.Tables(0).Columns(1).ToString
            Dim row As DataRow
            row = ds.Tables(0).NewRow
            row(1) = "- ENTER NAME -"
            ds.Tables(0).Rows.InsertAt(row, 0)
            txtcustomername.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Line amount is height × width × rate × quantity, so 3 × 2 × 15 × 4 gives "360.00".
    ''' Decimal.Parse here uses the current culture. A blank or non-numeric input throws and leaves
    ''' txtamount at its previous value.
    ''' </summary>
    Private Sub calculateamount()
        Try
            Dim amount As Decimal = 0
            amount = Decimal.Parse(txtsizeheight.Text.Trim) * Decimal.Parse(txtsizewidth.Text.Trim) * Decimal.Parse(txtprintrate.Text.Trim) * Decimal.Parse(txtprintqty.Text.Trim)
            txtamount.Text = amount.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Height feeds both the amount and the square footage, so both are recomputed.
    ''' </summary>
    Private Sub txtsizeheight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsizeheight.TextChanged
        Try
            calculateamount()
            calculatesqft()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Square footage uses only the two sizes: 3 × 2 gives "6.00". Rate and quantity do not affect
    ''' it.
    ''' </summary>
    Private Sub calculatesqft()
        Try
            Dim sqft As Decimal = 0
            sqft = Decimal.Parse(txtsizeheight.Text.Trim) * Decimal.Parse(txtsizewidth.Text.Trim)
            txtworksqft.Text = sqft.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rate affects the amount only.
    ''' </summary>
    Private Sub txtprintrate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprintrate.TextChanged
        Try
            calculateamount()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Width feeds both the amount and the square footage.
    ''' </summary>
    Private Sub txtsizewidth_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsizewidth.TextChanged
        Try
            calculateamount()
            calculatesqft()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Quantity affects the amount only.
    ''' </summary>
    Private Sub txtprintqty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprintqty.TextChanged
        Try
            calculateamount()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adds or updates one grid line, chosen by the btnadd caption. Nothing is written to the
    ''' database here; the FLAG set on the row decides what the Update Invoice button later does
    ''' with it.
    ''' </summary>
    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click
        Try
            ' Parsing height, width and rate first means a blank or non-numeric value gets the
            ' size/rate message before the other checks run; quantity is not checked here.
            Dim sizeh As Decimal = Decimal.Parse(txtsizeheight.Text.ToString)
            Dim sizew As Decimal = Decimal.Parse(txtsizewidth.Text.ToString)
            Dim rate As Decimal = Decimal.Parse(txtprintrate.Text.ToString)

        Catch ex As Exception
            MessageBox.Show("Check Print Size / Rate", "ERROR", MessageBoxButtons.OK)
            Exit Sub
        End Try
        Try
            If comboprinttype.SelectedIndex = 0 Then
                MessageBox.Show("Select Print Type", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If
            If txtdescription.Text = "" Then
                MessageBox.Show("Enter Print Description", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If
            If txtsizeheight.Text = "" Then
                MessageBox.Show("Enter Print Size", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If
            If txtsizewidth.Text = "" Then
                MessageBox.Show("Enter Print Size", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If
            If txtprintrate.Text = "" Then
                MessageBox.Show("Enter Print Rate", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If
            ' The captions are compared exactly: "ADD" appends a new row flagged N, and "UPDATE"
            ' rewrites the row at rowindex and flags it U.
            If btnadd.Text = "ADD" Then

                insertbilldetail()
                calculatetotalamount()
                ClearAll()
                comboprinttype.Focus()
            ElseIf btnadd.Text = "UPDATE" Then
                ' Rewrites the row chosen by CellClick in place; rowindex must still point at that
                ' row.
                DataGridView1.Rows(rowindex).Cells("PRINT_TYPE").Value = comboprinttype.Text.ToString
                DataGridView1.Rows(rowindex).Cells("DESCRIPTION").Value = txtdescription.Text.ToString
                DataGridView1.Rows(rowindex).Cells("SIZE_H").Value = txtsizeheight.Text.Trim
                DataGridView1.Rows(rowindex).Cells("SIZE_W").Value = txtsizewidth.Text.Trim
                DataGridView1.Rows(rowindex).Cells("Amount").Value = txtamount.Text.Trim
                DataGridView1.Rows(rowindex).Cells("SQFT").Value = txtworksqft.Text.Trim
                DataGridView1.Rows(rowindex).Cells("RATE").Value = txtprintrate.Text.Trim
                DataGridView1.Rows(rowindex).Cells("QUANTITY").Value = txtprintqty.Text.Trim
                DataGridView1.Rows(rowindex).Cells("AMOUNT").Value = txtamount.Text.Trim
                DataGridView1.Rows(rowindex).Cells("PRINT_TYPE_ID").Value = comboprinttype.SelectedValue.ToString
                ' A "U" flag makes InsertIntoBillDetail issue an UPDATE keyed by the row's hidden
                ' ID cell.
                DataGridView1.Rows(rowindex).Cells("FLAG").Value = "U"
                MessageBox.Show("Record Update Successfully", "Success", MessageBoxButtons.OK)
                btnadd.Text = "ADD"

                ' The total is recomputed first because the three tax routines read
                ' txttotalamount.
                calculatetotalamount()
                CalculateCGST()
                CalculateSGST()
                CalculateIGST()
                ClearAll()
                comboprinttype.Focus()

            End If
            ' Runs for either branch and recomputes the final amount as tempfinalamt plus design
            ' charges.
            calculatefinalamt()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Resets only the line-entry inputs; quantity defaults to 1 and the header fields are kept.
    ''' </summary>
    Private Sub ClearAll()
        Try
            ' Index 0 is the placeholder row inserted by fillprinttype.
            comboprinttype.SelectedIndex = 0
            txtdescription.Text = ""
            txtsizeheight.Text = ""
            txtsizewidth.Text = ""
            txtprintrate.Text = ""
            txtprintqty.Text = 1
            txtamount.Text = ""
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sums the AMOUNT column (index 8) from the top, but stops at the first row whose amount is
    ''' not above zero. For amounts 360, 0, 100 the total is 360. It writes the sum to the total,
    ''' final and baseline boxes.
    ''' </summary>
    Private Sub calculatetotalamount()
        Try
            Dim tamt As Decimal
            ' Setting "0" first means the later write always changes the text, so the
            ' txttotalamount handler runs even when the sum is the same as before.
            txttotalamount.Text = "0"
            For Each ROW As DataGridViewRow In DataGridView1.Rows
                ' The late-bound > comparison converts the cell's string value to a number.
                If ROW.Cells(8).Value > 0 Then
                    tamt = tamt + Decimal.Parse(ROW.Cells(8).Value)
                Else
                    Exit For
                End If

            Next
            txttotalamount.Text = tamt.ToString("0.00")
            txtfinalamount.Text = tamt.ToString("0.00")
            tempfinalamt.Text = tamt.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Appends the entered line to the grid. The column order defined here is the contract that
    ''' calculatetotalamount (index 8) and InsertIntoBillDetail (indexes 2 to 11) rely on;
    ''' redefining it on every call has the same effect each time.
    ''' </summary>
    Private Sub insertbilldetail()
        Try
            Me.DataGridView1.ColumnCount = 12
            Me.DataGridView1.Columns(0).Name = "NO"
            Me.DataGridView1.Columns(1).Name = "PRINT_TYPE"
            Me.DataGridView1.Columns(2).Name = "DESCRIPTION"
            Me.DataGridView1.Columns(3).Name = "SIZE_H"
            Me.DataGridView1.Columns(4).Name = "SIZE_W"
            Me.DataGridView1.Columns(5).Name = "SQFT"
            Me.DataGridView1.Columns(6).Name = "RATE"
            Me.DataGridView1.Columns(7).Name = "QUANTITY"
            Me.DataGridView1.Columns(8).Name = "AMOUNT"
            Me.DataGridView1.Columns(9).Name = "PRINT_TYPE_ID"
            Me.DataGridView1.Columns(10).Name = "FLAG"
            Me.DataGridView1.Columns(11).Name = "ID"

            Dim Count As Integer
            Dim typeid As Integer
            Dim arrsongdetail() As String
            Count = Me.DataGridView1.Rows.Count
            ' CInt fails on the placeholder's empty value, which would end the method before a row
            ' is added; btnadd rejects index 0 first.
            typeid = CInt(comboprinttype.SelectedValue.ToString)
            ' NO is the row count at the moment of adding, and CellClick takes NO − 1 as the row
            ' position, so the two must stay in step. FLAG "N" marks the row for insertion, and ID
            ' 0 is a placeholder until the row is saved.
            arrsongdetail = New String() {Count, comboprinttype.Text.ToString, txtdescription.Text.ToString, txtsizeheight.Text.Trim, txtsizewidth.Text.ToString, txtworksqft.Text.Trim, txtprintrate.Text.Trim, txtprintqty.Text.Trim, txtamount.Text.Trim, comboprinttype.SelectedValue.ToString, "N", 0}
            Me.DataGridView1.Rows.Add(arrsongdetail)
            ' Print type ID, FLAG and ID stay in the grid for saving but are hidden from the user.
            Me.DataGridView1.Columns(9).Visible = False
            Me.DataGridView1.Columns(10).Visible = False
            Me.DataGridView1.Columns(11).Visible = False
            comboprinttype.Focus()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reads the current bill's detail rows into a local table over the shared connection, closing
    ''' the connection afterwards; the grid is not touched.
    ''' </summary>
    Private Sub RefressData()
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim adp As New OleDbDataAdapter("SELECT PRINT_TYPE,DESCRIPTION,SIZE_H,SIZE_V,WORK_SQFT,PRINT_RATE,QUANTITY,AMOUNT,ID FROM `TBL_BILL_DETAIL` WHERE BILL_NO = " & SqlNumber(txtbillno.Text) & "", constr)
            Dim dt As New DataTable
            adp.Fill(dt)
            constr.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reads the largest detail ID, keeping 0 when the table is empty (the value comes back as
    ''' DBNull). The reader is closed, but the connection is left open.
    ''' </summary>
    Private Sub maxdilldetailid()
        Try
            Dim newdrs As OleDbDataReader
            Dim maxid As Integer
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim sql As String
            sql = "select max(ID) from TBL_BILL_DETAIL"
            cmd = New OleDbCommand(sql, constr)
            newdrs = cmd.ExecuteReader()
            While (newdrs.Read)
                If (newdrs.GetValue(0) Is DBNull.Value) Then
                Else
                    maxid = newdrs.Item(0)
                End If
            End While
            newdrs.Close()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Saves the edited bill. This handler is bound to btnUpdateInvoice, and it runs the checks,
    ''' three writes, the clear-down and the optional print in that order.
    ''' </summary>
    Private Sub btnsaveprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateInvoice.Click
        Try
            ' Both figures must already be numbers. A blank or non-numeric value throws, and the
            ' outer Catch ends the handler without a message, before the blank checks further down
            ' are reached.
            If Decimal.Parse(txtadvance.Text.Trim) > Decimal.Parse(txtfinalamount.Text.Trim) Then
                MessageBox.Show("Amount Must Not Be Greater Than Total", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If
            If txtcustomername.Text = "" Then
                MessageBox.Show("Enter Customer Name", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If
            If txtcustomername.Text = "" Then
                MessageBox.Show("Enter Customer Name", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If
            If txtcustomername.Text = "" Then
                MessageBox.Show("Enter Customer Name", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If
            If txtcustomername.Text = "" Then
                MessageBox.Show("Enter Customer Name", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If
            If txtcustomername.Text = "" Then
                MessageBox.Show("Enter Customer Name", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If
            If txtdesigncharges.Text = "" Then
                MessageBox.Show("Check Design Charges", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If
            If txtadvance.Text = "" Then
                MessageBox.Show("Check Advance Amount", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If

            ' Header, detail and payment are written in that order. Each helper catches its own
            ' errors, so a failed write does not stop the next one, and the success message still
            ' appears.
            Try
                Dim result As DialogResult
                result = MessageBox.Show("Do You Want To Generate Bill", "Title", MessageBoxButtons.YesNo)
                If (result = DialogResult.Yes) Then
                    InsertIntoBillHeader()
                    InsertIntoBillDetail()
                    insertinotpaydetail()
                    MessageBox.Show("Record Insert Successfully", "Success", MessageBoxButtons.OK)
                End If
                ' The form is cleared whether or not the user chose to save. txtbillno is not
                ' cleared, so the print query below still targets this bill.
                ClearHAll()
                ClearAll()
                Dim result1 As DialogResult
                result1 = MessageBox.Show("Do You Want Print Bill", "Title", MessageBoxButtons.YesNo)
                If (result1 = DialogResult.Yes) Then
                    Dim ds As DataSet
                    ' The print query joins detail, header, shop, print type and customer rows for
                    ' this bill and keeps only ISVALID='Y' lines, so lines removed with the
                    ' context menu are not printed.
                    ds = con.fill("SELECT BD.*,BH.*,SD.*,PTM.PRINT_TYPE AS PRINT,CM.* FROM  TBL_BILL_DETAIL BD, TBL_BILL_HEADER BH, TBL_SHOP_DETAILS SD, TBL_PRINT_TYPE_MASTER PTM , TBL_CUSTOMER_MASTER CM WHERE BD.INVOICE_NO=BH.BILL_NO AND BD.PRINT_TYPE=PTM.PRINT_TYPE_ID AND BH.CUSTOMER=CM.CUSTOMER_ID AND BD.INVOICE_NO=" & SqlNumber(txtbillno.Text) & " AND BD.ISVALID='Y'")
                    ' The GST checkbox chooses between the GST and the plain invoice layout.
                    If CheckBox1.Checked = True Then
                        Dim rpt As New ShowReport(ds, "GSTInvoicePrint")
                        rpt.Show()
                    End If
                    If CheckBox1.Checked = False Then
                        Dim rpt As New ShowReport(ds, "InvoicePrint")
                        rpt.Show()
                    End If
                    Me.Refresh()
                End If
                ' Replaces the bill number with the next unused one after saving or printing.
                FillInvoiceNo()

            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Rewrites the existing header row keyed by txtbillno. With GST on, the rates from the *number
    ''' boxes go into the *_NUM columns and the computed tax amounts go into the *_AMT columns. With
    ''' GST off, all six columns are set to 0, which FillHeaderData later reads as a non-GST bill.
    ''' </summary>
    Private Sub InsertIntoBillHeader()

        Dim vatamount, vatno As String
        Dim vatnamount As Decimal


        Try
            If CheckBox1.Checked = True Then
                ' The bill date is stored as dd-MM-yyyy text. Quotes in the amount-in-words label
                ' are doubled so they stay inside the SQL string literal.
                con.executequery("UPDATE TBL_BILL_HEADER SET[CUSTOMER]=" & customerid & ",[BILL_DATE]='" & DateTimePicker1.Value.ToString("dd-MM-yyyy") & "',[TOTAL_AMOUNT]=" & SqlNumber(txttotalamount.Text) & ",[CGST_NUM]=" & SqlNumber(txtcgstnumber.Text) & ",[CGST_AMT]=" & SqlNumber(txtcgstpercent.Text) & ",[SGST_NUM]=" & SqlNumber(txtsgstnumber.Text) & ",[SGST_AMT]=" & SqlNumber(txtsgstpercent.Text) & ",[IGST_NUM]=" & SqlNumber(txtigstnumber.Text) & ",[IGST_AMT]=" & SqlNumber(txtigstpercent.Text) & ",[DESIGN_CHARGE]=" & SqlNumber(txtdesigncharges.Text) & ",[FINAL_AMOUNT]=" & SqlNumber(txtfinalamount.Text) & ",[ADVANCE]=" & SqlNumber(txtadvance.Text) & ",[PENDING_AMOUNT]=" & SqlNumber(txtpendingamount.Text) & ",[AMTINWORD]='" & lblamtinword.Text.ToString.Replace("'", "''") & "' WHERE BILL_NO=" & SqlNumber(txtbillno.Text))
            End If
            If CheckBox1.Checked = False Then

                vatamount = ""
                vatno = "-"
                vatnamount = 0.0
                con.executequery("UPDATE TBL_BILL_HEADER SET[CUSTOMER]=" & customerid & ",[BILL_DATE]='" & DateTimePicker1.Value.ToString("dd-MM-yyyy") & "',[TOTAL_AMOUNT]=" & SqlNumber(txttotalamount.Text) & ",[CGST_NUM]=" & 0 & ",[CGST_AMT]=" & 0 & ",[SGST_NUM]=" & 0 & ",[SGST_AMT]=" & 0 & ",[IGST_NUM]=" & 0 & ",[IGST_AMT]=" & 0 & ",[DESIGN_CHARGE]=" & SqlNumber(txtdesigncharges.Text) & ",[FINAL_AMOUNT]=" & SqlNumber(txtfinalamount.Text) & ",[ADVANCE]=" & SqlNumber(txtadvance.Text) & ",[PENDING_AMOUNT]=" & SqlNumber(txtpendingamount.Text) & ",[AMTINWORD]='" & lblamtinword.Text.ToString.Replace("'", "''") & "' WHERE BILL_NO=" & SqlNumber(txtbillno.Text))
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Saves grid lines by FLAG: "N" rows are inserted as valid lines of this bill, "U" rows are
    ''' updated by their ID, and "A" rows loaded unchanged are skipped.
    ''' </summary>
    Private Sub InsertIntoBillDetail()
        Dim Count As Integer
        Try
            For Each ROW As DataGridViewRow In DataGridView1.Rows
                If ROW.Cells(10).Value.ToString.Trim.CompareTo("N") = 0 Then

                    ' Count moves in step with the For Each, so Rows(Count) is the same row as
                    ' ROW.
                    con.executequery("INSERT INTO TBL_BILL_DETAIL(INVOICE_NO,PRINT_TYPE,DESCRIPTION,SIZE_H,SIZE_W,SQFT,RATE,QUANTITY,AMOUNT,ISVALID) VALUES (" & SqlNumber(txtbillno.Text) & "," & SqlNumber(DataGridView1.Rows(Count).Cells(9).Value.ToString) & ",'" & DataGridView1.Rows(Count).Cells(2).Value.ToString.Replace("'", "''") & "'," & SqlNumber(DataGridView1.Rows(Count).Cells(3).Value.ToString) & "," & SqlNumber(DataGridView1.Rows(Count).Cells(4).Value.ToString) & "," & SqlNumber(DataGridView1.Rows(Count).Cells(5).Value.ToString) & "," & SqlNumber(DataGridView1.Rows(Count).Cells(6).Value.ToString) & "," & SqlNumber(DataGridView1.Rows(Count).Cells(7).Value.ToString) & "," & SqlNumber(DataGridView1.Rows(Count).Cells(8).Value.ToString) & ",'Y')")

                ElseIf ROW.Cells(10).Value.ToString.Trim.CompareTo("U") = 0 Then
                    ' Only the line's values are rewritten; the invoice number and ISVALID of the
                    ' row keep their stored values.
                    con.executequery("UPDATE TBL_BILL_DETAIL SET [PRINT_TYPE]=" & SqlNumber(DataGridView1.Rows(Count).Cells(9).Value.ToString) & ",[DESCRIPTION]='" & DataGridView1.Rows(Count).Cells(2).Value.ToString.Replace("'", "''") & "',[SIZE_H]=" & SqlNumber(DataGridView1.Rows(Count).Cells(3).Value.ToString) & ",[SIZE_W]=" & SqlNumber(DataGridView1.Rows(Count).Cells(4).Value.ToString) & ",[SQFT]=" & SqlNumber(DataGridView1.Rows(Count).Cells(5).Value.ToString) & ",[RATE]=" & SqlNumber(DataGridView1.Rows(Count).Cells(6).Value.ToString) & ",[QUANTITY]=" & SqlNumber(DataGridView1.Rows(Count).Cells(7).Value.ToString) & ",[AMOUNT]=" & SqlNumber(DataGridView1.Rows(Count).Cells(8).Value.ToString) & " WHERE ID=" & SqlNumber(DataGridView1.Rows(Count).Cells(11).Value.ToString))
                End If
                Count = Count + 1
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adds a new payment row on every save: the advance goes to DEBIT and the pending amount to
    ''' CREDIT. The pay date comes from the picker and the transaction date is today, both as
    ''' dd-MM-yyyy text.
    ''' </summary>
    Private Sub insertinotpaydetail()
        Try
            con.executequery("INSERT INTO TBL_PAY_DETAIL (BILL_NO,CUSTOMER_NAME,KEEPER,PAY_DATE,DEBIT,CREDIT,TRANS_DATE,ISVALID) VALUES(" & SqlNumber(txtbillno.Text) & "," & customerid & "," & keeperid & ",'" & DateTimePicker1.Value.ToString("dd-MM-yyyy") & "'," & SqlNumber(txtadvance.Text) & "," & SqlNumber(txtpendingamount.Text) & ",'" & Date.Now.ToString("dd-MM-yyyy") & "','Y')")
        Catch ex As Exception

        End Try

    End Sub
    Private Sub paydetailid()
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim newdrs As OleDbDataReader
            Dim maxid As Integer
            Dim sql As String
            sql = "select max(ID) from TBL_PAY_DETAIL"
            cmd = New OleDbCommand(sql, constr)
            newdrs = cmd.ExecuteReader()
            newdrs.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Clears the header-level inputs and every grid line. The bill number and the GST rate and
    ''' amount boxes keep their values.
    ''' </summary>
    Private Sub ClearHAll()
        Try
            txtcustomername.Text = ""
            DateTimePicker1.Value = Now.Date
            DataGridView1.Rows.Clear()
            txttotalamount.Text = ""
            txtvatnamount.Text = ""
            tempfinalamt.Text = ""
            txtdesigncharges.Text = ""
            txtfinalamount.Text = ""
            txtadvance.Text = ""
            txtpendingamount.Text = ""

        Catch ex As Exception

        End Try
    End Sub
    Private Sub insertbillheader()
    End Sub
    Private Sub getmaxbillid()
        Try
            Dim newdrs As OleDbDataReader
            Dim maxid As Integer
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            cmd.Connection = constr
            Dim sql As String
            sql = "select max(ID) from TBL_BILL_HEADER"
            cmd = New OleDbCommand(sql, constr)
            newdrs = cmd.ExecuteReader()
            While (newdrs.Read)
            End While
            newdrs.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Copies the first TBL_VAT row into txtvatno; an empty table throws at Rows(0), and the box
    ''' keeps its text.
    ''' </summary>
    Private Sub fillvatno()
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim adp As New OleDbDataAdapter("SELECT VAT_NO FROM TBL_VAT", constr)
            Dim dt As New DataTable
            adp.Fill(dt)
            txtvatno.Text = dt.Rows(0)(0)
            constr.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Reloads the selected line's stored values by the grid's hidden ID and puts them into the
    ''' entry boxes, which triggers their recalculation handlers.
    ''' </summary>
    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If DataGridView1.Rows.Count > 0 Then
                If (DataGridView1.SelectedRows.Count > 0) Then
                    Dim bid As Integer = DataGridView1.SelectedRows(0).Cells("ID").Value
                    If constr.State <> ConnectionState.Open Then
                        constr.Open()
                    End If
                    Dim adp As New OleDbDataAdapter("SELECT PRINT_TYPE,DESCRIPTION,SIZE_H,SIZE_V,WORK_SQFT,PRINT_RATE,QUANTITY,AMOUNT,ID FROM TBL_BILL_DETAIL  WHERE ID=" & bid, constr)
                    Dim dt As New DataTable
                    adp.Fill(dt)
                    comboprinttype.Text = dt.Rows(0)("PRINT_TYPE")
                    txtdescription.Text = dt.Rows(0)("DESCRIPTION")
                    txtsizeheight.Text = dt.Rows(0)("SIZE_H")
                    txtsizewidth.Text = dt.Rows(0)("SIZE_V")
                    txtworksqft.Text = dt.Rows(0)("WORK_SQFT")
                    txtprintrate.Text = dt.Rows(0)("PRINT_RATE")
                    txtprintqty.Text = dt.Rows(0)("QUANTITY")
                    txtamount.Text = dt.Rows(0)("AMOUNT")
                    btnadd.Text = "Update"
                    constr.Close()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Removes the selected line from the database outright by ID, unlike the context-menu path,
    ''' which only sets ISVALID to 'N'. It then recomputes the total from the grid.
    ''' </summary>
    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If DataGridView1.Rows.Count > 0 Then
                If (DataGridView1.SelectedRows.Count > 0) Then
                    Dim bid As Integer = DataGridView1.SelectedRows(0).Cells("ID").Value
                    If constr.State <> ConnectionState.Open Then
                        constr.Open()
                    End If
                    Dim cmd As New OleDbCommand
                    cmd.Connection = constr
                    cmd.CommandText = "DELETE FROM TBL_BILL_DETAIL WHERE ID=" & bid
                    cmd.ExecuteNonQuery()
                    RefressData()
                    calculatetotalamount()
                    constr.Close()
                    comboprinttype.Focus()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' CGST amount = rate / 100 × total, so 9 on 1000 gives "90.00". The result goes to
    ''' txtcgstpercent, whose handler refreshes the final amount. CType uses the current culture,
    ''' and a blank rate or total leaves the box unchanged.
    ''' </summary>
    Private Sub CalculateCGST()
        Try
            Dim amount, gstpercent, totalamount As Decimal
            totalamount = CType(txttotalamount.Text.Trim, Decimal)
            gstpercent = CType(txtcgstnumber.Text.Trim, Decimal)
            amount = ((gstpercent / 100) * totalamount)
            txtcgstpercent.Text = amount.ToString("0.00")

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Refreshes the final amount from the subtotal and the three tax amounts.
    ''' </summary>
    Private Sub txtvatamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Calculationgstwithfinalamount()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The first computation adds only the CGST amount to the total; Calculationgstwithfinalamount
    ''' then overwrites the same boxes with the sum of all three taxes. Tax amounts are not
    ''' recomputed here, so they still reflect the total at the time of the last rate change. A
    ''' blank CGST amount throws before either step runs.
    ''' </summary>
    Private Sub txttotalamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttotalamount.TextChanged
        Try
            Dim totalamount As Decimal = 0
            totalamount = Decimal.Parse(txtcgstpercent.Text.Trim) + Decimal.Parse(txttotalamount.Text.Trim)
            txtvatnamount.Text = totalamount.ToString("0.00")
            txtfinalamount.Text = totalamount.ToString("0.00")
            tempfinalamt.Text = totalamount.ToString("0.00")
            Calculationgstwithfinalamount()

        Catch ex As Exception

        End Try

    End Sub
    Private Sub txtvatnamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtvatnamount.TextChanged

    End Sub
    ''' <summary>
    ''' Design charges are added to the tempfinalamt baseline, and then the baseline itself is
    ''' refreshed from the subtotal and taxes.
    ''' </summary>
    Private Sub txtdesigncharges_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdesigncharges.TextChanged
        Try
            calculatefinalamt()
            Calculationgstwithfinalamount()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adding design charges to tempfinalamt rather than to txtfinalamount keeps them from being
    ''' counted twice on repeated changes: 1180.00 + 200 gives 1380.00. A blank design charge throws
    ''' and leaves the final amount as it was.
    ''' </summary>
    Private Sub calculatefinalamt()
        Try
            finalamt = Decimal.Parse(tempfinalamt.Text.Trim) + Decimal.Parse(txtdesigncharges.Text.Trim)
            txtfinalamount.Text = finalamt.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Pending = final − advance, so 1380 − 500 gives "880.00". A blank advance leaves the pending
    ''' amount unchanged.
    ''' </summary>
    Private Sub txtadvance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtadvance.TextChanged
        Try
            finalamt = Decimal.Parse(txtfinalamount.Text.Trim) - Decimal.Parse(txtadvance.Text.Trim)
            txtpendingamount.Text = finalamt.ToString("0.00")
            Calculationgstwithfinalamount()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Whenever the final amount is written, it is rebuilt as baseline plus design charges, and the
    ''' amount-in-words label is refreshed. Pending is computed in a separate Try so it still
    ''' updates if the first step throws.
    ''' </summary>
    Private Sub txtfinalamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfinalamount.TextChanged
        Try
            calculatefinalamt()
            lblamtinword.Text = AmountInWord((CType(txtfinalamount.Text.Trim, Decimal)))
        Catch ex As Exception

        End Try
        Try
            finalamt = Decimal.Parse(txtfinalamount.Text.Trim) - Decimal.Parse(txtadvance.Text.Trim)
            txtpendingamount.Text = finalamt.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub
    Private Sub dropbillkeeper_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtcustomername.Focus()

    End Sub
    ''' <summary>
    ''' Looks up header rows whose CUSTOMER_NAME contains the typed text, with quotes doubled for
    ''' the SQL literal; the matches stay in the local table.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim adp As New OleDbDataAdapter("select CUSTOMER_NAME from TBL_BILL_HEADER where CUSTOMER_NAME like '%" & txtcustomername.Text.ToString.Replace("'", "''") & "%' ", constr)
            Dim dt As New DataTable
            adp.Fill(dt)
            For i = 0 To dt.Rows.Count - 1 Step 1

            Next
            constr.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' InitializeComponent must run before the fields that refer to controls are used. The id
    ''' becomes the keeper written into payment rows.
    ''' </summary>
    Public Sub New(ByVal No As String, ByVal id As Integer)
        InitializeComponent()
        user = No
        keeperid = id

    End Sub

    ''' <summary>
    ''' A real selection copies the customer ID into customerid and then loads the customer's GST
    ''' number. FillHeaderData relies on this handler, through its SelectedValue assignment, to set
    ''' customerid for a loaded bill.
    ''' </summary>
    Private Sub txtcustomername_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcustomername.SelectedIndexChanged
        Try
            If txtcustomername.Text = "" Or txtcustomername.SelectedValue.ToString = 0 Or txtcustomername.Text = "- ENTER NAME -" Or txtcustomername.SelectedIndex = 0 Then
                customerid = ""
            Else
                customerid = txtcustomername.SelectedValue.ToString
                findgstno()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' customerid is an Integer, so concatenating it needs no quoting. Only the first matching
    ''' row's GST number is kept, and no row leaves GSTNO unchanged.
    ''' </summary>
    Private Sub findgstno()
        Try
            Dim ds As DataSet
            ds = con.fill("SELECT CUSTOMER_GSTNO FROM TBL_CUSTOMER_MASTER WHERE CUSTOMER_ID=" & customerid)
            GSTNO = ds.Tables(0).Rows(0)("CUSTOMER_GSTNO").ToString

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Deletes the right-clicked line at once rather than on save. The stored row is marked
    ''' ISVALID='N', which the detail load and the print query filter out, and the grid row is
    ''' removed. This relies on updateid from the last CellClick and rowindex from the right-click
    ''' referring to the same line.
    ''' </summary>
    Private Sub ContextMenuStrip1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMenuStrip1.Click
        Try
            Dim result1 As DialogResult
            result1 = MessageBox.Show("Confirm To Delete Data", "Title", MessageBoxButtons.YesNo)
            If (result1 = DialogResult.Yes) Then
                If (DataGridView1.Rows(rowindex).IsNewRow() = False) Then
                    con.executequery("UPDATE TBL_BILL_DETAIL SET [ISVALID]='N' WHERE ID=" & updateid)
                    DataGridView1.Rows.RemoveAt(rowindex)

                End If
                ' Totals, CGST and the final amount are recomputed so the remaining lines
                ' determine the figures.
                calculatetotalamount()
                CalculateCGST()
                calculatefinalamt()
            Else

            End If
            ClearAll()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' A right-click selects the row under the pointer, records its index for the delete, and opens
    ''' the context menu. A header click has index −1; Rows(−1) throws and is caught.
    ''' </summary>
    Private Sub DataGridView1_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseUp
        Try


            If e.Button = Windows.Forms.MouseButtons.Right Then
                DataGridView1.Rows(e.RowIndex()).Selected = True
                rowindex = e.RowIndex
                DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex()).Cells(1)
                Me.ContextMenuStrip1.Show(Me.DataGridView1, e.Location)
                Me.ContextMenuStrip1.Show(Cursor.Position)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected line into the entry boxes and switches btnadd into UPDATE mode. Writing
    ''' the boxes fires their TextChanged handlers, which recompute the amount and square footage
    ''' from the copied values.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            If (DataGridView1.Rows.Count = 0) Then
            Else
                If (DataGridView1.SelectedRows.Count > 0) Then
                    ' The row position is taken as NO − 1, so it holds only while NO is one more
                    ' than the row's current position.
                    rowindex = DataGridView1.SelectedRows(0).Cells("NO").Value - 1
                    updateid = DataGridView1.SelectedRows(0).Cells("ID").Value
                    comboprinttype.SelectedValue = DataGridView1.SelectedRows(0).Cells("PRINT_TYPE_ID").Value.ToString
                    txtdescription.Text = DataGridView1.SelectedRows(0).Cells("DESCRIPTION").Value
                    txtsizeheight.Text = DataGridView1.SelectedRows(0).Cells("SIZE_H").Value
                    txtsizewidth.Text = DataGridView1.SelectedRows(0).Cells("SIZE_W").Value
                    txtworksqft.Text = DataGridView1.SelectedRows(0).Cells("SQFT").Value
                    txtprintrate.Text = DataGridView1.SelectedRows(0).Cells("RATE").Value
                    txtprintqty.Text = DataGridView1.SelectedRows(0).Cells("QUANTITY").Value
                    txtamount.Text = DataGridView1.SelectedRows(0).Cells("AMOUNT").Value
                    btnadd.Text = "UPDATE"
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtcustomername_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcustomername.TextChanged
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtcustomername_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcustomername.SelectionChangeCommitted

        Try

        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtgstinpercent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            CalculateCGST()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows or hides the GST inputs only; their values stay. Calculationgstwithfinalamount still
    ''' adds hidden tax amounts into the final figure, while InsertIntoBillHeader stores zeros when
    ''' the box is unchecked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Try
            If (CheckBox1.Checked() = True) Then
                txtcgstnumber.Visible = True
                txtcgstpercent.Visible = True
                txtsgstnumber.Visible = True
                txtsgstpercent.Visible = True
                txtigstnumber.Visible = True
                txtigstpercent.Visible = True

                lblcgst.Visible = True
                lbligst.Visible = True
                lblsgst.Visible = True

            Else
                txtcgstnumber.Visible = False
                txtcgstpercent.Visible = False
                txtsgstnumber.Visible = False
                txtsgstpercent.Visible = False
                txtigstnumber.Visible = False
                txtigstpercent.Visible = False

                lblcgst.Visible = False
                lbligst.Visible = False
                lblsgst.Visible = False

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Applies the same visibility as the checkbox handler. It is needed after Show because setting
    ''' Checked to its current value does not raise CheckedChanged.
    ''' </summary>
    Private Sub HideShowGST()
        Try

            If (CheckBox1.Checked() = True) Then
                txtcgstnumber.Visible = True
                txtcgstpercent.Visible = True
                txtsgstnumber.Visible = True
                txtsgstpercent.Visible = True
                txtigstnumber.Visible = True
                txtigstpercent.Visible = True

                lblcgst.Visible = True
                lbligst.Visible = True
                lblsgst.Visible = True

            Else
                txtcgstnumber.Visible = False
                txtcgstpercent.Visible = False
                txtsgstnumber.Visible = False
                txtsgstpercent.Visible = False
                txtigstnumber.Visible = False
                txtigstpercent.Visible = False

                lblcgst.Visible = False
                lbligst.Visible = False
                lblsgst.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Converting the bill number text to Integer throws for non-numeric text, and nothing is
    ''' loaded. Customers are bound first so FillHeaderData's SelectedValue can match. Loading the
    ''' details afterwards recomputes the total from the grid, replacing the header's stored total.
    ''' </summary>
    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        Try
            InvoiceNo = txtbillno.Text.Trim
            fillclientname()
            FillHeaderData()
            FillDetailData()
            HideShowGST()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Loads the header of the bill in InvoiceNo. A missing header makes Rows(0) throw, and the
    ''' form keeps its previous values.
    ''' </summary>
    Private Sub FillHeaderData()
        Try


            Dim ds As DataSet
            Dim gstnumber, sgstnumber, igstnumber As String
            ds = con.fill("SELECT CM.CUSTOMER_NAME,BH.CUSTOMER,BH.BILL_DATE,BH.TOTAL_AMOUNT,BH.CGST_NUM,BH.CGST_AMT,BH.SGST_NUM,BH.SGST_AMT,BH.IGST_NUM,BH.IGST_AMT,BH.DESIGN_CHARGE,BH.FINAL_AMOUNT,BH.ADVANCE,BH.PENDING_AMOUNT FROM TBL_CUSTOMER_MASTER CM, TBL_BILL_HEADER BH WHERE BH.CUSTOMER=CM.CUSTOMER_ID AND BILL_NO=" & InvoiceNo)
            txtcustomername.SelectedValue = ds.Tables(0).Rows(0)("CUSTOMER")
            DateTimePicker1.Value = ds.Tables(0).Rows(0)("BILL_DATE")
            txttotalamount.Text = ds.Tables(0).Rows(0)("TOTAL_AMOUNT")
            gstnumber = ds.Tables(0).Rows(0)("CGST_NUM")
            sgstnumber = ds.Tables(0).Rows(0)("SGST_NUM")
            igstnumber = ds.Tables(0).Rows(0)("IGST_NUM")
            ' The GST layout is chosen only when all three rates are non-zero. CGST 9, SGST 9,
            ' IGST 0 counts as non-GST, so the checkbox is cleared and the tax boxes are left as
            ' they were. The string rates are compared numerically with 0.
            If gstnumber = 0 Or sgstnumber = 0 Or igstnumber = 0 Then
                CheckBox1.Checked = False
                txttotalamount.Text = ds.Tables(0).Rows(0)("TOTAL_AMOUNT")

                txtdesigncharges.Text = ds.Tables(0).Rows(0)("DESIGN_CHARGE")
                txtfinalamount.Text = ds.Tables(0).Rows(0)("FINAL_AMOUNT")
                txtadvance.Text = ds.Tables(0).Rows(0)("ADVANCE")
                txtpendingamount.Text = ds.Tables(0).Rows(0)("PENDING_AMOUNT")
                txtcustomername.SelectedValue = ds.Tables(0).Rows(0)("CUSTOMER")
            Else
                CheckBox1.Checked = True


                ' Each rate is set before its stored amount, so the stored amounts overwrite
                ' whatever the rate handlers compute along the way.
                txtcgstnumber.Text = ds.Tables(0).Rows(0)("CGST_NUM")

                txtcgstpercent.Text = ds.Tables(0).Rows(0)("CGST_AMT")
                txtsgstnumber.Text = ds.Tables(0).Rows(0)("SGST_NUM")

                txtsgstpercent.Text = ds.Tables(0).Rows(0)("SGST_AMT")
                txtigstnumber.Text = ds.Tables(0).Rows(0)("IGST_NUM")

                txtigstpercent.Text = ds.Tables(0).Rows(0)("IGST_AMT")
                txttotalamount.Text = ds.Tables(0).Rows(0)("TOTAL_AMOUNT")

                txtdesigncharges.Text = ds.Tables(0).Rows(0)("DESIGN_CHARGE")
                txtfinalamount.Text = ds.Tables(0).Rows(0)("FINAL_AMOUNT")
                txtadvance.Text = ds.Tables(0).Rows(0)("ADVANCE")
                txtpendingamount.Text = ds.Tables(0).Rows(0)("PENDING_AMOUNT")
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds the grid from the bill's valid lines. The query supplies FLAG 'A', so loaded rows
    ''' are skipped when saving unless they are edited and become "U". If the bill has no valid
    ''' lines, the grid is emptied but the total keeps the header's value.
    ''' </summary>
    Private Sub FillDetailData()
        Try


            Dim ds As DataSet
            ds = con.fill("SELECT PTM.PRINT_TYPE,BD.DESCRIPTION,BD.SIZE_H,BD.SIZE_W,BD.SQFT,BD.RATE,BD.QUANTITY,BD.AMOUNT,PTM.PRINT_TYPE_ID,'A' AS FLAG,BD.ID FROM TBL_BILL_DETAIL BD,TBL_PRINT_TYPE_MASTER PTM " & _
                            " WHERE INVOICE_NO=" & InvoiceNo & " AND BD.PRINT_TYPE=PTM.PRINT_TYPE_ID AND BD.ISVALID='Y'")
            DataGridView1.Rows.Clear()
            For Cnt As Integer = 0 To ds.Tables(0).Rows.Count - 1
                Me.DataGridView1.ColumnCount = 12
                Me.DataGridView1.Columns(0).Name = "NO"
                Me.DataGridView1.Columns(1).Name = "PRINT_TYPE"
                Me.DataGridView1.Columns(2).Name = "DESCRIPTION"
                Me.DataGridView1.Columns(3).Name = "SIZE_H"
                Me.DataGridView1.Columns(4).Name = "SIZE_W"
                Me.DataGridView1.Columns(5).Name = "SQFT"
                Me.DataGridView1.Columns(6).Name = "RATE"
                Me.DataGridView1.Columns(7).Name = "QUANTITY"
                Me.DataGridView1.Columns(8).Name = "AMOUNT"
                Me.DataGridView1.Columns(9).Name = "PRINT_TYPE_ID"
                Me.DataGridView1.Columns(10).Name = "FLAG"
                Me.DataGridView1.Columns(11).Name = "ID"
                Dim Cnt1 As Integer = DataGridView1.Rows.Count
                Dim arrsongdetail() As String
                ' NO is the current row count, the same rule insertbilldetail follows, so
                ' CellClick's NO − 1 lookup works for loaded rows too.
                arrsongdetail = New String() {Cnt1, ds.Tables(0).Rows(Cnt)("PRINT_TYPE"), ds.Tables(0).Rows(Cnt)("DESCRIPTION"), ds.Tables(0).Rows(Cnt)("SIZE_H"), ds.Tables(0).Rows(Cnt)("SIZE_W"), ds.Tables(0).Rows(Cnt)("SQFT"), ds.Tables(0).Rows(Cnt)("RATE"), ds.Tables(0).Rows(Cnt)("QUANTITY"), ds.Tables(0).Rows(Cnt)("AMOUNT"), ds.Tables(0).Rows(Cnt)("PRINT_TYPE_ID"), ds.Tables(0).Rows(Cnt)("FLAG"), ds.Tables(0).Rows(Cnt)("ID")}
                Me.DataGridView1.Rows.Add(arrsongdetail)
                Me.DataGridView1.Columns(9).Visible = False
                Me.DataGridView1.Columns(10).Visible = False
                Me.DataGridView1.Columns(11).Visible = False
                ' The total is recomputed after every added row; only the result after the last
                ' row remains.
                calculatetotalamount()
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Final before design charges = subtotal + CGST + SGST + IGST amounts: 1000 + 90 + 90 + 0
    ''' gives "1180.00". tempfinalamt gets this figure as the baseline that calculatefinalamt adds
    ''' design charges to. A blank tax amount throws, and nothing is written.
    ''' </summary>
    Private Sub Calculationgstwithfinalamount()
        Try
            Dim totalamount As Decimal = 0
            totalamount = Decimal.Parse(txtcgstpercent.Text.Trim) + Decimal.Parse(txtsgstpercent.Text.Trim) + Decimal.Parse(txtigstpercent.Text.Trim) + Decimal.Parse(txttotalamount.Text.Trim)
            txtvatnamount.Text = totalamount.ToString("0.00")
            txtfinalamount.Text = totalamount.ToString("0.00")
            tempfinalamt.Text = totalamount.ToString("0.00")
            txtfinalamount.Text = totalamount.ToString("0.00")

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Same percentage rule as CGST, applied to the SGST rate and written to txtsgstpercent.
    ''' </summary>
    Private Sub CalculateSGST()
        Try
            Dim amount, gstpercent, totalamount As Decimal
            totalamount = CType(txttotalamount.Text.Trim, Decimal)
            gstpercent = CType(txtsgstnumber.Text.Trim, Decimal)
            amount = ((gstpercent / 100) * totalamount)
            txtsgstpercent.Text = amount.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same percentage rule, applied to the IGST rate and written to txtigstpercent.
    ''' </summary>
    Private Sub CalculateIGST()
        Try
            Dim amount, gstpercent, totalamount As Decimal
            totalamount = CType(txttotalamount.Text.Trim, Decimal)
            gstpercent = CType(txtigstnumber.Text.Trim, Decimal)
            amount = ((gstpercent / 100) * totalamount)
            txtigstpercent.Text = amount.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' A change to any one rate recomputes all three tax amounts against the current total.
    ''' </summary>
    Private Sub txtcgstnumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcgstnumber.TextChanged
        Try
            CalculateCGST()
            CalculateSGST()
            CalculateIGST()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtsgstnumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsgstnumber.TextChanged
        Try
            CalculateCGST()
            CalculateSGST()
            CalculateIGST()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtigstnumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtigstnumber.TextChanged
        Try
            CalculateCGST()
            CalculateSGST()
            CalculateIGST()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' A change to any tax amount refreshes the final figures.
    ''' </summary>
    Private Sub txtcgstpercent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcgstpercent.TextChanged
        Try
            Calculationgstwithfinalamount()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtsgstpercent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsgstpercent.TextChanged
        Try
            Calculationgstwithfinalamount()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtigstpercent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtigstpercent.TextChanged
        Try
            Calculationgstwithfinalamount()
        Catch ex As Exception

        End Try
    End Sub
  
  
End Class
