''' <summary>
''' Drives three bill screens against a fresh database filled by MakeBill. Search shows one chosen
''' day's bills, whatever the picker's time of day. Re-print picks the taxed layout for a bill with
''' CGST and SGST and the plain layout for a bill without them. Delete loads a bill by number, asks
''' for confirmation, voids the bill with its lines and payments, and then resets to the next bill
''' number. After a delete, ValidRows, InUpdateBill and InReceiveBill check the database and two
''' other screens, so a voided bill must appear nowhere.
''' </summary>
Public Class SearchBillTests
    <Fact>
    Public Sub ShowsTheBillsOfTheChosenDayOnly()
        FreshDatabase()
        MakeBill(1, New Date(2026, 1, 5), 100, 10, 0)
        MakeBill(2, New Date(2026, 1, 6), 100, 10, 0)
        Using frm As New DailyReport
            frm.Show()
            ' The picker is set to mid-afternoon, yet only bill 1, on that day, may be listed.
            frm.DateTimePicker1.Value = New Date(2026, 1, 5, 15, 30, 0)
            ' AcceptButton is the screen's Search, the button that Enter presses.
            frm.AcceptButton.PerformClick()
            Dim report = Assert.IsType(Of rptPendingAmount)(frm.CrystalReportViewer1.ReportSource)
            Dim rows = report.Database.Tables("BILL_HEADER").Data.Rows
            Assert.Equal(1, CInt(Assert.Single(rows.Cast(Of DataRow)())("BILL_NO")))
        End Using
    End Sub
End Class

Public Class RePrintBillTests
    <Fact>
    Public Sub TakesTheVatLayoutForABillWithTaxAndThePlainOneWithout()
        FreshDatabase()
        MakeBill(1, Date.Today, 100, 10, 0, cgst:=9, sgst:=9)
        MakeBill(2, Date.Today, 100, 10, 0)
        Using frm As New BilllPrint
            frm.Show()
            frm.txtbillno.Text = "1"
            frm.AcceptButton.PerformClick()
            Assert.IsType(Of VATsmall)(frm.CrystalReportViewer1.ReportSource)
            frm.txtbillno.Text = "2"
            frm.AcceptButton.PerformClick()
            Assert.IsType(Of small)(frm.CrystalReportViewer1.ReportSource)
        End Using
    End Sub
End Class

