' Checks each Reports-menu screen against bills that MakeBill writes straight to a fresh database.
' Each test recreates the database first, so bill numbers and ids start from a known state.
' MakeBill uses the bill number as the consultant and client id, and 100 more as the floor id.
' Some screens hold the report in their own viewer. Others open a ShowReport, and ShownReport
' takes that report and closes every viewer, so no form is left over for the next test. Bills
' reads the bill numbers in row order, so each assertion checks both which bills are present and
' their order.
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The report screens of the Reports menu, on bills written with FRM_GenerateInvoice's SQL. MakeBill
''' gives each bill its own consultant, client and floor, numbered as the bill.
''' </summary>
Public Class ReportScreensTests
    ''' <summary>The report that the last opened ShowReport holds; every ShowReport is closed.</summary>
    Private Function ShownReport() As ReportDocument
        Dim viewers = Application.OpenForms.OfType(Of ShowReport)().ToList()
        ' The ReportSource is read before any viewer is closed, because a closed modeless form is
        ' disposed.
        Dim report = viewers.Last().CrystalReportViewer1.ReportSource
        viewers.ForEach(Sub(f) f.Close())
        Return report
    End Function

    Private Function Bills(ByVal report As ReportDocument, ByVal table As String) As Integer()
        ' Each BILL_NO value is converted to an integer, so a row without a number makes the test
        ' fail here.
        Return report.Database.Tables(table).Data.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("BILL_NO"))).ToArray()
    End Function

    <Fact>
    Public Sub PendingReportListsUnpaidBillsAndFindsOneConsultants()
        FreshDatabase()
        MakeBill(1, #1/5/2026#, 100, 10, 400, consultant:="Asha")
        MakeBill(2, #1/6/2026#, 100, 10, 1000, consultant:="Bala")
        MakeBill(3, #1/7/2026#, 50, 10, 100, consultant:="Chitra")
        Using f As New FRM_PendingReport
            f.Show()
            Dim report = Assert.IsType(Of rptPendingAmount)(f.CrystalReportViewer1.ReportSource)
            ' Bill 2's advance of 1000 equals 100×10, so it is fully paid. Only bills 1 and 3
            ' remain pending.
            Assert.Equal({1, 3}, Bills(report, "BILL_HEADER"))
            ' Bill 1 is 100 sqft × 10 = 1000, less an advance of 400, which leaves 600 pending.
            Assert.Equal(600.0, CDbl(report.Database.Tables("BILL_HEADER").Data.Rows(0)("PENDING_AMOUNT")))
            Assert.Equal(2, report.Database.Tables("SHOP_DETAILS").Data.Rows.Count)
            ' Find with no consultant chosen must show exactly one message and build no new
            ' report.
            Assert.Equal({"Please select Consultant Enginere"}, Answering(Sub() f.btnfindbill.PerformClick()))
            ' The value 3 is Chitra's consultant id, because MakeBill numbers ids after bills.
            f.ddlarchitectname.SelectedValue = 3
            f.btnfindbill.PerformClick()
            report = f.CrystalReportViewer1.ReportSource
            Assert.Equal({3}, Bills(report, "BILL_HEADER"))
            Assert.Equal("Chitra", report.Database.Tables("BILL_HEADER").Data.Rows(0)("ARCHITECT_NAME"))
        End Using
    End Sub

    <Fact>
    Public Sub DetailPendingReportGivesPendingBillsAndTheirFloorLines()
        FreshDatabase()
        MakeBill(1, #1/5/2026#, 120, 10, 400)
        ' Bill 2 is paid in full, so only bill 1 and its single 120 sqft floor line should reach
        ' the report.
        MakeBill(2, #1/6/2026#, 100, 10, 1000)
        Using f As New FRM_DetailPendingReport
            f.Show()
            ' Print opens a ShowReport. The report is read after this screen has been disposed by
            ' the end of Using.
            f.btnprint.PerformClick()
        End Using
        Dim report = Assert.IsType(Of RptPendingAmountDetail)(ShownReport())
        Assert.Equal({1}, Bills(report, "BILLPRINT"))
        Dim line = Assert.Single(report.Database.Tables("BILL_DETAILS").Data.Rows.Cast(Of DataRow))
        Assert.Equal({"1", "Floor 1", "120"}, {line("BILL_NO").ToString(), line("FLOOR_NAME").ToString(), line("WORKINSQFT").ToString()})
    End Sub

    <Fact>
    Public Sub WorkReportTakesTheFloorLinesOfBillsFromFirstToLastDayIncluded()
        FreshDatabase()
        MakeBill(1, #1/4/2026#, 100, 10, 0)
        MakeBill(2, #1/5/2026#, 110, 10, 0)
        MakeBill(3, #1/10/2026#, 120, 10, 0)
        MakeBill(4, #1/11/2026#, 130, 10, 0)
        Using f As New FRM_SqrFeetReport
            f.Show()
            ' The pickers hold the time of day as well; the range is whole days.
            f.DateTimePicker1.Value = #1/5/2026 3:30:00 PM#
            f.DateTimePicker2.Value = #1/10/2026 9:00:00 AM#
            f.btnprint.PerformClick()
        End Using
        Dim report = Assert.IsType(Of rptsizewise)(ShownReport())
        Assert.Equal({2, 3}, Bills(report, "BILLPRINT"))
        ' Rows follow bill order, so the second row is bill 3's floor line.
        Assert.Equal("Floor 3", report.Database.Tables("BILLPRINT").Data.Rows(1)("FLOOR_NAME"))
    End Sub

    <Fact>
    Public Sub WorkingDetailsShowsTheChosenBillsFloorLines()
        FreshDatabase()
        MakeBill(1, #1/5/2026#, 100, 10, 0)
        MakeBill(2, #1/6/2026#, 200, 10, 0)
        Using f As New FRM_FLOOR_DETAILS
            f.Show()
            ' Print with nothing chosen is refused before any report opens.
            Assert.Equal({"Please select Consultant Enginere"}, Answering(Sub() f.btnprint.PerformClick()))
            ' Pick raises SelectionChangeCommitted, which setting SelectedIndex alone does not, so
            ' the screen reacts as it does to a user's choice.
            Pick(f.ddlarchitectname, 2)
            Pick(f.ddlclientname, 1)
            ' With a consultant and a client chosen but no bill number, a second and different
            ' refusal is shown.
            Assert.Equal({"Please Select Bill No"}, Answering(Sub() f.btnprint.PerformClick()))
            Pick(f.ddlbillno, 1)
            f.btnprint.PerformClick()
        End Using
        Dim report = Assert.IsType(Of RPT_FLOOR_DETAILS)(ShownReport())
        Assert.Equal({2}, Bills(report, "BILLPRINT"))
        Assert.Equal("Floor 2", report.Database.Tables("BILLPRINT").Data.Rows(0)("FLOOR_NAME"))
    End Sub

    <Theory>
    <InlineData(GetType(FRM_GSTR1Report), GetType(rptGSTBill))>
    <InlineData(GetType(FRM_GSTR2Report), GetType(rptGSTR2))>
    Public Sub GstReportsTakeTheTaxedBillsOfTheRange(ByVal screen As Type, ByVal reportType As Type)
        FreshDatabase()
        MakeBill(1, #1/5/2026#, 100, 10, 0, cgst:=9, sgst:=9)
        MakeBill(2, #1/6/2026#, 100, 10, 0)
        MakeBill(3, #1/7/2026#, 100, 10, 0, cgst:=9, sgst:=9)
        MakeBill(4, #1/8/2026#, 100, 10, 0, cgst:=9, sgst:=9)
        ' Both screen types are held as FRM_GSTR1Report, so each instance must convert to that
        ' type for its pickers and button to be reached.
        Using f As FRM_GSTR1Report = Activator.CreateInstance(screen)
            f.Show()
            f.DateTimePicker1.Value = #1/5/2026#
            f.DateTimePicker2.Value = #1/7/2026#
            f.btnprint.PerformClick()
        End Using
        Dim report = ShownReport()
        Assert.IsType(reportType, report)
        ' Bill 2 carries no tax and bill 4 lies after the range, so only bills 1 and 3 qualify.
        Assert.Equal({1, 3}, Bills(report, "INVOICEPRINT"))
        Dim row = report.Database.Tables("INVOICEPRINT").Data.Rows(0)
        ' 100 × 10 = 1000, and 9% of 1000 = 90. Adding 90 CGST and 90 SGST gives a final amount of
        ' 1180.
        Assert.Equal({1000.0, 90.0, 1180.0}, {CDbl(row("AMOUNT")), CDbl(row("CGSTAMOUNT")), CDbl(row("FINAL_AMOUNT"))})
    End Sub
End Class
