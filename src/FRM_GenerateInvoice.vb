''' <summary>
''' Builds and saves an invoice made of floor rows. The user picks an architect (shown as consultant
''' engineer), then one of that architect's clients still flagged BILLYN='Y', then adds floors with
''' their work area to DataGridView1. The grid's area total goes into txttotalsqft, whose change
''' handler recomputes the taxable amount (area × rate), the final amount with its words, and the
''' pending balance; TempTotalAmount carries the taxable amount into the CGST and SGST calculations.
''' btnsaveprint_Click validates the entries, writes the bill detail, header and advance payment
''' rows under the number in txtbillno, marks the client billed, shows a report and closes the form.
''' Database work goes through the con helper or constr, and nearly every method catches its own
''' exceptions, so a failing step leaves earlier values in place.
''' </summary>
Public Class FRM_GenerateInvoice
    Dim rs As New ResizeControl()
    Dim rs1 As New ShapedForm()
    Dim commac As String
    Dim constr As New OleDb.OleDbConnection
    Dim cmd As New OleDb.OleDbCommand
    Dim da As New OleDb.OleDbDataAdapter
    Dim dr As OleDb.OleDbDataReader
    Dim finalamt As Decimal
    ''' <summary>
    ''' Taxable amount (total sqft × rate) set by CalculateFinalAmount and read by CalculateCGST and
    ''' CalculateSGST, so tax amounts are based on whatever total was last computed there.
    ''' </summary>
    Dim TempTotalAmount As Decimal
    Dim user As String
    Dim con As New DBConectivity
    Dim updateid As Integer
    ''' <summary>
    ''' 1 when the main office radio button is checked, otherwise 2; set in btnsaveprint_Click just
    ''' before the bill header is written.
    ''' </summary>
    Dim OfficeId As Integer
    ''' <summary>
    ''' Index of the grid row last clicked or right-clicked; btnadd_Click in UPDATE mode and the
    ''' context menu delete both act on this row.
    ''' </summary>
    Dim rowindex As Integer
    Dim GSTNO As String
    Dim keeperid As Integer
    Dim customerid As Integer
    Dim CustomerEmailid As String
    ''' <summary>
    ''' Sender account for MailToClient, loaded from the first row of TBL_SHOP_DETAILS by
    ''' FillMailDetail.
    ''' </summary>
    Dim ShopEmailId As String
    Dim ShopPassword As String
    ''' <summary>
    ''' Architects are bound with their placeholder before FillClientName runs, so the client query
    ''' reads the placeholder's value; real clients are listed only once an architect is committed
    ''' in ddlarchitectname_SelectionChangeCommitted.
    ''' </summary>
    Private Sub Billing_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            rbtnmainoffice.Checked = True
            FillInvoiceNo()
            FillArchitectName()
            FillClientName()
            FillFloorName()
            FillMailDetail()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FillArchitectName()
        Try
            Dim ds As DataSet
            ds = con.fill("SELECT ARCHITECT_ID,ARCHITECT_NAME FROM TBL_ARCHITECT_MASTER WHERE ISVALID ='Y'")
            ddlarchitectname.DataSource = ds.Tables(0)
            ddlarchitectname.ValueMember = ds.Tables(0).Columns(0).ToString
            ddlarchitectname.DisplayMember = ds.Tables(0).Columns(1).ToString
            ' A placeholder row with no ID is inserted at index 0 and selected; the save
            ' validation and the cascade handlers treat SelectedIndex 0 as nothing chosen.
            Dim nr As DataRow : nr = ds.Tables(0).NewRow
            nr(1) = "- SELECT CONSULTANT ENG -"
            ds.Tables(0).Rows.InsertAt(nr, 0)
            ddlarchitectname.SelectedIndex = 0

        Catch ex As Exception
        End Try

    End Sub
    Private Sub ddlarchitectname_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Not constr.State = ConnectionState.Open Then
                constr.Open()
            End If
            ' OleDb binds ? placeholders by position, so the name given to AddWithValue does not
            ' matter; wrapping the typed text in % makes it a contains-match.
            Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SELECT ARCHITECT_NAME FROM TBL_ARCHITECT_MASTER WHERE ARCHITECT_NAME like ?", constr)
            da.SelectCommand.Parameters.AddWithValue("?", "%" & ddlarchitectname.Text.ToString & "%")
            Dim dt As New DataTable
            da.Fill(dt)
            constr.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub FillClientName()
        Try
            Dim ds As DataSet
            ' UpdateClientMaster sets BILLYN to 'N' after a bill is saved, which keeps that client
            ' out of this list afterwards.
            ds = con.fill("SELECT CLIENT_ID,CLIENT_NAME FROM TBL_CLIENT_MASTER WHERE ARCHITECT_ID=" & ddlarchitectname.SelectedValue.ToString & " AND ISVALID ='Y' AND BILLYN='Y'")
            ddlclientname.DataSource = ds.Tables(0)
            ddlclientname.ValueMember = ds.Tables(0).Columns(0).ToString
            ddlclientname.DisplayMember = ds.Tables(0).Columns(1).ToString
            Dim nr As DataRow : nr = ds.Tables(0).NewRow
            nr(1) = "- ENTER CLIENT NAME -"
            ds.Tables(0).Rows.InsertAt(nr, 0)
            ddlclientname.SelectedIndex = 0

        Catch ex As Exception
        End Try
    End Sub
    Private Sub ddlclientname_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Not constr.State = ConnectionState.Open Then
                constr.Open()
            End If
            Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SELECT CLIENT_NAME FROM TBL_CLIENT_MASTER WHERE CLIENT_NAME like ?", constr)
            da.SelectCommand.Parameters.AddWithValue("?", "%" & ddlclientname.Text.ToString & "%")
            Dim dt As New DataTable
            da.Fill(dt)
            FillProjectDetails()
            constr.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub FillProjectDetails()
        Try
            Dim ds As DataSet
            ds = con.fill("SELECT * FROM TBL_CLIENT_MASTER WHERE CLIENT_ID = " & ddlclientname.SelectedValue.ToString)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub FillMailDetail()
        Try
            Dim ds As DataSet
            ds = con.fill("SELECT * FROM TBL_SHOP_DETAILS")
            ' Only the first row of TBL_SHOP_DETAILS is used; an empty table raises here and
            ' leaves both fields unset.
            ShopEmailId = ds.Tables(0).Rows(0).Item("SHOP_EMAILID").ToString()
            ShopPassword = ds.Tables(0).Rows(0).Item("SHOP_EMAILPASS").ToString()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub FillInvoiceNo()
        Try
            Dim ds As DataSet
            ds = con.fill("SELECT MAX(BILL_NO)AS BILL_NO FROM TBL_BILL_HEADER")
            ' With Option Strict off, String + Integer converts the text to a number, so a maximum
            ' of 41 gives 42. With no bills MAX returns NULL, its text is empty, the conversion
            ' throws, and the catch starts numbering at 1.
            txtbillno.Text = ds.Tables(0).Rows(0).Item("BILL_NO").ToString + 1
        Catch ex As Exception
            txtbillno.Text = 1
        End Try
    End Sub
    Private Sub FillFloorName()
        Try
            Dim ds As DataSet
            ds = con.fill("SELECT FLOOR_ID,FLOOR_NAME FROM TBL_FLOOR_MASTER WHERE ISVALID='Y'")
            ddlflorname.DataSource = ds.Tables(0)
            ddlflorname.ValueMember = ds.Tables(0).Columns(0).ToString
            ddlflorname.DisplayMember = ds.Tables(0).Columns(1).ToString
            ' Same placeholder pattern as FillArchitectName; btnadd_Click refuses to add while
            ' index 0 is selected.
            Dim nr As DataRow : nr = ds.Tables(0).NewRow
            nr(1) = "- SELECT FLOOR -"
            ds.Tables(0).Rows.InsertAt(nr, 0)
            ddlflorname.SelectedIndex = 0
        Catch ex As Exception
        End Try
    End Sub



    Private Sub calculateamount()
        Try

        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtsizeheight_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            calculateamount()
            CalculateSqft()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtprintrate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            calculateamount()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtsizewidth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            calculateamount()
            CalculateSqft()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtprintqty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            calculateamount()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ClearAll()
        Try
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CalculateSqft()
        Try
            Dim sum As Decimal
            ' Sums the WORKINSQFT column (index 2) from the top and stops at the first cell that
            ' is not positive, including an empty new-entry row; rows below such a cell are not
            ' counted. Example: rows of 120.5 and 80 give 200.50.
            For Each Row As DataGridViewRow In DataGridView1.Rows
                If Row.Cells(2).Value > 0 Then
                    sum += Decimal.Parse(Row.Cells(2).Value)
                Else
                    Exit For
                End If
            Next
            ' Writing txttotalsqft fires txttotalamount_TextChanged, which recomputes the final
            ' amount and the pending balance.
            txttotalsqft.Text = sum.ToString("0.00")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub insertbilldetail()
        Try
            ' Column names are set again on every add; CellClick and btnadd_Click look cells up by
            ' these names.
            DataGridView1.ColumnCount = 5
            DataGridView1.Columns(0).Name = "S.No"
            DataGridView1.Columns(1).Name = "FLOOR"
            DataGridView1.Columns(2).Name = "WORKINSQFT"
            DataGridView1.Columns(3).Name = "FLOOR_ID"
            DataGridView1.Columns(4).Name = "FLAG"
            Dim count As Integer
            ' S.No is the row count taken before Rows.Add.
            count = DataGridView1.Rows.Count()
            Dim floorid As Integer
            floorid = ddlflorname.SelectedValue.ToString
            ' InsertIntoBillDetail reads the floor ID from column 3 by position, so the column
            ' order here must not change.
            Dim row As String() = New String(4) {count, ddlflorname.Text.ToString, txtworkinsqft.Text.ToString, ddlflorname.SelectedValue.ToString, "A"}
            DataGridView1.Rows.Add(row)
            ' FLOOR_ID and FLAG stay in the grid so they can be saved, but are hidden from the
            ' user.
            DataGridView1.Columns(3).Visible = False
            DataGridView1.Columns(4).Visible = False
            ddlflorname.Focus()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CalculateLumsumAmount()
        Try
            Dim lumsumamt As Decimal
            ' Adds the entered work value to the current final amount; an empty or non-numeric
            ' field raises and leaves the final amount unchanged.
            lumsumamt = Decimal.Parse(txtworkinsqft.Text.ToString) + Decimal.Parse(txtfinalamount.Text.ToString)
            txtfinalamount.Text = lumsumamt.ToString("0.00")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub RefressData()
        Try
            If Not constr.State = ConnectionState.Open Then
                constr.Open()
            End If
            ' BILL_NO is concatenated from txtbillno, so the text must be a plain number for the
            ' query to parse.
            Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SELECT PRINT_TYPE,DESCRIPTION,SIZE_H,SIZE_V,WORK_SQFT,PRINT_RATE,QUANTITY,AMOUNT,ID FROM `TBL_BILL_DETAIL` WHERE BILL_NO = " & txtbillno.Text.Trim & "", constr)
            Dim dt As New DataTable
            da.Fill(dt)
            constr.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub maxdilldetailid()
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim billheaderid As Integer
            Dim res As OleDb.OleDbDataReader
            Dim query As String
            query = "select max(ID) from TBL_BILL_DETAIL"
            cmd = New OleDb.OleDbCommand(query, constr)
            res = cmd.ExecuteReader

            Do While res.Read
                ' An empty table yields one row holding NULL, which is skipped, so billheaderid
                ' stays 0.
                If (res.GetValue(0) Is DBNull.Value) Then
                Else
                    billheaderid = res(0)
                End If
            Loop
            res.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CheckBillGenerateYN()

    End Sub
    Private Sub btnsaveprint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnsaveprint.Click
        Try
            If (rbtnmainoffice.Checked = True) Then
                OfficeId = 1
            Else
                OfficeId = 2
            End If


            ' Checks run in this order and stop at the first failure. Decimal.Parse throws on an
            ' empty advance or final amount, and the outer catch then ends the click without a
            ' message, so an advance (0 if none) must be entered.
            If Decimal.Parse(txtadvance.Text.Trim) > Decimal.Parse(txtfinalamount.Text.Trim) Then
                MessageBox.Show("Advance Amount Not  Greater Than Final Amount", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf ddlarchitectname.Text = "" Then
                MessageBox.Show("Please Enter Architect Name", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf ddlarchitectname.SelectedIndex = 0 Or ddlarchitectname.SelectedIndex = -1 Then
                MessageBox.Show("Please Enter Architect Name", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf ddlclientname.Text = "" Then
                MessageBox.Show("Please Enter Client Name", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf ddlclientname.SelectedIndex = 0 Or ddlclientname.SelectedIndex = -1 Then
                MessageBox.Show("Please Enter Client Name", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf txtrate.Text = "" Or txtrate.Text = 0 Then
                txtrate.BackColor = Color.Red
                MessageBox.Show("Please Enter Rate Amount", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf Not IsNumeric(txtcgstnum.Text) Or Not IsNumeric(txtsgstnum.Text) Then
                MessageBox.Show("Please Enter CGST And SGST", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            End If


            Try
                Dim result = MessageBox.Show("Do You Want To Generate Bill", "Title", MessageBoxButtons.YesNo)

                If result = DialogResult.Yes Then
                    ' The writes run in this order and each catches its own errors, so a failed
                    ' insert does not stop the later ones. All of them use txtbillno as BILL_NO,
                    ' and the client is marked billed last.
                    InsertIntoBillDetail()
                    InsertIntoBillHeader()
                    insertinotpaydetail()
                    UpdateClientMaster()
                    Dim ds As DataSet
                    ' Joins header, detail, architect, client and floor on the new BILL_NO,
                    ' keeping valid detail rows and ordering by floor, so the report gets one row
                    ' per floor line.
                    ds = con.fill("SELECT BH.BILL_NO AS INVOICE_NO,BH.*,BD.*,AM.*,CM.*,FM.* FROM TBL_BILL_HEADER BH, TBL_BILL_DETAIL BD, TBL_ARCHITECT_MASTER AM, TBL_CLIENT_MASTER CM, TBL_FLOOR_MASTER FM WHERE BH.BILL_NO = BD.BILL_NO AND BH.ARCHITECT_ID= AM.ARCHITECT_ID AND BH.CLIENT_ID=CM.CLIENT_ID AND FM.FLOOR_ID = BD.FLOOR_ID AND BH.BILL_NO = " & txtbillno.Text.Trim & " AND BD.ISVALID='Y'ORDER BY FM.FLOOR_ID")
                    Dim printObject As ShowReport
                    ' The GST layout is used when either tax amount is above 0; with both at 0.00
                    ' the plain layout is chosen.
                    If (txtcgstamount.Text > 0 Or txtsgstamount.Text > 0) Then
                        printObject = New ShowReport(ds, "BILLPRINTGST")
                    Else
                        printObject = New ShowReport(ds, "BILLPRINT")
                    End If
                    printObject.Show()
                    Me.Refresh()
                    ' Inputs are reset and the next invoice number is computed before the form
                    ' closes.
                    ClearHAll()
                    ClearAll()
                    FillInvoiceNo()
                    Me.Close()
                End If

            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub
    Private Sub UpdateClientMaster()
        Try
            con.executequery("UPDATE TBL_CLIENT_MASTER SET BILLYN='N' WHERE CLIENT_ID =" & ddlclientname.SelectedValue.ToString)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub InsertIntoBillHeader()
        Try
            Dim architectid As Integer
            ' The selected value's text is converted to Integer implicitly; the save validation
            ' has already excluded the placeholder entry.
            architectid = ddlarchitectname.SelectedValue.ToString()
            Dim clientid As Integer
            clientid = ddlclientname.SelectedValue.ToString()
            ' Dates are stored as dd-MM-yyyy text, and single quotes in the amount in words are
            ' doubled so it stays inside its SQL literal. If any SqlNumber call fails on an empty
            ' field, the catch skips the whole header insert.
            con.executequery("INSERT INTO TBL_BILL_HEADER(BILL_NO,ARCHITECT_ID,CLIENT_ID,BILL_DATE,TOTAL_SQFT,RATE,ADVANCE,FINAL_AMOUNT,AMTINWORD,TRANSACTION_DATE,ISVALID,CGSTNUM,CGSTAMOUNT,SGSTNUM,SGSTAMOUNT,OFFICEID) VALUES (" & SqlNumber(txtbillno.Text) & "," & architectid & "," & clientid & ",'" & DateTimePicker1.Value.ToString("dd-MM-yyyy") & "'," & SqlNumber(txttotalsqft.Text) & "," & SqlNumber(txtrate.Text) & "," & SqlNumber(txtadvance.Text) & "," & SqlNumber(txtfinalamount.Text) & ",'" & lblamtinword.Text.Trim.Replace("'", "''") & "','" & Date.Now.ToString("dd-MM-yyyy") & "','Y'," & SqlNumber(txtcgstnum.Text) & "," & SqlNumber(txtcgstamount.Text) & "," & SqlNumber(txtsgstnum.Text) & "," & SqlNumber(txtsgstamount.Text) & "," & OfficeId & ")")
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Parses with the current culture and writes with the invariant culture, so the SQL text
    ''' always uses a dot as the decimal separator: in a culture with comma decimals, "12,5" becomes
    ''' "12.5". Empty or non-numeric text throws FormatException to the caller.
    ''' </summary>
    Private Function SqlNumber(ByVal text As String) As String
        Return Decimal.Parse(text.Trim()).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function
    Private Sub MailToClient()
        Try
            Dim mail As New System.Net.Mail.SmtpClient
            Dim msg As New System.Net.Mail.MailMessage
            Dim s As String = "Invoice Generate ammount is :"

            s = s & txtfinalamount.Text.Trim
            ' Sends from the shop account loaded by FillMailDetail over port 587 with SSL; the
            ' recipient is CustomerEmailid, which findgstno sets.
            mail.Credentials = New System.Net.NetworkCredential(ShopEmailId, ShopPassword)
            mail.Port = 587
            mail.Host = "smtp.gmail.com"
            mail.EnableSsl = True
            msg = New System.Net.Mail.MailMessage
            msg.From = New System.Net.Mail.MailAddress(ShopEmailId, CustomerEmailid)
            msg.To.Add(CustomerEmailid)
            msg.Subject = "Invoice Generate"
            msg.Body = s
            mail.Send(msg)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub InsertIntoBillDetail()
        Try
            Dim i As Integer
            Dim floorid As Integer
            ' i advances alongside the For Each so each row can be read by index; column 3 is the
            ' hidden FLOOR_ID and column 2 the work area. If the grid ends with an empty new-entry
            ' row, its empty floor cell raises on ToString and the catch ends the loop after the
            ' filled rows are inserted.
            For Each Row As DataGridViewRow In DataGridView1.Rows

                floorid = DataGridView1.Rows(i).Cells(3).Value.ToString()
                If floorid = 1 Then
                    con.executequery("INSERT INTO TBL_BILL_DETAIL(BILL_NO,FLOOR_ID,WORKINSQFT,ISVALID) VALUES (" & SqlNumber(txtbillno.Text) & "," & floorid & "," & SqlNumber(DataGridView1.Rows(i).Cells(2).Value.ToString) & ",'Y')")
                Else
                    con.executequery("INSERT INTO TBL_BILL_DETAIL(BILL_NO,FLOOR_ID,WORKINSQFT,ISVALID) VALUES (" & SqlNumber(txtbillno.Text) & "," & floorid & "," & SqlNumber(DataGridView1.Rows(i).Cells(2).Value.ToString) & ",'Y')")
                End If
                i = i + 1
            Next
        Catch ex As Exception
        End Try
    End Sub
    Private Sub insertinotpaydetail()
        Try
            Dim architectid As Integer
            architectid = ddlarchitectname.SelectedValue.ToString()
            Dim clientid As Integer
            clientid = ddlclientname.SelectedValue.ToString()
            ' The advance is written as DEBIT and the pending balance as CREDIT, both under the
            ' new bill number.
            con.executequery("INSERT INTO TBL_PAY_DETAIL (BILL_NO,ARCHITECT_ID,CLIENT_ID,PAY_DATE,DEBIT,CREDIT,TRANS_DATE,PAY_DESC,ISVALID) VALUES(" & SqlNumber(txtbillno.Text) & "," & architectid & "," & clientid & ",'" & DateTimePicker1.Value.ToString("dd-MM-yyyy") & "'," & SqlNumber(txtadvance.Text) & "," & SqlNumber(txtpendingamount.Text) & ",'" & Date.Now.ToString("dd-MM-yyyy") & "','Advance Deposit','Y')")
        Catch ex As Exception

        End Try

    End Sub
    Private Sub paydetailid()
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If

            Dim res As OleDb.OleDbDataReader
            Dim pid As Integer
            Dim query As String
            query = "select max(ID) from TBL_PAY_DETAIL"
            cmd = New OleDb.OleDbCommand(query, constr)
            res = cmd.ExecuteReader

            res.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ClearHAll()
        Try
            ' Returns the lists to their placeholders and disables the client and floor lists; the
            ' SelectionChangeCommitted handlers enable them again as choices are made. Emptying
            ' the amount boxes fires their TextChanged handlers, whose parses of the empty text
            ' raise and are caught.
            ddlarchitectname.SelectedIndex = 0
            ddlclientname.SelectedText = 0
            ddlclientname.Enabled = False
            ddlflorname.SelectedIndex = 0
            ddlflorname.Enabled = False
            DataGridView1.Rows.Clear()
            DateTimePicker1.Value = Now.Date
            txttotalsqft.Text = ""
            txtfinalamount.Text = ""
            txtrate.Text = ""
            txtpendingamount.Text = ""
            txtadvance.Text = ""
        Catch ex As Exception
        End Try
    End Sub
    Private Sub insertbillheader()

    End Sub
    Private Sub getmaxbillid()
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim res As OleDb.OleDbDataReader
            Dim maxbillheader As Integer
            cmd.Connection = constr
            Dim query As String
            query = "select max(ID) from TBL_BILL_HEADER"

            cmd = New OleDb.OleDbCommand(query, constr)
            res = cmd.ExecuteReader
            Do While res.Read

            Loop

            res.Close()

        Catch ex As Exception
        End Try
    End Sub
    Private Sub fiinalamt()
        Try

        Catch ex As Exception
        End Try
    End Sub
    Private Sub fillvatno()
        Try
            If Not constr.State = ConnectionState.Open Then
                constr.Open()
            End If
            Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SELECT VAT_NO FROM TBL_VAT", constr)
            Dim dt As New DataTable
            da.Fill(dt)
            constr.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnedit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub CalculateCGST()
        Try
            Dim textper As Decimal
            Dim VatAmount As Decimal
            ' Assigning the trimmed text to a Decimal converts it with the current culture; empty
            ' or non-numeric text raises and keeps the previous CGST amount. Example: 9 percent of
            ' a TempTotalAmount of 3000 gives 270.00.
            textper = txtcgstnum.Text.Trim()

            VatAmount = (textper / 100) * TempTotalAmount
            txtcgstamount.Text = VatAmount.ToString("0.00")
            CalculateFinalAmount()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CalculateSGST()
        Try
            Dim textper As Decimal
            Dim VatAmount As Decimal
            ' Same calculation as CalculateCGST, applied to the SGST percentage and amount boxes.
            textper = txtsgstnum.Text.Trim()

            VatAmount = (textper / 100) * TempTotalAmount
            txtsgstamount.Text = VatAmount.ToString("0.00")
            CalculateFinalAmount()

        Catch ex As Exception

        End Try
    End Sub
    Private Sub CalculateIGST()
        Try

        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtvatamount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Calculationgstwithfinalamount()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Calculationgstwithfinalamount()
        Try

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Handles txttotalsqft: each new area total recomputes the final amount first, then the
    ''' pending balance from it.
    ''' </summary>
    Private Sub txttotalamount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttotalsqft.TextChanged
        Try
            CalculateFinalAmount()
            calculateCreditAmount()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtvatnamount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub txtdesigncharges_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtadvance_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            finalamt = Decimal.Parse(txtfinalamount.Text.Trim) - Decimal.Parse(txtrate.Text.Trim)
            txtpendingamount.Text = finalamt.ToString("0.00")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnexit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Me.Close()
        Catch ex As Exception
        End Try

    End Sub
    Private Sub txtfinalamount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtfinalamount.TextChanged
        Try
            ' The words set here are what InsertIntoBillHeader stores as AMTINWORD.
            lblamtinword.Text = AmountInWord(txtfinalamount.Text.Trim)
        Catch ex As Exception
        End Try

        Try

            ' Pending is set here to final minus rate. When the change came from
            ' txtrate_TextChanged or txttotalamount_TextChanged, their calculateCreditAmount call
            ' runs afterwards and replaces it with final minus advance.
            finalamt = Decimal.Parse(txtfinalamount.Text.Trim) - Decimal.Parse(txtrate.Text.Trim)
            txtpendingamount.Text = finalamt.ToString("0.00")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' InitializeComponent runs first so the controls exist; the two arguments are kept in user and
    ''' keeperid.
    ''' </summary>
    Sub New(ByVal No As String, ByVal id As Integer)
        InitializeComponent()
        user = No
        keeperid = id
    End Sub
    Private Sub findgstno()
        Try
            Dim ds As DataSet
            ' Reads the first customer row for customerid; when no row matches, an exception is
            ' raised and GSTNO and CustomerEmailid keep their earlier values.
            ds = con.fill("SELECT CUSTOMER_GSTNO,CUSTOMER_EMAIL FROM TBL_CUSTOMER_MASTER WHERE CUSTOMER_ID=" & customerid)
            GSTNO = ds.Tables(0).Rows(0).Item("CUSTOMER_GSTNO").ToString()
            CustomerEmailid = ds.Tables(0).Rows(0).Item("CUSTOMER_EMAIL").ToString()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ContextMenuStrip1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuStrip1.Click
        Try
            Dim result = MessageBox.Show("Confirm To Delete Data", "Title", MessageBoxButtons.YesNo)
            If result = Windows.Forms.DialogResult.Yes Then
                ' Deletes the row stored by the right-click handler, skipping the new-entry row;
                ' the area total is recomputed only when the user confirms.
                If Not DataGridView1.Rows(rowindex).IsNewRow Then
                    DataGridView1.Rows.RemoveAt(rowindex)
                End If
                MessageBox.Show("Record Delete Succesfully", "OK", MessageBoxButtons.OK, MessageBoxIcon.Information)
                CalculateSqft()
            Else
            End If
            ClearAll()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtgstinpercent_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            CalculateCGST()
            CalculateSGST()
            CalculateIGST()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtsgstnumber_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            CalculateCGST()
            CalculateSGST()
            CalculateIGST()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtigstnumber_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            CalculateCGST()
            CalculateSGST()
            CalculateIGST()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtsgstpercent_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Calculationgstwithfinalamount()
        Catch ex As Exception
        End Try

    End Sub
    Private Sub txtigstpercent_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Calculationgstwithfinalamount()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' The final amount is recomputed before the pending balance because the balance is read from
    ''' txtfinalamount.
    ''' </summary>
    Private Sub txtrate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrate.TextChanged
        Try
            CalculateFinalAmount()
            calculateCreditAmount()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CalculateFinalAmount()
        Try
            Dim gp As Decimal
            Dim RateTotalAmount As Decimal
            Dim fa As Decimal
            ' Or evaluates both sides, so an empty rate raises on the numeric comparison and
            ' nothing is recomputed. A zero rate first copies the area into the final amount, but
            ' the lines below still run and overwrite it.
            If txtrate.Text <= 0 Or txtrate.Text = "" Then
                txtfinalamount.Text = txttotalsqft.Text.Trim
            End If
            ' Example: area 200 and rate 15 give TempTotalAmount 3000; with CGST and SGST amounts
            ' of 270 each, the final amount is 3540.00. The tax amounts are the ones last
            ' computed, since CalculateCGST and CalculateSGST run only when a percentage changes,
            ' and empty tax boxes make the addition raise.
            gp = txttotalsqft.Text.Trim
            fa = txtrate.Text.Trim
            TempTotalAmount = gp * fa
            RateTotalAmount = (TempTotalAmount + txtcgstamount.Text.Trim + txtsgstamount.Text.Trim)
            txtfinalamount.Text = RateTotalAmount.ToString("0.00")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub calculateCreditAmount()
        Try
            Dim FinalAmount As Decimal
            Dim AdvanceAmount As Decimal
            Dim TotalAmount As Decimal
            FinalAmount = txtfinalamount.Text.Trim
            AdvanceAmount = txtadvance.Text.Trim
            ' Example: 3540.00 − 1000 = 2540.00; an empty advance raises and leaves the pending
            ' box as it was.
            TotalAmount = FinalAmount - AdvanceAmount
            txtpendingamount.Text = TotalAmount.ToString("0.00")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtadvance_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtadvance.TextChanged
        Try
            calculateCreditAmount()

        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click
        Try

            ' A floor and a work area are required. Add mode appends a grid row; UPDATE mode,
            ' entered through DataGridView1_CellClick, rewrites the row at rowindex and switches
            ' the button back to Add.
            If ddlflorname.SelectedIndex = 0 Then
                MessageBox.Show("PLEASE SELECT FLOOR", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf txtworkinsqft.Text = "" Then
                MessageBox.Show("PLEASE ENTER WORK IN SQFT", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf btnadd.Text = "Add" Then
                insertbilldetail()
            ElseIf btnadd.Text = "UPDATE" Then
                ' FLOOR_ID first receives the display text and is then overwritten with the
                ' selected ID below, so the row keeps the numeric ID that InsertIntoBillDetail
                ' reads.
                DataGridView1.Rows.Item(rowindex).Cells.Item("FLOOR_ID").Value = ddlflorname.Text.ToString
                DataGridView1.Rows.Item(rowindex).Cells.Item("WORKINSQFT").Value = txtworkinsqft.Text.ToString
                DataGridView1.Rows.Item(rowindex).Cells.Item("FLOOR_ID").Value = ddlflorname.SelectedValue.ToString
                DataGridView1.Rows.Item(rowindex).Cells.Item("FLOOR").Value = ddlflorname.Text.ToString
                MessageBox.Show("Record Update Successfully", "Success", MessageBoxButtons.OK)
                btnadd.Text = "Add"
            End If
            ddlflorname.Focus()
            ' Recomputing the area total after each add or update keeps the amounts in step with
            ' the grid.
            CalculateSqft()
            ClearAll()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            If DataGridView1.Rows.Count > 0 Then
                If DataGridView1.SelectedRows.Count > 0 Then
                    rowindex = DataGridView1.SelectedRows(0).Index
                    ' Loads the selected row back into the inputs for editing; this first
                    ' SelectedValue assignment uses the S.No cell and is replaced by the FLOOR_ID
                    ' assignment two lines later.
                    ddlflorname.SelectedValue = DataGridView1.SelectedRows(0).Cells("S.NO").Value.ToString
                    Dim floorid As String = DataGridView1.SelectedRows(0).Cells("FLOOR_ID").Value.ToString
                    ddlflorname.SelectedValue = CInt(DataGridView1.SelectedRows(0).Cells("FLOOR_ID").Value)
                    txtworkinsqft.Text = DataGridView1.SelectedRows(0).Cells("WORKINSQFT").Value
                    btnadd.Text = "UPDATE"
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DataGridView1_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseUp
        Try
            ' A right-click selects the row and stores its index for ContextMenuStrip1_Click. A
            ' click on the header gives RowIndex -1, which raises and is caught, so no menu
            ' appears.
            If e.Button = Windows.Forms.MouseButtons.Right Then
                DataGridView1.Rows(e.RowIndex).Selected = True
                rowindex = e.RowIndex
                DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(1)
                ContextMenuStrip1.Show(DataGridView1, e.Location)
                ContextMenuStrip1.Show(Cursor.Position)
            End If
        Catch ex As Exception
        End Try


    End Sub

    Private Sub ddlarchitectname_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlarchitectname.SelectionChangeCommitted
        Try
            ' A real architect reloads and enables the client list; choosing the placeholder
            ' resets and disables both the client and floor lists so no earlier choice stays
            ' active.
            If ddlarchitectname.SelectedIndex > 0 Then
                FillClientName()
                ddlclientname.Enabled = True
            Else
                ddlclientname.SelectedIndex = 0
                ddlclientname.Enabled = False
                ddlflorname.SelectedIndex = 0
                ddlflorname.Enabled = False
            End If

        Catch ex As Exception
        End Try
    End Sub
    Private Sub FillAddress()
        Try
            Dim ds As DataSet
            ds = con.fill("SELECT SUBJECT FROM TBL_CLIENT_MASTER WHERE CLIENT_ID=" & ddlclientname.SelectedValue.ToString & " AND ISVALID='Y'")
            ' Shows the client's SUBJECT column as the address; if no valid row matches, an
            ' exception is raised and the previous address is kept.
            txtaddress.Text = ds.Tables(0).Rows(0).Item("SUBJECT")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ddlclientname_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlclientname.SelectionChangeCommitted
        Try
            ' A real client reloads and enables the floors and fills the address; the placeholder
            ' disables the floors and clears the address.
            If ddlclientname.SelectedIndex > 0 Then
                FillFloorName()
                FillAddress()
                ddlflorname.Enabled = True
            Else
                ddlflorname.SelectedIndex = 0
                ddlflorname.Enabled = False
                txtaddress.Clear()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtworkinsqft_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtworkinsqft.KeyPress
        Try
            ' Accepts digits, backspace (character code 8) and one decimal separator: '.' or ','
            ' is allowed only while the text holds neither. And binds tighter than Or, so that
            ' condition applies only to the separator keys. Example: after "12.5", a ',' is
            ' rejected.
            e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or (e.KeyChar = "." Or e.KeyChar = ",") And sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtrate_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtrate.KeyPress
        Try
            ' Same key filter as txtworkinsqft_KeyPress.
            e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or (e.KeyChar = "." Or e.KeyChar = ",") And sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtadvance_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtadvance.KeyPress
        Try
            ' Same key filter as txtworkinsqft_KeyPress.
            e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or (e.KeyChar = "." Or e.KeyChar = ",") And sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnaddclient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnaddclient.Click
        Try
            ' Opens the customer master form without waiting for it to close.
            Dim objbillobject As New frm_customer_master
            objbillobject.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ddlflorname_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlflorname.SelectionChangeCommitted
        Try
            ' Index 1 is the first real floor after the placeholder. For it the entry is a lump
            ' amount: the area box is hidden and the rate set to 1, so the taxable amount equals
            ' the total entered. Setting txtrate fires txtrate_TextChanged, which recomputes the
            ' totals.
            If ddlflorname.SelectedIndex = 1 Then
                Label13.Text = ("Amount :")
                Label15.Visible = False
                txttotalsqft.Visible = False
                txtrate.Text = 1
            Else
                Label13.Text = ("Area [Sqft]:")
                Label15.Visible = True
                txttotalsqft.Visible = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtcgstnum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcgstnum.TextChanged
        Try
            ' A new CGST percentage recomputes the CGST amount, and through it the final amount,
            ' before the pending balance.
            CalculateCGST()
            calculateCreditAmount()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtsgstnum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsgstnum.TextChanged
        Try
            ' A new SGST percentage recomputes the SGST amount, and through it the final amount,
            ' before the pending balance.
            CalculateSGST()
            calculateCreditAmount()
        Catch ex As Exception

        End Try
    End Sub
End Class
