' A Windows Forms screen for editing a saved bill in an Access database. It looks up a bill by
' number, loads its header into text boxes and its detail rows into a grid, and lets the user add,
' edit or delete detail lines. Each of those actions rebinds the grid and recomputes the total.
' Totals flow through chained TextChanged handlers: line amount, then bill total, then VAT, then
' final amount, then pending amount. One connection (constr), one shared command (cmd) and one
' reader (dr) serve every query, and each method opens the connection only if it is not already
' open.
Imports System.Data.OleDb
Public Class UpdateBill
    Dim rs As New ResizeControl
    Dim rs1 As New ShapedForm
    Dim commac As String
    ''' <summary>
    ''' The single connection every method reuses. Methods check State before calling Open, because
    ''' opening a connection that is already open raises an exception. Some methods close it
    ''' afterwards and others leave it open.
    ''' </summary>
    Dim constr As New OleDbConnection
    ''' <summary>
    ''' A command shared by the update and insert paths. maxdilldetailid and paydetailid replace it
    ''' with a new OleDbCommand, so callers must set its text and parameters only after those
    ''' helpers return.
    ''' </summary>
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    ''' <summary>
    ''' The reader used by the ID helpers. It is closed before the shared connection runs its next
    ''' command, since an open reader blocks other commands on that connection.
    ''' </summary>
    Dim dr As OleDbDataReader

    Private Sub Form1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        rs.ResizeAllControls(Me)
    End Sub
    Private Sub UpdateBill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rs.FindAllControls(Me)
        Try
            constr = New OleDbConnection
            ' Points the ACE OLE DB provider at FlaxBill.accdb in the application's startup
            ' folder. Only the string is set here; the connection is opened later, on demand.
            constr.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + Application.StartupPath + "\FlaxBill.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
        Catch ex As Exception
        End Try
    End Sub

    ''''''''''''''''''''SEARCH DETAIL BILL''''''''''''''''''''''''''''''
    Private Sub btnfindbill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfindbill.Click
        ' The header is loaded first, then the grid, then the total from the grid. Each helper
        ' catches its own errors, so a failure in one does not stop the others.
        Try
            fillalltextbox()
            filldetail()
            ' Recomputing from the grid overwrites tempfinalamt, which fillalltextbox filled from
            ' the stored VAT+AMOUNT column. That change then cascades into the final and pending
            ' amounts.
            calculatetotalamount()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub filldetail()
        Try
            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            ' The column order matters: calculatetotalamount reads AMOUNT by its position (index
            ' 7), and ID is placed last so the edit and delete handlers can find it by name.
            Dim da As New OleDb.OleDbDataAdapter("SELECT PRINT_TYPE,DESCRIPTION,SIZE_H,SIZE_V,WORK_SQFT,PRINT_RATE,QUANTITY,AMOUNT,ID FROM `TBL_BILL_DETAIL` WHERE BILL_NO = ?", constr)
            da.SelectCommand.Parameters.AddWithValue("@BILL_NO", txtbillno.Text.Trim)
            Dim dataT As New DataTable
            da.Fill(dataT)
            ' Binding a new DataTable replaces the grid's rows entirely, so rows from a previously
            ' searched bill do not linger.
            dgvtypeofwork.DataSource = dataT
            constr.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub fillalltextbox()
        Try
            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            cmd.Connection = constr
            ' OleDb matches parameters by position, not by name, so "@BILL_NO" is only a label for
            ' the single "?".
            Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM TBL_BILL_HEADER  WHERE BILL_NO=?", constr)
            da.SelectCommand.Parameters.AddWithValue("@BILL_NO", txtbillno.Text.Trim)
            Dim dataT As New DataTable
            da.Fill(dataT)
            ' Only the first matching row is read. If no bill has that number, Rows(0) throws, the
            ' Catch swallows it, and the fields keep their previous values.
            txtname.Text = dataT.Rows(0).Item("CUSTOMER_NAME")
            txtdate.Text = dataT.Rows(0).Item("BILL_DATE")
            txtaddress.Text = dataT.Rows(0).Item("ADDRESS")
            txtkeepername.Text = dataT.Rows(0).Item("KEEPER_NAME")
            txtcontactno.Text = dataT.Rows(0).Item("CONTACT_NO")
            txtadvance.Text = dataT.Rows(0).Item("ADVANCE")
            txtpendingamount.Text = dataT.Rows(0).Item("PENDING_AMOUNT")
            txtdesigncharges.Text = dataT.Rows(0).Item("DESIGN_CHARGE")
            txtfinalamount.Text = dataT.Rows(0).Item("FINAL_AMOUNT")
            tempfinalamt.Text = dataT.Rows(0).Item("VAT+AMOUNT")
            txttotalamount.Text = dataT.Rows(0).Item("")
        Catch ex As Exception
        End Try
    End Sub
    ''''''''''''''''''''''''''' ADD BUTTON (Detail Section) ''''''''''''''''''''''''''''
    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click
        Try
            ' These parses exist only to validate the input. Empty or non-numeric height, width or
            ' rate fails here, shows one combined message and leaves the handler.
            Dim a As Decimal = Decimal.Parse(txtsizeheight.Text.ToString)
            Dim b As Decimal = Decimal.Parse(txtsizewidth.Text.ToString)
            Dim c As Decimal = Decimal.Parse(txtprintrate.Text.ToString)
        Catch ex As Exception
            MessageBox.Show("Check Print Size / Rate", "ERROR", MessageBoxButtons.OK)
            Exit Sub
        End Try
        Try
            ' Description is checked only after the numeric fields parse. Quantity is not
            ' validated here, though calculateamount needs it to fill txtamount.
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
            ' The button caption doubles as the mode flag: "ADD" inserts a new detail row, and any
            ' other caption (btnedit sets "Update") updates the row whose ID is in txtupdate.
            If btnadd.Text = "ADD" Then

                insertbilldetail()
                calculatetotalamount()
                ClearAll()
            Else
                If constr.State = ConnectionState.Open Then
                Else : constr.Open()
                End If
                cmd.Connection = constr
                ' The "?" placeholders are filled in the order the parameters are added below,
                ' ending with the ID that goes into the WHERE clause.
                cmd.CommandText = "UPDATE TBL_BILL_DETAIL SET [PRINT_TYPE] = ?, [DESCRIPTION]=?, [SIZE_H]=?, [SIZE_V]=?, [WORK_SQFT]=?, [PRINT_RATE]=?, [QUANTITY]=?, [AMOUNT]=? WHERE [ID] = ?"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@PRINT_TYPE", txtprinttype.Text.ToString)
                cmd.Parameters.AddWithValue("@DESCRIPTION", txtdescription.Text.Trim)
                cmd.Parameters.AddWithValue("@SIZE_H", txtsizeheight.Text.Trim())
                cmd.Parameters.AddWithValue("@SIZE_V", txtsizewidth.Text.Trim())
                cmd.Parameters.AddWithValue("@WORK_SQFT", txtworksqft.Text.Trim())
                cmd.Parameters.AddWithValue("@PRINT_RATE", txtprintrate.Text.Trim())
                cmd.Parameters.AddWithValue("@QUANTITY", txtprintqty.Text.Trim())
                cmd.Parameters.AddWithValue("@AMOUNT", txtamount.Text.Trim())
                ' txtupdate holds the ID that btnedit stored from the selected grid row. After the
                ' update, the caption goes back to "ADD", so the next click inserts.
                cmd.Parameters.AddWithValue("@ID", txtupdate.Text.Trim())
                cmd.ExecuteNonQuery()
                MessageBox.Show("Record Update Successfully", "Success", MessageBoxButtons.OK)
                btnadd.Text = "ADD"
                RefressData()
                calculatetotalamount()
                ClearAll()
            End If
        Catch ex As Exception
        End Try

    End Sub
    Private Sub insertbilldetail()
        Try
            If constr.State = ConnectionState.Open Then
            Else : constr.Open()
            End If
            cmd.Connection = constr
            ' This must run before CommandText and Parameters are set. It replaces cmd with a new
            ' command on constr, so anything set on the old cmd would be lost.
            maxdilldetailid()
            Dim amt As Decimal = Decimal.Parse(txtprintrate.Text.Trim)
            ' A positional insert with no column list, so the ten values must follow the table's
            ' column order: ID, BILL_NO, then the eight detail fields.
            cmd.CommandText = "INSERT INTO TBL_BILL_DETAIL VALUES (?,?,?,?,?,?,?,?,?,?)"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", txtdetailid.Text.Trim())
            cmd.Parameters.AddWithValue("@BILL_NO", txtbillno.Text.ToString)
            cmd.Parameters.AddWithValue("@PRINT_TYPE", txtprinttype.Text.ToString)
            cmd.Parameters.AddWithValue("@DESCRIPTION", txtdescription.Text.ToString)
            cmd.Parameters.AddWithValue("@SIZE_H", txtsizeheight.Text.Trim)
            cmd.Parameters.AddWithValue("@SIZE_V", txtsizewidth.Text.Trim)
            cmd.Parameters.AddWithValue("@WORK_SQFT", txtworksqft.Text.Trim)
            cmd.Parameters.AddWithValue("@PRINT_RATE", txtprintrate.Text.Trim)
            cmd.Parameters.AddWithValue("@QUANTITY", txtprintqty.Text.Trim)
            cmd.Parameters.AddWithValue("@AMOUNT", txtamount.Text.Trim.ToString)
            cmd.ExecuteNonQuery()
            MessageBox.Show("Record Insert Successfully", "Success", MessageBoxButtons.OK)
            RefressData()
        Catch ex As Exception
            MessageBox.Show("Record Not Inserted", "ERROR", MessageBoxButtons.OK)
            ' The rethrow reaches btnadd_Click's Catch. There, calculatetotalamount and ClearAll
            ' are skipped, and the user's input stays in place for correction.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Works out the next detail ID as MAX(ID)+1 and writes it to txtdetailid. An empty table
    ''' returns DBNull, giving 1; a maximum of 41 gives 42.
    ''' </summary>
    Private Sub maxdilldetailid()
        Try
            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            ''''''''''''AUTO INCREMENT'''''''''''''''''''''''''''''''''''
            Dim MyQuery As String = "select max(ID) from TBL_BILL_DETAIL"
            cmd = New OleDbCommand(MyQuery, constr)
            dr = cmd.ExecuteReader()
            ' MAX returns exactly one row, so this loop body runs once.
            While dr.Read()
                If dr.GetValue(0) Is DBNull.Value Then
                    txtdetailid.Text = 1
                Else
                    Dim id As Integer = Convert.ToInt32(dr(0))
                    txtdetailid.Text = id + 1
                End If
            End While
            dr.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads the selected grid row back into the input boxes and switches btnadd into update mode.
    ''' With no selected row, it does nothing.
    ''' </summary>
    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try
            If dgvtypeofwork.Rows.Count > 0 Then
                If dgvtypeofwork.SelectedRows.Count > 0 Then
                    ' Reads the ID column by name from the grid. That column comes last in the
                    ' SELECT used by filldetail and RefressData.
                    Dim currentid As Integer = dgvtypeofwork.SelectedRows(0).Cells("ID").Value
                    If constr.State = ConnectionState.Open Then
                    Else
                        constr.Open()
                    End If
                    Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM TBL_BILL_DETAIL  WHERE ID=" & currentid, constr)
                    Dim dataT As New DataTable
                    da.Fill(dataT)
                    ' txtupdate carries this ID to the UPDATE statement in btnadd_Click.
                    txtupdate.Text = currentid
                    txtprinttype.Text = dataT.Rows(0).Item("PRINT_TYPE")
                    txtdescription.Text = dataT.Rows(0).Item("DESCRIPTION")
                    txtsizeheight.Text = dataT.Rows(0).Item("SIZE_H")
                    txtsizewidth.Text = dataT.Rows(0).Item("SIZE_V")
                    txtworksqft.Text = dataT.Rows(0).Item("WORK_SQFT")
                    txtprintrate.Text = dataT.Rows(0).Item("PRINT_RATE")
                    txtprintqty.Text = dataT.Rows(0).Item("QUANTITY")
                    ' Each assignment above fires TextChanged handlers that recompute amount and
                    ' sqft from partly loaded values. The stored sqft and amount are assigned
                    ' after the sizes, rate and quantity, so the saved figures are what remain
                    ' shown.
                    txtamount.Text = dataT.Rows(0).Item("AMOUNT")
                    txtdetailid.Tag = currentid

                    ' Switching the caption makes the next btnadd click update this row instead of
                    ' inserting one.
                    btnadd.Text = "Update"
                    constr.Close()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Height and width both affect the line amount and the area, so each recomputes both. Rate and
    ''' quantity only affect the amount.
    ''' </summary>
    Private Sub txtsizeheight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsizeheight.TextChanged
        Try
            calculateamount()
            calculatesqft()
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

    Private Sub txtprintrate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprintrate.TextChanged
        Try
            calculateamount()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtprintqty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprintqty.TextChanged
        Try
            calculateamount()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub calculateamount()
        Try
            ' Line amount = height × width × rate × quantity. For example, 2 × 3 × 10 × 4 gives
            ' "240.00". If any box is empty or non-numeric, the parse throws and txtamount keeps
            ' its old text.
            Dim amt As Decimal = Decimal.Parse(txtsizeheight.Text.Trim()) * Decimal.Parse(txtsizewidth.Text.Trim()) * Decimal.Parse(txtprintrate.Text.Trim()) * Decimal.Parse(txtprintqty.Text.Trim())
            txtamount.Text = amt.ToString("0.00")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Sums the AMOUNT column of every grid row into both the total box and tempfinalamt. Setting
    ''' tempfinalamt fires its handler, which recomputes the final amount.
    ''' </summary>
    Private Sub calculatetotalamount()
        Try
            Dim totalamount As Decimal
            For Each da As DataGridViewRow In dgvtypeofwork.Rows
                ' Index 7 is AMOUNT, the eighth column in the detail SELECT. Reordering that query
                ' would make this sum a different column.
                totalamount = totalamount + Decimal.Parse(da.Cells(7).Value)
            Next
            txttotalamount.Text = totalamount.ToString("0.00")
            tempfinalamt.Text = totalamount.ToString("0.00")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ClearAll()
        Try
            txtprinttype.Text = ""
            txtdescription.Text = ""
            txtsizeheight.Text = ""
            txtsizewidth.Text = ""
            txtprintrate.Text = ""
            txtprintqty.Text = ""
            txtamount.Text = ""
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Rebinds the grid to the current bill's detail rows after an insert, update or delete. It
    ''' uses the same query as filldetail and closes the connection afterwards.
    ''' </summary>
    Private Sub RefressData()
        Try
            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            Dim da As New OleDb.OleDbDataAdapter("SELECT PRINT_TYPE,DESCRIPTION,SIZE_H,SIZE_V,WORK_SQFT,PRINT_RATE,QUANTITY,AMOUNT,ID FROM `TBL_BILL_DETAIL` WHERE BILL_NO = ?", constr)
            da.SelectCommand.Parameters.AddWithValue("@BILL_NO", txtbillno.Text.Trim)
            Dim dataT As New DataTable
            da.Fill(dataT)
            dgvtypeofwork.DataSource = dataT
            constr.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtdesigncharges_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdesigncharges.TextChanged
        Try
            calculatefinalamt()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub calculatefinalamt()
        Try
            ' Final amount = tempfinalamt + design charges. For example, 240.00 + 60 gives
            ' "300.00". Writing txtfinalamount then fires the pending-amount handler.
            Dim tftot As Decimal = Decimal.Parse(tempfinalamt.Text.Trim()) + Decimal.Parse(txtdesigncharges.Text.Trim())
            txtfinalamount.Text = tftot.ToString("0.00")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Any change to the pre-design total, whether from the grid sum or from VAT, flows into the
    ''' final amount through this handler.
    ''' </summary>
    Private Sub tempfinalamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tempfinalamt.TextChanged
        Try
            calculatefinalamt()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtadvance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtadvance.TextChanged
        Try
            Dim pendingamt As Decimal = Decimal.Parse(txtfinalamount.Text.Trim()) - Decimal.Parse(txtadvance.Text.Trim())
            txtpendingamount.Text = pendingamt.ToString("0.00")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Pending = final − advance. For example, 300.00 − 100 gives "200.00". The same calculation
    ''' runs when either box changes, so it stays current whichever is edited last.
    ''' </summary>
    Private Sub txtfinalamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfinalamount.TextChanged
        Try
            Dim pendingamt As Decimal = Decimal.Parse(txtfinalamount.Text.Trim()) - Decimal.Parse(txtadvance.Text.Trim())
            txtpendingamount.Text = pendingamt.ToString("0.00")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Saves the edited header back to TBL_BILL_HEADER by bill number, records a pay-detail entry,
    ''' then refreshes the grid and clears the header fields.
    ''' </summary>
    Private Sub btnupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnupdate.Click
        Try
            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            cmd.Connection = constr
            Dim vatno As Decimal
            Dim varstatus As String
            Dim vatamt As Decimal
            ' With VAT on, the selected combo percentage is converted to Decimal. If "-ADD-" is
            ' still selected, that conversion throws, and the Catch shows "Record Not Updated".
            If CheckBox1.Checked = True Then
                vatno = combovat.SelectedItem.ToString
                varstatus = "Vat NO:" & txtvatno.Text.ToString
                vatamt = txtvatamount.Text.Trim
            End If
            If CheckBox1.Checked = False Then
                vatno = 0
                varstatus = "-"
                vatamt = 0
            End If
            ' Advance and design charges are parsed only to validate them. Empty or non-numeric
            ' text stops the save through the Catch.
            Dim adv As Decimal = Decimal.Parse(txtadvance.Text.Trim())
            Dim designcharge As Decimal = Decimal.Parse(txtdesigncharges.Text.Trim())

            ' The fifteen "?" placeholders take the parameters below in the order they are added.
            ' The parameter names are only labels, so the add order must match this column list.
            cmd.CommandText = "UPDATE TBL_BILL_HEADER SET [KEEPER_NAME] = ?, [CUSTOMER_NAME]=?, [BILL_DATE]=?, [ADDRESS]=?, [CONTACT_NO]=?, [TOTAL_AMOUNT]=?, [VAT]=?, [VAT_NO]=?, [VAT_AMOUNT]=?, [VAT+AMOUNT]=?, [DESIGN_CHARGE]=?, [FINAL_AMOUNT]=?, [ADVANCE]=?, [PENDING_AMOUNT]=? WHERE [BILL_NO] =?"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@KEEPER_NAME", txtkeepername.Text.ToString())
            cmd.Parameters.AddWithValue("@CUSTOMER_NAME", txtname.Text.ToString())
            cmd.Parameters.AddWithValue("@BILL_DATE", txtdate.Text.ToString())
            cmd.Parameters.AddWithValue("@ADDRESS", txtaddress.Text.ToString)
            cmd.Parameters.AddWithValue("@CONTACT_NO", txtcontactno.Text.Trim)
            cmd.Parameters.AddWithValue("@TOTAL_AMOUNT", txttotalamount.Text.Trim)
            cmd.Parameters.AddWithValue("@VAT", varstatus)
            cmd.Parameters.AddWithValue("@VAT_NO", CStr(vatno))
            cmd.Parameters.AddWithValue("@VAT_AMOUNT", CStr(vatamt))
            cmd.Parameters.AddWithValue("@VAT_PLUS_AMOUNT", tempfinalamt.Text.Trim)
            cmd.Parameters.AddWithValue("@DESIGN_CHARGE", txtdesigncharges.Text.Trim)
            cmd.Parameters.AddWithValue("@FINAL_AMOUNT", txtfinalamount.Text.Trim)
            cmd.Parameters.AddWithValue("@ADVANCE", txtadvance.Text.Trim)
            cmd.Parameters.AddWithValue("@PENDING_AMOUNT", txtpendingamount.Text.Trim)
            cmd.Parameters.AddWithValue("@BILL_NO", txtbillno.Text.Trim)
            cmd.ExecuteNonQuery()
            ' The pay-detail insert swallows its own errors, so the success message appears even
            ' if that row was not written.
            updatepaydetail()
            MessageBox.Show("Record Update Successfully", "Success", MessageBoxButtons.OK)
            btnadd.Text = "ADD"
            RefressData()
            calculatetotalamount()
            ClearHAll()
        Catch ex As Exception
            MessageBox.Show("Record Not Updated", "ERROR", MessageBoxButtons.OK)
        End Try

    End Sub
    ''' <summary>
    ''' Adds a TBL_PAY_DETAIL row recording the bill's new pending amount, after paydetailid has
    ''' written the next ID into txtpaydetailid.
    ''' </summary>
    Private Sub updatepaydetail()
        Try
            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            cmd.Connection = constr
            paydetailid()
            ' Six positional values, with the fifth column filled by the literal '0.00' rather
            ' than a parameter.
            cmd.CommandText = "INSERT INTO TBL_PAY_DETAIL VALUES (?,?,?,?,'0.00',?)"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", txtpaydetailid.Text.Trim())
            cmd.Parameters.AddWithValue("@BILL_NO", txtbillno.Text.ToString)
            ' The " -(Bill Edit)" suffix marks this payment row as coming from a bill edit.
            cmd.Parameters.AddWithValue("@NAME", txtname.Text.ToString & " -(Bill Edit)")
            ' The date is stored as dd-MM-yyyy text taken from DateTimePicker1, not as a date
            ' value.
            cmd.Parameters.AddWithValue("@PAY_DATE", DateTimePicker1.Value.ToString("dd-MM-yyyy"))
            cmd.Parameters.AddWithValue("@PENDING_AMOUNT", txtpendingamount.Text.Trim)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Clears the header fields after a save. Unchecking CheckBox1 here also hides the VAT controls
    ''' and empties the combo through its handler.
    ''' </summary>
    Private Sub ClearHAll()
        Try
            txtkeepername.Text = ""
            txtname.Text = ""
            txtaddress.Text = ""

            txtcontactno.Text = ""
            CheckBox1.Checked = False
            txttotalamount.Text = ""

            txtvatnamount.Text = ""
            tempfinalamt.Text = ""
            txtdesigncharges.Text = ""
            txtfinalamount.Text = ""
            txtadvance.Text = ""
            txtpendingamount.Text = ""
            txtdate.Text = ""
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same MAX(ID)+1 scheme as maxdilldetailid, for TBL_PAY_DETAIL. It also replaces cmd, so
    ''' updatepaydetail sets the insert text after calling it.
    ''' </summary>
    Private Sub paydetailid()
        Try
            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            Dim MyQuery As String = "select max(ID) from TBL_PAY_DETAIL"
            cmd = New OleDbCommand(MyQuery, constr)
            dr = cmd.ExecuteReader()
            While dr.Read()
                If dr.GetValue(0) Is DBNull.Value Then
                    txtpaydetailid.Text = 1
                Else
                    Dim id As Integer = Convert.ToInt32(dr(0))
                    txtpaydetailid.Text = id + 1
                End If
            End While
            dr.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Checking shows the VAT controls and rebuilds the percentage list. Unchecking hides them and
    ''' clears the list, so the next check does not duplicate the entries.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Try

            If CheckBox1.Checked = True Then
                combovat.Visible = True
                txtvatamount.Visible = True
                txtvatno.Visible = True
                ' Selecting "-ADD-" before the percentages are added fires
                ' combovat_SelectedIndexChanged, which sets the VAT amount to 0 and resets the
                ' final amount to the bill total.
                combovat.Items.Insert(0, "-ADD-")
                combovat.SelectedIndex = 0
                Dim v As Double = 0
                ' Adds 0 to 100 in steps of 0.5, which is 201 entries, making 202 items in all
                ' with "-ADD-" at index 0.
                While v <= 100
                    combovat.Items.Add(v)
                    v += 0.5
                End While
                fillvatno()
            End If
            If CheckBox1.Checked = False Then
                combovat.Visible = False
                txtvatamount.Visible = False
                txtvatno.Visible = False
                combovat.Items.Clear()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub fillvatno()
        Try
            If constr.State = ConnectionState.Open Then
            Else
                constr.Open()
            End If
            Dim da As New OleDb.OleDbDataAdapter("SELECT VAT_NO FROM TBL_VAT", constr)
            Dim dataT As New DataTable
            da.Fill(dataT)
            ' Takes the VAT number from the first row of TBL_VAT. If the table is empty, the
            ' exception is caught and txtvatno keeps its previous text.
            txtvatno.Text = dataT.Rows(0).Item(0)
            constr.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub combovat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combovat.SelectedIndexChanged
        ' Index 0 is the "-ADD-" placeholder, which means no VAT rate.
        If combovat.SelectedIndex = 0 Then
            txtvatamount.Text = 0
            Exit Sub
        End If
        Try
            Dim vatper As Decimal
            Dim vatamt As Decimal
            ' The implicit string-to-Decimal conversion throws on an empty total, and the Catch
            ' then leaves the VAT amount unchanged.
            Dim totalamount As Decimal = txttotalamount.Text.Trim
            vatper = combovat.SelectedItem.ToString
            ' VAT = rate / 100 × total. For example, 12.5 on 240.00 gives "30.00".
            vatamt = (vatper / 100) * totalamount
            txtvatamount.Text = vatamt.ToString("0.00")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtvatamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtvatamount.TextChanged
        Try
            ' Total with VAT = VAT amount + bill total, for example 30.00 + 240.00 = "270.00".
            ' This value is written into the final and pre-design totals.
            Dim vatn As Decimal = Decimal.Parse(txtvatamount.Text.Trim()) + Decimal.Parse(txttotalamount.Text.Trim())
            txtvatnamount.Text = vatn.ToString("0.00")
            txtfinalamount.Text = vatn.ToString("0.00")
            tempfinalamt.Text = vatn.ToString("0.00")
            ' Setting tempfinalamt above already fires calculatefinalamt through its handler. This
            ' call repeats it, so design charges are added on top, for example 270.00 + 60 =
            ' "330.00".
            calculatefinalamt()
        Catch ex As Exception
        End Try
    End Sub
    '''''''''''''''''''''''''''''''''' ON Button2 (EXIT BUTTON)'''''''''''''''''''''''''''''''''''''''''''
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected detail row by its ID immediately, with no confirmation, then rebinds
    ''' the grid and recomputes the total.
    ''' </summary>
    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        Try
            If dgvtypeofwork.Rows.Count > 0 Then
                If dgvtypeofwork.SelectedRows.Count > 0 Then
                    Dim currentid As Integer = dgvtypeofwork.SelectedRows(0).Cells("ID").Value
                    If constr.State = ConnectionState.Open Then
                    Else
                        constr.Open()
                    End If
                    Dim cmd As New OleDbCommand
                    cmd.Connection = constr
                    ' The ID is read as an Integer from the grid cell, so only a number is joined
                    ' into this statement.
                    cmd.CommandText = "DELETE FROM TBL_BILL_DETAIL WHERE ID=" & currentid

                    cmd.ExecuteNonQuery()
                    RefressData()
                    calculatetotalamount()
                    constr.Close()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Area = height × width. For example, 2 × 3 gives "6.00". It is stored in txtworksqft and
    ''' saved with the detail row.
    ''' </summary>
    Private Sub calculatesqft()
        Try
            Dim area As Decimal = Decimal.Parse(txtsizeheight.Text.Trim) * Decimal.Parse(txtsizewidth.Text.Trim)
            txtworksqft.Text = area.ToString("0.00")
        Catch ex As Exception
        End Try
    End Sub
End Class
