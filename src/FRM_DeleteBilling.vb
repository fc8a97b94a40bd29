' Loads a saved bill by its number, shows its header totals and line items, and on confirmation
' marks the bill's header, detail and payment records as invalid by setting ISVALID to 'N' rather
' than removing them. The Show button captures the number in InvoiceNo and then fills customers,
' header, grid lines and GST visibility in that order. Amount boxes are linked through TextChanged
' handlers: a line's amount and area come from its size, rate and quantity, the total sums the
' grid, GST is a percentage of the total, and final and pending amounts follow from design charges
' and advance. Grid selection is shared through rowindex and updateid, and almost every method
' swallows its own exceptions, leaving the fields as they were.
Imports System.Data.OleDb
Public Class FRM_DeleteBilling

    Dim rs As New ResizeControl
    Dim rs1 As New ShapedForm
    Dim commac As String
    ''' <summary>
    ''' Connection shared by the methods that query directly; each opens it only when it is not
    ''' already open.
    ''' </summary>
    Dim constr As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim dr As OleDbDataReader
    ''' <summary>
    ''' Overwritten by both the final-amount and pending-amount calculations, so it holds whichever
    ''' ran last.
    ''' </summary>
    Dim finalamt As Decimal
    Dim user As String
    ''' <summary>
    ''' Helper used here through fill, whose result is read as a DataSet, and executequery, which
    ''' runs the UPDATE statements.
    ''' </summary>
    Dim con As New DBConectivity
    ''' <summary>
    ''' ID of the grid row last clicked; the context-menu delete marks this detail record invalid.
    ''' </summary>
    Dim updateid As Integer
    ''' <summary>
    ''' Grid position of the row being edited or removed, set by a right-click or a cell click and
    ''' read by the UPDATE branch and the context-menu delete.
    ''' </summary>
    Dim rowindex As Integer
    Dim GSTNO As String
    Dim keeperid As Integer
    Dim customerid As Integer
    ''' <summary>
    ''' Bill number captured when Show is clicked; the header and detail queries and the detail
    ''' invalidation use it rather than the live text box.
    ''' </summary>
    Dim InvoiceNo As Integer
    ''' <summary>
    ''' Prepares the form by proposing a bill number and loading print types; a failure in either is
    ''' ignored.
    ''' </summary>
    Private Sub Billing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            FillInvoiceNo()
            fillprinttype()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Proposes the next bill number as the highest stored BILL_NO plus one.
    ''' </summary>
    Private Sub FillInvoiceNo()

        Try
            Dim ds As DataSet = con.fill("SELECT MAX(BILL_NO)AS BILL_NO FROM TBL_BILL_HEADER")
            ' VB converts the text to a number before adding, so a MAX of 57 gives 58; on an empty
            ' table MAX is DBNull, its text is "" and the conversion throws, so the Catch below
            ' supplies 1.
            txtbillno.Text = ds.Tables(0).Rows(0)("BILL_NO").ToString + 1
        Catch ex As Exception
            txtbillno.Text = 1
        End Try
    End Sub
    ''' <summary>
    ''' Binds the print-type combo to valid print types only and puts a placeholder at index 0,
    ''' which btnadd treats as "nothing chosen".
    ''' </summary>
    Private Sub fillprinttype()

        Try
            Dim ds As DataSet = con.fill("SELECT PRINT_TYPE_ID,PRINT_TYPE FROM TBL_PRINT_TYPE_MASTER WHERE ISVALID='Y'")
            comboprinttype.DataSource = ds.Tables(0)
            comboprinttype.ValueMember = ds.Tables(0).Columns(0).ToString
            comboprinttype.DisplayMember = ds.Tables(0).Columns(1).ToString
            ' The placeholder row sets only the display column, so its ID value stays DBNull.
            Dim row As DataRow = ds.Tables(0).NewRow()
            row(1) = "- SELECT PRINT TYPE -"
            ds.Tables(0).Rows.InsertAt(row, 0)
            comboprinttype.SelectedIndex = 0
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Same placeholder pattern as the print types, for customers; the selection handler treats
    ''' index 0 and the "- ENTER NAME -" text as no customer.
    ''' </summary>
    Private Sub fillclientname()

        Try
            Dim ds As DataSet = con.fill("SELECT CUSTOMER_ID,CUSTOMER_NAME FROM TBL_CUSTOMER_MASTER")
            txtcustomername.DataSource = ds.Tables(0)
            txtcustomername.ValueMember = ds.Tables(0).Columns(0).ToString
            txtcustomername.DisplayMember = ds.Tables(0).Columns(1).ToString
            Dim row As DataRow = ds.Tables(0).NewRow()
            row(1) = "- ENTER NAME -"
            ds.Tables(0).Rows.InsertAt(row, 0)
            txtcustomername.SelectedIndex = 0
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Line amount is height × width × rate × quantity, e.g. 3 × 2 × 10 × 4 = 240.00; if any box is
    ''' blank or not numeric, Parse throws and the amount box keeps its old text.
    ''' </summary>
    Private Sub calculateamount()
        Try
            Dim amt As Decimal = Decimal.Parse(txtsizeheight.Text.Trim) * Decimal.Parse(txtsizewidth.Text.Trim) * Decimal.Parse(txtprintrate.Text.Trim) * Decimal.Parse(txtprintqty.Text.Trim)
            txtamount.Text = amt.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Height feeds both the amount and the area, so both are recomputed; neither result depends on
    ''' the other, so their order does not matter.
    ''' </summary>
    Private Sub txtsizeheight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsizeheight.TextChanged
        Try
            calculateamount()
            calculatesqft()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Work area is height × width only, e.g. 3 × 2.5 = 7.50; quantity and rate play no part.
    ''' </summary>
    Private Sub calculatesqft()
        Try
            Dim amt As Decimal = Decimal.Parse(txtsizeheight.Text.Trim) * Decimal.Parse(txtsizewidth.Text.Trim)
            txtworksqft.Text = amt.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Rate affects only the amount, not the area.
    ''' </summary>
    Private Sub txtprintrate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprintrate.TextChanged
        Try
            calculateamount()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Width feeds both amount and area, like height.
    ''' </summary>
    Private Sub txtsizewidth_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsizewidth.TextChanged
        Try
            calculateamount()
            calculatesqft()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Quantity affects only the amount.
    ''' </summary>
    Private Sub txtprintqty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprintqty.TextChanged
        Try
            calculateamount()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Validates the line inputs, then either appends a new grid line or writes the edits back to
    ''' the selected one, depending on the button caption.
    ''' </summary>
    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click
        Try
            ' These parses only test the input and their results are discarded; a blank or
            ' non-numeric size or rate fails here, and quantity is not checked.
            Decimal.Parse(txtsizeheight.Text.ToString)
            Decimal.Parse(txtsizewidth.Text.ToString)
            Decimal.Parse(txtprintrate.Text.ToString)
        Catch ex As Exception
            MessageBox.Show("Check Print Size / Rate", "ERROR", MessageBoxButtons.OK)
            Exit Sub
        End Try
        Try
            ' Index 0 is the placeholder row inserted by fillprinttype.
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
            ' The caption is the mode switch: cell click sets it to "UPDATE" and the update branch
            ' resets it to "ADD".
            If btnadd.Text = "ADD" Then
                insertbilldetail()
                ' Total is recomputed after the row is added so the new amount is included;
                ' ClearAll then resets the inputs for the next line.
                calculatetotalamount()

                ClearAll()
                comboprinttype.Focus()
            ElseIf btnadd.Text = "UPDATE" Then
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
                ' "U" marks a line edited on this form, beside "N" for lines added here and "A"
                ' for lines loaded from the database.
                DataGridView1.Rows(rowindex).Cells("FLAG").Value = "U"
                MessageBox.Show("Record Update Successfully", "Success", MessageBoxButtons.OK)
                btnadd.Text = "ADD"
                ' Total must be refreshed before GST, because calculategst reads the total box.
                calculatetotalamount()
                calculategst()
                ClearAll()
                comboprinttype.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Resets the line-entry inputs; quantity goes back to 1, and the TextChanged recalculations
    ''' this triggers fail on the blank sizes and leave the boxes empty.
    ''' </summary>
    Private Sub ClearAll()
        Try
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
    ''' Sums column 8, the AMOUNT column, down the grid and stops at the first row whose amount is
    ''' not positive, such as the empty entry row; amounts 120 and 80 give 200.00.
    ''' </summary>
    Private Sub calculatetotalamount()
        Try

            Dim totalamount As Decimal
            ' Resetting to "0" first means a failed parse part-way leaves the total at 0 rather
            ' than a stale value.
            txttotalamount.Text = "0"
            For Each dr As DataGridViewRow In DataGridView1.Rows
                ' The cell holds text, so the comparison is late-bound and converts it to a
                ' number; an empty cell compares as zero and ends the loop.
                If (dr.Cells(8).Value > 0) Then
                    totalamount += Decimal.Parse(dr.Cells(8).Value)
                Else
                    Exit For
                End If
            Next
            txttotalamount.Text = totalamount.ToString("0.00")
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Defines the eleven grid columns and appends the current inputs as one row; redefining the
    ''' names on each call leaves existing columns in place.
    ''' </summary>
    Private Sub insertbilldetail()
        Try

            DataGridView1.ColumnCount = 11
            DataGridView1.Columns(0).Name = "S.No"
            DataGridView1.Columns(1).Name = "PRINT_TYPE"
            DataGridView1.Columns(2).Name = "DESCRIPTION"
            DataGridView1.Columns(3).Name = "SIZE_H"
            DataGridView1.Columns(4).Name = "SIZE_W"
            DataGridView1.Columns(5).Name = "SQFT"
            DataGridView1.Columns(6).Name = "RATE"
            DataGridView1.Columns(7).Name = "QUANTITY"
            DataGridView1.Columns(8).Name = "AMOUNT"
            DataGridView1.Columns(9).Name = "PRINT_TYPE_ID"
            DataGridView1.Columns(10).Name = "FLAG"
            ' The serial number is the grid's row count at the moment of insertion.
            Dim No As Integer = DataGridView1.Rows.Count
            Dim typeid As Integer = CInt(comboprinttype.SelectedValue.ToString)
            Dim row As String() = New String() {No, comboprinttype.Text.ToString, txtdescription.Text.ToString, _
            txtsizeheight.Text.Trim, txtsizewidth.Text.ToString, txtworksqft.Text.Trim, txtprintrate.Text.Trim, txtprintqty.Text.Trim, _
            txtamount.Text.Trim, comboprinttype.SelectedValue.ToString, "N"}
            DataGridView1.Rows.Add(row)
            comboprinttype.Focus()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reads the detail lines for the bill number currently in the text box into a local table.
    ''' </summary>
    Private Sub RefressData()
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim da As New OleDbDataAdapter("SELECT PRINT_TYPE,DESCRIPTION,SIZE_H,SIZE_V,WORK_SQFT,PRINT_RATE,QUANTITY,AMOUNT,ID FROM `TBL_BILL_DETAIL` WHERE BILL_NO = " & Integer.Parse(txtbillno.Text.Trim) & "", constr)
            Dim dt As New DataTable
            da.Fill(dt)
            constr.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reads the highest detail ID; an empty table returns DBNull, which the empty branch passes
    ''' over.
    ''' </summary>
    Private Sub maxdilldetailid()


        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim SqlMaxId As String = "select max(ID) from TBL_BILL_DETAIL"
            cmd = New OleDbCommand(SqlMaxId, constr)
            Dim dr As OleDbDataReader = cmd.ExecuteReader
            While dr.Read
                If dr.GetValue(0) Is DBNull.Value Then
                Else
                    Dim maxid As Integer = dr(0)
                End If
            End While
            dr.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Asks for confirmation, then marks header, detail and payment records invalid in that order;
    ''' the form is cleared whether or not the user agrees.
    ''' </summary>
    Private Sub btnsaveprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateInvoice.Click

        Try
            Try
                Dim res As DialogResult = MessageBox.Show("Do You Want To Delete Bill", "Title", MessageBoxButtons.YesNo)
                If res = Windows.Forms.DialogResult.Yes Then
                    ' The three updates must run before FillInvoiceNo below overwrites the bill
                    ' number box they read from.
                    InsertIntoBillHeader()
                    InsertIntoBillDetail()
                    insertinotpaydetail()
                End If
                ClearHAll()
                ClearAll()
                ' This is the form's own repaint, not RefressData.
                Refresh()
                FillInvoiceNo()
                ' The success message is shown only after a Yes, once the form has been reset.
                If res = Windows.Forms.DialogResult.Yes Then
                    MessageBox.Show("Invoice Delete Succesfully !", "OK", MessageBoxButtons.OK)
                End If
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Marks the header invalid using the bill number in the text box at click time; non-numeric
    ''' text throws and nothing is updated.
    ''' </summary>
    Private Sub InsertIntoBillHeader()
        Try
            con.executequery("UPDATE TBL_BILL_HEADER SET[ISVALID]='N' WHERE BILL_NO=" & Integer.Parse(txtbillno.Text.Trim))
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Runs the detail UPDATE, keyed by InvoiceNo from the last Show, once for each grid row, so an
    ''' empty grid marks no detail records.
    ''' </summary>
    Private Sub InsertIntoBillDetail()
        Try
            Dim i As Integer
            For Each dr As DataGridViewRow In DataGridView1.Rows
                con.executequery("UPDATE TBL_BILL_DETAIL SET [ISVALID]='N'WHERE INVOICE_NO=" & InvoiceNo)
                i = i + 1
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Marks the bill's payment records invalid, keyed by the text-box bill number like the header.
    ''' </summary>
    Private Sub insertinotpaydetail()
        Try
            con.executequery("UPDATE TBL_PAY_DETAIL SET[ISVALID]='N' WHERE BILL_NO=" & Integer.Parse(txtbillno.Text.Trim))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens a reader over the highest payment ID and closes it without reading.
    ''' </summary>
    Private Sub paydetailid()
        Try


            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim SqlMaxId As String = "select max(ID) from TBL_PAY_DETAIL"
            cmd = New OleDbCommand(SqlMaxId, constr)
            Dim dr As OleDbDataReader = cmd.ExecuteReader
            dr.Close()

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Resets the header-level fields and empties the grid, leaving the form ready for another bill
    ''' number.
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
    ''' <summary>
    ''' Runs a query for the highest header ID and reads through the result without keeping any
    ''' value.
    ''' </summary>
    Private Sub getmaxbillid()
        Try

            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            cmd.Connection = constr
            Dim SqlMaxId As String = "select max(ID) from TBL_BILL_HEADER"
            cmd = New OleDbCommand(SqlMaxId, constr)
            Dim dr As OleDbDataReader = cmd.ExecuteReader()
            While dr.Read
            End While
            dr.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Final amount as GST amount + total + design charges, e.g. 36 + 200 + 50 = 286.00; the GST
    ''' term is the amount calculategst writes to txtcgstpercent.
    ''' </summary>
    Private Sub fiinalamt()
        Try
            Dim finalamt As Decimal = Decimal.Parse(txtcgstpercent.Text.Trim) + Decimal.Parse(txttotalamount.Text.Trim) + Decimal.Parse(txtdesigncharges.Text.Trim)
            txtfinalamount.Text = finalamt.ToString("0.00")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Shows the first VAT_NO in the table; an empty table makes Rows(0) throw, and the box keeps
    ''' its text.
    ''' </summary>
    Private Sub fillvatno()
        Try

            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If

            Dim da As New OleDbDataAdapter("SELECT VAT_NO FROM TBL_VAT", constr)
            Dim dt As New DataTable
            da.Fill(dt)

            txtvatno.Text = dt.Rows(0)(0)
            constr.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads one detail record by the ID in the selected grid row and copies its fields into the
    ''' line inputs.
    ''' </summary>
    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If DataGridView1.Rows.Count > 0 Then
                If DataGridView1.SelectedRows.Count > 0 Then
                    Dim ID As Integer = CInt(DataGridView1.SelectedRows(0).Cells("ID").Value)
                    If constr.State <> ConnectionState.Open Then
                        constr.Open()
                    End If
                    Dim da As New OleDbDataAdapter("SELECT PRINT_TYPE,DESCRIPTION,SIZE_H,SIZE_V,WORK_SQFT,PRINT_RATE,QUANTITY,AMOUNT,ID FROM TBL_BILL_DETAIL  WHERE ID=" & ID, constr)
                    Dim dt As New DataTable
                    da.Fill(dt)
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
    ''' Removes the selected detail record outright by ID, then re-reads the bill's lines and
    ''' recomputes the total.
    ''' </summary>
    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If DataGridView1.Rows.Count > 0 Then
                If DataGridView1.SelectedRows.Count > 0 Then
                    Dim id As Integer = CInt(DataGridView1.SelectedRows(0).Cells("ID").Value)
                    If constr.State <> ConnectionState.Open Then
                        constr.Open()
                    End If
                    Dim cmd As New OleDbCommand
                    cmd.Connection = constr
                    cmd.CommandText = "DELETE FROM TBL_BILL_DETAIL WHERE ID=" & id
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
    ''' GST amount is percent ÷ 100 × total, e.g. 18 on a total of 200.00 gives 36.00, and it goes
    ''' into txtcgstpercent.
    ''' </summary>
    Private Sub calculategst()
        Try
            Dim i, gstinpercent As Decimal
            i = CDec(txttotalamount.Text.Trim)
            gstinpercent = CDec(txtcgstnumber.Text.Trim)
            Dim gstamount As Decimal = (gstinpercent / 100) * (i)
            txtcgstpercent.Text = gstamount.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' When the GST amount changes, total + GST is written to the tax, final and base boxes;
    ''' tempfinalamt keeps this base so design charges can be added to it separately.
    ''' </summary>
    Private Sub txtvatamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcgstpercent.TextChanged
        Try
            Dim amt As Decimal = Decimal.Parse(txtcgstpercent.Text.Trim) + Decimal.Parse(txttotalamount.Text.Trim)
            txtvatnamount.Text = amt.ToString("0.00")
            txtfinalamount.Text = amt.ToString("0.00")
            tempfinalamt.Text = amt.ToString("0.00")
            ' Writing txtfinalamount again after tempfinalamt holds the new base means any handler
            ' it triggers works from the updated base rather than the old one.
            txtfinalamount.Text = amt.ToString("0.00")

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' A changed total feeds the same total + GST sum into the tax, final and base boxes.
    ''' </summary>
    Private Sub txttotalamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttotalamount.TextChanged
        Try
            Dim amt As Decimal = Decimal.Parse(txtcgstpercent.Text.Trim) + Decimal.Parse(txttotalamount.Text.Trim)
            txtvatnamount.Text = amt.ToString("0.00")
            txtfinalamount.Text = amt.ToString("0.00")
            tempfinalamt.Text = amt.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtvatnamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtvatnamount.TextChanged

    End Sub

    ''' <summary>
    ''' Design charges change only the final amount, built on the stored base.
    ''' </summary>
    Private Sub txtdesigncharges_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdesigncharges.TextChanged
        Try
            calculatefinalamt()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Final amount is the base plus design charges, e.g. 236.00 + 50 = 286.00; a blank design box
    ''' makes Parse throw and leaves the final amount unchanged.
    ''' </summary>
    Private Sub calculatefinalamt()
        Try
            finalamt = Decimal.Parse(tempfinalamt.Text.Trim) + Decimal.Parse(txtdesigncharges.Text.Trim)
            ' Setting the final box fires its handler, which calls back here; the re-entry yields
            ' the same text, and the chain stops because the text no longer changes.
            txtfinalamount.Text = finalamt.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Pending is final minus advance, e.g. 286.00 − 100 = 186.00.
    ''' </summary>
    Private Sub txtadvance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtadvance.TextChanged
        Try
            finalamt = Decimal.Parse(txtfinalamount.Text.Trim) - Decimal.Parse(txtadvance.Text.Trim)
            txtpendingamount.Text = finalamt.ToString("0.00")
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
    ''' Design charges are applied first so the pending amount below is taken from the final amount
    ''' that includes them.
    ''' </summary>
    Private Sub txtfinalamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfinalamount.TextChanged
        Try
            calculatefinalamt()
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
    ''' Searches header customer names containing the typed text, with % wildcards added on both
    ''' sides.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If

            Dim da As New OleDbDataAdapter("select CUSTOMER_NAME from TBL_BILL_HEADER where CUSTOMER_NAME like ? ", constr)
            ' OleDb binds parameters by position to the ?, so the name given here has no effect;
            ' only the order matters.
            da.SelectCommand.Parameters.AddWithValue("@name", "%" & txtcustomername.Text.ToString & "%")
            Dim dt As New DataTable
            da.Fill(dt)
            For i As Integer = 0 To dt.Rows.Count - 1

            Next
            constr.Close()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The form is built with a value kept as user and an ID kept as keeperid.
    ''' </summary>
    Public Sub New(ByVal No As String, ByVal id As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        user = No
        keeperid = id

    End Sub

    ''' <summary>
    ''' Sets customerid from the combo and looks up that customer's GST number, unless the selection
    ''' is empty or the placeholder.
    ''' </summary>
    Private Sub txtcustomername_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcustomername.SelectedIndexChanged
        Try

            ' Or evaluates every operand, so each of the four conditions is tested even when an
            ' earlier one is already true.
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
    ''' Reads the customer's GST number into GSTNO; if no row matches, Rows(0) throws and GSTNO
    ''' keeps its previous value.
    ''' </summary>
    Private Sub findgstno()
        Try
            Dim ds As DataSet = con.fill("SELECT CUSTOMER_GSTNO FROM TBL_CUSTOMER_MASTER WHERE CUSTOMER_ID=" & customerid)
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
    ''' After confirmation, marks the clicked detail record invalid, removes its grid row and
    ''' recomputes totals; the inputs are cleared either way.
    ''' </summary>
    Private Sub ContextMenuStrip1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMenuStrip1.Click
        Try
            Dim res As DialogResult = MessageBox.Show("Confirm To Delete Data", "Title", MessageBoxButtons.YesNo)
            If res = Windows.Forms.DialogResult.Yes Then
                ' The empty entry row has no database record, so nothing is marked or removed for
                ' it.
                If DataGridView1.Rows(rowindex).IsNewRow Then
                Else
                    con.executequery("UPDATE TBL_BILL_DETAIL SET [ISVALID]='N' WHERE ID=" & updateid)
                    DataGridView1.Rows.RemoveAt(rowindex)
                End If
                ' Order matters: GST reads the new total, and the final amount reads the base that
                ' the GST change refreshes.
                calculatetotalamount()
                calculategst()
                calculatefinalamt()
            End If
            ClearAll()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' A right-click selects the row under the pointer, records its position for the context menu
    ''' and opens the menu; a header click has row index -1, and the resulting exception is ignored.
    ''' </summary>
    Private Sub DataGridView1_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)
        Try
            If e.Button = MouseButtons.Right Then
                DataGridView1.Rows(e.RowIndex).Selected = True
                rowindex = e.RowIndex
                DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(1)
                ContextMenuStrip1.Show(DataGridView1, e.Location)
                ' The later Show call decides where the menu finally appears, at the cursor.
                ContextMenuStrip1.Show(Cursor.Position)
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Copies the selected grid line into the inputs and switches the add button to update mode.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
            If DataGridView1.Rows.Count > 0 Then
                If DataGridView1.SelectedRows.Count > 0 Then
                    ' The position comes from the NO cell minus one, not the row's own Index, so a
                    ' row numbered 3 gives rowindex 2; this relies on NO matching grid order.
                    rowindex = CInt(DataGridView1.SelectedRows(0).Cells("NO").Value - 1)
                    updateid = CInt(DataGridView1.SelectedRows(0).Cells("ID").Value)

                    ' Setting SelectedValue picks the print type by its ID, not by its display
                    ' text.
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

    Private Sub txtcustomername_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcustomername.TextChanged
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtcustomername_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcustomername.SelectionChangeCommitted
        Try

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A changed GST percent recomputes the GST amount, which in turn updates total + GST through
    ''' its handler.
    ''' </summary>
    Private Sub txtgstinpercent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcgstnumber.TextChanged
        Try
            calculategst()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows or hides all GST inputs and labels together with the check box.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Try
            If CheckBox1.Checked = True Then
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
    ''' Loads a bill: customers must be bound before FillHeaderData sets the customer by value, and
    ''' the number is captured once in InvoiceNo for the queries.
    ''' </summary>
    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        Try
            InvoiceNo = CInt(txtbillno.Text.Trim)
            fillclientname()
            FillHeaderData()
            FillDetailData()
            ' If FillHeaderData leaves the check box unchanged, no CheckedChanged fires, so this
            ' call brings the GST fields in line with the box.
            HideShowGST()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same visibility rule as the check box handler, applied directly without waiting for a change
    ''' event.
    ''' </summary>
    Private Sub HideShowGST()
        Try
            If CheckBox1.Checked = True Then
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
    ''' Reads the valid header for InvoiceNo joined to its customer; if there is none, Rows(0)
    ''' throws and no header field is filled.
    ''' </summary>
    Private Sub FillHeaderData()
        Try
            Dim ds As DataSet = con.fill("SELECT CM.CUSTOMER_NAME,BH.CUSTOMER,BH.BILL_DATE,BH.TOTAL_AMOUNT,BH.CGST_NUM,BH.CGST_AMT,BH.SGST_NUM,BH.SGST_AMT,BH.IGST_NUM,BH.IGST_AMT,BH.DESIGN_CHARGE,BH.FINAL_AMOUNT,BH.ADVANCE,BH.PENDING_AMOUNT FROM TBL_CUSTOMER_MASTER CM, TBL_BILL_HEADER BH WHERE BH.CUSTOMER=CM.CUSTOMER_ID AND BH.BILL_NO=" & InvoiceNo & " AND BH.ISVALID='Y'")
            txtcustomername.SelectedValue = ds.Tables(0).Rows(0)("CUSTOMER")
            DateTimePicker1.Value = ds.Tables(0).Rows(0)("BILL_DATE")
            txttotalamount.Text = ds.Tables(0).Rows(0)("TOTAL_AMOUNT")
            Dim cgstnum As String = ds.Tables(0).Rows(0)("CGST_NUM")
            Dim sgstnum As String = ds.Tables(0).Rows(0)("SGST_NUM")
            Dim igstnum As String = ds.Tables(0).Rows(0)("IGST_NUM")
            ' If any of the three GST rates is zero the bill is treated as having no GST, e.g.
            ' CGST 9, SGST 9, IGST 0 takes this branch and leaves the GST boxes unfilled.
            If cgstnum = 0 Or sgstnum = 0 Or igstnum = 0 Then
                CheckBox1.Checked = False
                txttotalamount.Text = ds.Tables(0).Rows(0)("TOTAL_AMOUNT")
                txtdesigncharges.Text = ds.Tables(0).Rows(0)("DESIGN_CHARGE")
                txtfinalamount.Text = ds.Tables(0).Rows(0)("FINAL_AMOUNT")
                txtadvance.Text = ds.Tables(0).Rows(0)("ADVANCE")
                ' Each assignment above fires its recalculation handler; pending has none, so the
                ' stored pending amount written last is what the box shows.
                txtpendingamount.Text = ds.Tables(0).Rows(0)("PENDING_AMOUNT")
                txtcustomername.SelectedValue = ds.Tables(0).Rows(0)("CUSTOMER")
            Else
                CheckBox1.Checked = True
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
    ''' Loads the bill's valid detail lines, joined to print-type names, into a cleared grid with
    ''' twelve columns including the record ID.
    ''' </summary>
    Private Sub FillDetailData()
        Try
            ' 'A' is returned as FLAG so loaded lines can be told apart from "N" lines added and
            ' "U" lines edited on this form.
            Dim ds As DataSet = con.fill("SELECT PTM.PRINT_TYPE,BD.DESCRIPTION,BD.SIZE_H,BD.SIZE_W,BD.SQFT,BD.RATE,BD.QUANTITY,BD.AMOUNT,PTM.PRINT_TYPE_ID,'A' AS FLAG,BD.ID FROM TBL_BILL_DETAIL BD,TBL_PRINT_TYPE_MASTER PTM  WHERE INVOICE_NO=" & InvoiceNo & " AND BD.PRINT_TYPE=PTM.PRINT_TYPE_ID AND BD.ISVALID='Y'")
            DataGridView1.Rows.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                DataGridView1.ColumnCount = 12
                DataGridView1.Columns(0).Name = "NO"
                DataGridView1.Columns(1).Name = "PRINT_TYPE"
                DataGridView1.Columns(2).Name = "DESCRIPTION"
                DataGridView1.Columns(3).Name = "SIZE_H"
                DataGridView1.Columns(4).Name = "SIZE_W"
                DataGridView1.Columns(5).Name = "SQFT"
                DataGridView1.Columns(6).Name = "RATE"
                DataGridView1.Columns(7).Name = "QUANTITY"
                DataGridView1.Columns(8).Name = "AMOUNT"
                DataGridView1.Columns(9).Name = "PRINT_TYPE_ID"
                DataGridView1.Columns(10).Name = "FLAG"
                DataGridView1.Columns(11).Name = "ID"
                ' NO is the row count before the add, so the numbering follows grid order.
                Dim rowcount As Integer = DataGridView1.Rows.Count
                Dim row As String() = New String() {rowcount, ds.Tables(0).Rows(i)("PRINT_TYPE"),
                                                                                           ds.Tables(0).Rows(i)("DESCRIPTION"),
                                                                                           ds.Tables(0).Rows(i)("SIZE_H"),
                                                                                           ds.Tables(0).Rows(i)("SIZE_W"),
                                                                                           ds.Tables(0).Rows(i)("SQFT"),
                                                                                           ds.Tables(0).Rows(i)("RATE"),
                                                                                           ds.Tables(0).Rows(i)("QUANTITY"),
                                                                                           ds.Tables(0).Rows(i)("AMOUNT"),
                                                                                           ds.Tables(0).Rows(i)("PRINT_TYPE_ID"),
                                                                                           ds.Tables(0).Rows(i)("FLAG"),
                                                                                           ds.Tables(0).Rows(i)("ID")}
                DataGridView1.Rows.Add(row)
                ' Print-type ID, flag and record ID stay in the grid for the handlers to read but
                ' are hidden from view.
                DataGridView1.Columns(9).Visible = False
                DataGridView1.Columns(10).Visible = False
                DataGridView1.Columns(11).Visible = False


            Next
        Catch ex As Exception

        End Try
    End Sub
End Class
