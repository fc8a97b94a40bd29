' Runs a billing form for print jobs. The user picks a customer and adds priced print items to a
' grid, where each item costs height × width × rate × quantity. Text-change handlers keep the
' total, the optional CGST/SGST/IGST amounts, the design charges, the final amount, the advance
' and the pending balance in step with each other. Saving checks the header fields, then writes
' one header row, one detail row per grid row and one payment row through the con helper. It then
' emails the customer the final amount and reads the joined rows back to show a GST or plain
' invoice report. Form fields carry shared state between handlers: rowindex marks the grid row
' being edited, customerid and keeperid identify the parties, and the mail login is loaded once
' when the form loads.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Net
Imports System.Net.Mail
Public Class FRM_Billing

    Dim rs As New ResizeControl()
    Dim rs1 As New ShapedForm()
    Dim commac As String
    Dim constr As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim dr As OleDbDataReader
    ''' <summary>
    ''' Scratch value used by calculatefinalamt, txtadvance_TextChanged and
    ''' txtfinalamount_TextChanged. Each of them assigns it before reading it, so it carries nothing
    ''' from one call to the next.
    ''' </summary>
    Dim finalamt As Decimal
    Dim user As String
    Dim con As New DBConectivity
    Dim updateid As Integer
    ''' <summary>
    ''' Grid row that the UPDATE branch of btnadd_Click and the context-menu delete act on. It is
    ''' set by DataGridView1_CellClick and by a right-click in DataGridView1_CellMouseUp.
    ''' </summary>
    Dim rowindex As Integer
    ''' <summary>
    ''' GSTNO and CustomerEmailid are loaded by findgstno when a customer is chosen. CustomerEmailid
    ''' is the recipient address in MailToClient.
    ''' </summary>
    Dim GSTNO As String
    ''' <summary>
    ''' Set from the constructor's id argument and written as KEEPER in the header and payment rows.
    ''' </summary>
    Private keeperid As Integer
    ''' <summary>
    ''' Holds 0 while the placeholder or no customer is selected. Otherwise it holds the chosen
    ''' CUSTOMER_ID, which goes into the header and payment rows.
    ''' </summary>
    Private customerid As Integer
    Dim CustomerEmailid As String
    ''' <summary>
    ''' Loaded by FillMailDetail from the first shop-details row and used as the SMTP login in
    ''' MailToClient.
    ''' </summary>
    Dim ShopEmailId As String
    Dim ShopPassword As String

    Private Sub Billing_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each helper catches its own errors, so a failure in one still lets the later ones run.
        Try
            FillInvoiceNo()
            fillprinttype()
            fillclientname()
            FillMailDetail()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FillMailDetail()
        Try
            ' Only the first shop-details row is read. An empty table throws on Rows(0) and leaves
            ' both mail fields unset.
            Dim ds As DataSet = CType(con.fill("SELECT * FROM TBL_SHOP_DETAILS"), DataSet)
            ShopEmailId = ds.Tables(0).Rows(0)("SHOP_EMAILID").ToString()
            ShopPassword = ds.Tables(0).Rows(0)("SHOP_EMAILPASS").ToString()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FillInvoiceNo()
        Try
            Dim ds As DataSet = CType(con.fill("SELECT MAX(BILL_NO)AS BILL_NO FROM TBL_BILL_HEADER"), DataSet)
            ' The next bill number is MAX(BILL_NO) + 1, so 41 becomes 42. On an empty table MAX
            ' yields NULL, whose ToString is an empty string. CDbl then throws and the catch
            ' starts numbering at 1.
            txtbillno.Text = (CDbl(ds.Tables(0).Rows(0)("BILL_NO").ToString()) + 1)
        Catch ex As Exception
            txtbillno.Text = 1
        End Try
    End Sub

    Private Sub fillprinttype()
        Try
            Dim ds As DataSet = CType(con.fill("SELECT PRINT_TYPE_ID,PRINT_TYPE FROM TBL_PRINT_TYPE_MASTER WHERE ISVALID='Y'"), DataSet)
            comboprinttype.DataSource = ds.Tables(0)
            comboprinttype.ValueMember = ds.Tables(0).Columns(0).ToString()
            comboprinttype.DisplayMember = ds.Tables(0).Columns(1).ToString()
            ' The placeholder is added to the already bound table at position 0, so it shows first
            ' and has a null ID. btnadd_Click refuses to add an item while index 0 is selected.
            Dim drow1 As DataRow = ds.Tables(0).NewRow()
            drow1(1) = "- SELECT PRINT TYPE -"
            ds.Tables(0).Rows.InsertAt(drow1, 0)
            comboprinttype.SelectedIndex = 0
        Catch ex As Exception
        End Try

    End Sub
    Private Sub fillclientname()
        Try
            Dim ds As DataSet = CType(con.fill("SELECT CUSTOMER_ID,CUSTOMER_NAME FROM TBL_CUSTOMER_MASTER"), DataSet)
            txtcustomername.DataSource = ds.Tables(0)
            txtcustomername.ValueMember = ds.Tables(0).Columns(0).ToString()
            txtcustomername.DisplayMember = ds.Tables(0).Columns(1).ToString()
            ' Same placeholder pattern; txtcustomername_SelectedIndexChanged maps index 0 to
            ' customerid 0.
            Dim drow1 As DataRow = ds.Tables(0).NewRow()
            drow1(1) = "- ENTER NAME -"
            ds.Tables(0).Rows.InsertAt(drow1, 0)
            txtcustomername.SelectedIndex = 0
        Catch ex As Exception
        End Try

    End Sub
    Private Sub calculateamount()
        Try
            ' Line amount = height × width × rate × quantity, for example 3 × 2 × 15 × 4 = 360.00.
            ' A blank or non-numeric field throws, and the catch leaves the previous amount
            ' showing.
            Dim totalamt As Decimal = (Decimal.Parse((txtsizeheight.Text.Trim())) * Decimal.Parse(txtsizewidth.Text.Trim()) * Decimal.Parse(txtprintrate.Text.Trim()) * Decimal.Parse(txtprintqty.Text.Trim()))
            txtamount.Text = (totalamt.ToString("0.00"))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A size change affects both the area and the amount. The rate and quantity handlers recompute
    ''' only the amount, because the area depends on height and width alone.
    ''' </summary>
    Private Sub txtsizeheight_TextChanged(sender As Object, e As EventArgs) Handles txtsizeheight.TextChanged
        Try
            calculateamount()
            calculatesqft()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub calculatesqft()
        Try
            ' Area is height × width, for example 3 × 2 = 6.00; quantity is not part of it.
            Dim totalsqft As Decimal = (Decimal.Parse((txtsizeheight.Text.Trim())) * Decimal.Parse(txtsizewidth.Text.Trim()))
            txtworksqft.Text = (totalsqft.ToString("0.00"))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtprintrate_TextChanged(sender As Object, e As EventArgs) Handles txtprintrate.TextChanged
        Try
            calculateamount()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtsizewidth_TextChanged(sender As Object, e As EventArgs) Handles txtsizewidth.TextChanged
        Try
            calculateamount()
            calculatesqft()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtprintqty_TextChanged(sender As Object, e As EventArgs) Handles txtprintqty.TextChanged
        Try
            calculateamount()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnadd_Click(sender As Object, e As EventArgs) Handles btnadd.Click
        Try
            ' This block only validates: if any of the three fields won't parse, the message shows
            ' and nothing else runs. An empty string fails Decimal.Parse, so a blank size or rate
            ' is caught here before the blank checks below.
            Dim Height As Decimal = Decimal.Parse(txtsizeheight.Text.ToString())
            Dim Width As Decimal = Decimal.Parse(txtsizewidth.Text.ToString())
            Dim Rate As Decimal = Decimal.Parse(txtprintrate.Text.ToString())
        Catch ex As Exception
            MessageBox.Show("Check Print Size / Rate", "ERROR", MessageBoxButtons.OK)
            Exit Sub
        End Try
        Try
            ' Index 0 is the placeholder row inserted by fillprinttype.
            If comboprinttype.SelectedIndex = 0 Then
                MessageBox.Show("Select Print Type", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf txtdescription.Text = "" Then
                MessageBox.Show("Enter Print Description", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf txtsizeheight.Text = "" Then
                MessageBox.Show("Enter Print Size", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf txtsizewidth.Text = "" Then
                MessageBox.Show("Enter Print Size", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf txtprintrate.Text = "" Then
                MessageBox.Show("Enter Print Rate", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf btnadd.Text = "ADD" Then
                insertbilldetail()
                calculatetotalamount()
                ClearAll()
                comboprinttype.Focus()
            ElseIf btnadd.Text = "UPDATE" Then
                ' UPDATE changes only the grid. Nothing reaches the database until the bill is
                ' saved, when InsertIntoBillDetail reads every grid row.
                DataGridView1.Rows(rowindex).Cells("PRINT_TYPE").Value = comboprinttype.Text.ToString()
                DataGridView1.Rows(rowindex).Cells("DESCRIPTION").Value = txtdescription.Text.ToString()
                DataGridView1.Rows(rowindex).Cells("SIZE_H").Value = txtsizeheight.Text.Trim()
                DataGridView1.Rows(rowindex).Cells("SIZE_W").Value = txtsizewidth.Text.Trim()
                DataGridView1.Rows(rowindex).Cells("Amount").Value = txtamount.Text.Trim()
                DataGridView1.Rows(rowindex).Cells("SQFT").Value = txtworksqft.Text.Trim()
                DataGridView1.Rows(rowindex).Cells("RATE").Value = txtprintrate.Text.Trim()
                DataGridView1.Rows(rowindex).Cells("QUANTITY").Value = txtprintqty.Text.Trim()
                DataGridView1.Rows(rowindex).Cells("AMOUNT").Value = txtamount.Text.Trim()
                DataGridView1.Rows(rowindex).Cells("PRINT_TYPE_ID").Value = comboprinttype.SelectedValue.ToString()
                btnadd.Text = "ADD"
                MessageBox.Show("Record Update Successfully", "Success", MessageBoxButtons.OK)
                btnadd.Text = "ADD"
                RefressData()
                calculatetotalamount()
                ClearAll()
                comboprinttype.Focus()
            End If
            ' Runs after either branch so that the final amount again includes the design charges
            ' on top of the freshly reset tempfinalamt.
            calculatefinalamt()

        Catch ex As Exception

        End Try
    End Sub
    Private Sub ClearAll()
        Try
            ' Resets the item editor for the next entry and sets quantity back to 1. It also hides
            ' the GST inputs and unticks the GST box, so after each added item the bill is in
            ' non-GST mode until the box is ticked again.
            comboprinttype.SelectedIndex = 0
            txtdescription.Text = ""
            txtsizeheight.Text = ""
            txtsizewidth.Text = ""
            txtprintrate.Text = ""
            txtprintqty.Text = 1
            txtamount.Text = ""
            txtcgstnumber.Visible = False
            txtcgstpercent.Visible = False
            txtsgstnumber.Visible = False
            txtsgstpercent.Visible = False
            txtigstnumber.Visible = False
            txtigstpercent.Visible = False
            lblcgst.Visible = False
            lbligst.Visible = False
            lblsgst.Visible = False
            CheckBox1.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sums the AMOUNT column (index 8) and stops at the new-row placeholder or the first row with
    ''' no amount. A zero-amount item is counted and later rows are still summed. The same sum seeds
    ''' the final amount and tempfinalamt, the base later used by calculatefinalamt.
    ''' </summary>
    Private Sub calculatetotalamount()
        Try
            Dim totalamt As Decimal
            For Each rw As DataGridViewRow In DataGridView1.Rows
                If Not rw.IsNewRow AndAlso rw.Cells(8).Value IsNot Nothing Then
                    ' The cells hold the strings written by insertbilldetail; for example 360.00
                    ' and 120.50 sum to 480.50.
                    totalamt += Decimal.Parse(rw.Cells(8).Value)
                Else
                    Exit For
                End If
            Next
            ' Assigning the total raises txttotalamount_TextChanged, which recomputes the GST
            ' amounts. The next two lines then set the final amount and tempfinalamt to the plain
            ' total.
            txttotalamount.Text = (totalamt.ToString("0.00"))
            txtfinalamount.Text = (totalamt.ToString("0.00"))
            tempfinalamt.Text = (totalamt.ToString("0.00"))

        Catch ex As Exception

        End Try
    End Sub
    Private Sub insertbilldetail()
        Try
            ' The column count and names are set on every add. Later adds write the same eleven
            ' names, so existing columns keep their places. The UPDATE branch and
            ' DataGridView1_CellClick look columns up by these names.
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
            ' S.No is the row count before the add; DataGridView1_CellClick takes the row index
            ' from the selected row itself.
            Dim i As Integer = DataGridView1.Rows.Count
            ' Converting the selected print-type ID to Integer throws when it isn't numeric, which
            ' abandons the add before any row is created.
            Dim j As Integer = comboprinttype.SelectedValue.ToString()
            ' The eleven values follow the column order above. AMOUNT at index 8 is what
            ' calculatetotalamount sums, PRINT_TYPE_ID at index 9 is what InsertIntoBillDetail
            ' stores, and FLAG is always A.
            Dim row As String() = New String(10) {i, Convert.ToString(comboprinttype.Text.ToString()), Convert.ToString(txtdescription.Text.ToString()), Convert.ToString(txtsizeheight.Text.Trim()), Convert.ToString((txtsizewidth.Text.ToString())), Convert.ToString(txtworksqft.Text.Trim()), Convert.ToString(txtprintrate.Text.Trim()), Convert.ToString(txtprintqty.Text.Trim()), Convert.ToString(txtamount.Text.Trim()), Convert.ToString(comboprinttype.SelectedValue.ToString()), Convert.ToString("A")}
            DataGridView1.Rows.Add(row)
            ' The hidden columns still hold the values that the save and DataGridView1_CellClick
            ' read.
            DataGridView1.Columns(9).Visible = False
            DataGridView1.Columns(10).Visible = False
            comboprinttype.Focus()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RefressData()
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT PRINT_TYPE,DESCRIPTION,SIZE_H,SIZE_V,WORK_SQFT,PRINT_RATE,QUANTITY,AMOUNT,ID FROM `TBL_BILL_DETAIL` WHERE BILL_NO = " & txtbillno.Text.Trim() & "", constr)
            Dim dt As DataTable = New DataTable()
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
            Dim qry As String = "select max(ID) from TBL_BILL_DETAIL"
            cmd = New OleDbCommand(qry, constr)
            Dim dr As OleDbDataReader = cmd.ExecuteReader()
            While dr.Read()
                If dr.GetValue(0) Is DBNull.Value Then
                Else
                    Dim max As Integer = dr(0)
                End If
            End While
            dr.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Entry point for saving. A filled-in advance and the final amount must both parse before the
    ''' other checks run; any exception ends the method with no message.
    ''' </summary>
    Private Sub btnsaveprint_Click(sender As Object, e As EventArgs) Handles btnsaveprint.Click
        Try
            ' AndAlso skips the parse when the advance is blank, so a blank advance falls through
            ' to its own check further down. An advance of 600 against a final amount of 480.50 is
            ' rejected here.
            If txtadvance.Text <> "" AndAlso Decimal.Parse(txtadvance.Text.Trim()) > Decimal.Parse(txtfinalamount.Text.Trim()) Then
                MessageBox.Show("Amount Must Not Be Greater Than Total", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf txtcustomername.Text = "" Then
                MessageBox.Show("Enter Customer Name", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf txtcustomername.Text = "" Then
                MessageBox.Show("Enter Customer Name", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf txtcustomername.Text = "" Then
                MessageBox.Show("Enter Customer Name", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf txtcustomername.Text = "" Then
                MessageBox.Show("Enter Customer Name", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf txtcustomername.Text = "" Then
                MessageBox.Show("Enter Customer Name", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf txtdesigncharges.Text = "" Then
                MessageBox.Show("Check Design Charges", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf txtadvance.Text = "" Then
                MessageBox.Show("Check Advance Amount", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            Else
                Try
                    ' Nothing is written unless the user confirms.
                    Dim result As DialogResult = MessageBox.Show("Do You Want To Generate Bill", "Title", MessageBoxButtons.YesNo)
                    If result = Windows.Forms.DialogResult.Yes Then
                        ' Order matters: the report query below joins the rows these three inserts
                        ' write on INVOICE_NO and ISVALID, so it must run after them. A failed
                        ' header insert stops the save; the other inserts swallow their own errors.
                        InsertIntoBillHeader()
                        InsertIntoBillDetail()
                        insertinotpaydetail()
                        ' Sent after the inserts. Its own catches swallow any mail failure, so the
                        ' report still opens.
                        MailToClient()
                        ' Joins the saved detail rows to their header, the shop details, the
                        ' print-type name and the customer, for the current bill number only.
                        Dim ds As DataSet = CType(con.fill("SELECT BD.*,BH.*,SD.*,PTM.PRINT_TYPE AS PRINT,CM.* FROM  TBL_BILL_DETAIL BD, TBL_BILL_HEADER BH, TBL_SHOP_DETAILS SD, TBL_PRINT_TYPE_MASTER PTM , TBL_CUSTOMER_MASTER CM WHERE BD.INVOICE_NO=BH.BILL_NO AND BD.PRINT_TYPE=PTM.PRINT_TYPE_ID AND BH.CUSTOMER=CM.CUSTOMER_ID AND BD.INVOICE_NO=" & txtbillno.Text.Trim() & " AND BH.ISVALID='Y'"), DataSet)
                        ' The GST box picks the report layout, and exactly one of the two branches
                        ' runs.
                        If CheckBox1.Checked = True Then
                            Dim frep1 As New ShowReport(ds, "GSTInvoicePrint")
                            frep1.Show()
                        End If
                        If CheckBox1.Checked = False Then
                            Dim frep As New ShowReport(ds, "InvoicePrint")
                            frep.Show()
                        End If
                        Me.Refresh()
                        ' Clearing both parts of the form and then calling FillInvoiceNo prepares
                        ' the next bill, numbered one above the bill just saved.
                        ClearHAll()
                        ClearAll()
                        FillInvoiceNo()

                    Else
                        Exit Sub
                    End If
                Catch ex As Exception

                End Try
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes one TBL_BILL_HEADER row. BILL_DATE comes from the picker and TRANS_DATE from the
    ''' clock, both stored as dd-MM-yyyy text. The amount in words has its quotes doubled so it
    ''' stays inside its SQL string literal.
    ''' </summary>
    Private Sub InsertIntoBillHeader()
        Try
            Dim f As String
            Dim aa As Decimal
            Dim cc As String
            If CheckBox1.Checked = True Then
                f = txtcgstnumber.Text.Trim()
                cc = "GST NO:" & GSTNO
                aa = txtcgstpercent.Text.Trim()

                ' GST mode stores each rate and its computed amount, so all six GST boxes must
                ' hold numbers or SqlNumber throws.
                con.executequery("INSERT INTO TBL_BILL_HEADER(BILL_NO,KEEPER,CUSTOMER,BILL_DATE,TOTAL_AMOUNT,CGST_NUM,CGST_AMT,SGST_NUM,SGST_AMT,IGST_NUM,IGST_AMT,DESIGN_CHARGE,FINAL_AMOUNT,ADVANCE,PENDING_AMOUNT,TRANS_DATE,AMTINWORD,ISVALID) VALUES (" & SqlNumber(txtbillno.Text) & "," & keeperid & "," & customerid & ",'" & DateTimePicker1.Value.ToString("dd-MM-yyyy") & "'," & SqlNumber(txttotalamount.Text) & "," & SqlNumber(txtcgstnumber.Text) & "," & SqlNumber(txtcgstpercent.Text) & "," & SqlNumber(txtsgstnumber.Text) & "," & SqlNumber(txtsgstpercent.Text) & "," & SqlNumber(txtigstnumber.Text) & "," & SqlNumber(txtigstpercent.Text) & "," & SqlNumber(txtdesigncharges.Text) & "," & SqlNumber(txtfinalamount.Text) & "," & SqlNumber(txtadvance.Text) & "," & SqlNumber(txtpendingamount.Text) & ",'" & DateTime.Now.ToString("dd-MM-yyyy") & "','" & lblamtinword.Text.ToString().Replace("'", "''") & "','Y')")
            ElseIf CheckBox1.Checked = False Then
                f = ""
                cc = "-"
                aa = 0
                ' Without GST, all six GST columns are stored as 0, whatever the hidden boxes
                ' contain.
                con.executequery("INSERT INTO TBL_BILL_HEADER(BILL_NO,KEEPER,CUSTOMER,BILL_DATE,TOTAL_AMOUNT,CGST_NUM,CGST_AMT,SGST_NUM,SGST_AMT,IGST_NUM,IGST_AMT,DESIGN_CHARGE,FINAL_AMOUNT,ADVANCE,PENDING_AMOUNT,TRANS_DATE,AMTINWORD,ISVALID) VALUES (" & SqlNumber(txtbillno.Text) & "," & keeperid & "," & customerid & ",'" & DateTimePicker1.Value.ToString("dd-MM-yyyy") & "'," & SqlNumber(txttotalamount.Text) & "," & 0 & "," & 0 & "," & 0 & "," & 0 & "," & 0 & "," & 0 & "," & SqlNumber(txtdesigncharges.Text) & "," & SqlNumber(txtfinalamount.Text) & "," & SqlNumber(txtadvance.Text) & "," & SqlNumber(txtpendingamount.Text) & ",'" & DateTime.Now.ToString("dd-MM-yyyy") & "','" & lblamtinword.Text.ToString().Replace("'", "''") & "','Y')")
            End If

        Catch ex As Exception
            ' The message is shown first. The rethrow then reaches btnsaveprint_Click, whose inner
            ' catch ends the save before the detail, payment, mail and report steps.
            MessageBox.Show("Bill Not Saved", "ERROR", MessageBoxButtons.OK)
            Throw
        End Try
    End Sub

    Private Function SqlNumber(ByVal value As String) As String
        ' Parses with the current culture, then prints with the invariant culture, so the SQL text
        ' uses a point as the decimal separator. For example, 12,50 under a comma-decimal culture
        ' becomes 12.50. Blank or non-numeric input throws FormatException, which stops the
        ' caller's insert.
        Return Decimal.Parse(value.Trim()).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub MailToClient()
        Try
            Try
                ' Sends the customer a one-line message with the final amount, logged in with the
                ' shop address and password loaded at form load. A blank CustomerEmailid, as when
                ' findgstno never ran, makes the address calls throw, and the mail is skipped
                ' without a message.
                Dim smtp As New SmtpClient
                Dim mess As New MailMessage
                Dim s As String = "Invoice Generate ammount is :"
                s = s + txtfinalamount.Text.Trim()
                smtp.Credentials = New System.Net.NetworkCredential(ShopEmailId, ShopPassword)
                ' Port 587 with EnableSsl makes SmtpClient upgrade the connection with STARTTLS.
                smtp.Port = 587
                smtp.Host = "smtp.gmail.com"
                smtp.EnableSsl = True
                mess = New MailMessage
                mess.From = New MailAddress(ShopEmailId, CustomerEmailid)
                mess.To.Add(CustomerEmailid)
                mess.Subject = "Invoice Generate"
                mess.Body = s
                smtp.Send(mess)

            Catch ex As Exception
            End Try

        Catch ex As Exception

        End Try
    End Sub
    Private Sub InsertIntoBillDetail()
        ' i walks the rows in step with the For Each, so Rows(i) is the same row as rw.
        Dim i As Integer
        Try
            For Each rw As DataGridViewRow In DataGridView1.Rows
                ' One insert per grid row. Column 9 supplies the print-type ID, not the visible
                ' name in column 1. The description has its quotes doubled, and sizes, area, rate,
                ' quantity and amount go through SqlNumber. An exception on any row leaves the
                ' loop, and rows already inserted stay.
                con.executequery("INSERT INTO TBL_BILL_DETAIL(INVOICE_NO,PRINT_TYPE,DESCRIPTION,SIZE_H,SIZE_W,SQFT,RATE,QUANTITY,AMOUNT,ISVALID) VALUES (" & SqlNumber(txtbillno.Text) & "," & SqlNumber(DataGridView1.Rows(i).Cells(9).Value.ToString()) & ",'" & DataGridView1.Rows(i).Cells(2).Value.ToString().Replace("'", "''") & "'," & SqlNumber(DataGridView1.Rows(i).Cells(3).Value.ToString()) & "," & SqlNumber(DataGridView1.Rows(i).Cells(4).Value.ToString()) & "," & SqlNumber(DataGridView1.Rows(i).Cells(5).Value.ToString()) & "," & SqlNumber(DataGridView1.Rows(i).Cells(6).Value.ToString()) & "," & SqlNumber(DataGridView1.Rows(i).Cells(7).Value.ToString()) & "," & SqlNumber(DataGridView1.Rows(i).Cells(8).Value.ToString()) & ",'Y')")
                i += 1
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub insertinotpaydetail()
        Try
            ' One payment row per bill. The advance goes to DEBIT and the pending balance to
            ' CREDIT, for example 200.00 and 516.40 on a 716.40 bill. CUSTOMER_NAME receives
            ' customerid.
            con.executequery("INSERT INTO TBL_PAY_DETAIL (BILL_NO,CUSTOMER_NAME,KEEPER,PAY_DATE,DEBIT,CREDIT,TRANS_DATE,ISVALID) VALUES(" & SqlNumber(txtbillno.Text) & "," & customerid & "," & keeperid & ",'" & DateTimePicker1.Value.ToString("dd-MM-yyyy") & "'," & SqlNumber(txtadvance.Text) & "," & SqlNumber(txtpendingamount.Text) & ",'" & DateTime.Now.ToString("dd-MM-yyyy") & "','Y')")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub paydetailid()
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim qrypay As String = "select max(ID) from TBL_PAY_DETAIL"
            cmd = New OleDbCommand(qrypay, constr)
            Dim dr As OleDbDataReader = cmd.ExecuteReader()
            dr.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ClearHAll()
        Try
            ' Resets the bill-level fields after a save, and clearing the grid removes every item.
            ' Each cleared amount box raises its TextChanged handler, whose parse fails and is
            ' swallowed.
            txtcustomername.Text = ""
            DateTimePicker1.Value = Now().Date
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
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            cmd.Connection = constr
            Dim qrybillheader As String = "select max(ID) from TBL_BILL_HEADER"
            cmd = New OleDbCommand(qrybillheader, constr)
            Dim dr As OleDbDataReader = cmd.ExecuteReader()
            While dr.Read()

            End While
            dr.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub fiinalamt()
        Try
            Dim sssp As Decimal = Decimal.Parse(txtcgstpercent.Text.Trim()) + Decimal.Parse(txttotalamount.Text.Trim()) + Decimal.Parse(txtdesigncharges.Text.Trim())
            txtfinalamount.Text = (sssp.ToString("0.00"))
        Catch ex As Exception
        End Try
    End Sub
    Private Sub fillvatno()
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT VAT_NO FROM TBL_VAT", constr)
            Dim dt As DataTable = New DataTable()
            da.Fill(dt)
            txtvatno.Text = dt.Rows(0)(0)
            constr.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnedit_Click(sender As Object, e As EventArgs)
        Try
            If DataGridView1.Rows.Count > 0 Then
                If DataGridView1.SelectedRows.Count > 0 Then
                    Dim selprid As Integer = DataGridView1.SelectedRows(0).Cells("ID").Value
                    If constr.State <> ConnectionState.Open Then
                        constr.Open()
                    End If
                    Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT PRINT_TYPE,DESCRIPTION,SIZE_H,SIZE_V,WORK_SQFT,PRINT_RATE,QUANTITY,AMOUNT,ID FROM TBL_BILL_DETAIL  WHERE ID=" & selprid, constr)
                    Dim dt As DataTable = New DataTable()
                    da.Fill(dt)
                    comboprinttype.Text() = dt.Rows(0)("PRINT_TYPE")
                    txtdescription.Text() = dt.Rows(0)("DESCRIPTION")
                    txtsizeheight.Text() = dt.Rows(0)("SIZE_H")
                    txtsizewidth.Text() = dt.Rows(0)("SIZE_V")
                    txtworksqft.Text = dt.Rows(0)("WORK_SQFT")
                    txtprintrate.Text() = dt.Rows(0)("PRINT_RATE")
                    txtprintqty.Text() = dt.Rows(0)("QUANTITY")
                    txtamount.Text() = dt.Rows(0)("AMOUNT")
                    btnadd.Text = "Update"
                    constr.Close()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btndelete_Click(sender As Object, e As EventArgs)
        Try
            If DataGridView1.Rows.Count > 0 Then
                If DataGridView1.SelectedRows.Count > 0 Then
                    Dim selprid As Integer = DataGridView1.SelectedRows(0).Cells("ID").Value
                    If constr.State <> ConnectionState.Open Then
                        constr.Open()
                    End If
                    Dim cmd1 As New OleDbCommand()
                    cmd1.Connection = constr
                    cmd1.CommandText = "DELETE FROM TBL_BILL_DETAIL WHERE ID=" & selprid
                    cmd1.ExecuteNonQuery()
                    RefressData()
                    calculatetotalamount()
                    constr.Close()
                    comboprinttype.Focus()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CalculateCGST()
        Try
            Dim r As Decimal
            ' Implicit conversion from the trimmed text. Blank or non-numeric input throws and
            ' leaves the previous amount.
            Dim tv As Decimal = txttotalamount.Text.Trim()
            Dim ti As Decimal = txtcgstnumber.Text.Trim()
            ' Amount = rate ÷ 100 × total, for example 9 ÷ 100 × 480.00 = 43.20.
            r = ti / 100 * tv
            txtcgstpercent.Text = (r.ToString("0.00"))

        Catch ex As Exception

        End Try
    End Sub
    Private Sub CalculateSGST()
        Try
            Dim r As Decimal
            Dim tv As Decimal = txttotalamount.Text.Trim()
            Dim ti As Decimal = txtsgstnumber.Text.Trim()
            ' Same formula, using the SGST rate.
            r = ti / 100 * tv
            txtsgstpercent.Text = (r.ToString("0.00"))

        Catch ex As Exception

        End Try
    End Sub
    Private Sub CalculateIGST()
        Try
            Dim r As Decimal
            Dim tv As Decimal = txttotalamount.Text.Trim()
            Dim ti As Decimal = txtigstnumber.Text.Trim()
            ' Same formula, using the IGST rate.
            r = ti / 100 * tv
            txtigstpercent.Text = (r.ToString("0.00"))

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fires on txtcgstpercent, the CGST amount box, so any change to that amount refreshes the
    ''' final amount.
    ''' </summary>
    Private Sub txtvatamount_TextChanged(sender As Object, e As EventArgs) Handles txtcgstpercent.TextChanged
        Try
            Calculationgstwithfinalamount()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Calculationgstwithfinalamount()
        Try
            ' Total plus all three GST amounts, for example 480.00 + 43.20 + 43.20 + 0.00 =
            ' 566.40. All four boxes must parse, so a blank GST amount leaves everything here
            ' unchanged.
            Dim TVA As Decimal = Decimal.Parse(txtcgstpercent.Text.Trim()) + Decimal.Parse(txtsgstpercent.Text.Trim()) + Decimal.Parse(txtigstpercent.Text.Trim()) + Decimal.Parse(txttotalamount.Text.Trim())
            txtvatnamount.Text = (TVA.ToString("0.00"))
            txtfinalamount.Text = (TVA.ToString("0.00"))
            ' tempfinalamt is the base before design charges, and calculatefinalamt adds those on
            ' top whenever the final amount changes.
            tempfinalamt.Text = (TVA.ToString("0.00"))
            txtfinalamount.Text = (TVA.ToString("0.00"))
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txttotalamount_TextChanged(sender As Object, e As EventArgs) Handles txttotalamount.TextChanged
        Try
            ' All three amounts are recomputed from the new total before the sums below read them.
            CalculateCGST()
            CalculateSGST()
            CalculateIGST()
            ' When the CGST amount box is blank, this parse throws and the catch skips the rest.
            ' calculatetotalamount then sets the final amount itself.
            Dim TVA As Decimal = Decimal.Parse(txtcgstpercent.Text.Trim()) + Decimal.Parse(txttotalamount.Text.Trim())
            txtvatnamount.Text = (TVA.ToString("0.00"))
            txtfinalamount.Text = (TVA.ToString("0.00"))
            tempfinalamt.Text = (TVA.ToString("0.00"))
            ' Replaces the CGST-only figures above with the sum of all three GST amounts when they
            ' parse.
            Calculationgstwithfinalamount()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtvatnamount_TextChanged(sender As Object, e As EventArgs) Handles txtvatnamount.TextChanged

    End Sub
    Private Sub txtdesigncharges_TextChanged(sender As Object, e As EventArgs) Handles txtdesigncharges.TextChanged
        Try
            calculatefinalamt()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub calculatefinalamt()
        Try
            ' Final = base + design charges, for example 566.40 + 150.00 = 716.40. A blank
            ' design-charge box throws and leaves the final amount unchanged.
            finalamt = Decimal.Parse(tempfinalamt.Text.Trim()) + Decimal.Parse(txtdesigncharges.Text.Trim())
            txtfinalamount.Text = (finalamt.ToString("0.00"))
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtadvance_TextChanged(sender As Object, e As EventArgs) Handles txtadvance.TextChanged
        Try
            ' Pending = final − advance, for example 716.40 − 200.00 = 516.40. A blank advance
            ' leaves the pending box as it was.
            finalamt = Decimal.Parse(txtfinalamount.Text.Trim()) - Decimal.Parse(txtadvance.Text.Trim())
            txtpendingamount.Text = (finalamt.ToString("0.00"))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnexit_Click(sender As Object, e As EventArgs)
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtfinalamount_TextChanged(sender As Object, e As EventArgs) Handles txtfinalamount.TextChanged
        Try
            ' Reapplies design charges whenever the final amount is set from elsewhere.
            ' AmountInWord then fills the label that InsertIntoBillHeader stores as AMTINWORD.
            calculatefinalamt()
            lblamtinword.Text = AmountInWord(CDec(txtfinalamount.Text.Trim()))
        Catch ex As Exception
        End Try
        ' A separate block, so the pending balance still updates even if the words step fails.
        Try
            finalamt = Decimal.Parse(txtfinalamount.Text.Trim()) - Decimal.Parse(txtadvance.Text.Trim())
            txtpendingamount.Text = (finalamt.ToString("0.00"))
        Catch ex As Exception
        End Try
    End Sub
    Private Sub dropbillkeeper_SelectedIndexChanged(sender As Object, e As EventArgs)

        txtcustomername.Focus()
    End Sub


    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            If constr.State <> ConnectionState.Open Then
                constr.Open()
            End If
            Dim da As OleDbDataAdapter = New OleDbDataAdapter("select CUSTOMER_NAME from TBL_BILL_HEADER where CUSTOMER_NAME like ?", constr)
            da.SelectCommand.Parameters.AddWithValue("@name", "%" & txtcustomername.Text.ToString() & "%")
            Dim dt As DataTable = New DataTable()
            da.Fill(dt)
            For y As Integer = 0 To dt.Rows.Count - 1 Step 1
            Next
            constr.Close()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ComboBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Public Sub New(No As String, id As Integer)
        InitializeComponent()
        ' No is kept in user, and id becomes keeperid for the rows this form saves.
        user = No
        keeperid = id
    End Sub

    Private Sub txtcustomername_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtcustomername.SelectedIndexChanged
        Try
            ' OrElse stops at the first true test. For the placeholder row the index check ends
            ' the test before CDbl could meet its empty ID.
            If (txtcustomername.SelectedIndex = 0) OrElse (txtcustomername.Text() = "") OrElse (txtcustomername.Text() = "- ENTER NAME -") OrElse (CDbl(txtcustomername.SelectedValue.ToString()) = 0) Then
                customerid = 0
            Else
                ' The chosen ID is converted to Integer, and then the customer's GST number and
                ' email are loaded.
                customerid = txtcustomername.SelectedValue.ToString()
                findgstno()
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub findgstno()
        Try
            ' If this fails, both values keep whatever the previously chosen customer left in
            ' them.
            Dim ds As DataSet = CType(con.fill("SELECT CUSTOMER_GSTNO,CUSTOMER_EMAIL FROM TBL_CUSTOMER_MASTER WHERE CUSTOMER_ID=" & customerid), DataSet)
            GSTNO = ds.Tables(0).Rows(0)("CUSTOMER_GSTNO").ToString()
            CustomerEmailid = ds.Tables(0).Rows(0)("CUSTOMER_EMAIL").ToString()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ContextMenuStrip1_Click(sender As Object, e As EventArgs) Handles ContextMenuStrip1.Click
        Try
            ' Removes the grid row at rowindex after confirmation, then reruns the totals chain so
            ' the total, GST and final amounts reflect the removal. ClearAll runs whether or not
            ' the user confirmed.
            Dim result As DialogResult = MessageBox.Show("Confirm To Delete Data", "Title", MessageBoxButtons.YesNo)
            If result = Windows.Forms.DialogResult.Yes Then
                ' The grid's new-row placeholder cannot be removed.
                If Not DataGridView1.Rows(rowindex).IsNewRow Then
                    Me.DataGridView1.Rows.RemoveAt(rowindex)
                End If
                calculateamount()
                CalculateCGST()
                CalculateSGST()
                CalculateIGST()
                calculatetotalamount()
                calculatefinalamt()
            End If
            ClearAll()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DataGridView1_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseUp
        Try
            ' A right-click selects the row under the pointer and records it in rowindex so the
            ' menu's delete acts on it. A header row has index -1, which throws and is swallowed.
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

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' Loads the selected row back into the editors and switches btnadd to UPDATE. Setting
            ' the size boxes raises their handlers, which recompute amount and area from the
            ' loaded values.
            If DataGridView1.Rows.Count > 0 Then
                If DataGridView1.SelectedRows.Count > 0 Then
                    rowindex = DataGridView1.SelectedRows(0).Index
                    comboprinttype.SelectedValue() = DataGridView1.SelectedRows(0).Cells("S.NO").Value.ToString()
                    Dim c As String = DataGridView1.SelectedRows(0).Cells("PRINT_TYPE_ID").Value.ToString()
                    ' The ID from hidden column 9 selects the matching print type in the combo.
                    comboprinttype.SelectedValue() = DataGridView1.SelectedRows(0).Cells("PRINT_TYPE_ID").Value.ToString()
                    txtdescription.Text() = DataGridView1.SelectedRows(0).Cells("DESCRIPTION").Value
                    txtsizeheight.Text() = DataGridView1.SelectedRows(0).Cells("SIZE_H").Value
                    txtsizewidth.Text() = DataGridView1.SelectedRows(0).Cells("SIZE_W").Value
                    txtworksqft.Text() = DataGridView1.SelectedRows(0).Cells("SQFT").Value
                    txtprintrate.Text() = DataGridView1.SelectedRows(0).Cells("RATE").Value
                    txtprintqty.Text() = DataGridView1.SelectedRows(0).Cells("QUANTITY").Value
                    txtamount.Text() = DataGridView1.SelectedRows(0).Cells("AMOUNT").Value
                    btnadd.Text = "UPDATE"
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtcustomername_TextChanged_1(sender As Object, e As EventArgs) Handles txtcustomername.TextChanged
        Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtcustomername_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles txtcustomername.SelectionChangeCommitted
        Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtgstinpercent_TextChanged(sender As Object, e As EventArgs) Handles txtcgstnumber.TextChanged
        Try
            ' Handles the CGST rate box. All three amounts are recomputed, and a blank rate leaves
            ' only its own amount unchanged.
            CalculateCGST()
            CalculateSGST()
            CalculateIGST()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        Try
            ' Only toggles visibility; no amount is recomputed. InsertIntoBillHeader reads this
            ' box to decide between storing the GST values and storing zeros.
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

    Private Sub txtsgstnumber_TextChanged(sender As Object, e As EventArgs) Handles txtsgstnumber.TextChanged
        Try
            ' A changed SGST rate recomputes all three amounts, like the CGST rate handler.
            CalculateCGST()
            CalculateSGST()
            CalculateIGST()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtigstnumber_TextChanged(sender As Object, e As EventArgs) Handles txtigstnumber.TextChanged
        Try
            ' A changed IGST rate recomputes all three amounts, like the CGST rate handler.
            CalculateCGST()
            CalculateSGST()
            CalculateIGST()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtsgstpercent_TextChanged(sender As Object, e As EventArgs) Handles txtsgstpercent.TextChanged
        Try
            ' A changed SGST amount refreshes the final amount, as the CGST amount handler does.
            Calculationgstwithfinalamount()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtigstpercent_TextChanged(sender As Object, e As EventArgs) Handles txtigstpercent.TextChanged
        Try
            ' A changed IGST amount refreshes the final amount, as the CGST amount handler does.
            Calculationgstwithfinalamount()
        Catch ex As Exception

        End Try
    End Sub
End Class
