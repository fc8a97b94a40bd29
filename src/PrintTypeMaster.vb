''' <summary>
''' Shows every row of TBL_ARCHITECT_MASTER in a grid, colouring valid rows green and the rest pink,
''' and lets the user add, edit, mark as deleted and restore them. Clicking a row loads it into the
''' text boxes and switches the save button to "UPDATE". The button's caption is the mode flag that
''' btnsave_Click reads, and ClearAll sets it back to "SAVE". A right-click stores the row in
''' RowIndex and opens a menu whose handlers set ISVALID to 'N' or 'Y'. The shared field updateid
''' carries the target ARCHITECT_ID between handlers, and the grid is reloaded after each change.
''' </summary>
Public Class PrintTypeMaster
    Dim rs As New ResizeControl, rs1 As New ShapedForm, commac As String
    Dim constr As New OleDb.OleDbConnection
    Dim cmd As New OleDb.OleDbCommand
    Dim da As New OleDb.OleDbDataAdapter
    Dim dr As OleDb.OleDbDataReader
    ''' <summary>
    ''' ARCHITECT_ID of the row being edited or targeted by the menu; set by the cell click and menu
    ''' handlers and read by the UPDATE statements.
    ''' </summary>
    Dim updateid As Integer
    ''' <summary>
    ''' Index of the last right-clicked row, used by the menu handlers to skip the grid's new-row
    ''' placeholder.
    ''' </summary>
    Dim RowIndex As Integer
    Dim con As New DBConectivity
    Private Sub PrintTypeMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            RefressData()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reloads all rows, including those marked 'N', so they can still be restored from the context
    ''' menu.
    ''' </summary>
    Private Sub RefressData()
        Try
            Dim ds As DataSet

            ' The loop below reads cells by position, so Cells(5) is ISVALID only because of this
            ' column order.
            ds = con.fill("SELECT ARCHITECT_ID,ARCHITECT_NAME,ARCHITECT_ADDRESS,ARCHITECT_CONTACT,ARCHITECT_EMAILID,ISVALID FROM TBL_ARCHITECT_MASTER")
            DataGridView1.DataSource = ds.Tables(0)
            Dim r As DataGridViewRow
            For Each r In DataGridView1.Rows
                ' A row with ISVALID 'Y' gets all six cells green; a row with 'N' gets all six
                ' pink.
                If r.Cells(5).Value = "Y" Then

                    r.Cells(0).Style.BackColor = Color.LightGreen
                    r.Cells(1).Style.BackColor = Color.LightGreen
                    r.Cells(2).Style.BackColor = Color.LightGreen
                    r.Cells(3).Style.BackColor = Color.LightGreen
                    r.Cells(4).Style.BackColor = Color.LightGreen
                    r.Cells(5).Style.BackColor = Color.LightGreen
                Else
                    r.Cells(0).Style.BackColor = Color.LightPink
                    r.Cells(1).Style.BackColor = Color.LightPink
                    r.Cells(2).Style.BackColor = Color.LightPink
                    r.Cells(3).Style.BackColor = Color.LightPink
                    r.Cells(4).Style.BackColor = Color.LightPink
                    r.Cells(5).Style.BackColor = Color.LightPink
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            Dim ds As DataSet
            ' An empty name is rejected before any query runs; the other fields may be blank.
            If txtarchitectname.Text = "" Then
                MessageBox.Show("Empty Not Allow", "Error", MessageBoxButtons.OK)
                Exit Sub
            End If

            Try
                If btnsave.Text = "SAVE" Then
                    ' The duplicate check compares lower-cased names against valid rows only, so
                    ' "ABC" is refused when "abc" exists, but a name held only by a row marked 'N'
                    ' may be inserted again.
                    ds = con.fill("SELECT ARCHITECT_NAME FROM TBL_ARCHITECT_MASTER WHERE ISVALID='Y'")
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        With ds.Tables(0).Rows(i)
                            If txtarchitectname.Text.ToLower = .Item("ARCHITECT_NAME").ToString.ToLower Then
                                MessageBox.Show("This Record Allredy Available", "ERROR", MessageBoxButtons.OK)
                                ' Exit Try leaves only the inner block, so after the duplicate
                                ' message the grid is still reloaded and the form cleared.
                                Exit Try
                            End If
                        End With
                    Next

                    ' Quotes are doubled so a name such as O'Neil stays inside its SQL literal;
                    ' new rows always start with ISVALID 'Y', and ARCHITECT_ID is not supplied.
                    con.executequery("INSERT INTO TBL_ARCHITECT_MASTER(ARCHITECT_NAME,ARCHITECT_ADDRESS,ARCHITECT_CONTACT,ARCHITECT_EMAILID,ISVALID) VALUES ('" + txtarchitectname.Text.ToString.Replace("'", "''") + "','" + txtarchitectaddress.Text.ToString.Replace("'", "''") + "','" + txtarchitectcontact.Text.ToString.Replace("'", "''") + "','" + txtarchitectemailid.Text.ToString.Replace("'", "''") + "','Y')")
                    MessageBox.Show("Record Insert Successfully", "Success", MessageBoxButtons.OK)
                ElseIf btnsave.Text = "UPDATE" Then
                    ' Uses the updateid from the last row click, runs no duplicate check and
                    ' leaves ISVALID unchanged.
                    con.executequery("UPDATE TBL_ARCHITECT_MASTER SET [ARCHITECT_NAME] = '" + txtarchitectname.Text.ToString.Replace("'", "''") + "',[ARCHITECT_ADDRESS]='" + txtarchitectaddress.Text.ToString.Replace("'", "''") + "',[ARCHITECT_CONTACT]='" + txtarchitectcontact.Text.ToString.Replace("'", "''") + "',[ARCHITECT_EMAILID]='" + txtarchitectemailid.Text.ToString.Replace("'", "''") + "'where ARCHITECT_ID=" & updateid)
                    MsgBox("Update Successfully", MsgBoxStyle.MsgBoxRight)
                End If

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Leaving here keeps the typed text and the UPDATE or SAVE mode, so the user can
                ' retry.
                Exit Sub
            End Try

            RefressData()
            ClearAll()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Compares names with case sensitivity and only shows a message; it does not stop any caller
    ''' from continuing.
    ''' </summary>
    Private Sub CheckAllredyExist()
        Try
            Dim ds As DataSet
            ds = con.fill("SELECT ARCHITECT_NAME FROM TBL_ARCHITECT_MASTER WHERE ISVALID='Y'")
            For i = 0 To ds.Tables(0).Rows.Count - 1
                With ds.Tables(0).Rows(i)
                    If txtarchitectname.Text = .Item("ARCHITECT_NAME") Then MessageBox.Show("This Record Allredy Available", "ERROR", MessageBoxButtons.OK)
                End With
            Next

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Resets the form to insert mode by restoring the "SAVE" caption that btnsave_Click checks.
    ''' </summary>
    Private Sub ClearAll()
        Try
            txtarchitectname.Clear()
            txtarchitectaddress.Clear()
            txtarchitectcontact.Clear()
            txtarchitectemailid.Clear()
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
    ''' <summary>
    ''' Reads the ID from the selected row rather than the clicked cell, then fetches that row from
    ''' the database so the text boxes show stored values, not grid values.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            If DataGridView1.Rows.Count > 0 Then
                If DataGridView1.SelectedRows.Count > 0 Then
                    updateid = CType(DataGridView1.SelectedRows(0).Cells("ARCHITECT_ID").Value, Integer)
                    Dim ds As DataSet
                    ' If no row matches, Rows(0) throws, the error is swallowed and the form stays
                    ' in its previous mode.
                    ds = con.fill("SELECT * FROM TBL_ARCHITECT_MASTER WHERE ARCHITECT_ID=" & updateid)
                    txtarchitectname.Text = ds.Tables(0).Rows(0).Item("ARCHITECT_NAME").ToString
                    txtarchitectaddress.Text = ds.Tables(0).Rows(0).Item("ARCHITECT_ADDRESS").ToString
                    txtarchitectcontact.Text = ds.Tables(0).Rows(0).Item("ARCHITECT_CONTACT").ToString
                    txtarchitectemailid.Text = ds.Tables(0).Rows(0).Item("ARCHITECT_EMAILID").ToString
                    btnsave.Text = "UPDATE"
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Selects the right-clicked row, so SelectedRows(0) in the menu handlers points at it.
    ''' </summary>
    Private Sub DataGridView1_CellMouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseUp
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                DataGridView1.Rows(e.RowIndex).Selected = True
                RowIndex = e.RowIndex
                ' Column 1 is ARCHITECT_NAME, given by the select order in RefressData.
                DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(1)
                ContextMenuStrip1.Show(DataGridView1, e.Location)
                ContextMenuStrip1.Show(Cursor.Position)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtarchitectcontact_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtarchitectcontact.KeyPress
        Try
            ' Accepts digits and control keys such as Backspace; marking any other key as handled
            ' drops it.
            If Char.IsNumber(e.KeyChar) OrElse Char.IsControl(e.KeyChar) Then

            Else
                e.Handled = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ReUseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReUseToolStripMenuItem.Click
        Try
            ' A right-click on the placeholder row opens the menu, but it is ignored here.
            If Not DataGridView1.Rows(RowIndex).IsNewRow Then
                If DataGridView1.Rows.Count > 0 Then
                    If DataGridView1.SelectedRows.Count > 0 Then
                        ' If nothing is selected, updateid keeps the ID from an earlier click or
                        ' menu action.
                        updateid = CType(DataGridView1.SelectedRows(0).Cells("ARCHITECT_ID").Value, Integer)
                    End If
                End If
                Dim result As DialogResult = MessageBox.Show("Confirm To Re-Use Data Again", "Title", MessageBoxButtons.YesNo)
                If result = DialogResult.Yes Then
                    ' Restores a row marked 'N' by setting ISVALID back to 'Y'; after the reload
                    ' it shows green and counts again in the duplicate check.
                    con.executequery("UPDATE TBL_ARCHITECT_MASTER SET [ISVALID] = 'Y'WHERE ARCHITECT_ID=" & updateid)
                    MessageBox.Show("Record Update Succesfully", "OK", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
            ' The grid reloads whether the user answered Yes or No.
            RefressData()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DeleteRowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteRowToolStripMenuItem.Click
        Try
            If Not DataGridView1.Rows(RowIndex).IsNewRow Then
                If DataGridView1.Rows.Count > 0 Then
                    If DataGridView1.SelectedRows.Count > 0 Then
                        updateid = CType(DataGridView1.SelectedRows(0).Cells("ARCHITECT_ID").Value, Integer)
                    End If
                End If
                Dim result As DialogResult = MessageBox.Show("Confirm To Delete Data", "Title", MessageBoxButtons.YesNo)
                If result = DialogResult.Yes Then
                    ' A soft delete: the row stays in the table with ISVALID 'N', is shown pink
                    ' and can be brought back with Re-Use.
                    con.executequery("UPDATE TBL_ARCHITECT_MASTER SET [ISVALID] = 'N'WHERE ARCHITECT_ID=" & updateid)
                    MessageBox.Show("Record Delete Succesfully", "OK", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
            RefressData()
        Catch ex As Exception
        End Try
    End Sub

End Class
