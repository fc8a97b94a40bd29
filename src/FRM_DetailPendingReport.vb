' Builds the Detail Pending Report. On load it fills the consultant list and puts a prompt row at
' index 0. Print runs two queries into one DataSet: the pending bill headers and their floor
' lines. It then hands the set to ShowReport and closes. The header query is
' FRM_PendingReport.PendingBills. Both queries get the same consultant condition when a real
' consultant is chosen, so the two tables cover the same bills.
Imports System.Data.OleDb
''' <summary>
''' Detail Pending Report: the pending bills of a consultant (of all when none is chosen) and their
''' floor lines, shown with the PendingDetails report.
''' </summary>
Public Class FRM_DetailPendingReport

    Dim constr As New OleDbConnection

    Dim con As New DBConectivity

    Private Sub FRM_DetailPendingReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            constr.ConnectionString = _
     "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\FlaxBill.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            Call FillArchitectName()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FillArchitectName()
        Try
            Dim ds As DataSet = CType(con.fill("SELECT ARCHITECT_ID,ARCHITECT_NAME FROM TBL_ARCHITECT_MASTER WHERE ISVALID ='Y'"), DataSet)
            ddlarchitectname.DataSource = ds.Tables(0)
            ddlarchitectname.ValueMember = ds.Tables(0).Columns(0).ToString
            ddlarchitectname.DisplayMember = ds.Tables(0).Columns(1).ToString
            ' The prompt row at index 0 means all consultants.
            Dim row As DataRow = ds.Tables(0).NewRow()
            ' The prompt row has only a display name and no ARCHITECT_ID, so Print checks the
            ' index rather than the value to tell it apart.
            row(1) = "- SELECT CONSULTANT ENG -"
            ds.Tables(0).Rows.InsertAt(row, 0)
            ddlarchitectname.SelectedIndex = 0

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
    ''' Tables(0) the pending bills, Tables(1) their floor lines (BILL_NO, FLOOR_NAME, WORKINSQFT).
    ''' </summary>
    Private Sub btnprint_Click(sender As System.Object, e As System.EventArgs) Handles btnprint.Click
        Try
            ' The line query repeats the pending conditions (a valid header with ADVANCE below
            ' FINAL_AMOUNT), so it returns lines only for bills that the header query also
            ' returns.
            Dim lines As String = "SELECT BD.BILL_NO AS BILL_NO,FM.FLOOR_NAME AS FLOOR_NAME,BD.WORKINSQFT AS WORKINSQFT FROM TBL_BILL_DETAIL BD,TBL_FLOOR_MASTER FM,TBL_BILL_HEADER BH WHERE BD.FLOOR_ID=FM.FLOOR_ID AND BD.BILL_NO=BH.BILL_NO AND BD.ISVALID='Y' AND BH.ISVALID='Y' AND BH.ADVANCE < BH.FINAL_AMOUNT"
            Dim bills As String = FRM_PendingReport.PendingBills
            If ddlarchitectname.SelectedIndex > 0 Then
                bills = bills & " AND BH.ARCHITECT_ID=?"
                lines = lines & " AND BH.ARCHITECT_ID=?"
            End If
            Dim da As New OleDbDataAdapter(bills & " ORDER BY BH.BILL_NO", constr)
            Dim da1 As New OleDbDataAdapter(lines & " ORDER BY BD.BILL_NO,BD.ID", constr)
            If ddlarchitectname.SelectedIndex > 0 Then
                ' OLE DB parameters bind by position, so each adapter gets its own value for the
                ' single ? it carries.
                da.SelectCommand.Parameters.AddWithValue("@ARCHITECT_ID", ddlarchitectname.SelectedValue)
                da1.SelectCommand.Parameters.AddWithValue("@ARCHITECT_ID", ddlarchitectname.SelectedValue)
            End If
            Dim ds As New DataSet
            da.Fill(ds, "BILLPRINT")
            da1.Fill(ds, "BILL_DETAILS")
            Dim FM As ShowReport
            FM = New ShowReport(ds, "PendingDetails")
            FM.Show()
            ' The form closes once the report window is shown; if a query fails, the Catch skips
            ' ShowReport and the form stays open.
            Me.Close()

        Catch ex As Exception

        End Try
    End Sub
End Class
