Imports System.Data.OleDb
''' <summary>
''' Pending Report: the valid bills not yet fully paid (ADVANCE below FINAL_AMOUNT), with the
''' consultant's and client's names and the balance, on rptPendingAmount. All of them on opening;
''' one consultant's when one is chosen and Find is clicked.
''' </summary>
Public Class FRM_PendingReport

    Dim constr As New OleDbConnection

    Dim con As New DBConectivity

    ''' <summary>
    ''' The pending bills, shared with FRM_DetailPendingReport. Callers add the consultant
    ''' condition (BH.ARCHITECT_ID=?) when there is one, then the order.
    ''' </summary>
    Friend Const PendingBills As String = "SELECT BH.BILL_NO AS BILL_NO,BH.BILL_DATE AS BILL_DATE,AM.ARCHITECT_NAME AS ARCHITECT_NAME,CM.CLIENT_NAME AS CLIENT_NAME,CM.NAME_OF_PROJECT AS NAME_OF_PROJECT,BH.FINAL_AMOUNT AS FINAL_AMOUNT,BH.ADVANCE AS ADVANCE,BH.FINAL_AMOUNT-BH.ADVANCE AS PENDING_AMOUNT FROM TBL_BILL_HEADER BH,TBL_ARCHITECT_MASTER AM,TBL_CLIENT_MASTER CM WHERE BH.ARCHITECT_ID=AM.ARCHITECT_ID AND BH.CLIENT_ID=CM.CLIENT_ID AND BH.ISVALID='Y' AND BH.ADVANCE < BH.FINAL_AMOUNT"

    Private Sub FRM_PendingReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            constr.ConnectionString = _
     "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\FlaxBill.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            fillreport(Nothing)
            FillArchitectName()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FillArchitectName()
        Try
            Dim ds As DataSet = CType(con.fill("SELECT ARCHITECT_ID,ARCHITECT_NAME FROM TBL_ARCHITECT_MASTER WHERE ISVALID ='Y'"), DataSet)
            ddlarchitectname.DataSource = ds.Tables(0)
            ddlarchitectname.ValueMember = ds.Tables(0).Columns(0).ToString
            ddlarchitectname.DisplayMember = ds.Tables(0).Columns(1).ToString
            ' The prompt row at index 0 means no consultant was chosen.
            Dim row As DataRow = ds.Tables(0).NewRow()
            row(1) = "- SELECT CONSULTANT ENG -"
            ds.Tables(0).Rows.InsertAt(row, 0)
            ddlarchitectname.SelectedIndex = 0

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows the pending bills of the consultant architectid, or of all when it is Nothing, in the
    ''' report's tables BILL_HEADER and SHOP_DETAILS.
    ''' </summary>
    Private Sub fillreport(ByVal architectid As Object)
        Try
            Dim dscmd As OleDbDataAdapter
            If architectid Is Nothing Then
                dscmd = New OleDbDataAdapter(PendingBills & " ORDER BY BH.BILL_NO", constr)
            Else
                dscmd = New OleDbDataAdapter(PendingBills & " AND BH.ARCHITECT_ID=? ORDER BY BH.BILL_NO", constr)
                dscmd.SelectCommand.Parameters.AddWithValue("@ARCHITECT_ID", architectid)
            End If
            Dim ds As New DataSet
            dscmd.Fill(ds, "BILL_HEADER")
            Dim da2 As New OleDbDataAdapter("SELECT * FROM TBL_SHOP_DETAILS", constr)
            da2.Fill(ds, "SHOP_DETAILS")
            Dim crd As New rptPendingAmount
            crd.SetDataSource(ds)
            ReplaceReport(CrystalReportViewer1, crd)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnfindbill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfindbill.Click
        Try
            If ddlarchitectname.SelectedIndex = 0 Then
                MessageBox.Show("Please select Consultant Enginere", "ERROR", System.Windows.Forms.MessageBoxButtons.OK)
                Exit Sub
            End If
            fillreport(ddlarchitectname.SelectedValue)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
