' Runs SQL text against the Access database. fill returns the result as a DataSet, and
' executequery runs a statement that returns no rows. Both open a fresh connection, run the
' command, and close the connection in Finally, so any error reaches the caller only after the
' connection is closed.
Imports System.Data.OleDb
Public Class DBConectivity
    Dim constr As OleDbConnection = New OleDbConnection
    Dim cmd As OleDbCommand = New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim dr As OleDbDataReader
    Dim constring As String

    Public Function openconetion()
        constring = "Provider=Microsoft.ACE.oledb.12.0;Data source=" & Application.StartupPath & "\FlaxBill.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
        ' Each call replaces the field with a new, closed connection, so the check below always
        ' opens it.
        constr = New OleDbConnection(constring)
        If constr.State <> ConnectionState.Open Then
            constr.Open()  '  open connetion
        End If
    End Function
    Public Function closeconection()
        If Not constr.State = ConnectionState.Closed Then
            constr.Close()
        End If
    End Function
    Public Function fill(ByVal s As String)
        Dim dst As New DataSet
        Try
            openconetion()
            cmd = New OleDbCommand(s, constr)
            da = New OleDbDataAdapter(cmd)
            ' On any failure the error is passed on to the caller.
            da.Fill(dst)
        Finally
            closeconection()
        End Try
        Return dst
    End Function

    Public Function executequery(ByVal s As String)
        Try
            openconetion()
            cmd = New OleDbCommand(s, constr)
            ' Errors are passed on to the caller.
            cmd.ExecuteNonQuery()
        Finally
            closeconection()
        End Try
    End Function

End Class
