''' <summary>
''' Consultant, Office and GST details, Update Bill and the Bill Payment Statement, driven through
''' their forms on a fresh database.
''' </summary>
Public Class DataScreenTests
    ''' <summary>
    ''' Writes extra rows straight into the tables, beyond what MakeBill seeds, before a form is
    ''' opened on them.
    ''' </summary>
    Private ReadOnly con As New DBConectivity

    ''' <summary>
    ''' xUnit builds a new instance of the class for each Fact, so this runs before every test and
    ''' each one starts without the rows another test wrote.
    ''' </summary>
    Public Sub New()
        FreshDatabase()
    End Sub

    ''' <summary>A control the designer keeps Private, found by its name.</summary>
    Private Function Find(Of T As Control)(ByVal frm As Form, ByVal name As String) As T
        ' With searchAllChildren set to True the search reaches nested containers; Single throws
        ' unless exactly one control has the name, so a missing or duplicated name fails the test
        ' rather than driving the wrong control.
        Return CType(frm.Controls.Find(name, True).Single(), T)
    End Function

    <Fact>
    Public Sub ConsultantDetailsAddsRefusesUpdatesDeletesAndReUses()
        Using frm As New PrintTypeMaster
            frm.Show()
            frm.txtarchitectname.Text = "Rao"
            frm.txtarchitectaddress.Text = "Hill Road"
            frm.txtarchitectcontact.Text = "98450"
            frm.txtarchitectemailid.Text = "rao@example.org"
            ' The first save inserts; the second click is refused as empty, so the test relies on
            ' the insert clearing the boxes.
            Assert.Equal({"Record Insert Successfully"}, Answering(Sub() frm.btnsave.PerformClick()))
            Assert.Equal({"Empty Not Allow"}, Answering(Sub() frm.btnsave.PerformClick()))
            ' The same name in capitals is refused as a duplicate, so the check ignores case and
            ' the table keeps one row.
            frm.txtarchitectname.Text = "RAO"
            Assert.Equal({"This Record Allredy Available"}, Answering(Sub() frm.btnsave.PerformClick()))
            Assert.Equal(1, Rows("SELECT * FROM TBL_ARCHITECT_MASTER").Count)

            ' Clicking the row loads its values into the boxes, so the next save updates that row
            ' instead of inserting another.
            ClickRow(frm.DataGridView1, 0)
            Assert.Equal("Hill Road", frm.txtarchitectaddress.Text)
            frm.txtarchitectaddress.Text = "Lake Road"
            Assert.Equal({"Update Successfully"}, Answering(Sub() frm.btnsave.PerformClick()))
            ' The grid is reloaded after the update, so its first row already shows the new
            ' address.
            Assert.Equal("Lake Road", frm.DataGridView1.Rows(0).Cells("ARCHITECT_ADDRESS").Value)

            RightClickRow(frm.DataGridView1, 0)
            ' Delete asks for confirmation first; Answering replies Yes, then the success box
            ' follows, giving two texts in that order.
            Assert.Equal({"Confirm To Delete Data", "Record Delete Succesfully"}, Answering(Sub() frm.DeleteRowToolStripMenuItem.PerformClick()))
            ' Deleting only marks the row: it stays in the grid with ISVALID set to N and its
            ' cells coloured LightPink, which is what lets Re-Use bring it back.
            Assert.Equal("N", frm.DataGridView1.Rows(0).Cells("ISVALID").Value)
            Assert.Equal(Color.LightPink, frm.DataGridView1.Rows(0).Cells(1).Style.BackColor)
            RightClickRow(frm.DataGridView1, 0)
            ' Re-Use runs on the same row, is confirmed the same way, and sets ISVALID back to Y
            ' in the table.
            Assert.Equal({"Confirm To Re-Use Data Again", "Record Update Succesfully"}, Answering(Sub() frm.ReUseToolStripMenuItem.PerformClick()))
            Assert.Equal("Y", Rows("SELECT ISVALID FROM TBL_ARCHITECT_MASTER")(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub OfficeDetailsSavesTheMainAndTheBranchOffice()
        ' ShopDetails holds two office records, and the radio buttons switch which one the boxes
        ' show and the update writes.
        Using frm As New ShopDetails
            frm.Show()
            For Each office In {"Main", "Branch"}
                If office = "Branch" Then frm.rbtnbranchoffice.Checked = True
                ' On a fresh database each office's name starts as its own default, checked before
                ' it is overwritten.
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
            ' Switching back and forth reloads each office's own saved values, which shows the
            ' Branch update did not overwrite the Main record.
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
            ' Clicked without Answering, so the update must show no message box; a modal box here
            ' would block the click.
            frm.btnupdate.PerformClick()
            ' After the update the old-number box shows the saved number, the new box is cleared,
            ' and row GST_ID=1 holds it.
            Assert.Equal("29ABCDE1234F1Z5", frm.txtoldgstno.Text)
            Assert.Equal("", frm.txtnewgstno.Text)
            Assert.Equal("29ABCDE1234F1Z5", Rows("SELECT GST_NO FROM TBL_GST WHERE GST_ID=1")(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub UpdateBillEditsAndAddsFloorLines()
        ' Bill 1 is 1000 sq ft at 10, so 10000 with 3000 advance; bill 2 supplies a second floor,
        ' FLOOR_ID 102, since MakeBill writes one floor per bill.
        MakeBill(1, New Date(2026, 1, 5), 1000, 10, 3000)
        MakeBill(2, New Date(2026, 1, 6), 500, 20, 0)
        Using frm As New FRM_UpdateInvoice("NEW", 0)
            frm.Show()
            frm.txtbillno.Text = "1"
            ' Searching by bill number fills consultant, client, address and amounts; pending is
            ' 10000 − 3000 = 7000.00.
            Find(Of Button)(frm, "btnsearch").PerformClick()
            Assert.Equal({"Consultant", "Client 1", "Street 1"}, {frm.ddlarchitectname.Text, frm.ddlclientname.Text, frm.txtaddress.Text})
            Assert.Equal({"10000", "3000", "7000.00"}, {frm.txtfinalamount.Text, frm.txtadvance.Text, frm.txtpendingamount.Text})

            ' Index 2 is the second floor after the list's first entry, which is why the stored
            ' lines end with FLOOR_ID 102.
            frm.ddlflorname.SelectedIndex = 2
            frm.txtworkinsqft.Text = "300"
            Assert.Empty(Answering(Sub() Find(Of Button)(frm, "btnadd").PerformClick()))
            ' Clicking the first line loads its floor and area, and the add button then updates
            ' that line instead of adding one.
            ClickRow(frm.DataGridView1, 0)
            Assert.Equal({"Floor 1", "1000"}, {frm.ddlflorname.Text, frm.txtworkinsqft.Text})
            frm.txtworkinsqft.Text = "1200"
            Assert.Equal({"Record Update Successfully"}, Answering(Sub() Find(Of Button)(frm, "btnadd").PerformClick()))
            ' 1200 + 300 = 1500 sq ft, 1500 × 10 = 15000 final, 15000 − 3000 = 12000 pending.
            Assert.Equal({"1500.00", "15000.00", "12000.00"}, {frm.txttotalsqft.Text, frm.txtfinalamount.Text, frm.txtpendingamount.Text})

            ' An empty tax box is refused before the payment row is logged.
            frm.txtsgstnum.Text = ""
            Assert.Equal({"Please Enter CGST And SGST"}, Answering(Sub() frm.btnsaveprint.PerformClick()))
            ' Only the Advance Deposit row MakeBill wrote is present, so the refused save logged
            ' nothing.
            Assert.Single(Rows("SELECT * FROM TBL_PAY_DETAIL WHERE BILL_NO=1"))
            frm.txtsgstnum.Text = "0"
            ' The confirmation is answered Yes, so the bill is saved and its report window opened.
            Assert.Equal({"Do You Want To Update Bill"}, Answering(Sub() frm.btnsaveprint.PerformClick()))
        End Using
        ' The report window outlives the form's Using block; closing it here keeps the Single
        ' lookups in later tests to their own window.
        Application.OpenForms.OfType(Of ShowReport)().Single().Close()
        ' Total and final follow the edits while ADVANCE keeps its 3000.
        Assert.Equal({1500D, 15000D, 3000D}, Rows("SELECT TOTAL_SQFT,FINAL_AMOUNT,ADVANCE FROM TBL_BILL_HEADER WHERE BILL_NO=1")(0).ItemArray.Select(Function(v) CDec(v)))
        ' The edited line keeps floor 101 with 1200 and the added one is floor 102 with 300.
        Assert.Equal({"101:1200", "102:300"}, Rows("SELECT FLOOR_ID,WORKINSQFT FROM TBL_BILL_DETAIL WHERE BILL_NO=1 ORDER BY FLOOR_ID").Cast(Of DataRow).Select(Function(r) r(0) & ":" & r(1)))
        ' Each save logs the advance standing and the balance left, as the create screen does.
        Dim pay = Rows("SELECT DEBIT,CREDIT,PAY_DESC FROM TBL_PAY_DETAIL WHERE BILL_NO=1 ORDER BY PAY_ID DESC")(0)
        ' Debit 3000 is the unchanged advance and credit 12000 is 15000 − 3000.
        Assert.Equal({"3000", "12000", "Advance Deposit"}, {CStr(pay(0)), CStr(pay(1)), pay(2)})
    End Sub

    <Fact>
    Public Sub UpdateBillKeepsTheAmountsUnderACommaDecimalCulture()
        ' A rate of 10.5 gives a final of 10500, so the rate's decimal part must survive the save.
        MakeBill(1, New Date(2026, 1, 5), 1000, 10.5D, 3000)
        ' de-DE uses a comma as decimal separator; saving the loaded bill unchanged must write
        ' back 1000, 10.5 and 10500, not values misread from the boxes' text.
        InCulture("de-DE",
            Sub()
                Using frm As New FRM_UpdateInvoice("NEW", 0)
                    frm.Show()
                    frm.txtbillno.Text = "1"
                    Find(Of Button)(frm, "btnsearch").PerformClick()
                    ' Every box, the update confirmation included, is answered Yes.
                    Answering(Sub() frm.btnsaveprint.PerformClick())
                End Using
            End Sub)
        Application.OpenForms.OfType(Of ShowReport)().Single().Close()
        Assert.Equal({1000D, 10.5D, 10500D}, Rows("SELECT TOTAL_SQFT,RATE,FINAL_AMOUNT FROM TBL_BILL_HEADER WHERE BILL_NO=1")(0).ItemArray.Select(Function(v) CDec(v)))
    End Sub

    <Fact>
    Public Sub UpdateBillEditsTheClickedLineAfterAnotherIsRemoved()
        ' Bill 1 gets a 100 sq ft line and the two inserts add 200 and 300 on the same floor, so
        ' the grid holds three lines.
        MakeBill(1, New Date(2026, 1, 5), 100, 10, 0)
        con.executequery("INSERT INTO TBL_BILL_DETAIL(BILL_NO,FLOOR_ID,WORKINSQFT,ISVALID) VALUES (1,101,200,'Y')")
        con.executequery("INSERT INTO TBL_BILL_DETAIL(BILL_NO,FLOOR_ID,WORKINSQFT,ISVALID) VALUES (1,101,300,'Y')")
        Using frm As New FRM_UpdateInvoice("NEW", 0)
            frm.Show()
            frm.txtbillno.Text = "1"
            Find(Of Button)(frm, "btnsearch").PerformClick()
            RightClickRow(frm.DataGridView1, 0)
            ' The context menu's click removes the right-clicked first line; Answering replies Yes
            ' to any confirmation it shows.
            Answering(Sub() Raise(frm.ContextMenuStrip1, "OnClick", EventArgs.Empty))
            ' After the removal the 300 line stands second, so this click must load the line now
            ' at that position, not the one that was there before.
            ClickRow(frm.DataGridView1, 1)
            Assert.Equal("300", frm.txtworkinsqft.Text)
            frm.txtworkinsqft.Text = "350"
            Answering(Sub() Find(Of Button)(frm, "btnadd").PerformClick())
            Answering(Sub() frm.btnsaveprint.PerformClick())
        End Using
        Application.OpenForms.OfType(Of ShowReport)().Single().Close()
        ' The valid lines in insert order are 200 and the edited 350: the 200 line was left
        ' untouched.
        Assert.Equal({200D, 350D}, Rows("SELECT WORKINSQFT FROM TBL_BILL_DETAIL WHERE BILL_NO=1 AND ISVALID='Y' ORDER BY ID").Select(Function(r) CDec(r(0))))
    End Sub

    <Fact>
    Public Sub BillPaymentStatementShowsTheBillsPayments()
        ' Bill 2 is 500 × 20 = 10000 with 1000 advance, so its Advance Deposit row is debit 1000,
        ' credit 9000; the insert adds a second payment for bill 2.
        MakeBill(1, New Date(2026, 1, 5), 1000, 10, 3000, consultant:="Rao")
        MakeBill(2, New Date(2026, 1, 6), 500, 20, 1000, consultant:="Iyer")
        con.executequery("INSERT INTO TBL_PAY_DETAIL (BILL_NO,ARCHITECT_ID,CLIENT_ID,PAY_DATE,DEBIT,CREDIT,TRANS_DATE,PAY_DESC,ISVALID) VALUES(2,2,2,'20-01-2026',4000,5000,'20-01-2026','Cheque','Y')")
        Using frm As New FRM_AccountStatement
            frm.Show()
            ' Index 2 picks the second consultant; the client and bill lists then hold only
            ' theirs, so index 1 is their client and bill 2.
            Pick(frm.ddlarchitectname, 2)
            Pick(frm.ddlclientname, 1)
            Pick(frm.ddlbillno, 1)
            Assert.Equal({"Iyer", "Client 2", "2"}, {frm.ddlarchitectname.Text, frm.ddlclientname.Text, frm.ddlbillno.Text})
            ' Print opens the statement in a ShowReport window, read below through the report's
            ' BILLPRINT table.
            frm.btnprint.PerformClick()
        End Using
        Using report = Application.OpenForms.OfType(Of ShowReport)().Single()
            Dim rows = CType(report.CrystalReportViewer1.ReportSource, RPT_BillStatement).Database.Tables("BILLPRINT").Data
            ' Only bill 2's two payments appear, in that order; bill 1's advance row is left out.
            Assert.Equal({"Advance Deposit 1000 9000", "Cheque 4000 5000"}, CType(rows, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("PAY_DESC") & " " & r("DEBIT") & " " & r("CREDIT")))
            ' Each row carries the consultant's name and the shop name of the default Main Office
            ' record.
            Assert.All(CType(rows, DataTable).Rows.Cast(Of DataRow), Sub(r) Assert.Equal({"Iyer", "Main Office"}, {r("ARCHITECT_NAME"), r("SHOP_NAME")}))
        End Using
    End Sub
End Class
