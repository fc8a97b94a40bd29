' Windows Forms screen that reloads a saved bill by its number, lets the user edit its floor-wise
' work lines and its header amounts, and writes everything back. The search button fills the
' header controls and the grid. Each grid row carries a flag that the save uses to decide what to
' do with it: "A" means the row was loaded and is skipped, "N" means it is new and is inserted,
' and "U" means it was edited and is updated. TextChanged handlers pass the numbers along a chain:
' total square feet, then final amount, then pending amount. The field TempTotalAmount is shared
' between them as the pre-tax base for CGST and SGST. Saving writes the detail rows, then the
' header, then a payment row, sends a mail and shows a Crystal report, then clears and hides the
' form; nearly every step swallows its own exceptions.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Net.Mail
Imports System.Globalization
Public Class FRM_UpdateInvoice
    Dim rs As New ResizeControl
    Dim rs1 As New ShapedForm
    Dim commac As String

    ''' <summary>
    ''' Runs the four fills in order: the next free bill number and then the three combo boxes. Each
    ''' fill catches its own errors, so one failing does not stop the others.
    ''' </summary>
    Private Sub Billing_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            FillInvoiceNo()
            FillArchitectName()
            FillClientName()
            FillFloorName()
        Catch ex As Exception

        End Try
    End Sub

    Dim constr As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim dr As OleDbDataReader
    ''' <summary>
    ''' Holds the last pending amount worked out by the advance and final-amount handlers; it is
    ''' overwritten on each recalculation.
    ''' </summary>
    Dim finalamt As Decimal
    ''' <summary>
    ''' Pre-tax amount, total square feet times rate, set by CalculateFinalAmount. CalculateCGST and
    ''' CalculateSGST take their percentage of this value, so it must be recalculated before the tax
    ''' amounts can be trusted.
    ''' </summary>
    Dim TempTotalAmount As Decimal
    Dim user As String
    ''' <summary>
    ''' Every string-built query on this form goes through con.fill or con.executequery; the OleDb
    ''' objects above are used only by the parameterised lookups.
    ''' </summary>
    Dim con As New DBConectivity
    ''' <summary>
    ''' ID of the detail row chosen for deletion, read from the hidden ID column of the selected
    ''' grid row.
    ''' </summary>
    Dim updateid As Integer
    ''' <summary>
    ''' Office code: 1 for the main office radio button and 2 for any other choice. It is written
    ''' into the header on save and read back on search.
    ''' </summary>
    Dim OfficeId As Integer
    ''' <summary>
    ''' Grid row currently being edited or deleted. It is set by a left click or a right click on a
    ''' row and read by the UPDATE path of the add button and by the delete menu.
    ''' </summary>
    Dim rowindex As Integer
    Dim GSTNO As String
    Dim keeperid As Integer
    Dim customerid As Integer
    ''' <summary>
    ''' Sender and recipient for MailToClient. FillMailDetail fills the shop fields and findgstno
    ''' fills the customer field, so those two must run before a mail can carry real addresses.
    ''' </summary>
    Dim CustomerEmailid As String
    Dim ShopEmailId As String
    Dim ShopPassword As String

    ''' <summary>
    ''' Parses with the current culture, in which the boxes show their amounts, and writes back with
    ''' a "." separator, so the SQL text does not depend on the machine's locale. For example
    ''' "1250,50" under a comma-decimal locale becomes "1250.50". Empty or non-numeric input throws,
    ''' and the caller's Catch then skips that whole statement.
    ''' </summary>
    Private Function SqlNumber(ByVal value As Object) As String
        Return Decimal.Parse(value.ToString.Trim, NumberStyles.Number, CultureInfo.CurrentCulture).ToString(CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Doubles each single quote so that the text stays one SQL string literal inside the quotes
    ''' that the caller adds, for example "O'Neil" becomes "O''Neil".
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Binds the active architects and inserts a placeholder row at index 0 whose ID cell is empty.
    ''' SelectedIndex 0 therefore means nothing has been chosen, and the save refuses to go on while
    ''' index 0 or -1 is selected.
    ''' </summary>
    Private Sub FillArchitectName()
        Try
            Dim ds As DataSet
            Dim dRow As DataRow
            ds = con.fill("SELECT ARCHITECT_ID,ARCHITECT_NAME FROM TBL_ARCHITECT_MASTER WHERE ISVALID ='Y'")
            ddlarchitectname.DataSource = ds.Tables(0)
            ddlarchitectname.ValueMember = ds.Tables(0).Columns(0).ToString
            ddlarchitectname.DisplayMember = ds.Tables(0).Columns(1).ToString
            dRow = ds.Tables(0).NewRow
            dRow(1) = "- SELECT CONSULTANT ENG -"
            ds.Tables(0).Rows.InsertAt(dRow, 0)
            ddlarchitectname.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ddlarchitectname_SelectedIndexChanged(sender As Object, e As EventArgs)


        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim da As New OleDb.OleDbDataAdapter("SELECT ARCHITECT_NAME FROM TBL_ARCHITECT_MASTER WHERE ARCHITECT_NAME like ? ", constr)
            da.SelectCommand.Parameters.AddWithValue("@ARCHITECT_NAME", "%" + ddlarchitectname.Text.ToString + "%")
            Dim dt As New DataTable
            da.Fill(dt)
            constr.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads every valid client, not only those of the chosen architect. It uses the same index-0
    ''' placeholder scheme as the architect list.
    ''' </summary>
    Private Sub FillClientName()
        Try
            Dim ds As DataSet
            Dim dRow As DataRow
            ds = con.fill("SELECT CLIENT_ID,CLIENT_NAME FROM TBL_CLIENT_MASTER WHERE ISVALID ='Y'")
            ddlclientname.DataSource = ds.Tables(0)
            ddlclientname.ValueMember = ds.Tables(0).Columns(0).ToString
            ddlclientname.DisplayMember = ds.Tables(0).Columns(1).ToString
            dRow = ds.Tables(0).NewRow
            dRow(1) = "- ENTER CLIENT NAME -"
            ds.Tables(0).Rows.InsertAt(dRow, 0)
            ddlclientname.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ddlclientname_SelectedIndexChanged(sender As Object, e As EventArgs)


        Try

            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim da As New OleDb.OleDbDataAdapter("SELECT CLIENT_NAME FROM TBL_CLIENT_MASTER WHERE CLIENT_NAME like ? ", constr)
            da.SelectCommand.Parameters.AddWithValue("@CLIENT_NAME", "%" + ddlclientname.Text.ToString + "%")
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
            ds = con.fill("SELECT * FROM TBL_CLIENT_MASTER WHERE CLIENT_ID = " + ddlclientname.SelectedValue.ToString)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Takes the sender address and password from the first row of the shop table. If the table is
    ''' empty, the Catch leaves both fields unset.
    ''' </summary>
    Private Sub FillMailDetail()
        Try
            Dim ds As DataSet
            ds = con.fill("SELECT * FROM TBL_SHOP_DETAILS")
            ShopEmailId = ds.Tables(0).Rows(0)("SHOP_EMAILID").ToString
            ShopPassword = ds.Tables(0).Rows(0)("SHOP_EMAILPASS").ToString

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills the box with MAX(BILL_NO) + 1. VB adds the text "41" and the number 1 as numbers, so
    ''' the box shows 42. On an empty table MAX returns NULL, its text is empty and the addition
    ''' throws, so the Catch sets the number to 1.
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
    ''' Binds the active floors with a "- SELECT FLOOR -" row at index 0. The add button refuses to
    ''' add a line while that row is selected.
    ''' </summary>
    Private Sub FillFloorName()
        Try
            Dim ds As DataSet
            Dim dRow As DataRow
            ds = con.fill("SELECT FLOOR_ID,FLOOR_NAME FROM TBL_FLOOR_MASTER WHERE ISVALID='Y'")
            ddlflorname.DataSource = ds.Tables(0)
            ddlflorname.ValueMember = ds.Tables(0).Columns(0).ToString
            ddlflorname.DisplayMember = ds.Tables(0).Columns(1).ToString
            dRow = ds.Tables(0).NewRow
            dRow(1) = "- SELECT FLOOR -"
            ds.Tables(0).Rows.InsertAt(dRow, 0)
            ddlflorname.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub
    Private Sub calculateamount()
        Try

        Catch ex As Exception

        End Try

    End Sub
    Private Sub txtsizeheight_TextChanged(sender As Object, e As EventArgs)
        Try
            calculateamount()
            CalculateSqft()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtprintrate_TextChanged(sender As Object, e As EventArgs)
        Try
            calculateamount()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtsizewidth_TextChanged(sender As Object, e As EventArgs)
        Try
            calculateamount()
            CalculateSqft()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtprintqty_TextChanged(sender As Object, e As EventArgs)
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
    ''' <summary>
    ''' Adds up the WORKINSQFT column from the top of the grid and stops at the first cell that is
    ''' not positive. Rows 120 and 80 followed by an empty row give "200.00", but a zero row in the
    ''' middle hides every row below it. Writing the total box fires its TextChanged handler, which
    ''' recalculates the final and pending amounts.
    ''' </summary>
    Private Sub CalculateSqft()
        Try
            Dim totalsqft As Decimal
            For Each row As DataGridViewRow In DataGridView1.Rows
                If row.Cells(2).Value > 0 Then
                    totalsqft = totalsqft + Decimal.Parse(row.Cells(2).Value)
                Else
                    Exit For
                End If
            Next
            txttotalsqft.Text = totalsqft.ToString("0.00")
            calculatefinalamt()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Appends a row with NO set to the current row count, flag "N" and ID 0. The flag makes
    ''' InsertIntoBillDetail insert the row, and ID 0 marks it as not yet stored.
    ''' </summary>
    Private Sub insertbilldetail()
        Try
            Dim index As Integer
            Dim floorid As Integer

            DataGridView1.ColumnCount = 6
            DataGridView1.Columns(0).Name = "NO"
            DataGridView1.Columns(1).Name = "FLOOR_NAME"
            DataGridView1.Columns(2).Name = "WORKINSQFT"
            DataGridView1.Columns(3).Name = "FLOOR_ID"
            DataGridView1.Columns(4).Name = "FLAG"
            DataGridView1.Columns(5).Name = "ID"

            index = DataGridView1.Rows.Count
            ' The floor key is taken from the combo's SelectedValue, so it matches the FLOOR_ID
            ' that the save writes, while the text column shows only the name.
            floorid = ddlflorname.SelectedValue.ToString
            Dim newrow As String() = New String() {index, ddlflorname.Text.ToString, txtworkinsqft.Text.ToString, ddlflorname.SelectedValue.ToString, "N", 0}
            DataGridView1.Rows.Add(newrow)
            ddlflorname.Focus()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub RefressData()
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim da As New OleDb.OleDbDataAdapter("SELECT PRINT_TYPE," +
           "DESCRIPTION,SIZE_H,SIZE_V,WORK_SQFT,PRINT_RATE,QUANTITY,AMOUNT,ID FROM `TBL_BILL_DETAIL` WHERE BILL_NO = ?", constr)
            da.SelectCommand.Parameters.AddWithValue("@BILL_NO", txtbillno.Text.Trim)
            Dim dt As New DataTable
            da.Fill(dt)
            constr.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub maxdilldetailid()
        Try
            Dim dr As OleDbDataReader
            Dim MaxID As Integer
            Dim sql As String
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            sql = "select max(ID) from TBL_BILL_DETAIL"

            cmd = New OleDbCommand(sql, constr)
            dr = cmd.ExecuteReader

            Do While dr.Read
                If dr.GetValue(0) Is DBNull.Value Then
                Else
                    MaxID = dr(0)

                End If
            Loop

            dr.Close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Checks the entries in order and shows the first error it finds; only a fully valid form
    ''' reaches the Yes/No prompt. Parsing the advance and final amounts comes first, so if either
    ''' box is empty or not a number, the outer Catch ends the click with no message and nothing
    ''' saved.
    ''' </summary>
    Private Sub btnsaveprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsaveprint.Click
        Try
            If Decimal.Parse(txtadvance.Text.Trim) > Decimal.Parse(txtfinalamount.Text.Trim) Then
                MessageBox.Show("Advance Amount Not  Greater Than Final Amount", "ERROR", MessageBoxButtons.OK)
            ElseIf ddlarchitectname.Text = "" Then
                MessageBox.Show("Please Enter Architect Name", "ERROR", MessageBoxButtons.OK)
            ElseIf ddlarchitectname.SelectedIndex = 0 Or ddlarchitectname.SelectedIndex = -1 Then
                MessageBox.Show("Please Enter Architect Name", "ERROR", MessageBoxButtons.OK)
            ElseIf ddlclientname.Text = "" Then
                MessageBox.Show("Please Enter Client Name", "ERROR", MessageBoxButtons.OK)
            ElseIf ddlclientname.SelectedIndex = 0 Or ddlclientname.SelectedIndex = -1 Then
                MessageBox.Show("Please Enter Client Name", "ERROR", MessageBoxButtons.OK)
            ElseIf txtrate.Text = "" Or txtrate.Text = 0 Then
                txtrate.BackColor = Color.Red
                MessageBox.Show("Please Enter Rate Amount", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf Not IsNumeric(txtcgstnum.Text) Or Not IsNumeric(txtsgstnum.Text) Then
                MessageBox.Show("Please Enter CGST And SGST", "ERROR", MessageBoxButtons.OK)
            Else
                Try
                    Dim result As DialogResult = MessageBox.Show("Do You Want To Update Bill", "Title", MessageBoxButtons.YesNo)
                    If result = Windows.Forms.DialogResult.Yes Then
                        ' Writes the detail rows first, then the header, then a new payment row,
                        ' then the mail. Each of these catches its own errors, so a failure in one
                        ' does not stop the rest or the report.
                        InsertIntoBillDetail()
                        InsertIntoBillHeader()
                        insertinotpaydetail()
                        MailToClient()
                        Dim report As ShowReport
                        Dim ds As DataSet
                        ' Joins header, details, architect, client and floor for this bill number.
                        ' Only details with ISVALID 'Y' are included, so rows soft-deleted from
                        ' the grid drop out of the printout, and the lines are ordered by floor
                        ' ID.
                        ds = con.fill("SELECT BH.BILL_NO AS INVOICE_NO,BH.*,BD.*,AM.*,CM.*,FM.* FROM TBL_BILL_HEADER BH, TBL_BILL_DETAIL BD, TBL_ARCHITECT_MASTER AM, TBL_CLIENT_MASTER CM, TBL_FLOOR_MASTER FM WHERE BH.BILL_NO = BD.BILL_NO AND BH.ARCHITECT_ID= AM.ARCHITECT_ID AND BH.CLIENT_ID=CM.CLIENT_ID AND FM.FLOOR_ID = BD.FLOOR_ID AND BH.BILL_NO = " + SqlNumber(txtbillno.Text) + " AND BD.ISVALID='Y'ORDER BY FM.FLOOR_ID")
                        ' The box text is compared as a number, so "0.00" in both tax boxes picks
                        ' the plain report; any positive CGST or SGST amount picks the GST layout.
                        If txtcgstamount.Text > 0 Or txtsgstamount.Text > 0 Then
                            report = New ShowReport(ds, "BILLPRINTGST")
                        Else
                            report = New ShowReport(ds, "BILLPRINT")
                        End If
                        report.Show()
                        Me.Refresh()
                        Me.Refresh()
                        ' Resets the controls and puts the next free number back into the bill
                        ' box. A new search then needs a bill number typed in again.
                        ClearHAll()
                        ClearAll()
                        FillInvoiceNo()
                        Me.Hide()
                    End If
                Catch ex As Exception

                End Try

            End If

        Catch ex As Exception

        End Try

    End Sub
    Private Sub InsertIntoBillHeader()
        Try
            Dim clientid As Integer
            Dim architectid As Integer
            Dim visit As Decimal


            ' SelectedValue text is converted to Integer. The placeholder's empty ID would throw
            ' here, but the click validation has already rejected index 0.
            architectid = ddlarchitectname.SelectedValue.ToString
            clientid = ddlclientname.SelectedValue.ToString
            ' Kept in step with FillHeaderPart, which maps 1 back to the main-office button and
            ' any other value to the branch button.
            If rbtnmainoffice.Checked Then
                OfficeId = 1
            Else
                OfficeId = 2
            End If
            ' BILL_DATE is stored as dd-MM-yyyy text. The click has already stopped on an empty
            ' rate, advance, final amount or tax percentage, so SqlNumber gets numbers here.
            con.executequery("UPDATE TBL_BILL_HEADER SET " +
                         "[ARCHITECT_ID]=" + architectid.ToString + "," +
                         "[CLIENT_ID]=" + clientid.ToString + "," +
                        "[BILL_DATE]='" + DateTimePicker1.Value.ToString("dd-MM-yyyy") + "'," +
                        "[TOTAL_SQFT]=" + SqlNumber(txttotalsqft.Text) + "," +
                         "[RATE]= " + SqlNumber(txtrate.Text) + "," +
                         "[ADVANCE]=" + SqlNumber(txtadvance.Text) + "," +
                         "[FINAL_AMOUNT]=" + SqlNumber(txtfinalamount.Text) + "," +
                         "[CGSTNUM]=" + SqlNumber(txtcgstnum.Text) + "," +
                         "[CGSTAMOUNT]=" + SqlNumber(txtcgstamount.Text) + "," +
                         "[SGSTNUM]=" + SqlNumber(txtsgstnum.Text) + "," +
                        "[SGSTAMOUNT]=" + SqlNumber(txtsgstamount.Text) + "," +
                         "[OFFICEID]=" + OfficeId.ToString + "," +
                         "[AMTINWORD]='" + SqlText(lblamtinword.Text.ToString) + "'" +
                         " WHERE BILL_NO=" + SqlNumber(txtbillno.Text) + "")



        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Sends a plain-text mail over SMTP on port 587 with SSL, logged in with the shop address and
    ''' password. The body gives the final amount. Any failure, such as no network or an empty
    ''' address, is swallowed, so the save goes on to the report.
    ''' </summary>
    Private Sub MailToClient()
        Try
            Try
                Dim client As New SmtpClient
                Dim email As New MailMessage
                Dim messagess As String
                messagess = "Invoice Generate ammount is :"
                messagess += txtfinalamount.Text.Trim
                client.Credentials = New System.Net.NetworkCredential(ShopEmailId, ShopPassword)
                client.Port = 587
                client.Host = "smtp.gmail.com"
                client.EnableSsl = True
                email = New MailMessage
                email.From = New MailAddress(ShopEmailId, CustomerEmailid)
                email.To.Add(CustomerEmailid)
                email.Subject = "Invoice Generate"
                email.Body = messagess
                client.Send(email)
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Walks the grid with a counter that moves in step with the loop row, and acts on each row's
    ''' flag. Rows flagged "A", as loaded by the search, are left alone. A row whose flag cell holds
    ''' no value throws on ToString, and the Catch then ends the loop for every row after it.
    ''' </summary>
    Private Sub InsertIntoBillDetail()
        Try
            Dim ind As Integer
            Dim colid As Integer
            For Each row As DataGridViewRow In DataGridView1.Rows
                If row.Cells(4).Value.ToString.Trim.CompareTo("N") = 0 Then
                    ' New lines are stored with ISVALID 'Y', so the report and the next search
                    ' both pick them up.
                    con.executequery("INSERT INTO TBL_BILL_DETAIL(" +
              "BILL_NO,FLOOR_ID,WORKINSQFT,ISVALID)" +
              " VALUES " +
                "(" +
                SqlNumber(txtbillno.Text) + "," +
               SqlNumber(DataGridView1.Rows(ind).Cells(3).Value) + "," +
               SqlNumber(DataGridView1.Rows(ind).Cells(2).Value) + "," +
               "'Y'" +
               ")"
                            )
                ElseIf row.Cells(4).Value.ToString.Trim.CompareTo("U") = 0 Then
                    ' The stored row is found by the hidden ID column that FllDetailsPart loaded
                    ' from the table.
                    colid = DataGridView1.Rows(ind).Cells(5).Value
                    con.executequery("UPDATE TBL_BILL_DETAIL SET " +
                 "[FLOOR_ID]=" + SqlNumber(DataGridView1.Rows(ind).Cells(3).Value) + "," +
              "[WORKINSQFT]=" + SqlNumber(DataGridView1.Rows(ind).Cells(2).Value) + "" +
                " WHERE ID=" + colid.ToString + "")

                End If
                ind = ind + 1

            Next

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Each save inserts a new payment row for the bill, and earlier rows are left as they are.
    ''' DEBIT takes the advance and CREDIT the balance. PAY_DATE is the bill date and TRANS_DATE is
    ''' today, both as dd-MM-yyyy text.
    ''' </summary>
    Private Sub insertinotpaydetail()
        Try

            Dim clientid As Integer
            Dim architectid As Integer
            architectid = ddlarchitectname.SelectedValue.ToString
            clientid = ddlclientname.SelectedValue.ToString

            con.executequery("INSERT INTO TBL_PAY_DETAIL (BILL_NO,ARCHITECT_ID,CLIENT_ID,PAY_DATE,DEBIT,CREDIT,TRANS_DATE,PAY_DESC,ISVALID) " +
            "VALUES(" +
               SqlNumber(txtbillno.Text) + "," +
               architectid.ToString + "," +
               clientid.ToString + "," +
               "'" + DateTimePicker1.Value.ToString("dd-MM-yyyy") + "'," +
               SqlNumber(txtadvance.Text) + "," +
               SqlNumber(txtpendingamount.Text) + "," +
               "'" + DateTime.Now.ToString("dd-MM-yyyy") + "'," +
               "'Advance Deposit'" + "," +
               "'Y'" +
               ")")


        Catch ex As Exception

        End Try

    End Sub
    Private Sub paydetailid()
        Try
            Dim dr As OleDbDataReader
            Dim paymentid As Integer

            Dim sql As String
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            sql = "select max(ID) from TBL_PAY_DETAIL"

            cmd = New OleDbCommand(sql, constr)
            dr = cmd.ExecuteReader
            dr.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Clears the header boxes and the grid and disables the three combos. Emptying the total box
    ''' fires its handler, which fails on the empty text and changes nothing.
    ''' </summary>
    Private Sub ClearHAll()
        Try
            ddlarchitectname.SelectedIndex = 0
            ddlarchitectname.Enabled = False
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

            Dim dr As OleDbDataReader
            Dim MaxID As Integer
            Dim sql As String
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            cmd.Connection = constr
            sql = "select max(ID) from TBL_BILL_HEADER"

            cmd = New OleDbCommand(sql, constr)
            dr = cmd.ExecuteReader

            Do While dr.Read
            Loop

            dr.Close()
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
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim da As New OleDb.OleDbDataAdapter("SELECT VAT_NO FROM TBL_VAT", constr)
            Dim dt As New DataTable
            da.Fill(dt)

            constr.Close()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub btnedit_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Percentage of the pre-tax base: 9 on a base of 10000 gives "900.00". The final amount is
    ''' then rebuilt from the new tax amount. A non-numeric percentage throws, and the tax box keeps
    ''' its old value.
    ''' </summary>
    Private Sub CalculateCGST()
        Try
            Dim totalcgstamount As Decimal
            Dim CGSTPer As Decimal
            CGSTPer = txtcgstnum.Text.Trim
            totalcgstamount = (CGSTPer / 100) * TempTotalAmount
            txtcgstamount.Text = totalcgstamount.ToString("0.00")
            CalculateFinalAmount()

        Catch ex As Exception

        End Try

    End Sub
    Private Sub CalculateSGST()
        Try

        Catch ex As Exception

        End Try
        ' Same rule as CGST, using the SGST percentage and the same TempTotalAmount base.
        Try
            Dim TotalSGSTAmount As Decimal
            Dim SGSTPer As Decimal
            SGSTPer = txtsgstnum.Text.Trim
            TotalSGSTAmount = (SGSTPer / 100) * TempTotalAmount
            txtsgstamount.Text = TotalSGSTAmount.ToString("0.00")
            CalculateFinalAmount()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CalculateIGST()
        Try


        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtvatamount_TextChanged(sender As Object, e As EventArgs)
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
    ''' Wired to the total square feet box: a new total recalculates the final amount first and then
    ''' the pending amount, which depends on it.
    ''' </summary>
    Private Sub txttotalamount_TextChanged(sender As Object, e As EventArgs) Handles txttotalsqft.TextChanged
        Try
            CalculateFinalAmount()
            calculateCreditAmount()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtvatnamount_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtdesigncharges_TextChanged(sender As Object, e As EventArgs)
        Try
            calculatefinalamt()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub calculatefinalamt()
        Try


        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtadvance_TextChanged(sender As Object, e As EventArgs)
        Try
            finalamt = Decimal.Parse(txtfinalamount.Text.Trim) - Decimal.Parse(txtadvance.Text.Trim)
            txtpendingamount.Text = finalamt.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnexit_Click(sender As Object, e As EventArgs)
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The first block updates the amount in words. The second block sets the pending amount to the
    ''' final amount minus the rate; in the rate and total-square-feet handlers,
    ''' calculateCreditAmount runs afterwards and replaces it with final minus advance.
    ''' </summary>
    Private Sub txtfinalamount_TextChanged(sender As Object, e As EventArgs) Handles txtfinalamount.TextChanged
        Try
            calculatefinalamt()
            lblamtinword.Text = AmountInWord(txtfinalamount.Text.Trim)
        Catch ex As Exception

        End Try
        Try
            finalamt = Decimal.Parse(txtfinalamount.Text.Trim) - Decimal.Parse(txtrate.Text.Trim)
            txtpendingamount.Text = finalamt.ToString("0.00")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ComboBox1_TextChanged(sender As Object, e As EventArgs)


    End Sub
    ''' <summary>
    ''' The form is built only through this constructor. It keeps the two arguments in user and
    ''' keeperid after the designer controls are created.
    ''' </summary>
    Public Sub New(ByVal No As String, ByVal id As Integer)
        MyBase.New()
        InitializeComponent()
        user = No
        keeperid = id
    End Sub
    Private Sub findgstno()
        Try
            Dim ds As DataSet
            ds = con.fill("SELECT CUSTOMER_GSTNO,CUSTOMER_EMAIL FROM TBL_CUSTOMER_MASTER WHERE CUSTOMER_ID=" & customerid)
            GSTNO = ds.Tables(0).Rows(0)("CUSTOMER_GSTNO").ToString
            CustomerEmailid = ds.Tables(0).Rows(0)("CUSTOMER_EMAIL").ToString
        Catch ex As Exception

        End Try

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try


            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation before looking at the selection, then reads the ID of the selected
    ''' row. On Yes the stored line is soft-deleted with ISVALID 'N' and its grid row is removed. A
    ''' line added in this session carries ID 0, so the update targets ID 0.
    ''' </summary>
    Private Sub ContextMenuStrip1_Click(sender As Object, e As EventArgs) Handles ContextMenuStrip1.Click
        Try
            Dim result As DialogResult = MessageBox.Show("Confirm To Delete Data", "Title", MessageBoxButtons.YesNo)
            If DataGridView1.Rows.Count > 0 Then
                If (DataGridView1.SelectedRows.Count > 0) Then
                    updateid = DataGridView1.SelectedRows(0).Cells("ID").Value
                End If
            End If
            If result = Windows.Forms.DialogResult.Yes Then
                ' The grid's empty input row has no stored line behind it, so it is neither
                ' updated nor removed.
                If Not DataGridView1.Rows(rowindex).IsNewRow Then
                    con.executequery("UPDATE TBL_BILL_DETAIL SET " +
                              "[ISVALID]='N'" +
                              " WHERE ID=" + updateid.ToString + "")
                    DataGridView1.Rows.RemoveAt(rowindex)
                End If
                ' The square-foot total is rebuilt after the removal, which in turn refreshes the
                ' final and pending amounts.
                calculateamount()
                CalculateSqft()
                calculatefinalamt()
            Else
            End If
            ClearAll()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtgstinpercent_TextChanged(sender As Object, e As EventArgs)
        Try
            CalculateCGST()
            CalculateSGST()
            CalculateIGST()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs)


        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtsgstnumber_TextChanged(sender As Object, e As EventArgs)
        Try
            CalculateCGST()
            CalculateSGST()
            CalculateIGST()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtigstnumber_TextChanged(sender As Object, e As EventArgs)
        Try
            CalculateCGST()
            CalculateSGST()
            CalculateIGST()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtsgstpercent_TextChanged(sender As Object, e As EventArgs)
        Try
            Calculationgstwithfinalamount()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtigstpercent_TextChanged(sender As Object, e As EventArgs)
        Try
            Calculationgstwithfinalamount()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Also fires while the list is being bound. The index guard skips the placeholder row and the
    ''' unbound state.
    ''' </summary>
    Private Sub ddlclientname_SelectedValueChanged(sender As Object, e As EventArgs) Handles ddlclientname.SelectedValueChanged
        Try
            If ddlclientname.SelectedIndex > 0 Then
                FillProjectDetails()
            Else


            End If


        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtrate_TextChanged(sender As Object, e As EventArgs) Handles txtrate.TextChanged
        Try
            CalculateFinalAmount()
            calculateCreditAmount()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Final amount = total square feet times rate, plus the CGST and SGST amounts. For example,
    ''' 200 × 50 = 10000, plus 900 and 900, gives "11800.00". The text boxes are converted
    ''' implicitly, so an empty or non-numeric box throws and the boxes keep their old values.
    ''' </summary>
    Private Sub CalculateFinalAmount()
        Try
            ' When the rate is 0 or less, the final amount is first set to the square-foot total.
            ' The lines that follow still run and overwrite it with the computed value.
            If txtrate.Text <= 0 Or txtrate.Text = "" Then
                txtfinalamount.Text = txttotalsqft.Text.Trim
            End If
            Dim tsqft As Decimal
            Dim trate As Decimal
            tsqft = txttotalsqft.Text.Trim
            trate = txtrate.Text.Trim
            TempTotalAmount = tsqft * trate
            Dim FinalAmount As Decimal
            FinalAmount = (TempTotalAmount) + (txtcgstamount.Text.Trim) + (txtsgstamount.Text.Trim)
            txtfinalamount.Text = FinalAmount.ToString("0.00")

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Pending = final − advance, so 11800 with an advance of 5000 gives "6800.00". An empty
    ''' advance throws, and the pending box is left unchanged.
    ''' </summary>
    Private Sub calculateCreditAmount()
        Try
            Dim tfinalamt As Decimal
            Dim tadvance As Decimal
            Dim creditamount As Decimal
            tfinalamt = Decimal.Parse(txtfinalamount.Text.Trim)
            tadvance = txtadvance.Text.Trim
            creditamount = tfinalamt - tadvance
            txtpendingamount.Text = creditamount.ToString("0.00")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtadvance_TextChanged_1(sender As Object, e As EventArgs) Handles txtadvance.TextChanged
        Try
            calculateCreditAmount()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' One button does both jobs. Its caption is "ADD" for a new line, and a grid click switches it
    ''' to "UPDATE" for that row. After either action the square-foot total and the amounts that
    ''' follow from it are recalculated.
    ''' </summary>
    Private Sub btnadd_Click(sender As Object, e As EventArgs) Handles btnadd.Click
        Try
            If ddlflorname.SelectedIndex = 0 Then
                MessageBox.Show("PLEASE SELECT FLOOR", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf txtworkinsqft.Text = "" Then
                MessageBox.Show("PLEASE ENTER WORK IN SQFT", "ERROR", MessageBoxButtons.OK)
                Exit Sub

            ElseIf btnadd.Text = "ADD" Then
                insertbilldetail()

            ElseIf btnadd.Text = "UPDATE" Then
                DataGridView1.Rows(rowindex).Cells("FLOOR_ID").Value = ddlflorname.Text.ToString
                DataGridView1.Rows(rowindex).Cells("WORKINSQFT").Value = txtworkinsqft.Text.ToString
                DataGridView1.Rows(rowindex).Cells("FLOOR_ID").Value = ddlflorname.SelectedValue.ToString
                DataGridView1.Rows(rowindex).Cells("FLOOR_NAME").Value = ddlflorname.Text.ToString
                ' "U" makes the save update this row by its ID. A row still flagged "N" would lose
                ' its new-row status here, so an edited unsaved row is updated by ID 0 instead of
                ' being inserted.
                DataGridView1.Rows(rowindex).Cells("FLAG").Value = "U"
                btnadd.Text = "ADD"
                MessageBox.Show("Record Update Successfully", "Success", MessageBoxButtons.OK)

            End If
            ClearAll()
            ddlflorname.Focus()
            CalculateSqft()
            calculatefinalamt()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The architect combo is locked and the client list is reloaded before the header is filled,
    ''' so that setting the client's SelectedValue finds the client in the list. The pending amount
    ''' is recalculated last, once the advance and final amounts are in place.
    ''' </summary>
    Private Sub btnsearch_Click(sender As Object, e As EventArgs) Handles btnsearch.Click
        Try
            ddlarchitectname.Enabled = False
            FillClientName()
            FillHeaderPart()
            FllDetailsPart()
            calculateCreditAmount()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reads only the first matching header row with ISVALID 'Y'. An unknown bill number throws on
    ''' Rows(0) and leaves the form as it was.
    ''' </summary>
    Private Sub FillHeaderPart()
        Try
            Dim ds As DataSet
            Dim clientid As Integer
            ds = con.fill("SELECT CM.CLIENT_ID AS CLIENTID,BH.BILL_NO AS INVOICE_NO,BH.*,AM.*,CM.* FROM TBL_BILL_HEADER BH,TBL_ARCHITECT_MASTER AM, TBL_CLIENT_MASTER CM WHERE BH.ARCHITECT_ID= AM.ARCHITECT_ID AND BH.CLIENT_ID=CM.CLIENT_ID  AND BH.BILL_NO = " + SqlNumber(txtbillno.Text) + " AND BH.ISVALID='Y'")
            ' The alias-qualified column names are read because BH.*, AM.* and CM.* each return
            ' their own ARCHITECT_ID or CLIENT_ID column.
            ddlarchitectname.SelectedValue = ds.Tables(0).Rows(0)("BH.ARCHITECT_ID")
            clientid = ds.Tables(0).Rows(0)("CM.CLIENT_ID")
            ddlclientname.SelectedValue = clientid
            DateTimePicker1.Value = ds.Tables(0).Rows(0)("BILL_DATE")
            ' Each of these boxes has a TextChanged handler, so loading them also recalculates.
            ' The tax-percentage boxes are filled after the stored final amount, so the final
            ' amount shown can be the recalculated one rather than FINAL_AMOUNT.
            txttotalsqft.Text = ds.Tables(0).Rows(0)("TOTAL_SQFT")
            txtrate.Text = ds.Tables(0).Rows(0)("RATE")
            txtadvance.Text = ds.Tables(0).Rows(0)("ADVANCE")
            txtfinalamount.Text = ds.Tables(0).Rows(0)("FINAL_AMOUNT")
            lblamtinword.Text = ds.Tables(0).Rows(0)("AMTINWORD")
            txtaddress.Text = ds.Tables(0).Rows(0)("SUBJECT")
            txtcgstnum.Text = ds.Tables(0).Rows(0)("CGSTNUM")
            txtcgstamount.Text = ds.Tables(0).Rows(0)("CGSTAMOUNT")
            txtsgstnum.Text = ds.Tables(0).Rows(0)("SGSTNUM")
            txtsgstamount.Text = ds.Tables(0).Rows(0)("SGSTAMOUNT")
            OfficeId = ds.Tables(0).Rows(0)("OFFICEID")
            If OfficeId = 1 Then
                rbtnmainoffice.Checked = True
            Else
                rbtnbranchoffice.Checked = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from the valid detail rows of this bill, ordered by floor. Every loaded
    ''' row gets flag "A" and its stored ID. If the bill has no detail rows, the loop never runs, so
    ''' neither the column setup nor the hiding is done.
    ''' </summary>
    Private Sub FllDetailsPart()
        Try
            Dim ds As DataSet
            Dim ind As Integer
            Dim indexs As Integer

            ' 'A' is a constant in the query, so loaded rows are skipped by the save until an edit
            ' marks them "U".
            ds = con.fill("SELECT FM.FLOOR_NAME,BD.WORKINSQFT,BD.FLOOR_ID,'A' AS FLAG,BD.ID FROM TBL_BILL_DETAIL BD, TBL_FLOOR_MASTER FM WHERE FM.FLOOR_ID = BD.FLOOR_ID AND BD.BILL_NO = " + SqlNumber(txtbillno.Text) + " AND BD.ISVALID='Y'ORDER BY FM.FLOOR_ID")
            DataGridView1.Rows.Clear()
            For ind = 0 To ds.Tables(0).Rows.Count - 1
                DataGridView1.ColumnCount = 6
                DataGridView1.Columns(0).Name = "NO"
                DataGridView1.Columns(1).Name = "FLOOR_NAME"
                DataGridView1.Columns(2).Name = "WORKINSQFT"
                DataGridView1.Columns(3).Name = "FLOOR_ID"
                DataGridView1.Columns(4).Name = "FLAG"
                DataGridView1.Columns(5).Name = "ID"

                indexs = DataGridView1.Rows.Count
                Dim newrow As String() = New String() {indexs, ds.Tables(0).Rows(ind)("FLOOR_NAME"), ds.Tables(0).Rows(ind)("WORKINSQFT"), ds.Tables(0).Rows(ind)("FLOOR_ID"), ds.Tables(0).Rows(ind)("FLAG"), ds.Tables(0).Rows(ind)("ID")}
                DataGridView1.Rows.Add(newrow)
                ' FLOOR_ID, FLAG and ID stay in the grid for the save but are hidden from the
                ' user.
                DataGridView1.Columns(3).Visible = False
                DataGridView1.Columns(4).Visible = False
                DataGridView1.Columns(5).Visible = False
            Next

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads the selected line into the floor combo and the square-foot box and switches the add
    ''' button into UPDATE mode for that row. The last SelectedValue assignment is the one that
    ''' stays.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try

            If DataGridView1.Rows.Count > 0 Then
                If DataGridView1.SelectedRows.Count > 0 Then
                    rowindex = DataGridView1.SelectedRows(0).Index
                    ddlflorname.SelectedValue = DataGridView1.SelectedRows(0).Cells("FLOOR_ID").Value.ToString
                    Dim c As String
                    c = DataGridView1.SelectedRows(0).Cells("FLOOR_ID").Value.ToString
                    ddlflorname.SelectedValue = CInt(DataGridView1.SelectedRows(0).Cells("FLOOR_ID").Value)
                    txtworkinsqft.Text = DataGridView1.SelectedRows(0).Cells("WORKINSQFT").Value
                    btnadd.Text = "UPDATE"
                End If
            Else
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' A right click selects the row under the mouse and records it for the delete menu before
    ''' opening the menu. A click on the header row has index -1, which throws, and the Catch skips
    ''' it.
    ''' </summary>
    Private Sub DataGridView1_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseUp
        Try
            If e.Button = MouseButtons.Right Then
                ' based on selection show context menu
                DataGridView1.Rows(e.RowIndex).Selected = True
                rowindex = e.RowIndex
                DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(1)
                ContextMenuStrip1.Show(DataGridView1, e.Location)
                ContextMenuStrip1.Show(Cursor.Position)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Choosing a real client reloads the floors and the address and unlocks the floor combo.
    ''' Choosing the placeholder resets and locks the floor combo.
    ''' </summary>
    Private Sub ddlclientname_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ddlclientname.SelectionChangeCommitted
        Try
            If ddlclientname.SelectedIndex > 0 Then
                FillFloorName()
                FillAddress()
                ddlflorname.Enabled = True
            Else
                ddlflorname.SelectedIndex = 0
                ddlflorname.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows the client's SUBJECT column in the address box. Only the first valid row is read, and
    ''' a missing row throws and leaves the box unchanged.
    ''' </summary>
    Private Sub FillAddress()
        Try
            Dim ds As DataSet
            ds = con.fill("SELECT SUBJECT FROM TBL_CLIENT_MASTER WHERE CLIENT_ID=" + ddlclientname.SelectedValue.ToString + " AND ISVALID='Y'")
            txtaddress.Text = ds.Tables(0).Rows(0)("SUBJECT")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Choosing an architect reloads and unlocks the client list. Going back to the placeholder
    ''' resets and locks both the client and floor combos, so they are always filled in that order.
    ''' </summary>
    Private Sub ddlarchitectname_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ddlarchitectname.SelectionChangeCommitted
        Try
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

    ''' <summary>
    ''' The first real floor entry switches the form to a direct amount. The square-foot box is
    ''' hidden and the rate becomes 1, so a total of 25000 gives a pre-tax amount of 25000.
    ''' </summary>
    Private Sub ddlflorname_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ddlflorname.SelectionChangeCommitted
        Try
            If ddlflorname.SelectedIndex = 1 Then
                Label13.Text = "Amount :"
                Label15.Visible = False
                txttotalsqft.Visible = False
                txtrate.Text = 1
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Recalculates the CGST amount, and through it the final amount, then the pending amount from
    ''' the new final amount.
    ''' </summary>
    Private Sub txtcgstnum_TextChanged(sender As Object, e As EventArgs) Handles txtcgstnum.TextChanged
        Try
            CalculateCGST()
            calculateCreditAmount()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same chain as the CGST box: the SGST amount first, then the final amount, then the pending
    ''' amount.
    ''' </summary>
    Private Sub txtsgstnum_TextChanged(sender As Object, e As EventArgs) Handles txtsgstnum.TextChanged
        Try
            CalculateSGST()
            calculateCreditAmount()
        Catch ex As Exception

        End Try
    End Sub
End Class
