''' <summary>
''' Maintains client records: the grid lists every client with its consultant's name, and the fields
''' above it edit one client. A grid click loads that client from the database and switches the save
''' button to update mode. Save then inserts or updates through the shared command, reloads the grid
''' and clears the fields back to insert mode. A right-click selects a row and opens a menu whose
''' delete and re-use items set ISVALID through SetIsValid. updateid and RowIndex carry the chosen
''' client between handlers, so a click or right-click must come before an update, delete or re-use.
''' </summary>
Public Class frm_customer_master
    Dim constr As New OleDb.OleDbConnection
    ''' <summary>
    ''' One command object is reused by every save, so its parameters are cleared before each use.
    ''' SetIsValid swaps in a new one, which the save then takes over.
    ''' </summary>
    Dim cmd As New OleDb.OleDbCommand
    ''' <summary>
    ''' CLIENT_ID of the row last picked; the update, delete and re-use statements all act on
    ''' this one value.
    ''' </summary>
    Dim updateid As Integer
    ''' <summary>
    ''' Row of the last right-click, which SetIsValid checks is not the grid's new-row line.
    ''' </summary>
    Dim RowIndex As Integer
    Dim con As New DBConectivity
    Private Sub frm_customer_master_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The database file is looked for in the program's own folder.
            constr.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Application.StartupPath & "\FlaxBill.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            FillArchitectName()
            RefressData()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub FillArchitectName()
        Try
            Dim ds As DataSet
            ' Only active consultants are listed, so a new or edited client can only be tied to
            ' one of them.
            ds = con.fill("SELECT ARCHITECT_ID,ARCHITECT_NAME FROM TBL_ARCHITECT_MASTER WHERE ISVALID ='Y'")
            ddlarchitectname.DataSource = ds.Tables(0)
            ddlarchitectname.ValueMember = ds.Tables(0).Columns(0).ToString
            ddlarchitectname.DisplayMember = ds.Tables(0).Columns(1).ToString
            ' The placeholder row has a null ID and sits at index 0; the save treats index 0 as
            ' nothing chosen.
            Dim nr As DataRow : nr = ds.Tables(0).NewRow
            nr(1) = "- SELECT CONSULTANT ENG -"
            ds.Tables(0).Rows.InsertAt(nr, 0)
            ddlarchitectname.SelectedIndex = 0
        Catch ex As Exception
        End Try
    End Sub
    Private Sub RefressData()
        Try
            Dim ds As DataSet
            ' The inner join leaves out any client whose ARCHITECT_ID matches no consultant.
            ' Inactive clients stay in so they can be coloured and re-used.
            ds = con.fill("SELECT CM.CLIENT_ID,AM.ARCHITECT_NAME,CM.CLIENT_NAME,CM.NAME_OF_PROJECT,CM.SUBJECT,CM.CONTACT_NO,CM.EMAIL_ID,CM.ISVALID FROM TBL_CLIENT_MASTER CM, TBL_ARCHITECT_MASTER AM WHERE CM.ARCHITECT_ID=AM.ARCHITECT_ID ORDER BY CM.CLIENT_ID")
            DataGridView1.DataSource = ds.Tables(0)
            Dim r As DataGridViewRow
            For Each r In DataGridView1.Rows
                Dim c As DataGridViewCell
                For Each c In r.Cells
                    ' Every cell of a row takes the colour of that row's ISVALID: green for 'Y',
                    ' pink for anything else.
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
            ' Index 0 is the placeholder and -1 means an empty list, so both stop the save.
            If ddlarchitectname.SelectedIndex <= 0 Then
                MessageBox.Show("Please Select Consultant Eng Name", "ERROR", MessageBoxButtons.OK)
                Exit Sub
            ElseIf txtclientname.Text = "" Then
                MessageBox.Show("Empty Not Allow", "Error", MessageBoxButtons.OK)
                Exit Sub
            End If

            Try
                ' The state check is needed because opening an already open connection throws.
                If Not constr.State = ConnectionState.Open Then
                    constr.Open()
                End If
                cmd.Connection = constr
                ' Access binds ? by position, so the values below must be added in the order of
                ' the statement's columns.
                cmd.Parameters.Clear()
                ' The button caption is the mode flag: ClearAll sets "SAVE" and a grid click sets
                ' "UPDATE".
                If btnsave.Text = "SAVE" Then
                    ' Only active names are checked, both sides lowercased.
                    ds = con.fill("SELECT CLIENT_NAME FROM TBL_CLIENT_MASTER WHERE ISVALID='Y'")
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        With ds.Tables(0).Rows(i)
                            If txtclientname.Text.ToLower = .Item("CLIENT_NAME").ToString.ToLower Then
                                MessageBox.Show("This Record Allredy Available", "ERROR", MessageBoxButtons.OK)
                                ' Exit Try leaves only the inner block. After the message, the
                                ' connection is still closed, the grid reloaded and the fields
                                ' cleared, as after a save.
                                Exit Try
                            End If
                        End With
                    Next

                    ' A new client starts active and billable: FRM_GenerateInvoice lists only
                    ' BILLYN 'Y' clients and sets 'N' once their bill is saved.
                    cmd.CommandText = "INSERT INTO TBL_CLIENT_MASTER(ARCHITECT_ID,CLIENT_NAME,NAME_OF_PROJECT,SUBJECT,CONTACT_NO,EMAIL_ID,ISVALID,BILLYN) VALUES (?,?,?,?,?,?,'Y','Y')"
                    ' SelectedValue is the ARCHITECT_ID of the chosen consultant row.
                    cmd.Parameters.AddWithValue("@ARCHITECT_ID", ddlarchitectname.SelectedValue)
                    cmd.Parameters.AddWithValue("@CLIENT_NAME", txtclientname.Text)
                    cmd.Parameters.AddWithValue("@NAME_OF_PROJECT", txtprojectname.Text)
                    cmd.Parameters.AddWithValue("@SUBJECT", txtsubject.Text)
                    cmd.Parameters.AddWithValue("@CONTACT_NO", txtcontactno.Text)
                    cmd.Parameters.AddWithValue("@EMAIL_ID", txtemailid.Text)
                    cmd.ExecuteNonQuery()
                    MessageBox.Show("Record Insert Successfully", "Success", MessageBoxButtons.OK)
                ElseIf btnsave.Text = "UPDATE" Then
                    cmd.CommandText = "UPDATE TBL_CLIENT_MASTER SET [ARCHITECT_ID]=?,[CLIENT_NAME]=?,[NAME_OF_PROJECT]=?,[SUBJECT]=?,[CONTACT_NO]=?,[EMAIL_ID]=? WHERE CLIENT_ID=?"
                    cmd.Parameters.AddWithValue("@ARCHITECT_ID", ddlarchitectname.SelectedValue)
                    cmd.Parameters.AddWithValue("@CLIENT_NAME", txtclientname.Text)
                    cmd.Parameters.AddWithValue("@NAME_OF_PROJECT", txtprojectname.Text)
                    cmd.Parameters.AddWithValue("@SUBJECT", txtsubject.Text)
                    cmd.Parameters.AddWithValue("@CONTACT_NO", txtcontactno.Text)
                    cmd.Parameters.AddWithValue("@EMAIL_ID", txtemailid.Text)
                    ' The ID is added last to match the ? in WHERE, and it holds whichever client
                    ' a grid click last picked.
                    cmd.Parameters.AddWithValue("@CLIENT_ID", updateid)
                    cmd.ExecuteNonQuery()
                    MsgBox("Update Successfully", MsgBoxStyle.MsgBoxRight)
                End If
            Catch ex As Exception
                ' When a statement fails, the connection is closed and the sub ends before the
                ' refresh and clear, so the typed values stay for another try.
                constr.Close()
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
            constr.Close()

            ' The grid is reloaded before clearing so it shows the new or changed row; ClearAll
            ' also puts the button back into SAVE mode.
            RefressData()
            ClearAll()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ClearAll()
        Try
            ' Selects the placeholder, which the save treats as no consultant chosen.
            ddlarchitectname.SelectedIndex = 0
            txtclientname.Clear()
            txtprojectname.Clear()
            txtsubject.Clear()
            txtcontactno.Clear()
            txtemailid.Clear()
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
    ''' Fills the fields from the selected row, not from e; when no full row is selected, nothing is
    ''' loaded.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            If DataGridView1.Rows.Count > 0 Then
                If DataGridView1.SelectedRows.Count > 0 Then
                    updateid = CType(DataGridView1.SelectedRows(0).Cells("CLIENT_ID").Value, Integer)
                    ' The client is read from the table rather than the grid so ARCHITECT_ID comes
                    ' as stored. The adapter opens and closes constr itself when it finds it
                    ' closed.
                    Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM TBL_CLIENT_MASTER WHERE CLIENT_ID=?", constr)
                    da.SelectCommand.Parameters.AddWithValue("@CLIENT_ID", updateid)
                    Dim dt As New DataTable
                    ' If no row matched, dt.Rows(0) below throws, and the silent catch leaves the
                    ' fields and mode unchanged.
                    da.Fill(dt)
                    ' A consultant no longer active is not in the list, which leaves no consultant
                    ' chosen, and the save asks for one.
                    ddlarchitectname.SelectedValue = dt.Rows(0).Item("ARCHITECT_ID")
                    txtclientname.Text = dt.Rows(0).Item("CLIENT_NAME").ToString
                    txtprojectname.Text = dt.Rows(0).Item("NAME_OF_PROJECT").ToString
                    txtsubject.Text = dt.Rows(0).Item("SUBJECT").ToString
                    txtcontactno.Text = dt.Rows(0).Item("CONTACT_NO").ToString
                    txtemailid.Text = dt.Rows(0).Item("EMAIL_ID").ToString
                    btnsave.Text = "UPDATE"
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DataGridView1_CellMouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseUp
        Try
            ' A click on a header has RowIndex -1, so Rows(-1) throws and no menu is shown.
            If e.Button = Windows.Forms.MouseButtons.Right Then
                DataGridView1.Rows(e.RowIndex).Selected = True
                RowIndex = e.RowIndex
                ' Moving the current cell here keeps the right-clicked row as the one the menu
                ' acts on, since SetIsValid reads SelectedRows.
                DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(1)
                ContextMenuStrip1.Show(Cursor.Position)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtcontactno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcontactno.KeyPress
        Try
            ' Digits and control keys such as Backspace pass, and every other typed key is
            ' dropped; KeyPress does not see pasted text.
            If Char.IsNumber(e.KeyChar) OrElse Char.IsControl(e.KeyChar) Then

            Else
                e.Handled = True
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
            If Not DataGridView1.Rows(RowIndex).IsNewRow Then
                If DataGridView1.SelectedRows.Count > 0 Then
                    ' When no row is selected, updateid keeps the client chosen earlier.
                    updateid = CType(DataGridView1.SelectedRows(0).Cells("CLIENT_ID").Value, Integer)
                End If
                Dim result As DialogResult = MessageBox.Show(question, "Title", MessageBoxButtons.YesNo)
                If result = DialogResult.Yes Then
                    If Not constr.State = ConnectionState.Open Then
                        constr.Open()
                    End If
                    ' A fresh command replaces the shared one, so parameters left over from a save
                    ' are not carried in.
                    cmd = New OleDb.OleDbCommand("UPDATE TBL_CLIENT_MASTER SET [ISVALID]=? WHERE CLIENT_ID=?", constr)
                    cmd.Parameters.AddWithValue("@ISVALID", isvalid)
                    cmd.Parameters.AddWithValue("@CLIENT_ID", updateid)
                    cmd.ExecuteNonQuery()
                    constr.Close()
                    MessageBox.Show(done, "OK", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
            ' Runs whether or not the user confirmed, redrawing the row colours from the database.
            RefressData()
        Catch ex As Exception
        End Try
    End Sub

End Class
