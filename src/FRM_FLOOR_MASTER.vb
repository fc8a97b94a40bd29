''' <summary>
''' Maintains the floor list used by the bills. The grid shows every floor, active ones in green and
''' inactive ones in pink. One text box and one button both add new floors and rename existing ones.
''' Clicking a row loads its name, stores its FLOOR_ID in updateid and switches the button to
''' UPDATE. A right-click selects the row and opens a menu that sets ISVALID to N, or back to Y,
''' through SetIsValid. The grid is reloaded after each change.
''' </summary>
Public Class FRM_FLOOR_MASTER
    Dim constr As New OleDb.OleDbConnection
    Dim cmd As New OleDb.OleDbCommand
    ''' <summary>
    ''' FLOOR_ID of the row last picked; the update, delete and re-use statements all act on this
    ''' one value.
    ''' </summary>
    Dim updateid As Integer
    ''' <summary>
    ''' The row under the last right-click; SetIsValid reads it to skip the grid's new-row
    ''' placeholder.
    ''' </summary>
    Dim RowIndex As Integer
    Dim con As New DBConectivity
    Private Sub FRM_FLOOR_MASTER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            constr.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\FlaxBill.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            RefressData()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub RefressData()
        Try
            Dim ds As DataSet
            ' The bill screens take the first active floor of their list (their index 1) as a
            ' lump-sum line.
            ds = con.fill("SELECT FLOOR_ID,FLOOR_NAME,ISVALID FROM TBL_FLOOR_MASTER ORDER BY FLOOR_ID")
            DataGridView1.DataSource = ds.Tables(0)
            Dim r As DataGridViewRow
            For Each r In DataGridView1.Rows
                Dim c As DataGridViewCell
                For Each c In r.Cells
                    ' The colour is chosen from the row's ISVALID cell and applied to every cell,
                    ' so the whole row shares one colour: green for 'Y', pink otherwise.
                    If r.Cells("ISVALID").Value = "Y" Then
                        c.Style.BackColor = Color.LightGreen
                    Else
                        c.Style.BackColor = Color.LightPink
                    End If
                Next
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            Dim ds As DataSet
            If txtfloorname.Text = "" Then
                MessageBox.Show("Empty Not Allow", "Error", MessageBoxButtons.OK)
                Exit Sub
            End If

            Try
                If Not constr.State = ConnectionState.Open Then
                    constr.Open()
                End If
                cmd.Connection = constr
                ' cmd is kept across clicks, so its earlier parameters are cleared before new ones
                ' are added; otherwise they would pile up and bind out of position.
                cmd.Parameters.Clear()
                ' The button caption is the mode flag: ClearAll sets "SAVE" and a grid click sets
                ' "UPDATE".
                If btnsave.Text = "SAVE" Then
                    ' Only active names are checked, both sides lowercased.
                    ds = con.fill("SELECT FLOOR_NAME FROM TBL_FLOOR_MASTER WHERE ISVALID='Y'")
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        With ds.Tables(0).Rows(i)
                            ' For example, typing "ground floor" while "Ground Floor" is active is
                            ' refused. A name held only by an inactive row is accepted and
                            ' inserted as a new row.
                            If txtfloorname.Text.ToLower = .Item("FLOOR_NAME").ToString.ToLower Then
                                MessageBox.Show("This Record Allredy Available", "ERROR", MessageBoxButtons.OK)
                                ' Exit Try leaves the inner Try with the connection still open;
                                ' the lines after it close the connection, reload the grid and
                                ' clear the box.
                                Exit Try
                            End If
                        End With
                    Next

                    cmd.CommandText = "INSERT INTO TBL_FLOOR_MASTER(FLOOR_NAME,ISVALID) VALUES (?,'Y')"
                    cmd.Parameters.AddWithValue("@FLOOR_NAME", txtfloorname.Text)
                    cmd.ExecuteNonQuery()
                    MessageBox.Show("Record Insert Successfully", "Success", MessageBoxButtons.OK)
                ElseIf btnsave.Text = "UPDATE" Then
                    ' The rename targets updateid, the FLOOR_ID stored by the last grid click.
                    cmd.CommandText = "UPDATE TBL_FLOOR_MASTER SET [FLOOR_NAME]=? WHERE FLOOR_ID=?"
                    cmd.Parameters.AddWithValue("@FLOOR_NAME", txtfloorname.Text)
                    cmd.Parameters.AddWithValue("@FLOOR_ID", updateid)
                    cmd.ExecuteNonQuery()
                    MsgBox("Update Successfully", MsgBoxStyle.MsgBoxRight)
                End If
            Catch ex As Exception
                ' On failure the connection is closed and the method returns before the reload and
                ' clear, so the typed name and the UPDATE or SAVE mode stay on screen.
                constr.Close()
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
            constr.Close()

            ' Reloading rebinds the grid and repaints the row colours; ClearAll then puts the
            ' button back in SAVE mode.
            RefressData()
            ClearAll()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ClearAll()
        Try
            txtfloorname.Clear()
            btnsave.Text = "SAVE"
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            If DataGridView1.Rows.Count > 0 Then
                If DataGridView1.SelectedRows.Count > 0 Then
                    ' The id is taken from the grid's selected row, not from e.RowIndex.
                    updateid = CType(DataGridView1.SelectedRows(0).Cells("FLOOR_ID").Value, Integer)
                    ' The name is read again from the table by id rather than taken from the grid
                    ' cell.
                    Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM TBL_FLOOR_MASTER WHERE FLOOR_ID=?", constr)
                    da.SelectCommand.Parameters.AddWithValue("@FLOOR_ID", updateid)
                    Dim dt As New DataTable
                    da.Fill(dt)
                    txtfloorname.Text = dt.Rows(0).Item("FLOOR_NAME").ToString
                    btnsave.Text = "UPDATE"
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DataGridView1_CellMouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseUp
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                ' Selecting the row before the menu opens makes SelectedRows point at the clicked
                ' row, which SetIsValid reads for the id.
                DataGridView1.Rows(e.RowIndex).Selected = True
                RowIndex = e.RowIndex
                ' Cells(1) is the FLOOR_NAME column in the grid; moving the current cell there
                ' keeps focus on the clicked row.
                DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(1)
                ContextMenuStrip1.Show(Cursor.Position)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ReUseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReUseToolStripMenuItem.Click
        SetIsValid("Y", "Confirm To Re-Use Data Again", "Record Update Succesfully")
    End Sub

    Private Sub DeleteRowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteRowToolStripMenuItem.Click
        ' Delete is soft: the row stays with ISVALID 'N' and can be restored through Re-Use.
        SetIsValid("N", "Confirm To Delete Data", "Record Delete Succesfully")
    End Sub

    Private Sub SetIsValid(ByVal isvalid As String, ByVal question As String, ByVal done As String)
        Try
            ' The new-row placeholder has no FLOOR_ID, so on that row the menu only reloads the
            ' grid.
            If Not DataGridView1.Rows(RowIndex).IsNewRow Then
                If DataGridView1.SelectedRows.Count > 0 Then
                    ' If no row is selected, updateid keeps the id from the last click, and that
                    ' floor is the one changed.
                    updateid = CType(DataGridView1.SelectedRows(0).Cells("FLOOR_ID").Value, Integer)
                End If
                Dim result As DialogResult = MessageBox.Show(question, "Title", MessageBoxButtons.YesNo)
                If result = DialogResult.Yes Then
                    If Not constr.State = ConnectionState.Open Then
                        constr.Open()
                    End If
                    cmd = New OleDb.OleDbCommand("UPDATE TBL_FLOOR_MASTER SET [ISVALID]=? WHERE FLOOR_ID=?", constr)
                    cmd.Parameters.AddWithValue("@ISVALID", isvalid)
                    cmd.Parameters.AddWithValue("@FLOOR_ID", updateid)
                    cmd.ExecuteNonQuery()
                    constr.Close()
                    MessageBox.Show(done, "OK", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
            ' The grid is reloaded whatever the answer, so the colours match each row's current
            ' ISVALID.
            RefressData()
        Catch ex As Exception
        End Try
    End Sub

End Class