Public Class DeleteBillTests
    <Fact>
    Public Sub VoidsTheBillItsLinesAndPaymentsSoItLoadsNowhere()
        FreshDatabase()
        ' 1000 sqft × 12.5 = 12500, and 9% of that is 1125 for each tax. The final amount is 12500
        ' + 1125 + 1125 = 14750, and after the 5000 advance 9750 is pending.
        Dim id = MakeBill(7, New Date(2026, 1, 5), 1000, 12.5D, 5000, cgst:=9, sgst:=9)
        ' And, unlike AndAlso, runs both screen checks even if the first one fails.
        Assert.True(InUpdateBill(7) And InReceiveBill(id, 7))
        Using frm As New FRM_DeleteInvoice("NEW", 0)
            frm.Show()
            ' A new delete screen proposes one more than the highest bill number, which here is 7
            ' + 1.
            Assert.Equal("8", frm.txtbillno.Text)
            frm.txtbillno.Text = "7"
            frm.btnshow.PerformClick()
            Assert.Equal("Consultant", frm.txtarchitectname.Text)
            Assert.Equal("Client 7", frm.txtclientname.Text)
            Assert.Equal("Street 7", frm.txtaddress.Text)
            Assert.Equal(New Date(2026, 1, 5), frm.DateTimePicker1.Value.Date)
            Assert.Equal("Floor 7", frm.DataGridView1.Rows(0).Cells("FLOOR_NAME").Value)
            ' Format uses the current culture, so the expected text matches the form's on any
            ' machine.
            Assert.Equal(Format(1125D, "0.00"), frm.txtcgstamount.Text)
            Assert.Equal(Format(14750D, "0.00"), frm.txtfinalamount.Text)
            Assert.Equal(Format(9750D, "0.00"), frm.txtpendingamount.Text)

            Dim texts = Answering(Sub() frm.btnDeleteInvoice.PerformClick(), DialogResult.Yes)
            ' Yes confirms the delete, and a success message follows, in that order.
            Assert.Equal({"Do You Want To Delete Bill", "Invoice Delete Succesfully !"}, texts)
            Assert.Equal("", frm.txtclientname.Text)
            ' After the delete the fields are cleared and the proposed number is 8 again.
            Assert.Equal("8", frm.txtbillno.Text)

            frm.txtbillno.Text = "7"
            frm.btnshow.PerformClick()
            ' Showing the voided bill loads nothing into the fields.
            Assert.Equal("", frm.txtclientname.Text)
        End Using
        For Each table In {"TBL_BILL_HEADER", "TBL_BILL_DETAIL", "TBL_PAY_DETAIL"}
            Assert.Equal(0, ValidRows(table, 7))
        Next
        ' Or also runs both screen checks, so neither screen may still list bill 7.
        Assert.False(InUpdateBill(7) Or InReceiveBill(id, 7))
    End Sub

    <Fact>
    Public Sub DeletesNothingOnNoOrWithNoValidBillShown()
        FreshDatabase()
        MakeBill(7, Date.Today, 100, 10, 0)
        Using frm As New FRM_DeleteInvoice("NEW", 0)
            frm.Show()
            frm.txtbillno.Text = "7"
            frm.btnshow.PerformClick()
            ' Answering No must delete nothing and leave the bill on screen.
            Assert.Equal({"Do You Want To Delete Bill"}, Answering(Sub() frm.btnDeleteInvoice.PerformClick(), DialogResult.No))
            Assert.Equal("Client 7", frm.txtclientname.Text)

            frm.txtbillno.Text = "99"
            frm.btnshow.PerformClick()
            ' An unknown bill number clears the fields and the floor grid.
            Assert.Equal("", frm.txtclientname.Text)
            Assert.Equal(0, frm.DataGridView1.Rows.Count)
            ' With no bill shown, Delete refuses before asking for confirmation.
            Assert.Equal({"Please Show The Bill To Delete"}, Answering(Sub() frm.btnDeleteInvoice.PerformClick()))
        End Using
        Assert.Equal(1, ValidRows("TBL_BILL_HEADER", 7))
    End Sub

    Private Function ValidRows(ByVal table As String, ByVal billNo As Integer) As Integer
        ' Counts only rows marked ISVALID='Y', so the count is zero whether a void removes the
        ' rows or marks them invalid.
        Return CInt((New DBConectivity).fill("SELECT COUNT(*) AS N FROM " & table & " WHERE BILL_NO=" & billNo & " AND ISVALID='Y'").Tables(0).Rows(0)("N"))
    End Function

    ''' <summary>Update Bill: the bill number and Search (Enter) load the bill's address.</summary>
    Private Function InUpdateBill(ByVal billNo As Integer) As Boolean
        Using frm As New FRM_UpdateInvoice("NEW", 0)
            frm.Show()
            ' The integer is converted to text implicitly.
            frm.txtbillno.Text = billNo
            frm.AcceptButton.PerformClick()
            ' MakeBill writes "Street n" into the client's SUBJECT column, and the screen shows it
            ' as the address.
            Return frm.txtaddress.Text = "Street " & billNo
        End Using
    End Function

    ''' <summary>Receive Bill > Client: pick the consultant and the client; the grid lists their open bills.</summary>
    Private Function InReceiveBill(ByVal id As Integer, ByVal billNo As Integer) As Boolean
        Using frm As New FRM_PayBill
            frm.Show()
            frm.ddlarchitectname.SelectedValue = id
            ' Setting SelectedValue does not raise SelectionChangeCommitted, so it is raised
            ' through reflection to load that consultant's clients.
            GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.ddlarchitectname, {EventArgs.Empty})
            frm.ddlclientname.SelectedValue = id
            ' The grid's new-row placeholder is skipped, because it holds no bill number.
            Return frm.DataGridView1.Rows.Cast(Of DataGridViewRow)().Any(Function(r) Not r.IsNewRow AndAlso CInt(r.Cells("BILL_NO").Value) = billNo)
        End Using
    End Function
End Class
