Imports System.Data.OleDb
''' <summary>
''' Work Report: the floor lines of the valid bills dated From to To (both days included), shown
''' with the Printsqft report.
''' </summary>
Public Class FRM_SqrFeetReport

    Dim constr As New OleDbConnection

    Private Sub FRM_SqrFeetReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            constr.ConnectionString = _
     "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\FlaxBill.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnprint_Click(sender As System.Object, e As System.EventArgs) Handles btnprint.Click
        Try
            ' Bill dates carry no time, so the pickers' days bound the range on both ends.
            Dim da As New OleDbDataAdapter("SELECT BH.BILL_NO AS BILL_NO,BH.BILL_DATE AS BILL_DATE,AM.ARCHITECT_NAME AS ARCHITECT_NAME,CM.CLIENT_NAME AS CLIENT_NAME,FM.FLOOR_NAME AS FLOOR_NAME,BD.WORKINSQFT AS WORKINSQFT,BH.RATE AS RATE FROM TBL_BILL_HEADER BH,TBL_BILL_DETAIL BD,TBL_ARCHITECT_MASTER AM,TBL_CLIENT_MASTER CM,TBL_FLOOR_MASTER FM WHERE BH.BILL_NO=BD.BILL_NO AND BH.ARCHITECT_ID=AM.ARCHITECT_ID AND BH.CLIENT_ID=CM.CLIENT_ID AND BD.FLOOR_ID=FM.FLOOR_ID AND BH.ISVALID='Y' AND BD.ISVALID='Y' AND BH.BILL_DATE BETWEEN ? AND ? ORDER BY BH.BILL_DATE,BH.BILL_NO,BD.ID", constr)
            da.SelectCommand.Parameters.AddWithValue("@FROM_DATE", DateTimePicker1.Value.Date)
            da.SelectCommand.Parameters.AddWithValue("@TO_DATE", DateTimePicker2.Value.Date)
            Dim ds As New DataSet
            da.Fill(ds, "BILLPRINT")
            Dim FM As ShowReport
            FM = New ShowReport(ds, "Printsqft")
            FM.Show()
            Me.Close()

        Catch ex As Exception

        End Try
    End Sub
End Class
