' Turns off parallel test runs for the whole assembly, because the tests share one database file,
' the open-forms list and the thread's culture. The two tests here check two things. ResizeControl
' records control bounds against the form's size and later scales them when the form changes size.
' ShowReport picks a report from the name it is given and binds the first table of the data set to
' that report.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ResizeControlTests
    <Fact>
    Public Sub ScalesControlsWhenTheFormGrows()
        Using frm As New Form With {.Size = New Size(400, 300)}
            Dim box As New GroupBox With {.Bounds = New Rectangle(40, 30, 200, 100)}
            Dim inner As New Button With {.Bounds = New Rectangle(10, 20, 50, 30)}
            box.Controls.Add(inner)
            frm.Controls.Add(box)
            Dim rs As New ResizeControl
            rs.FindAllControls(frm)
            ' Doubling both sides of the form doubles every recorded location and size. The group
            ' box goes from (40,30,200,100) to (80,60,400,200), and the nested button is scaled as
            ' well.
            frm.Size = New Size(800, 600)
            rs.ResizeAllControls(frm)
            Assert.Equal(New Rectangle(80, 60, 400, 200), box.Bounds)
            Assert.Equal(New Rectangle(20, 40, 100, 60), inner.Bounds)
        End Using
    End Sub
End Class

Public Class ShowReportTests
    <Fact>
    Public Sub BindsTheRowsToTheReportItsNameSelects()
        Dim ds As New DataSet
        ds.Tables.Add("ROWS").Columns.Add("BILL_NO")
        ds.Tables(0).Rows.Add("7")
        Using frm As New ShowReport(ds, "ShowStatement")
            Dim report = Assert.IsType(Of RPT_BillStatement1)(frm.CrystalReportViewer1.ReportSource)
            ' The data set's first table must be the very object behind the report's BILLPRINT
            ' table, not a copy.
            Assert.Same(ds.Tables(0), report.Database.Tables("BILLPRINT").Data)
        End Using
    End Sub
End Class
