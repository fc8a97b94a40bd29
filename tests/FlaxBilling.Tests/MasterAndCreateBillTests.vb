''' <summary>
''' Client Details, Floor Details and Create Bill, driven through their forms.
''' </summary>
Public Class MasterAndCreateBillTests
    ''' <summary>
    ''' Each item is a DataRowView of the bound table, and column 1 holds the shown name; the list's
    ''' first entry is its placeholder.
    ''' </summary>
    Private Shared Function Names(ByVal combo As ComboBox) As List(Of String)
        Return combo.Items.Cast(Of DataRowView).Select(Function(r) r(1).ToString).ToList()
    End Function

    ''' <summary>
    ''' Show raises Load, which fills the form's lists; callers dispose the form through Using.
    ''' </summary>
    Private Shared Function Invoice() As FRM_GenerateInvoice
        Dim frm As New FRM_GenerateInvoice("ADMIN", 1)
        frm.Show()
        Return frm
    End Function

    <Fact>
    Public Sub ClientAddedIsOfferedForItsConsultantUntilDeleted()
        ' This class has no constructor, so each test deletes the database itself.
        FreshDatabase()
        Dim con As New DBConectivity
        ' Only name and ISVALID are written; the client inserts that follow use ARCHITECT_ID 1,
        ' relying on this being the first row of a fresh table.
        con.executequery("INSERT INTO TBL_ARCHITECT_MASTER(ARCHITECT_NAME,ISVALID) VALUES ('Rao','Y')")
        Using frm As New frm_customer_master
            frm.Show()
            frm.ddlarchitectname.SelectedIndex = 1
            frm.txtclientname.Text = "Mehta"
            frm.txtsubject.Text = "12 Park Road"
            Assert.Equal({"Record Insert Successfully"}, Answering(Sub() frm.btnsave.PerformClick()))
            ' The grid shows the client with its consultant's name looked up from ARCHITECT_ID.
            Assert.Equal("Mehta", frm.DataGridView1.Rows(0).Cells("CLIENT_NAME").Value)
            Assert.Equal("Rao", frm.DataGridView1.Rows(0).Cells("ARCHITECT_NAME").Value)
            ClickRow(frm.DataGridView1, 0)
            ' Clicking the row loads the client back, subject included, and the save button turns
            ' to UPDATE.
            Assert.Equal({"Rao", "12 Park Road", "UPDATE"}, {frm.ddlarchitectname.Text, frm.txtsubject.Text, frm.btnsave.Text})

            ' Create Bill lists clients only for the consultant picked, through the
            ' SelectionChangeCommitted that Pick raises.
            Using bill = Invoice()
                Pick(bill.ddlarchitectname, 1)
                Assert.Equal({"- ENTER CLIENT NAME -", "Mehta"}, Names(bill.ddlclientname))
                Pick(bill.ddlclientname, 1)
                ' The client's SUBJECT fills the bill's address box.
                Assert.Equal("12 Park Road", bill.txtaddress.Text)
            End Using

            ' The delete menu acts on the selected row, which stays in the grid with ISVALID N.
            frm.DataGridView1.Rows(0).Selected = True
            Answering(Sub() frm.DeleteRowToolStripMenuItem.PerformClick())
            Assert.Equal("N", frm.DataGridView1.Rows(0).Cells("ISVALID").Value)
        End Using
        ' A new Create Bill no longer offers the deleted client, leaving only the placeholder.
        Using bill = Invoice()
            Pick(bill.ddlarchitectname, 1)
            Assert.Equal({"- ENTER CLIENT NAME -"}, Names(bill.ddlclientname))
        End Using
    End Sub

    <Fact>
    Public Sub ClientRefusedWithoutConsultantOrNameOrWhenTheNameIsActive()
        FreshDatabase()
        Dim con As New DBConectivity
        con.executequery("INSERT INTO TBL_ARCHITECT_MASTER(ARCHITECT_NAME,ISVALID) VALUES ('Rao','Y')")
        ' A client already on the table, so the save in capitals below meets it as a duplicate.
        con.executequery("INSERT INTO TBL_CLIENT_MASTER(ARCHITECT_ID,CLIENT_NAME,ISVALID,BILLYN) VALUES (1,'Mehta','Y','Y')")
        Using frm As New frm_customer_master
            frm.Show()
            frm.txtclientname.Text = "Shah"
            ' With no consultant picked the save is refused before the name is checked.
            Assert.Equal({"Please Select Consultant Eng Name"}, Answering(Sub() frm.btnsave.PerformClick()))
            frm.ddlarchitectname.SelectedIndex = 1
            frm.txtclientname.Text = ""
            Assert.Equal({"Empty Not Allow"}, Answering(Sub() frm.btnsave.PerformClick()))
            frm.txtclientname.Text = "MEHTA"
            ' The same name in another case is refused as a duplicate of the active client.
            Assert.Equal({"This Record Allredy Available"}, Answering(Sub() frm.btnsave.PerformClick()))
            ' The grid keeps one data row; IsNewRow excludes the blank row an editable grid shows.
            Assert.Equal(1, frm.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        End Using
    End Sub

    <Fact>
    Public Sub FloorAddedAndRenamedIsOfferedUntilDeleted()
        FreshDatabase()
        Using frm As New FRM_FLOOR_MASTER
            frm.Show()
            frm.txtfloorname.Text = "Lump Sum"
            Answering(Sub() frm.btnsave.PerformClick())
            frm.txtfloorname.Text = "Grund Floor"
            Answering(Sub() frm.btnsave.PerformClick())
            ' Row 1 is the second floor; clicking it loads it and turns the button to UPDATE.
            ClickRow(frm.DataGridView1, 1)
            Assert.Equal("UPDATE", frm.btnsave.Text)
            frm.txtfloorname.Text = "Ground Floor"
            Assert.Equal({"Update Successfully"}, Answering(Sub() frm.btnsave.PerformClick()))
            Using bill = Invoice()
                ' Create Bill offers floors in the order inserted, the renamed one under its new
                ' name.
                Assert.Equal({"- SELECT FLOOR -", "Lump Sum", "Ground Floor"}, Names(bill.ddlflorname))
            End Using

            ' ClearSelection drops row 1's selection left by the earlier click, so only the first
            ' floor is deleted.
            frm.DataGridView1.ClearSelection()
            frm.DataGridView1.Rows(0).Selected = True
            Answering(Sub() frm.DeleteRowToolStripMenuItem.PerformClick())
        End Using
        Using bill = Invoice()
            Assert.Equal({"- SELECT FLOOR -", "Ground Floor"}, Names(bill.ddlflorname))
        End Using
    End Sub

    ''' <summary>A fresh database with a consultant, a client of theirs and two floors, and Create Bill open on it.</summary>
    Private Shared Function InvoiceForAClient() As FRM_GenerateInvoice
        ' The client's BILLYN starts at Y so the save can be seen setting it to N; the two floors
        ' get FLOOR_ID 1 and 2 in a fresh table.
        FreshDatabase()
        Dim con As New DBConectivity
        con.executequery("INSERT INTO TBL_ARCHITECT_MASTER(ARCHITECT_NAME,ISVALID) VALUES ('Rao','Y')")
        con.executequery("INSERT INTO TBL_CLIENT_MASTER(ARCHITECT_ID,CLIENT_NAME,SUBJECT,ISVALID,BILLYN) VALUES (1,'Mehta','12 Park Road','Y','Y')")
        con.executequery("INSERT INTO TBL_FLOOR_MASTER(FLOOR_NAME,ISVALID) VALUES ('Lump Sum','Y')")
        con.executequery("INSERT INTO TBL_FLOOR_MASTER(FLOOR_NAME,ISVALID) VALUES ('Ground Floor','Y')")
        Return Invoice()
    End Function

    <Fact>
    Public Sub CreateBillWritesTheBillWithTaxAndAdvance()
        Using bill = InvoiceForAClient()
            ' Bill number 1 is proposed on an empty header table.
            Assert.Equal("1", bill.txtbillno.Text)
            Pick(bill.ddlarchitectname, 1)
            Pick(bill.ddlclientname, 1)
            Pick(bill.ddlflorname, 2)
            bill.txtworkinsqft.Text = "1000"
            Dim add = CType(bill.Controls.Find("btnadd", True)(0), Button)
            ' Added without Answering, so adding a new line must show no message.
            add.PerformClick()
            ' The line clicked is loaded for correction, its floor chosen again.
            Pick(bill.ddlflorname, 1)
            ClickRow(bill.DataGridView1, 0)
            Assert.Equal("Ground Floor", bill.ddlflorname.Text)
            bill.txtworkinsqft.Text = "1200"
            ' With a line clicked, add updates it to 1200 instead of adding a second line.
            Answering(Sub() add.PerformClick())
            bill.txtrate.Text = "10"
            bill.txtcgstnum.Text = "9"
            bill.txtsgstnum.Text = "9"
            ' 1200 × 10 = 12000, plus 9% CGST 1080 and 9% SGST 1080, gives 14160.00.
            Assert.Equal("14160.00", bill.txtfinalamount.Text)
            bill.txtadvance.Text = "5000"
            ' 14160 − 5000 = 9160.00 pending.
            Assert.Equal("9160.00", bill.txtpendingamount.Text)

            bill.txtadvance.Text = "14160.01"
            ' One cent above the final is refused and no header row is written.
            Assert.Equal({"Advance Amount Not  Greater Than Final Amount"}, Answering(Sub() bill.btnsaveprint.PerformClick()))
            Assert.Empty(Rows("SELECT * FROM TBL_BILL_HEADER"))

            bill.txtadvance.Text = "5000"
            ' An empty tax box is refused before any row is written.
            bill.txtcgstnum.Text = ""
            Assert.Equal({"Please Enter CGST And SGST"}, Answering(Sub() bill.btnsaveprint.PerformClick()))
            ' The refusal comes before any detail row is written.
            Assert.Empty(Rows("SELECT * FROM TBL_BILL_DETAIL"))
            bill.txtcgstnum.Text = "9"
            Answering(Sub() bill.btnsaveprint.PerformClick())
        End Using
        Dim h = Rows("SELECT * FROM TBL_BILL_HEADER").Single()
        Assert.Equal({1200D, 10D, 5000D, 14160D, 1080D, 1080D}, {"TOTAL_SQFT", "RATE", "ADVANCE", "FINAL_AMOUNT", "CGSTAMOUNT", "SGSTAMOUNT"}.Select(Function(c) CDec(h(c))))
        Dim d = Rows("SELECT BILL_NO,FLOOR_ID,WORKINSQFT FROM TBL_BILL_DETAIL").Single()
        ' The one detail line: bill 1, floor 2, 1200.
        Assert.Equal({1D, 2D, 1200D}, d.ItemArray.Select(Function(v) CDec(v)))
        Dim p = Rows("SELECT DEBIT,CREDIT FROM TBL_PAY_DETAIL WHERE BILL_NO=1").Single()
        ' The pay row logs the 5000 advance as debit and the 9160 balance as credit.
        Assert.Equal({5000D, 9160D}, p.ItemArray.Select(Function(v) CDec(v)))
        ' Saving a bill sets the client's BILLYN from Y to N.
        Assert.Equal("N", Rows("SELECT BILLYN FROM TBL_CLIENT_MASTER").Single()(0))
        Dim shown = Application.OpenForms.OfType(Of ShowReport).Single()
        ' The GST report is shown, and its single row carries the saved floor name.
        Dim report = Assert.IsType(Of rptBillGST)(shown.CrystalReportViewer1.ReportSource)
        Assert.Equal("Ground Floor", report.Database.Tables("BILLPRINT").Data.Rows.Cast(Of DataRow).Single()("FLOOR_NAME"))
        shown.Close()
        Using bill = Invoice()
            ' With one bill saved, the next number proposed is 2.
            Assert.Equal("2", bill.txtbillno.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CreateBillEditsTheClickedLineAfterAnotherIsRemoved()
        Using bill = InvoiceForAClient()
            Pick(bill.ddlarchitectname, 1)
            Pick(bill.ddlclientname, 1)
            Dim add = CType(bill.Controls.Find("btnadd", True)(0), Button)
            For Each sqft In {"100", "200", "300"}
                Pick(bill.ddlflorname, 2)
                bill.txtworkinsqft.Text = sqft
                add.PerformClick()
            Next
            RightClickRow(bill.DataGridView1, 0)
            ' Removes the first line, the 100 one.
            Answering(Sub() Raise(bill.ContextMenuStrip1, "OnClick", EventArgs.Empty))
            ' The 300 line now stands at index 1, so the click must load it, not the 200.
            ClickRow(bill.DataGridView1, 1)
            bill.txtworkinsqft.Text = "350"
            Assert.Equal({"Record Update Successfully"}, Answering(Sub() add.PerformClick()))
            ' 200 untouched and 300 replaced by 350; total 200 + 350 = 550.00.
            Assert.Equal({"200", "350"}, bill.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("WORKINSQFT").Value)))
            Assert.Equal("550.00", bill.txttotalsqft.Text)
        End Using
    End Sub
End Class
