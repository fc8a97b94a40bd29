' Lets the user pick a consultant engineer, then one of that engineer's clients, then one of that
' client's bills, and prints a statement for the chosen bill. The three combo boxes cascade: each
' selection handler refills and enables the next list, and clearing a choice disables the next
' list again. Each list gets a placeholder row at index 0, so index 0 means nothing is chosen. The
' print handler checks all three choices, loads the joined payment data and opens a report. Errors
' are silently ignored everywhere except in printing.
Imports System.Data.OleDb
Imports System.Drawing.Text
Public Class FRM_AccountStatement

    'RESIZE CONTROL FOR FORM

    Dim rs As New ResizeControl

    Dim rs1 As New ShapedForm

    Dim commac As String

    Dim constr As New OleDbConnection

    Dim cmd As New OleDbCommand

    Dim da As New OleDbDataAdapter

    Dim dr As OleDbDataReader

    Dim con As New DBConectivity

    Dim updateid As Integer

    Dim RowIndex As Integer

    ''' <summary>
    ''' FillArchitectName leaves the placeholder selected, so this test is normally false and the
    ''' client list starts disabled until an engineer is picked.
    ''' </summary>
    Private Sub BillKeeper_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Call FillArchitectName()
            If (ddlarchitectname.SelectedIndex > 0) Then
                Call FillClientName()
            Else
                ddlclientname.Enabled = False
            End If
        Catch ex As Exception

        End Try

    End Sub
    Private Sub FillArchitectName()
        Try
            ' Column 0 (the ID) becomes the hidden value and column 1 (the name) the displayed
            ' text. The same layout is used for every list on this form.
            Dim ds As DataSet = CType(con.fill("SELECT ARCHITECT_ID,ARCHITECT_NAME FROM TBL_ARCHITECT_MASTER WHERE ISVALID ='Y'"), DataSet)
            ddlarchitectname.DataSource = ds.Tables(0)
            ddlarchitectname.ValueMember = ds.Tables(0).Columns(0).ToString
            ddlarchitectname.DisplayMember = ds.Tables(0).Columns(1).ToString
            ' The placeholder row sets only the name column, so its ID is left empty. It is
            ' inserted after binding and still appears first in the combo, which is what makes
            ' SelectedIndex 0 mean "nothing chosen".
            Dim row As DataRow = ds.Tables(0).NewRow()
            row(1) = "- SELECT CONSULTANT ENG -"
            ds.Tables(0).Rows.InsertAt(row, 0)
            ddlarchitectname.SelectedIndex = 0

        Catch ex As Exception

        End Try
    End Sub
    Private Sub FillClientName()
        Try
            ' Filtering uses the selected engineer's ID. This is only called when SelectedIndex is
            ' above 0, so the value is a real ID and not the placeholder's empty one.
            Dim ds As DataSet = CType(con.fill("SELECT CLIENT_ID,CLIENT_NAME FROM TBL_CLIENT_MASTER WHERE ARCHITECT_ID=" + ddlarchitectname.SelectedValue.ToString + " AND ISVALID ='Y'"), DataSet)
            ddlclientname.DataSource = ds.Tables(0)
            ddlclientname.ValueMember = ds.Tables(0).Columns(0).ToString
            ddlclientname.DisplayMember = ds.Tables(0).Columns(1).ToString
            Dim row As DataRow = ds.Tables(0).NewRow()
            row(1) = "- ENTER CLIENT NAME -"
            ds.Tables(0).Rows.InsertAt(row, 0)
            ddlclientname.SelectedIndex = 0

        Catch ex As Exception

        End Try
    End Sub
    Private Sub ClearAll()
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)



    End Sub

    Private Sub ContextMenuStrip1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuStrip1.Click



    End Sub

    Private Sub DataGridView1_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)

    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click

        Try
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Choosing the placeholder resets the client list to its own placeholder and locks it, so a
    ''' client from another engineer cannot stay selected.
    ''' </summary>
    Private Sub ddlarchitectname_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlarchitectname.SelectionChangeCommitted

        Try
            If (ddlarchitectname.SelectedIndex > 0) Then
                Call FillClientName()
                ddlclientname.Enabled = True
            Else
                ddlclientname.SelectedIndex = 0
                ddlclientname.Enabled = False
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' This works like the engineer handler, one level down: a real client loads that client's
    ''' bills, and the placeholder locks the bill list.
    ''' </summary>
    Private Sub ddlclientname_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlclientname.SelectionChangeCommitted
        Try
            If (ddlclientname.SelectedIndex > 0) Then
                Call FillBillNo()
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
            ' A bill is matched on both engineer and client, so both combos must hold real IDs
            ' here.
            Dim ds As DataSet = CType(con.fill("SELECT BILL_NO FROM TBL_BILL_HEADER WHERE ARCHITECT_ID=" + ddlarchitectname.SelectedValue.ToString + " AND CLIENT_ID= " + ddlclientname.SelectedValue.ToString + " AND ISVALID ='Y'"), DataSet)
            ' The query returns only BILL_NO, so a string column is added to give the list a
            ' column 1 for display and for the placeholder text. For example, bill 1045 displays
            ' as "1045".
            ds.Tables(0).Columns.Add("BILL_TEXT", GetType(String))
            For Each billRow As DataRow In ds.Tables(0).Rows
                billRow(1) = billRow(0).ToString
            Next
            ddlbillno.DataSource = ds.Tables(0)
            ddlbillno.ValueMember = ds.Tables(0).Columns(0).ToString
            ddlbillno.DisplayMember = ds.Tables(0).Columns(1).ToString
            Dim row As DataRow = ds.Tables(0).NewRow()
            row(1) = "- SELECT BILL NO -"
            ds.Tables(0).Rows.InsertAt(row, 0)
            ddlbillno.SelectedIndex = 0

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnprint_Click(sender As System.Object, e As System.EventArgs) Handles btnprint.Click


        Try

            ' The engineer and client lists always have a placeholder, so index 0 is the empty
            ' case. The bill list may never have been filled, leaving -1, so it is tested with <=
            ' 0.
            If ddlarchitectname.SelectedIndex = 0 Then
                MessageBox.Show("Please select Consultant Enginere", "ERROR", System.Windows.Forms.MessageBoxButtons.OK)
                Exit Sub
            End If
            If ddlclientname.SelectedIndex = 0 Then
                MessageBox.Show("Please Select Client Name", "ERROR", System.Windows.Forms.MessageBoxButtons.OK)
                Exit Sub
            End If
            If ddlbillno.SelectedIndex <= 0 Then
                MessageBox.Show("Please Select Bill No", "ERROR", System.Windows.Forms.MessageBoxButtons.OK)
                Exit Sub
            End If

            ' Payment rows are filtered by the chosen client, engineer and bill, then joined to
            ' their master, bill header and shop rows. They are ordered by PAY_DATE so payments
            ' print in date order.
            Dim ds As DataSet = CType(con.fill("SELECT BH.BILL_NO AS INVOICE_NO,AM.*,CM.*,BH.*,PD.*,SM.* FROM TBL_ARCHITECT_MASTER AM, TBL_CLIENT_MASTER CM,TBL_BILL_HEADER BH,TBL_PAY_DETAIL PD,TBL_SHOP_DETAILS SM WHERE  PD.ARCHITECT_ID= AM.ARCHITECT_ID AND PD.CLIENT_ID= " + ddlclientname.SelectedValue.ToString + " AND PD.ARCHITECT_ID= " + ddlarchitectname.SelectedValue.ToString + " AND PD.BILL_NO= " + ddlbillno.SelectedValue.ToString + " AND PD.CLIENT_ID=CM.CLIENT_ID AND BH.BILL_NO = PD.BILL_NO AND SM.SHOP_ID = BH.OFFICEID ORDER BY PD.PAY_DATE"), DataSet)
            Dim FM As ShowReport
            ' The report form gets the dataset and a report name and is shown without blocking, so
            ' closing this form afterward leaves the report open.
            FM = New ShowReport(ds, "BillStatement")
            FM.Show()
            Me.Close()

        Catch ex As Exception
            ' This is the only place on the form where a failure is shown to the user.
            MessageBox.Show(ex.Message, "ERROR", System.Windows.Forms.MessageBoxButtons.OK)
        End Try

    End Sub
End Class
