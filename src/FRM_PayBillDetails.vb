' A Windows form for payments against bills: the user picks a consultant engineer, then a client,
' then a bill, and the form lists that bill's valid payment rows in a grid. Each combo box is
' filled by a query built from the box above it. A placeholder row is inserted at index 0, so
' index 0 means nothing is chosen and the next box stays disabled. Right-clicking a grid row opens
' a context menu that can soft-delete the payment, which also reduces the bill's ADVANCE by its
' debit, or open a receipt report. Every method swallows exceptions in an empty Catch, so a
' failure shows no message and leaves the form as it was.
Imports System.Data.OleDb
Public Class FRM_PayBillDetails
    ''' <summary>
    ''' PAY_ID of the grid row most recently handled by a context-menu item.
    ''' </summary>
    Dim updateid As Integer
    ''' <summary>
    ''' Index of the right-clicked grid row, kept so the menu handlers can check that it is not the
    ''' grid's new-row line.
    ''' </summary>
    Dim RowIndex As Integer
    Dim rs As ResizeControl = New ResizeControl
    Dim rs1 As ShapedForm = New ShapedForm
    Dim commac As String
    Dim constr As New OleDbConnection

    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim dr As OleDbDataReader

    Dim con As New DBConectivity
    Dim customerid As Integer
    Dim InvoiceNo As Integer
    Dim FinalAmount As Decimal, AdvanceAmount As Decimal, CreditAmount As Decimal, PayAmount As Decimal, Balance As Decimal, PayAmt As Decimal
    Dim BillNumber As Integer

    Private Sub FRM_PayBill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Order matters: the client query reads ddlarchitectname.SelectedValue, so the
            ' architect list must be bound before the client list is filled.
            Call FillArchitectName()
            Call FillClientName()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub FillArchitectName()
        Try

            Dim sql As String
            Dim ds As DataSet
            sql = "SELECT ARCHITECT_ID,ARCHITECT_NAME FROM TBL_ARCHITECT_MASTER WHERE ISVALID ='Y'"

            ds = con.fill(sql)
            ddlarchitectname.DataSource = ds.Tables(0)
            ddlarchitectname.ValueMember = ds.Tables(0).Columns(0).ToString
            ddlarchitectname.DisplayMember = ds.Tables(0).Columns(1).ToString

            ' The placeholder sets only the name column and leaves the ID empty. It is inserted
            ' after binding, so it shows first, and SelectedIndex 0 displays it.
            Dim drv As DataRow
            drv = ds.Tables(0).NewRow()
            drv(1) = "- SELECT CONSULTANT ENG -"
            ds.Tables(0).Rows.InsertAt(drv, 0)
            ddlarchitectname.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FillClientName()
        Dim Sql As String
        Try

            Dim ds As DataSet
            ' The selected ARCHITECT_ID is concatenated into the SQL text, and only rows with
            ' ISVALID 'Y' are listed.
            Sql = "SELECT CLIENT_ID,CLIENT_NAME FROM TBL_CLIENT_MASTER WHERE ARCHITECT_ID=" + ddlarchitectname.SelectedValue.ToString() + " AND ISVALID ='Y'"
            ds = con.fill(Sql)
            ddlclientname.DataSource = ds.Tables(0)
            ddlclientname.ValueMember = ds.Tables(0).Columns(0).ToString
            ddlclientname.DisplayMember = ds.Tables(0).Columns(1).ToString


            Dim drv As DataRow
            drv = ds.Tables(0).NewRow()
            drv(1) = "- SELECT CLIENT NAME -"
            ds.Tables(0).Rows.InsertAt(drv, 0)
            ddlclientname.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ddlarchitectname_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlarchitectname.SelectionChangeCommitted
        Try
            ' Index 0 is the placeholder, so any higher index is a real engineer; otherwise the
            ' client box is reset to its placeholder and locked.
            If ddlarchitectname.SelectedIndex > 0 Then
                Call FillClientName()
                ddlclientname.Enabled = True
            Else
                ddlclientname.SelectedIndex = 0
                ddlclientname.Enabled = False
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub ddlclientname_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlclientname.SelectionChangeCommitted
        Try
            ' Same placeholder rule as the engineer box: only a real client enables bill
            ' selection.
            If ddlclientname.SelectedIndex > 0 Then
                FillBillNo()
                ddlbillno.Enabled = True
            Else
                ddlbillno.SelectedIndex = 0
                ddlbillno.Enabled = False
            End If


        Catch ex As Exception

        End Try
    End Sub
    Private Sub FillBillNo()
        Try
            Dim sql As String
            Dim ds As DataSet
            ' Bills are matched on both engineer and client IDs. BILL_NO is both the value and the
            ' display text, so the placeholder label written into AMTINWORD below is not what the
            ' list displays.
            sql = "SELECT BILL_NO,AMTINWORD FROM TBL_BILL_HEADER WHERE ARCHITECT_ID=" + ddlarchitectname.SelectedValue.ToString() + " AND CLIENT_ID= " + (ddlclientname.SelectedValue.ToString()) + " AND ISVALID ='Y'"
            ds = con.fill(sql)
            ddlbillno.DataSource = ds.Tables(0)
            ddlbillno.ValueMember = ds.Tables(0).Columns(0).ToString
            ddlbillno.DisplayMember = ds.Tables(0).Columns(0).ToString


            Dim drv As DataRow
            drv = ds.Tables(0).NewRow()
            drv(1) = "- SELECT BILL -"
            ds.Tables(0).Rows.InsertAt(drv, 0)
            ddlbillno.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ddlbillno_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlbillno.SelectionChangeCommitted
        Try
            Dim ds As DataSet
            ' The grid is bound directly to this table, so each row's DataBoundItem is a row of
            ' it; the menu handlers read the PAY_ID, BILL_NO and DEBIT columns by name.
            ds = con.fill("SELECT PAY_ID,PAY_DATE,DEBIT,CREDIT,PAY_DESC,BILL_NO FROM TBL_PAY_DETAIL WHERE BILL_NO=" + (ddlbillno.SelectedValue.ToString() + " AND ISVALID='Y'"))
            DataGridView1.DataSource = ds.Tables(0)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub DataGridView1_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseUp
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                ' Selecting the clicked row makes SelectedRows(0) that row when a menu item is
                ' chosen.
                Me.DataGridView1.Rows(e.RowIndex).Selected = True
                Me.RowIndex = e.RowIndex
                Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(e.RowIndex).Cells(1)
                Me.ContextMenuStrip1.Show(Me.DataGridView1, e.Location)
                ContextMenuStrip1.Show(Cursor.Position)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DeleteRowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteRowToolStripMenuItem.Click
        Try
            Dim PayAmount As Decimal

            ' The grid's new-row line has no data behind it, so both menu actions skip it.
            If DataGridView1.Rows(RowIndex).IsNewRow = False Then

                If DataGridView1.Rows.Count > 0 Then
                    If DataGridView1.SelectedRows.Count > 0 Then
                        updateid = DataGridView1.SelectedRows(0).Cells("PAY_ID").Value()
                        InvoiceNo = DataGridView1.SelectedRows(0).Cells("BILL_NO").Value
                        PayAmount = DataGridView1.SelectedRows(0).Cells("DEBIT").Value
                    End If
                End If
                Dim result As DialogResult = MessageBox.Show("Confirm To Delete Data", "Title", MessageBoxButtons.YesNo)
                If result = DialogResult.Yes Then
                    ' A soft delete: ISVALID becomes 'N', and every query on this form filters on
                    ' ISVALID 'Y', so the payment disappears from the lists without being removed
                    ' from the table.
                    con.executequery("UPDATE TBL_PAY_DETAIL SET [ISVALID] = 'N'WHERE PAY_ID=" & updateid)
                    Dim AdvanceAmount As Decimal
                    Dim ds As DataSet
                    ds = con.fill("SELECT ADVANCE FROM TBL_BILL_HEADER WHERE BILL_NO=" & InvoiceNo)
                    AdvanceAmount = ds.Tables(0).Rows(0).Item("ADVANCE").ToString

                    Dim BackAmount As Decimal
                    ' Removing a payment takes its debit back out of the bill's running advance;
                    ' for example, ADVANCE 5000 with a DEBIT of 1500 writes back 3500.
                    BackAmount = AdvanceAmount - PayAmount

                    ' Invariant culture keeps the decimal point a period in the SQL text whatever
                    ' the machine's regional settings are.
                    con.executequery("UPDATE TBL_BILL_HEADER SET [ADVANCE]=" & BackAmount.ToString(System.Globalization.CultureInfo.InvariantCulture) & " WHERE BILL_NO=" & InvoiceNo)
                    MessageBox.Show("Record Delete Succesfully", "OK", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Deleting the bound row updates the grid without re-running the query.
                    DataGridView1.SelectedRows(0).DataBoundItem.Delete()
                End If
            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub PrintThisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintThisToolStripMenuItem.Click
        Try
            If DataGridView1.Rows(RowIndex).IsNewRow = False Then

                If DataGridView1.Rows.Count > 0 Then
                    If DataGridView1.SelectedRows.Count > 0 Then
                        updateid = DataGridView1.SelectedRows(0).Cells("PAY_ID").Value()
                        InvoiceNo = DataGridView1.SelectedRows(0).Cells("BILL_NO").Value


                        Dim strAmountInWord As String
                        ' The DEBIT cell is converted with CDec and turned into words for printing
                        ' on the receipt.
                        strAmountInWord = AmountInWords.AmountInWord(CDec(DataGridView1.SelectedRows(0).Cells("DEBIT").Value)).ToString()

                        Dim ds As DataSet
                        ' The words are injected as a constant AMTINWORD column so the report
                        ' receives them as a field. The join links the payment to its engineer and
                        ' client master rows by ID, restricted to this single PAY_ID.
                        ds = con.fill("SELECT CM.NAME_OF_PROJECT,CM.SUBJECT,AM.ARCHITECT_NAME,AM.ARCHITECT_ADDRESS, PD.BILL_NO , PD.PAY_ID, PD.DEBIT,PD.CREDIT,PD.PAY_DATE,'" & strAmountInWord & "' AS AMTINWORD FROM TBL_PAY_DETAIL PD,TBL_ARCHITECT_MASTER AM  , TBL_CLIENT_MASTER CM WHERE AM.ARCHITECT_ID = PD.ARCHITECT_ID AND CM.CLIENT_ID = PD.CLIENT_ID AND  PAY_ID =" & updateid & "")

                        Dim report As ShowReport
                        report = New ShowReport(ds, "RECEIPT")
                        report.Show()
                        ' The form is hidden rather than closed while the report window is shown.
                        Me.Hide()
                    End If
                End If
            End If


        Catch ex As Exception

        End Try
    End Sub

End Class
