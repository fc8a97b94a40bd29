' Builds and saves one print-work bill against an Access database through OLE DB. On load, the
' form picks the next bill number, fills the print-type and customer lists, and shows any line
' items already stored under that number. Each line item's area and amount are computed from
' height, width, rate and quantity as the user types, then inserted into or updated in
' TBL_BILL_DETAIL, after which the grid is reloaded and the bill total rebuilt from its AMOUNT
' column. Totals then pass through a chain of TextChanged handlers: total plus optional VAT gives
' tempfinalamt, design charges are added to reach the final amount, and the advance is subtracted
' to give the pending amount. Saving writes one TBL_BILL_HEADER row and one TBL_PAY_DETAIL row and
' closes the form, with new IDs taken as the current maximum plus one.
Imports System.Data.OleDb


Public Class Billing


    Dim rs As New ResizeControl
    Dim rs1 As New ShapedForm

    Dim commac As String
    ''' <summary>
    ''' Order matters here: the next bill number must be in txtbillno before RefressData filters
    ''' detail rows by it, and calculatetotalamount sums the grid that RefressData has just filled.
    ''' An exception in any step skips the remaining steps without a message.
    ''' </summary>
    Private Sub Billing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rs.FindAllControls(Me)
        Try

            ' Replaces the connection created by the field initializer, so every later method
            ' opens, uses and closes this one instance.
            constr = New OleDbConnection
            ' Points at the Access database file in the application's startup folder, opened
            ' through the ACE OLE DB provider.
            constr.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\FlaxBill.accdb;Jet OLEDB:Database Password=<database-password>;"

            getmaxbillno()
            fillprinttype()
            RefressData()
            calculatetotalamount()
            fillclientname()


        Catch ex As Exception

        End Try
    End Sub

    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        rs.ResizeAllControls(Me)
    End Sub
    ''' <summary>
    ''' Proposes the next bill number as the highest stored BILL_NO plus one, so a stored maximum of
    ''' 245 gives 246, and an empty header table starts at 101. Nothing is written here; the number
    ''' reaches the database with the first detail row or the header.
    ''' </summary>
    Private Sub getmaxbillno()
        Try
            ' Opening an already open OleDbConnection throws, so the connection is opened only
            ' when it is not open; the same check precedes every query in this class.
            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            cmd.Connection = constr
            Dim query As String = "select max(BILL_NO) from TBL_BILL_HEADER"


            ' The command field is replaced with a new command bound to the connection, so any
            ' text or parameters set on the previous cmd are discarded.
            cmd = New OleDbCommand(query, constr)
            Dim dr As OleDbDataReader = cmd.ExecuteReader()


            While dr.Read()
                ' MAX over no rows still returns one row holding DBNull, so the loop runs once and
                ' this branch seeds the numbering.
                If dr.GetValue(0) Is DBNull.Value Then
                    txtbillno.Text = 101
                Else
                    ' dr.Item(0) is converted to Integer implicitly, and the text box then
                    ' receives the incremented number as text.
                    Dim a As Integer = dr.Item(0)
                    txtbillno.Text = a + 1
                End If
            End While
            ' Closes the reader so the connection is free for the next command run on it.
            dr.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills the print-type list with a placeholder followed by every distinct type in the master
    ''' table; btnadd_Click and ClearAll rely on index 0 meaning no type is chosen.
    ''' </summary>
    Private Sub fillprinttype()
        Try
            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            cmd.Connection = constr

            Dim da As New OleDbDataAdapter("SELECT distinct(PRINT_TYPE) FROM `TBL_PRINT_TYPE_MASTER`", constr)
            Dim dt As New DataTable
            da.Fill(dt)
            ' The placeholder is inserted before the rows are added, so it stays at index 0.
            comboprinttype.Items.Insert(0, "- SELECT -")
            comboprinttype.SelectedIndex = 0

            For i As Integer = 0 To dt.Rows.Count - 1
                comboprinttype.Items.Add(dt.Rows(i).Item(0).ToString)
            Next i
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Amount is height × width × rate × quantity, formatted to two decimals: 2 × 3 × 10 × 4 shows
    ''' 240.00. If any of the four boxes is blank or not a number, Decimal.Parse throws and
    ''' txtamount keeps its last value.
    ''' </summary>
    Private Sub calculateamount()
        Try
            Dim amount As Decimal = (Decimal.Parse(txtsizeheight.Text.Trim) * Decimal.Parse(txtsizewidth.Text.Trim) * Decimal.Parse(txtprintrate.Text.Trim) * Decimal.Parse(txtprintqty.Text.Trim))
            txtamount.Text = amount.ToString("0.00")

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Height and width feed both the area and the amount, so their handlers run both calculations,
    ''' while rate and quantity affect only the amount.
    ''' </summary>
    Private Sub txtsizeheight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsizeheight.TextChanged
        Try
            calculateamount()
            calculatesqft()


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Work area is height × width without quantity, so 2 × 3 gives 6.00; it is stored as WORK_SQFT
    ''' for the line.
    ''' </summary>
    Private Sub calculatesqft()
        Try
            Dim sqft As Decimal = (Decimal.Parse(txtsizeheight.Text.Trim) * Decimal.Parse(txtsizewidth.Text.Trim))
            txtworksqft.Text = sqft.ToString("0.00")

        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtprintrate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprintrate.TextChanged
        Try
            calculateamount()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtsizewidth_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsizewidth.TextChanged
        Try
            calculateamount()
            calculatesqft()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtprintqty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprintqty.TextChanged
        Try
            calculateamount()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adds a new line or, when the caption is not "ADD" after btnedit_Click, updates the line
    ''' whose ID is in txtupdate. The first Try rejects a non-numeric height, width or rate before
    ''' any other check runs.
    ''' </summary>
    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click

        Try
            Dim txtheight As Decimal = Decimal.Parse(txtsizeheight.Text.ToString)
            Dim txtwidth As Decimal = Decimal.Parse(txtsizewidth.Text.ToString)
            Dim pr As Decimal = Decimal.Parse(txtprintrate.Text.ToString)

        Catch ex As Exception
            MessageBox.Show("Check Print Size / Rate", "ERROR", MessageBoxButtons.OK)
            Exit Sub
        End Try
        Try

            ' Index 0 is the "- SELECT -" placeholder from fillprinttype.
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

            ' The button caption doubles as the mode flag: btnedit_Click sets it to "Update" and a
            ' finished update sets it back to "ADD".
            If btnadd.Text = "ADD" Then
                insertbilldetail()
                ' If insertbilldetail rethrows, these steps are skipped and the typed values stay
                ' on screen for correction.
                calculatetotalamount()
                ClearAll()
                comboprinttype.Focus()

            Else
                If constr.State = ConnectionState.Open Then
                Else
                    constr.Open()
                End If
                cmd.Connection = constr
                ' OLE DB binds ? placeholders by position, not by name, so the AddWithValue calls
                ' below must stay in the order of the SET columns followed by the ID in WHERE.
                cmd.CommandText = "UPDATE TBL_BILL_DETAIL SET [PRINT_TYPE] = ?, [DESCRIPTION]=?, [SIZE_H]=?, [SIZE_V]=?, [WORK_SQFT]=?, [PRINT_RATE]=?, [QUANTITY]=?, [AMOUNT]=? WHERE [ID] = ?"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@PRINT_TYPE", comboprinttype.SelectedItem.ToString)
                cmd.Parameters.AddWithValue("@DESCRIPTION", txtdescription.Text.Trim)
                cmd.Parameters.AddWithValue("@SIZE_H", txtsizeheight.Text.Trim)
                cmd.Parameters.AddWithValue("@SIZE_V", txtsizewidth.Text.Trim)
                cmd.Parameters.AddWithValue("@WORK_SQFT", txtworksqft.Text.Trim)
                cmd.Parameters.AddWithValue("@PRINT_RATE", txtprintrate.Text.Trim)
                cmd.Parameters.AddWithValue("@QUANTITY", txtprintqty.Text.Trim)
                cmd.Parameters.AddWithValue("@AMOUNT", txtamount.Text.Trim)
                ' txtupdate holds the ID loaded by btnedit_Click; if it is blank, Integer.Parse
                ' throws before the command runs and nothing is updated.
                cmd.Parameters.AddWithValue("@ID", Integer.Parse(txtupdate.Text.Trim))

                cmd.ExecuteNonQuery()
                MessageBox.Show("Record Update Successfully", "Success", MessageBoxButtons.OK)
                btnadd.Text = "ADD"
                RefressData()
                txtbillheadiid.Tag = ""
                calculatetotalamount()
                ClearAll()
                comboprinttype.Focus()
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Resets the line-entry inputs for the next item, with quantity defaulting to 1. Blanking the
    ''' size and rate boxes fires their TextChanged handlers, whose parse fails quietly, so
    ''' txtamount is cleared explicitly at the end.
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
    ''' Rebuilds the bill total from column 7 of the grid, which is AMOUNT in RefressData's SELECT
    ''' order. For lines of 240.00 and 60.00 the total is 300.00; with VAT ticked at 5% the VAT is
    ''' 15.00, tempfinalamt becomes 315.00, and the final amount adds any design charges on top.
    ''' </summary>
    Private Sub calculatetotalamount()


        Try
            Dim sum As Decimal
            For Each row As DataGridViewRow In dgvtypeofwork.Rows
                sum += Decimal.Parse(row.Cells(7).Value)
            Next
            ' Setting the total fires txttotalamount_TextChanged, which rewrites tempfinalamt and
            ' the final amount from the old VAT figure; the lines below overwrite them with the
            ' recalculated VAT.
            txttotalamount.Text = sum.ToString("0.00")
            Dim vatamt As Decimal = 0
            If CheckBox1.Checked Then
                ' The chosen rate is applied to the new total before the base is rebuilt.
                combovat_SelectedIndexChanged(combovat, EventArgs.Empty)
                ' TryParse leaves vatamt at 0 when the VAT box is blank or invalid instead of
                ' throwing.
                Decimal.TryParse(txtvatamount.Text.Trim, vatamt)
            End If
            ' tempfinalamt keeps the total plus VAT before design charges, which calculatefinalamt adds
            ' back on every change.
            tempfinalamt.Text = (sum + vatamt).ToString("0.00")
            txtfinalamount.Text = tempfinalamt.Text
            calculatefinalamt()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Inserts the current entry as a new TBL_BILL_DETAIL row under the bill number on screen.
    ''' maxdilldetailid replaces cmd with a new command, so it must run before CommandText is set or
    ''' the insert text would be lost. Errors are shown and rethrown so btnadd_Click stops before
    ''' clearing the inputs.
    ''' </summary>
    Private Sub insertbilldetail()
        Try


            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            cmd.Connection = constr
            maxdilldetailid()
            ' With no column list, the ten values follow the table's column order: ID, BILL_NO,
            ' PRINT_TYPE, DESCRIPTION, SIZE_H, SIZE_V, WORK_SQFT, PRINT_RATE, QUANTITY, AMOUNT.
            cmd.CommandText = "INSERT INTO TBL_BILL_DETAIL VALUES (?,?,?,?,?,?,?,?,?,?)"
            cmd.Parameters.Clear()
            ' txtdetailid was set a moment earlier by maxdilldetailid.
            cmd.Parameters.AddWithValue("@ID", Integer.Parse(txtdetailid.Text.Trim))
            cmd.Parameters.AddWithValue("@BILL_NO", Integer.Parse(txtbillno.Text.Trim))
            cmd.Parameters.AddWithValue("@PRINT_TYPE", comboprinttype.SelectedItem.ToString)
            cmd.Parameters.AddWithValue("@DESCRIPTION", txtdescription.Text.ToString)
            cmd.Parameters.AddWithValue("@SIZE_H", txtsizeheight.Text.Trim)
            cmd.Parameters.AddWithValue("@SIZE_V", txtsizewidth.Text.Trim)
            ' The numeric columns are parsed here, so a blank area, rate, quantity or amount box
            ' makes the insert fail with a message.
            cmd.Parameters.AddWithValue("@WORK_SQFT", Decimal.Parse(txtworksqft.Text.Trim))
            cmd.Parameters.AddWithValue("@PRINT_RATE", Decimal.Parse(txtprintrate.Text.Trim))
            cmd.Parameters.AddWithValue("@QUANTITY", Decimal.Parse(txtprintqty.Text.Trim))
            cmd.Parameters.AddWithValue("@AMOUNT", Decimal.Parse(txtamount.Text.Trim))
            cmd.ExecuteNonQuery()
            RefressData()
            comboprinttype.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK)
            Throw
        End Try

    End Sub
    ''' <summary>
    ''' Reloads the grid with the lines for the bill number in txtbillno. Other methods rely on this
    ''' SELECT order: AMOUNT sits at index 7 for calculatetotalamount, and ID is read by name for
    ''' edit and delete. The connection is closed afterwards, and a blank or non-numeric bill number
    ''' leaves the grid as it was.
    ''' </summary>
    Private Sub RefressData()
        Try
            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            Dim da As New OleDbDataAdapter("SELECT PRINT_TYPE,DESCRIPTION,SIZE_H,SIZE_V,WORK_SQFT,PRINT_RATE,QUANTITY,AMOUNT,ID FROM `TBL_BILL_DETAIL` WHERE BILL_NO = ?", constr)
            da.SelectCommand.Parameters.AddWithValue("@BILL_NO", Integer.Parse(txtbillno.Text.Trim))
            Dim dt As New DataTable
            da.Fill(dt)
            dgvtypeofwork.DataSource = dt
            constr.Close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The next detail ID is the table-wide maximum plus one, not counted per bill, and an empty
    ''' table starts at 1; a stored maximum of 41 gives 42.
    ''' </summary>
    Private Sub maxdilldetailid()
        Try
            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            Dim query As String = "select max(ID) from TBL_BILL_DETAIL"
            cmd = New OleDbCommand(query, constr)
            Dim dr As OleDbDataReader = cmd.ExecuteReader()


            While dr.Read()
                If dr.GetValue(0) Is DBNull.Value Then
                    txtdetailid.Text = 1
                Else
                    Dim a As Integer = dr.Item(0)
                    txtdetailid.Text = a + 1
                End If
            End While
            dr.Close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Saves the bill: it validates the customer and amount fields, writes the header row and then
    ''' the payment row, clears the totals and closes the form. With VAT ticked, a rate other than
    ''' the "-ADD-" placeholder must be chosen, because converting that text to Decimal throws and
    ''' the inner handler shows the error before any insert.
    ''' </summary>
    Private Sub btnsaveprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsaveprint.Click

        Try

            ' The advance is compared with the final amount, which already includes VAT and design
            ' charges, so 400 against a final of 365.00 is refused.
            If txtadvance.Text.Trim <> "" AndAlso Decimal.Parse(txtadvance.Text.Trim) > Decimal.Parse(txtfinalamount.Text.Trim) Then
                MessageBox.Show("Amount Must Not Be Greater Than Total", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If
            If txtcustomername.Text = "" Then
                MessageBox.Show("Enter Customer Name", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If
            If txtaddress.Text = "" Then
                MessageBox.Show("Enter Customer Address", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If
            If txtcontactno.Text = "" Then
                MessageBox.Show("Enter Customer Contact No", "ERROR", MessageBoxButtons.OK)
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

            Try

                If constr.State = ConnectionState.Open Then
                Else
                    constr.Open()
                End If
                ' Sets txtbillheadiid to the next header ID and replaces cmd, so the insert text
                ' below goes onto that new command.
                getmaxbillid()
                Dim vatno As Decimal
                Dim vatgivenno As String
                Dim vatamt As Decimal

                ' The VAT rate, the "Vat NO:" label and the VAT amount are taken only when the box
                ' is ticked; otherwise zeros and "-" are stored.
                If CheckBox1.Checked Then
                    vatno = CType(combovat.SelectedItem.ToString, Decimal)
                    vatgivenno = "Vat NO:" & txtvatno.Text.ToString()
                    vatamt = CType(txtvatamount.Text.Trim, Decimal)
                End If
                If Not CheckBox1.Checked Then
                    vatno = 0
                    vatgivenno = "-"
                    vatamt = 0
                End If


                Dim advancepay As Decimal = Decimal.Parse(txtadvance.Text.Trim)
                Dim designcharges As Decimal = Decimal.Parse(txtdesigncharges.Text.Trim)
                ' The bill date is placed in the SQL text through cdate() rather than bound as a
                ' parameter, so it fills the fifth column, and the fifteen placeholders map in
                ' order to ID, BILL_NO, USER, CUSTOMER_NAME, then ADDRESS through PENDING_AMOUNT.
                cmd.CommandText = "insert into TBL_BILL_HEADER values (?,?,?,?,cdate('" & (New Common_Functions).Date_Pass_ToDB(DateTimePicker1.Value.Year, DateTimePicker1.Value.Month, DateTimePicker1.Value.Day) & "'),?,?,?,?,?,?,?,?,?,?,?)"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@ID", Integer.Parse(txtbillheadiid.Text.Trim))
                cmd.Parameters.AddWithValue("@BILL_NO", Integer.Parse(txtbillno.Text.Trim))
                ' Label21 holds the user passed to the constructor.
                cmd.Parameters.AddWithValue("@USER", Label21.Text.ToString)
                cmd.Parameters.AddWithValue("@CUSTOMER_NAME", txtcustomername.Text.ToString)
                cmd.Parameters.AddWithValue("@ADDRESS", txtaddress.Text.ToString)
                cmd.Parameters.AddWithValue("@CONTACT_NO", txtcontactno.Text.Trim)
                cmd.Parameters.AddWithValue("@TOTAL_AMOUNT", Decimal.Parse(txttotalamount.Text.Trim))
                cmd.Parameters.AddWithValue("@VAT", vatno.ToString())
                cmd.Parameters.AddWithValue("@VAT_NO", vatgivenno)
                cmd.Parameters.AddWithValue("@VAT_AMOUNT", vatamt)
                cmd.Parameters.AddWithValue("@VAT_TOTAL", Decimal.Parse(tempfinalamt.Text.Trim))
                ' AwayFromZero rounds a midpoint away from zero, so 12.345 is stored as 12.35
                ' rather than the 12.34 that default banker's rounding would give.
                cmd.Parameters.AddWithValue("@DESIGN_CHARGES", Math.Round(designcharges, 2, MidpointRounding.AwayFromZero))
                cmd.Parameters.AddWithValue("@FINAL_AMOUNT", Decimal.Parse(txtfinalamount.Text.Trim))
                cmd.Parameters.AddWithValue("@ADVANCE", Math.Round(advancepay, 2, MidpointRounding.AwayFromZero))
                cmd.Parameters.AddWithValue("@PENDING_AMOUNT", Decimal.Parse(txtpendingamount.Text.Trim))
                cmd.ExecuteNonQuery()
                MessageBox.Show("Record Insert Successfully", "Success", MessageBoxButtons.OK)
                ' The payment row reads the bill number, customer name, advance and pending
                ' amount, so it must be written before ClearHAll and the bill-number reset below
                ' empty those boxes.
                insertinotpaydetail()
                ClearHAll()
                txtbillno.Text = ""
                If CheckBox1.Checked Then
                    Billwithvat.Show()

                End If
                If Not CheckBox1.Checked Then
                    Dim billno As Integer = Val(txtbillno.Text.Trim)
                End If
                Me.Refresh()
                ' Closing the form ends this bill; a later Billing_Load picks the following bill
                ' number.
                Me.Close()

                Try

                    calculatefinalamt()
                Catch ex As Exception

                End Try
            Catch ex As Exception
                MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK)
            End Try
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Records the advance as a TBL_PAY_DETAIL row. Failures are shown but not rethrown, so the
    ''' header saved just before stays in place either way.
    ''' </summary>
    Private Sub insertinotpaydetail()
        Try
            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            cmd.Connection = constr
            paydetailid()
            Dim advancepay As Decimal = Decimal.Parse(txtadvance.Text.Trim)
            cmd.CommandText = "INSERT INTO TBL_PAY_DETAIL VALUES (?,?,?,?,?,?)"
            cmd.Parameters.Clear()
            ' Positional order again: ID, BILL_NO, CUSTOMER_NAME, PAY_DATE, ADVANCE,
            ' PENDING_AMOUNT. The ID goes in as the text from paydetailid and the date as a
            ' dd-MM-yyyy string, leaving the conversion to the database.
            cmd.Parameters.AddWithValue("@ID", txtpaydetailid.Text.Trim)
            cmd.Parameters.AddWithValue("@BILL_NO", Integer.Parse(txtbillno.Text.Trim))
            cmd.Parameters.AddWithValue("@CUSTOMER_NAME", txtcustomername.Text.ToString)
            cmd.Parameters.AddWithValue("@PAY_DATE", DateTimePicker1.Value.ToString("dd-MM-yyyy"))
            cmd.Parameters.AddWithValue("@ADVANCE", advancepay.ToString("0.00"))
            cmd.Parameters.AddWithValue("@PENDING_AMOUNT", txtpendingamount.Text.Trim)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK)

        End Try

    End Sub
    ''' <summary>
    ''' Applies the same maximum-plus-one rule to payment rows, starting at 1; it also replaces cmd,
    ''' which is why insertinotpaydetail calls it before setting CommandText.
    ''' </summary>
    Private Sub paydetailid()
        Try
            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            Dim query As String = "select max(ID) from TBL_PAY_DETAIL"
            cmd = New OleDbCommand(query, constr)
            Dim dr As OleDbDataReader = cmd.ExecuteReader()


            While dr.Read()
                If dr.GetValue(0) Is DBNull.Value Then
                    txtpaydetailid.Text = 1
                Else
                    Dim a As Integer = dr.Item(0)
                    txtpaydetailid.Text = a + 1
                End If
            End While
            dr.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Clears the header and totals boxes after a save; each clear fires the dependent TextChanged
    ''' handlers, whose parses then fail quietly on the blanks.
    ''' </summary>
    Private Sub ClearHAll()
        Try
            txtcustomername.Text = ""
            txtaddress.Text = ""
            txtcontactno.Text = ""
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
    ''' Computes the next header ID as the maximum plus one, or 1 for an empty table, and writes it
    ''' into txtbillheadiid for the insert in btnsaveprint_Click.
    ''' </summary>
    Private Sub getmaxbillid()

        Try
            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            cmd.Connection = constr
            Dim query As String = "select max(ID) from TBL_BILL_HEADER"


            cmd = New OleDbCommand(query, constr)
            Dim dr As OleDbDataReader = cmd.ExecuteReader()


            While dr.Read()
                If dr.GetValue(0) Is DBNull.Value Then
                    txtbillheadiid.Text = 1
                Else
                    Dim a As Integer = dr.Item(0)
                    txtbillheadiid.Text = a + 1
                End If
            End While
            dr.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Ticking VAT shows the VAT controls, loads the rate list and the stored VAT number, and
    ''' resets design charges and advance to 0 so the chain recomputes the final and pending
    ''' amounts. Unticking selects the placeholder, which sets the VAT amount to 0 and so makes the
    ''' final amount equal the plain total.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Try


            If CheckBox1.Checked Then
                combovat.Visible = True
                txtvatamount.Visible = True
                txtvatno.Visible = True

                ' Rates run from 0 to 100 in steps of 0.5, which binary floating point holds
                ' exactly, so the loop adds 201 values after the placeholder. Selecting the
                ' placeholder fires combovat_SelectedIndexChanged and zeroes the VAT amount.
                combovat.Items.Insert(0, "-ADD-")
                combovat.SelectedIndex = 0
                Dim i As Double = 0
                Do
                    combovat.Items.Add(i)
                    i = i + 0.5
                Loop While i <= 100
                fillvatno()
                fiinalamt()

                txtdesigncharges.Text = 0
                txtadvance.Text = 0
            End If
            If Not CheckBox1.Checked Then
                combovat.Visible = False
                txtvatamount.Visible = False
                txtvatno.Visible = False
                ' Selecting index 0 while the items still exist fires the VAT handler, which
                ' zeroes the VAT amount before the list is emptied.
                combovat.SelectedIndex = 0
                txtvatnamount.Text = 0
                txtvatnamount.Text = txttotalamount.Text
                txtvatnamount.Text = txtvatnamount.Text
                txtdesigncharges.Text = 0
                txtadvance.Text = 0
                ' The list is emptied on untick so that ticking again builds it once rather than
                ' appending a second copy.
                combovat.Items.Clear()
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Final amount = VAT + total + design charges, for example 15.00 + 300.00 + 50.00 = 365.00; a
    ''' blank part makes the parse throw and leaves the old figure.
    ''' </summary>
    Private Sub fiinalamt()
        Try

            Dim total As Decimal = Decimal.Parse(txtvatamount.Text.Trim) + Decimal.Parse(txttotalamount.Text.Trim) + Decimal.Parse(txtdesigncharges.Text.Trim)
            txtfinalamount.Text = total.ToString("0.00")

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Shows VAT_NO from the first row of TBL_VAT; with no rows, the row index throws and txtvatno
    ''' keeps its text.
    ''' </summary>
    Private Sub fillvatno()
        Try

            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            Dim da As New OleDbDataAdapter("SELECT VAT_NO FROM TBL_VAT", constr)
            Dim dt As New DataTable
            da.Fill(dt)
            txtvatno.Text = (dt.Rows(0)(0))
            constr.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Loads the selected grid line back into the entry fields by its ID and switches btnadd to
    ''' update mode. The size, rate and quantity assignments fire the amount handlers, but the
    ''' stored AMOUNT is written last, so it is the value that stays shown.
    ''' </summary>
    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try

            If dgvtypeofwork.Rows.Count > 0 Then
                If dgvtypeofwork.SelectedRows.Count > 0 Then

                    ' "ID" is the last column of RefressData's SELECT, and the grid columns follow
                    ' that order.
                    Dim id As Integer = dgvtypeofwork.SelectedRows(0).Cells("ID").Value
                    If constr.State = ConnectionState.Open Then
                    Else
                        constr.Open()
                    End If
                    Dim da As New OleDbDataAdapter("SELECT PRINT_TYPE,DESCRIPTION,SIZE_H,SIZE_V,WORK_SQFT,PRINT_RATE,QUANTITY,AMOUNT,ID FROM TBL_BILL_DETAIL  WHERE ID=" & id, constr)
                    Dim dt As New DataTable
                    da.Fill(dt)
                    ' txtupdate carries this ID to the UPDATE in btnadd_Click.
                    txtupdate.Text = id
                    comboprinttype.Text = dt.Rows(0)("PRINT_TYPE")
                    txtdescription.Text = dt.Rows(0)("DESCRIPTION")
                    txtsizeheight.Text = dt.Rows(0)("SIZE_H")
                    txtsizewidth.Text = dt.Rows(0)("SIZE_V")
                    txtworksqft.Text = dt.Rows(0)("WORK_SQFT")
                    txtprintrate.Text = dt.Rows(0)("PRINT_RATE")
                    txtprintqty.Text = dt.Rows(0)("QUANTITY")
                    txtamount.Text = dt.Rows(0)("AMOUNT")
                    txtdetailid.Tag = id
                    btnadd.Text = "Update"
                    constr.Close()

                End If

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Deletes the selected line by ID, then reloads the grid and rebuilds the total so the bill
    ''' amounts match the remaining lines.
    ''' </summary>
    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        Try

            If dgvtypeofwork.Rows.Count > 0 Then
                If dgvtypeofwork.SelectedRows.Count > 0 Then
                    Dim id As Integer = dgvtypeofwork.SelectedRows(0).Cells("ID").Value

                    If constr.State = ConnectionState.Open Then
                    Else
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
    ''' Index 0 is the "-ADD-" placeholder and means no VAT. Otherwise VAT = rate / 100 × total, so
    ''' 12.5% of 300.00 gives 37.50. A blank total makes the conversion throw, and the VAT box keeps
    ''' its old value.
    ''' </summary>
    Private Sub combovat_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combovat.SelectedIndexChanged

        Try
            If combovat.SelectedIndex = 0 Then
                txtvatamount.Text = 0
                Exit Sub
            End If
        Catch ex As Exception

        End Try

        Try
            Dim totalamt As Decimal = CType(txttotalamount.Text.Trim, Decimal)
            Dim vat As Decimal = CType(combovat.SelectedItem.ToString, Decimal)
            Dim totalvat As Decimal = (vat / 100) * totalamt
            txtvatamount.Text = totalvat.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Any VAT change resets the VAT-inclusive total, tempfinalamt and the final amount to VAT +
    ''' total. The final amount is assigned again after tempfinalamt so that
    ''' txtfinalamount_TextChanged reruns with the new base and adds the design charges back.
    ''' </summary>
    Private Sub txtvatamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtvatamount.TextChanged
        Try
            Dim totalvatamt As Decimal = Decimal.Parse(txtvatamount.Text.Trim) + Decimal.Parse(txttotalamount.Text.Trim)
            txtvatnamount.Text = totalvatamt.ToString("0.00")
            txtfinalamount.Text = totalvatamt.ToString("0.00")
            tempfinalamt.Text = totalvatamt.ToString("0.00")
            txtfinalamount.Text = totalvatamt.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Computes the same sum when the bill total changes, without the second assignment;
    ''' calculatetotalamount sets tempfinalamt and the final amount again right after it changes the
    ''' total.
    ''' </summary>
    Private Sub txttotalamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttotalamount.TextChanged
        Try
            Dim totalvatamt As Decimal = Decimal.Parse(txtvatamount.Text.Trim) + Decimal.Parse(txttotalamount.Text.Trim)
            txtvatnamount.Text = totalvatamt.ToString("0.00")
            txtfinalamount.Text = totalvatamt.ToString("0.00")
            tempfinalamt.Text = totalvatamt.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub


    Private Sub txtvatnamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtvatnamount.TextChanged


    End Sub
    ''' <summary>
    ''' Design charges are added onto tempfinalamt rather than onto the final amount, so edits never
    ''' compound: on a base of 315.00, typing 50 and then 60 gives 365.00 and then 375.00.
    ''' </summary>
    Private Sub txtdesigncharges_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdesigncharges.TextChanged
        Try
            calculatefinalamt()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Writes both the shared finalamt field and the final amount box; the new text fires
    ''' txtfinalamount_TextChanged, which also refreshes the pending amount.
    ''' </summary>
    Private Sub calculatefinalamt()
        Try
            finalamt = Decimal.Parse(tempfinalamt.Text.Trim) + Decimal.Parse(txtdesigncharges.Text.Trim)
            txtfinalamount.Text = finalamt.ToString("0.00")
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Pending = final amount − advance, for example 365.00 − 100.00 = 265.00; a blank advance
    ''' leaves the pending box unchanged.
    ''' </summary>
    Private Sub txtadvance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtadvance.TextChanged

        Try
            finalamt = Decimal.Parse(txtfinalamount.Text.Trim) - Decimal.Parse(txtadvance.Text.Trim)
            txtpendingamount.Text = finalamt.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the final amount from tempfinalamt plus design charges and then the pending
    ''' amount from that result, so a direct edit of the final amount is replaced by that sum.
    ''' calculatefinalamt re-enters this handler when its result differs from the current text.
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


    Private Sub txtcustomername_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


        Try
            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            Dim cmd As New OleDbDataAdapter("select CUSTOMER_NAME from TBL_BILL_HEADER where CUSTOMER_NAME like ? ", constr)
            cmd.SelectCommand.Parameters.AddWithValue("@CUSTOMER_NAME", "%" + txtcustomername.Text.ToString() + "%")
            Dim dtb As New DataTable

            cmd.Fill(dtb)

            Dim ds As New DataSet

            txtcustomername.Text = dtb.Rows(0)(0)

            constr.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            Dim cmd As New OleDbDataAdapter("select CUSTOMER_NAME from TBL_BILL_HEADER where CUSTOMER_NAME like ? ", constr)
            cmd.SelectCommand.Parameters.AddWithValue("@CUSTOMER_NAME", "%" + txtcustomername.Text.ToString() + "%")
            Dim dtb As New DataTable
            cmd.Fill(dtb)


            For i As Integer = 0 To dtb.Rows.Count - 1
            Next i
            constr.Close()


        Catch ex As Exception

        End Try
    End Sub

    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Lists each distinct customer from past headers in the customer box so a returning customer
    ''' can be picked; picking one runs txtcustomername_SelectedIndexChanged.
    ''' </summary>
    Private Sub fillclientname()
        Try
            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            Dim cmd As New OleDbDataAdapter("select distinct(CUSTOMER_NAME) from TBL_BILL_HEADER", constr)
            Dim dtb As New DataTable
            cmd.Fill(dtb)
            For i As Integer = 0 To dtb.Rows.Count - 1
                txtcustomername.Items.Add(dtb.Rows(i).Item(0).ToString)
            Next i
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shared by all database methods: each opens this connection when needed, and several, such as
    ''' RefressData, fillvatno, btnedit_Click and btndelete_Click, close it again.
    ''' </summary>
    Dim constr As New OleDbConnection
    ''' <summary>
    ''' Shared command: the max-ID methods replace it with a new instance, and the insert and update
    ''' paths set their text and parameters on whichever instance it holds at that moment.
    ''' </summary>
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim dr As OleDbDataReader
    ''' <summary>
    ''' finalamt holds the last computed final or pending figure; calculatefinalamt and the advance
    ''' and final-amount handlers overwrite it in turn, so its value is meaningful only right after
    ''' one of them sets it.
    ''' </summary>
    Dim finalamt As Decimal
    Dim user As String
    ''' <summary>
    ''' Takes the user that is shown in Label21 and saved in each header's USER column.
    ''' </summary>
    Public Sub New(ByVal No As String)
        ' This call is required by the designer.
        InitializeComponent()
        user = No
        Label21.Text = user
    End Sub
    ''' <summary>
    ''' Fills the address and contact number from the first past header with the chosen name; a name
    ''' with no match makes the row lookup throw and leaves both boxes as they were.
    ''' </summary>
    Private Sub txtcustomername_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcustomername.SelectedIndexChanged
        Try
            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            Dim da As New OleDbDataAdapter("select ADDRESS,CONTACT_NO from TBL_BILL_HEADER WHERE CUSTOMER_NAME=?", constr)
            da.SelectCommand.Parameters.AddWithValue("@CUSTOMER_NAME", txtcustomername.Text.ToString)
            Dim dt As New DataTable
            da.Fill(dt)
            txtaddress.Text = dt.Rows(0)("ADDRESS").ToString
            txtcontactno.Text = dt.Rows(0)("CONTACT_NO").ToString
        Catch ex As Exception

        End Try
    End Sub
End Class
