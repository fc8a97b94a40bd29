' Lets the user narrow down to one bill through three dependent lists and prints that bill's floor
' lines. The lists are the consultant, then that consultant's clients, then that client's valid
' bill numbers. Each list is refilled only when the list above it commits a real selection.
' Picking a prompt row empties and disables everything below it. Print checks all three indices,
' queries the bill's header, names and detail lines into one table, opens ShowReport with it and
' closes.
Imports System.Data.OleDb
''' <summary>
''' Working Details: the floor lines of one bill, chosen by consultant, client and bill number as
''' FRM_AccountStatement chooses them, shown with the FLOORDETAILS report.
''' </summary>
Public Class FRM_FLOOR_DETAILS

    Dim constr As New OleDbConnection

    Dim con As New DBConectivity

    ''' <summary>
    ''' Consultants are filled first; the client list stays locked until one is chosen.
    ''' </summary>
    Private Sub FRM_FLOOR_DETAILS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            constr.ConnectionString = _
     "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\FlaxBill.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            Call FillArchitectName()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FillArchitectName()
        Try
            ' Only valid consultants are listed; the list's value is the first column
            ' (ARCHITECT_ID) and its text is the second (the name).
            Dim ds As DataSet = CType(con.fill("SELECT ARCHITECT_ID,ARCHITECT_NAME FROM TBL_ARCHITECT_MASTER WHERE ISVALID ='Y'"), DataSet)
            ddlarchitectname.DataSource = ds.Tables(0)
            ddlarchitectname.ValueMember = ds.Tables(0).Columns(0).ToString
            ddlarchitectname.DisplayMember = ds.Tables(0).Columns(1).ToString
            ' The prompt row at index 0 means nothing was chosen (here and in the lists below).
            Dim row As DataRow = ds.Tables(0).NewRow()
            row(1) = "- SELECT CONSULTANT ENG -"
            ds.Tables(0).Rows.InsertAt(row, 0)
            ddlarchitectname.SelectedIndex = 0

        Catch ex As Exception

        End Try
    End Sub
    Private Sub FillClientName()
        Try
            ' The caller runs this only after the consultant index is above 0, so SelectedValue
            ' holds a real ARCHITECT_ID here.
            Dim da As New OleDbDataAdapter("SELECT CLIENT_ID,CLIENT_NAME FROM TBL_CLIENT_MASTER WHERE ARCHITECT_ID=? AND ISVALID ='Y'", constr)
            da.SelectCommand.Parameters.AddWithValue("@ARCHITECT_ID", ddlarchitectname.SelectedValue)
            Dim dt As New DataTable
            da.Fill(dt)
            ddlclientname.DataSource = dt
            ddlclientname.ValueMember = dt.Columns(0).ToString
            ddlclientname.DisplayMember = dt.Columns(1).ToString
            ' The prompt row is inserted after binding, so it comes first and moves every client
            ' down by one; index 0 then means no client is chosen.
            Dim row As DataRow = dt.NewRow()
            row(1) = "- ENTER CLIENT NAME -"
            dt.Rows.InsertAt(row, 0)
            ddlclientname.SelectedIndex = 0

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Bill numbers go in as text after the prompt, since the numeric BILL_NO column cannot hold
    ''' the prompt's text.
    ''' </summary>
    Private Sub FillBillNo()
        Try
            ' The two values bind in the order of the ? marks, ARCHITECT_ID then CLIENT_ID, and a
            ' bill is listed only if both match.
            Dim da As New OleDbDataAdapter("SELECT BILL_NO FROM TBL_BILL_HEADER WHERE ARCHITECT_ID=? AND CLIENT_ID=? AND ISVALID ='Y' ORDER BY BILL_NO", constr)
            da.SelectCommand.Parameters.AddWithValue("@ARCHITECT_ID", ddlarchitectname.SelectedValue)
            da.SelectCommand.Parameters.AddWithValue("@CLIENT_ID", ddlclientname.SelectedValue)
            Dim dt As New DataTable
            da.Fill(dt)
            ddlbillno.Items.Clear()
            ddlbillno.Items.Add("- SELECT BILL NO -")
            ' Each number is added as text. For bills 12 and 15 the list reads: prompt, "12",
            ' "15". SelectedIndex 1 is therefore bill 12.
            For i As Integer = 0 To dt.Rows.Count - 1
                ddlbillno.Items.Add(dt.Rows(i)(0).ToString)
            Next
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

    Private Sub ddlarchitectname_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlarchitectname.SelectionChangeCommitted
        Try
            ' Picking the prompt row resets and locks the lists below it.
            If (ddlarchitectname.SelectedIndex > 0) Then
                Call FillClientName()
                ddlclientname.Enabled = True
            Else
                ddlclientname.SelectedIndex = 0
                ddlclientname.Enabled = False
            End If
            ' Any committed change of consultant makes the bill numbers stale, so the bill list is
            ' always cleared and locked here; it is refilled only after a client is committed.
            ddlbillno.Items.Clear()
            ddlbillno.Enabled = False

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ddlclientname_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlclientname.SelectionChangeCommitted
        Try
            If (ddlclientname.SelectedIndex > 0) Then
                Call FillBillNo()
                ddlbillno.Enabled = True
            Else
                ddlbillno.Items.Clear()
                ddlbillno.Enabled = False
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnprint_Click(sender As System.Object, e As System.EventArgs) Handles btnprint.Click
        Try
            ' SelectedIndex is -1 for an empty list and 0 for the prompt, so the <= 0 test rejects
            ' both.
            If ddlarchitectname.SelectedIndex <= 0 Then
                MessageBox.Show("Please select Consultant Enginere", "ERROR", System.Windows.Forms.MessageBoxButtons.OK)
                Exit Sub
            End If
            If ddlclientname.SelectedIndex <= 0 Then
                MessageBox.Show("Please Select Client Name", "ERROR", System.Windows.Forms.MessageBoxButtons.OK)
                Exit Sub
            End If
            If ddlbillno.SelectedIndex <= 0 Then
                MessageBox.Show("Please Select Bill No", "ERROR", System.Windows.Forms.MessageBoxButtons.OK)
                Exit Sub
            End If

            ' Each row is one valid detail line joined to its bill's header, consultant, client
            ' and floor name, ordered by the detail row's ID.
            Dim da As New OleDbDataAdapter("SELECT BH.BILL_NO AS BILL_NO,BH.BILL_DATE AS BILL_DATE,AM.ARCHITECT_NAME AS ARCHITECT_NAME,CM.CLIENT_NAME AS CLIENT_NAME,CM.NAME_OF_PROJECT AS NAME_OF_PROJECT,FM.FLOOR_NAME AS FLOOR_NAME,BD.WORKINSQFT AS WORKINSQFT,BH.RATE AS RATE FROM TBL_BILL_HEADER BH,TBL_BILL_DETAIL BD,TBL_ARCHITECT_MASTER AM,TBL_CLIENT_MASTER CM,TBL_FLOOR_MASTER FM WHERE BH.BILL_NO=BD.BILL_NO AND BH.ARCHITECT_ID=AM.ARCHITECT_ID AND BH.CLIENT_ID=CM.CLIENT_ID AND BD.FLOOR_ID=FM.FLOOR_ID AND BH.ISVALID='Y' AND BD.ISVALID='Y' AND BH.BILL_NO=? ORDER BY BD.ID", constr)
            ' The bill number is converted back from the list's text; the number alone picks the
            ' bill in the query.
            da.SelectCommand.Parameters.AddWithValue("@BILL_NO", CInt(ddlbillno.Text))
            Dim ds As New DataSet
            da.Fill(ds, "BILLPRINT")
            Dim FM As ShowReport
            FM = New ShowReport(ds, "FLOORDETAILS")
            FM.Show()
            Me.Close()

        Catch ex As Exception

        End Try
    End Sub
End Class
