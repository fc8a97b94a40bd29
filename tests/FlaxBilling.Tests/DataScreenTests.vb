''' <summary>
''' The detail screens and the bill screens of issue 3, driven through their forms on a fresh
''' database.
''' </summary>
Public Class DataScreenTests
    Private ReadOnly con As New DBConectivity

    Public Sub New()
        FreshDatabase()
    End Sub

    Private Function Rows(ByVal sql As String) As DataRowCollection
        Return con.fill(sql).Tables(0).Rows
    End Function

    ''' <summary>Selects the grid row and raises CellClick, as a left click on it does.</summary>
    Private Sub ClickRow(ByVal grid As DataGridView, ByVal index As Integer)
        grid.ClearSelection()
        grid.Rows(index).Selected = True
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(1, index)})
    End Sub

    ''' <summary>Raises CellMouseUp with the right button, as a right click on the row does.</summary>
    Private Sub RightClickRow(ByVal grid As DataGridView, ByVal index As Integer)
        Dim args As New DataGridViewCellMouseEventArgs(1, index, 5, 5, New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
        GetType(DataGridView).GetMethod("OnCellMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {args})
    End Sub

    <Fact>
    Public Sub ConsultantDetailsAddsRefusesUpdatesDeletesAndReUses()
        Using frm As New PrintTypeMaster
            frm.Show()
            frm.txtarchitectname.Text = "Rao"
            frm.txtarchitectaddress.Text = "Hill Road"
            frm.txtarchitectcontact.Text = "98450"
            frm.txtarchitectemailid.Text = "rao@example.org"
            Assert.Equal({"Record Insert Successfully"}, Answering(Sub() frm.btnsave.PerformClick()))
            Assert.Equal({"Empty Not Allow"}, Answering(Sub() frm.btnsave.PerformClick()))
            frm.txtarchitectname.Text = "RAO"
            Assert.Equal({"This Record Allredy Available"}, Answering(Sub() frm.btnsave.PerformClick()))
            Assert.Equal(1, Rows("SELECT * FROM TBL_ARCHITECT_MASTER").Count)

            ClickRow(frm.DataGridView1, 0)
            Assert.Equal("Hill Road", frm.txtarchitectaddress.Text)
            frm.txtarchitectaddress.Text = "Lake Road"
            Assert.Equal({"Update Successfully"}, Answering(Sub() frm.btnsave.PerformClick()))
            Assert.Equal("Lake Road", frm.DataGridView1.Rows(0).Cells("ARCHITECT_ADDRESS").Value)

            RightClickRow(frm.DataGridView1, 0)
            Assert.Equal({"Confirm To Delete Data", "Record Delete Succesfully"}, Answering(Sub() frm.DeleteRowToolStripMenuItem.PerformClick()))
            Assert.Equal("N", frm.DataGridView1.Rows(0).Cells("ISVALID").Value)
            Assert.Equal(Color.LightPink, frm.DataGridView1.Rows(0).Cells(1).Style.BackColor)
            RightClickRow(frm.DataGridView1, 0)
            Assert.Equal({"Confirm To Re-Use Data Again", "Record Update Succesfully"}, Answering(Sub() frm.ReUseToolStripMenuItem.PerformClick()))
            Assert.Equal("Y", Rows("SELECT ISVALID FROM TBL_ARCHITECT_MASTER")(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub OfficeDetailsSavesTheMainAndTheBranchOffice()
        Using frm As New ShopDetails
            frm.Show()
            For Each office In {"Main", "Branch"}
                If office = "Branch" Then frm.rbtnbranchoffice.Checked = True
                Assert.Equal(office & " Office", frm.txtshopname.Text)
                frm.txtshopname.Text = office & " & Co's"
                frm.txtshopaddress.Text = office & " Street"
                frm.txtcontactno1.Text = "1" & office
                frm.txtcontactno2.Text = "2" & office
                frm.txtgstno.Text = "GST" & office
                frm.txtemailid.Text = office & "@example.org"
                frm.txtpassword.Text = "pw" & office
                Assert.Equal({"Update Successfully"}, Answering(Sub() frm.btnupdate.PerformClick()))
            Next
            frm.rbtnmainoffice.Checked = True
            Assert.Equal({"Main & Co's", "Main Street", "1Main", "2Main", "GSTMain", "Main@example.org", "pwMain"},
                         {frm.txtshopname.Text, frm.txtshopaddress.Text, frm.txtcontactno1.Text, frm.txtcontactno2.Text, frm.txtgstno.Text, frm.txtemailid.Text, frm.txtpassword.Text})
            frm.rbtnbranchoffice.Checked = True
            Assert.Equal({"Branch & Co's", "Branch Street", "1Branch", "2Branch", "GSTBranch", "Branch@example.org", "pwBranch"},
                         {frm.txtshopname.Text, frm.txtshopaddress.Text, frm.txtcontactno1.Text, frm.txtcontactno2.Text, frm.txtgstno.Text, frm.txtemailid.Text, frm.txtpassword.Text})
        End Using
    End Sub

    <Fact>
    Public Sub GstNoUpdates()
        Using frm As New Vat
            frm.Show()
            frm.txtnewgstno.Text = "29ABCDE1234F1Z5"
            frm.btnupdate.PerformClick()
            Assert.Equal("29ABCDE1234F1Z5", frm.txtoldgstno.Text)
            Assert.Equal("", frm.txtnewgstno.Text)
            Assert.Equal("29ABCDE1234F1Z5", Rows("SELECT GST_NO FROM TBL_GST WHERE GST_ID=1")(0)(0))
        End Using
    End Sub
End Class
