Imports System.Data.OleDb

Public Class Vat

    Dim rs As New ResizeControl
    Dim rs1 As New ShapedForm
    Dim commac As String
    Dim constr As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim dr As OleDbDataReader
    Dim con As New DBConectivity
    Private Sub Vat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Call RefressData()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub RefressData()
        Try
            Dim ds As DataSet
            ds = con.fill("SELECT GST_NO FROM TBL_GST")
            ' Only the first row's GST_NO is read, and an empty table makes Rows(0) throw, which
            ' is swallowed, so the old-number box keeps whatever it showed before.
            txtoldgstno.Text = ds.Tables(0).Rows(0)("GST_NO").ToString
        Catch ex As Exception

        End Try

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnupdate.Click
        Try
            ' Each apostrophe is doubled so it stays inside the SQL string literal, and only the
            ' row with GST_ID 1 is changed.
            con.executequery("UPDATE TBL_GST SET[GST_NO]='" & txtnewgstno.Text.ToString.Replace("'", "''") & "'" & "WHERE GST_ID=" & 1)
            ' Reloading after the update makes the old-number box show the value now stored.
            Call RefressData()
            ' If the update or reload throws, this line is skipped, so the typed number stays in
            ' the box.
            txtnewgstno.Clear()
        Catch ex As Exception
            MessageBox.Show("The GST number could not be saved: " & ex.Message, "GST", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
