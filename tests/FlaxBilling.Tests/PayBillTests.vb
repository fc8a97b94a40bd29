''' <summary>
''' Receive Bill > Client (FRM_PayBill), its Payment Details (FRM_PayBillDetails) and Receive Bill >
''' Consultant (FRM_PayBill1), driven as a user drives them.
''' </summary>
Public Class PayBillTests
    ''' <summary>Clicks a button that the designer declares Private.</summary>
    Private Shared Sub Click(ByVal frm As Form, ByVal button As String)
        ' The button is read through a non-public instance property of the form's type; an
        ' unmatched name gives Nothing and the click then throws, failing the test.
        CType(frm.GetType().GetProperty(button, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm), Button).PerformClick()
    End Sub

    Private Shared Function Scalar(ByVal sql As String) As Object
        ' First column of the first row; throws when the query returns no rows.
        Return New DBConectivity().fill(sql).Tables(0).Rows(0)(0)
    End Function

    <Fact>
    Public Sub ClientPaymentRaisesTheBillsAdvanceAndIsLogged()
        FreshDatabase()
        ' Bill 7 is 100 × 10 = 1000 with 400 advance, so 600 is due; MakeBill gives consultant and
        ' client the id 7.
        MakeBill(7, New Date(2026, 1, 5), 100, 10, 400)
        Using frm As New FRM_PayBill
            frm.Show()
            ' Index 1 is the only consultant after the list's first entry; picking the client then
            ' lists its bills.
            Pick(frm.ddlarchitectname, 1)
            Pick(frm.ddlclientname, 1)
            Assert.Equal(7, frm.DataGridView1.Rows(0).Cells("BILL_NO").Value)
            Assert.Equal("600", frm.txttotalpending.Text)
            frm.DataGridView1.Rows(0).Selected = True
            ' Raising CellClick on the selected row loads that bill's balance, 600, into the
            ' credit box.
            Raise(frm.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
            Assert.Equal("600", frm.txtCreditAmount.Text)
            ' Typed a key at a time: "250." to "250.00" leave the received amount as it is, so the
            ' balance shown is the one worked out from the clicked bill's balance.
            For Each typed In {"2", "25", "250", "250.", "250.0", "250.00"}
                frm.txtPayAmount.Text = typed
            Next
            ' 600 − 250 = 350.00.
            Assert.Equal("350.00", frm.txtCreditAmount.Text)
            Dim texts = Answering(Sub() Click(frm, "btnRecieveAmt"))
            Assert.Equal({"Payment Recieved Successfully"}, texts)
            ' The payment is added to the bill's ADVANCE: 400 + 250 = 650.
            Assert.Equal(650D, CDec(Scalar("SELECT ADVANCE FROM TBL_BILL_HEADER WHERE BILL_NO=7")))
            Dim logged = New DBConectivity().fill("SELECT DEBIT,CREDIT,CLIENT_ID FROM TBL_PAY_DETAIL WHERE BILL_NO=7 AND PAY_DESC<>'Advance Deposit'").Tables(0).Rows(0)
            ' The payment row logs 250 paid as debit and 350 left as credit, against client 7.
            Assert.Equal({250D, 350D, 7D}, {CDec(logged(0)), CDec(logged(1)), CDec(logged(2))})
            ' More than the 350 left is refused and nothing is written.
            frm.DataGridView1.Rows(0).Selected = True
            ' Clicking again reloads the balance, now 350.
            Raise(frm.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
            frm.txtPayAmount.Text = "400"
            Assert.Equal({"Please Enter Valid Pay Amount"}, Answering(Sub() Click(frm, "btnRecieveAmt")))
            Assert.Equal(650D, CDec(Scalar("SELECT ADVANCE FROM TBL_BILL_HEADER WHERE BILL_NO=7")))
            ' The count of 2 is the advance row plus the one payment.
            Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM TBL_PAY_DETAIL")))
        End Using
    End Sub

    <Fact>
    Public Sub PaymentDetailsPrintsAReceiptAndDeletingTakesThePaymentOffTheAdvance()
        FreshDatabase()
        MakeBill(7, New Date(2026, 1, 5), 100, 10, 400)
        Using frm As New FRM_PayBill
            frm.Show()
            ' The details form opens on its own rather than under a Using, so it is found in
            ' OpenForms and closed in Finally.
            Click(frm, "btnpaymentdetails")
            Dim details = Application.OpenForms.OfType(Of FRM_PayBillDetails)().Single()
            Try
                Pick(details.ddlarchitectname, 1)
                Pick(details.ddlclientname, 1)
                Pick(details.ddlbillno, 1)
                ' The bill's first payment row is MakeBill's 400 advance.
                Assert.Equal(400D, CDec(details.DataGridView1.Rows(0).Cells("DEBIT").Value))
                RightClickRow(details.DataGridView1, 0)
                ' Print on the right-clicked row opens a receipt report.
                details.PrintThisToolStripMenuItem.PerformClick()
                Using shown = Application.OpenForms.OfType(Of ShowReport)().Single()
                    Dim receipt As DataTable = CType(shown.CrystalReportViewer1.ReportSource, RptReceipt).Database.Tables("RECEIPT").Data
                    ' The receipt holds the debit 400, its words from the same AmountInWord, and
                    ' the consultant's name.
                    Assert.Equal({"400", AmountInWord(400), "Consultant"}, {CDec(receipt.Rows(0)("DEBIT")).ToString(), receipt.Rows(0)("AMTINWORD"), receipt.Rows(0)("ARCHITECT_NAME")})
                End Using
                ' Delete acts on the same right-clicked advance row and is confirmed Yes.
                Dim texts = Answering(Sub() details.DeleteRowToolStripMenuItem.PerformClick())
                Assert.Equal({"Confirm To Delete Data", "Record Delete Succesfully"}, texts)
                ' Deleting takes the 400 off ADVANCE, 400 − 400 = 0, and marks the row ISVALID N.
                Assert.Equal(0D, CDec(Scalar("SELECT ADVANCE FROM TBL_BILL_HEADER WHERE BILL_NO=7")))
                Assert.Equal("N", Scalar("SELECT ISVALID FROM TBL_PAY_DETAIL WHERE BILL_NO=7"))
            Finally
                details.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ClientPaymentAndItsDeletionKeepTheCentsUnderACommaDecimalCulture()
        FreshDatabase()
        MakeBill(7, New Date(2026, 1, 5), 100, 10, 400)
        ' Under de-DE the comma is the decimal separator, so "250,5" is read as 250.5.
        InCulture("de-DE",
            Sub()
                Using frm As New FRM_PayBill
                    frm.Show()
                    Pick(frm.ddlarchitectname, 1)
                    Pick(frm.ddlclientname, 1)
                    ClickRow(frm.DataGridView1, 0)
                    frm.txtPayAmount.Text = "250,5"
                    Assert.Equal({"Payment Recieved Successfully"}, Answering(Sub() Click(frm, "btnRecieveAmt")))
                    ' 400 + 250.5 = 650.5.
                    Assert.Equal(650.5D, CDec(Scalar("SELECT ADVANCE FROM TBL_BILL_HEADER WHERE BILL_NO=7")))
                End Using
                Using details As New FRM_PayBillDetails
                    details.Show()
                    Pick(details.ddlarchitectname, 1)
                    Pick(details.ddlclientname, 1)
                    Pick(details.ddlbillno, 1)
                    ' Row 1 is the new 250.5 payment, after the advance row.
                    RightClickRow(details.DataGridView1, 1)
                    Answering(Sub() details.DeleteRowToolStripMenuItem.PerformClick())
                End Using
            End Sub)
        ' Deleting it takes the same 250.5 back off, leaving 400, so the cents survive both the
        ' payment and its deletion.
        Assert.Equal(400D, CDec(Scalar("SELECT ADVANCE FROM TBL_BILL_HEADER WHERE BILL_NO=7")))
    End Sub

    <Fact>
    Public Sub DeletingTwoPaymentsInARowTakesOutEachRowOnce()
        FreshDatabase()
        ' Bill 7 is 2000 × 10 = 20000 with a 5000 advance row.
        MakeBill(7, New Date(2026, 1, 5), 2000, 10, 5000)
        Dim con As New DBConectivity
        For Each paid In {8000, 10600}
            con.executequery("INSERT INTO TBL_PAY_DETAIL (BILL_NO,ARCHITECT_ID,CLIENT_ID,PAY_DATE,DEBIT,CREDIT,TRANS_DATE,PAY_DESC,ISVALID) VALUES(7,7,7,'06-01-2026'," & paid & ",0,'06-01-2026','Payment','Y')")
        Next
        ' ADVANCE is set to match the logged rows: 5000 + 8000 + 10600 = 23600.
        con.executequery("UPDATE TBL_BILL_HEADER SET ADVANCE=23600 WHERE BILL_NO=7")
        Using details As New FRM_PayBillDetails
            details.Show()
            Pick(details.ddlarchitectname, 1)
            Pick(details.ddlclientname, 1)
            Pick(details.ddlbillno, 1)
            ' Reads the DEBIT of each data row in grid order, skipping the blank new row.
            Dim debits = Function() details.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CDec(r.Cells("DEBIT").Value)).ToList()
            ' The 8000 row, then the row that stands second after it has gone.
            For Each expected In {({5000D, 10600D}, 15600D), ({5000D}, 5000D)}
                ' Row 1 both times: 23600 − 8000 = 15600, then 15600 − 10600 = 5000.
                RightClickRow(details.DataGridView1, 1)
                Answering(Sub() details.DeleteRowToolStripMenuItem.PerformClick())
                ' Each pass checks that only one row went and the advance dropped by exactly its
                ' debit.
                Assert.Equal(expected.Item1, debits())
                Assert.Equal(expected.Item2, CDec(Scalar("SELECT ADVANCE FROM TBL_BILL_HEADER WHERE BILL_NO=7")))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ConsultantPaymentIsLoggedAndTheTotalsAndStatementFollow()
        FreshDatabase()
        MakeBill(7, New Date(2026, 1, 5), 100, 10, 400)
        Using frm As New FRM_PayBill1
            frm.Show()
            Pick(frm.ddlarchitectname, 1)
            ' The consultant's totals: 1000 billed, 400.00 paid, 600 still due.
            Assert.Equal({"1000", "400.00", "600"}, {frm.totalpending.Text, frm.totalpaid.Text, frm.txttotalpending.Text})
            frm.txtPayAmount.Text = "100"
            Assert.Equal({"Payment Recieved Successfully"}, Answering(Sub() Click(frm, "btnRecieveAmt")))
            ' A 100 payment moves them to 500.00 paid and 500 due, the billed total unchanged.
            Assert.Equal({"1000", "500.00", "500"}, {frm.totalpending.Text, frm.totalpaid.Text, frm.txttotalpending.Text})
            ' On this form the details button opens a statement report rather than a details form.
            Click(frm, "btnpaymentdetails")
            Using shown = Application.OpenForms.OfType(Of ShowReport)().Single()
                Dim statement As DataTable = CType(shown.CrystalReportViewer1.ReportSource, RPT_BillStatement1).Database.Tables("BILLPRINT").Data
                ' The statement lists the 400 advance and then the 100 payment.
                Assert.Equal({400D, 100D}, statement.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("DEBIT"))))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ConsultantPaymentIsNotPutOnTheLastConsultantsBillAndNeedsAnAmount()
        FreshDatabase()
        MakeBill(7, New Date(2026, 1, 5), 100, 10, 400, consultant:="Rao")
        Dim con As New DBConectivity
        ' A second consultant, id 8, with no bills.
        con.executequery("INSERT INTO TBL_ARCHITECT_MASTER(ARCHITECT_ID,ARCHITECT_NAME,ARCHITECT_ADDRESS,ARCHITECT_CONTACT,ARCHITECT_EMAILID,ISVALID) VALUES (8,'Iyer','Road 8','557','i@example.org','Y')")
        Using frm As New FRM_PayBill1
            frm.Show()
            Pick(frm.ddlarchitectname, 1)
            ' Picking the first consultant then the second must leave nothing of the first's bill
            ' behind: all totals read zero.
            Pick(frm.ddlarchitectname, 2)
            Assert.Equal({"0", "0.00", "0"}, {frm.totalpending.Text, frm.totalpaid.Text, frm.txttotalpending.Text})
            frm.txtPayAmount.Text = "100"
            Assert.Equal({"Payment Recieved Successfully"}, Answering(Sub() Click(frm, "btnRecieveAmt")))
            ' The payment is logged for consultant 8 with BILL_NO 0, so the first consultant's
            ' bill 7 is not credited.
            Assert.Equal({"0 100"}, Rows("SELECT BILL_NO,DEBIT FROM TBL_PAY_DETAIL WHERE ARCHITECT_ID=8").Select(Function(r) r("BILL_NO") & " " & r("DEBIT")))
            ' The test relies on the successful payment clearing the amount box, so a second click
            ' is refused.
            Assert.Equal({"Please Enter Amount To Pay"}, Answering(Sub() Click(frm, "btnRecieveAmt")))
            ' Consultant 8 still has only the one payment row.
            Assert.Single(Rows("SELECT PAY_ID FROM TBL_PAY_DETAIL WHERE ARCHITECT_ID=8"))
        End Using
    End Sub
End Class
