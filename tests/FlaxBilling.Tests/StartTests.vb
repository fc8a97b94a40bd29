''' <summary>The start (Sub Main) and home's menu, behind the trial check as a fresh machine reads it.</summary>
Public Class StartTests
    ''' <summary>Runs Sub Main; once home is shown, inspect gets it, then home is closed.</summary>
    Private Sub RunStart(ByVal inspect As Action(Of home))
        ' Startup.Main runs on this thread, so the check runs from the timer's Tick, every 100 ms,
        ' inside the message loop.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim h = Application.OpenForms.OfType(Of home)().FirstOrDefault()
                If h Is Nothing OrElse Not h.Visible Then Exit Sub
                ' The timer is stopped before inspect runs, so a Tick raised while inspect pumps
                ' messages cannot run the inspection a second time.
                timer.Stop()
                Try
                    inspect(h)
                Finally
                    ' Home is closed even if inspect throws, so the run can end and the failure
                    ' can surface.
                    h.Close()
                End Try
            End Sub
        timer.Start()
        Startup.Main()
    End Sub

    ''' <summary>A control of home's designer, by its name.</summary>
    Private Function Member(ByVal h As home, ByVal name As String) As Object
        ' The designer's controls are read as non-public instance properties of home, looked up by
        ' name.
        Return GetType(home).GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(h)
    End Function

    <Fact>
    Public Sub StartOpensHomeForTheUserWithTheMenuItemsOfTheirLevel()
        FreshDatabase()
        Dim con As New DBConectivity
        ' Removes Delete_Bill from every level's menu control, so the started user must see that
        ' item disabled.
        con.executequery("DELETE FROM TBL_MENU_CONTROL WHERE MENU_ID IN (SELECT MENU_ID FROM TBL_MENU_MASTER WHERE MENU_VALUE='Delete_Bill')")
        Dim welcome As String = Nothing
        Dim enabled As New Dictionary(Of String, Boolean)
        RunStart(Sub(h)
                     welcome = h.Label1.Text
                     For Each name In {"Print_Type", "Customer_Master", "Bill_Keeper", "GST_NO_", "Shop_Details", "Create_Bill", "Pay_Bill", "Edit_Bill", "Delete_Bill"}
                         enabled(name) = CType(Member(h, name), ToolStripItem).Enabled
                     Next
                 End Sub)
        Assert.Equal("Welcome :- ADMIN", welcome)
        Assert.False(enabled("Delete_Bill"))
        ' Every other listed item must remain enabled.
        Assert.True(enabled.Where(Function(e) e.Key <> "Delete_Bill").All(Function(e) e.Value))
    End Sub

    <Theory>
    <InlineData("Print_Type", "PrintTypeMaster")>
    <InlineData("Customer_Master", "frm_customer_master")>
    <InlineData("Bill_Keeper", "FRM_FLOOR_MASTER")>
    <InlineData("GST_NO_", "Vat")>
    <InlineData("Shop_Details", "ShopDetails")>
    <InlineData("Create_Bill", "FRM_GenerateInvoice")>
    <InlineData("ToolStripMenuItem3", "FRM_PayBill")>
    <InlineData("ConsuntaltBillToolStripMenuItem", "FRM_PayBill1")>
    <InlineData("SearchBillToolStripMenuItem", "DailyReport")>
    <InlineData("Daily_Report", "DailyReport")>
    <InlineData("Edit_Bill", "FRM_UpdateInvoice")>
    <InlineData("Delete_Bill", "FRM_DeleteInvoice")>
    <InlineData("Print_Bill", "BilllPrint")>
    <InlineData("Work_Report", "FRM_SqrFeetReport")>
    <InlineData("Name_Wise", "FRM_AccountStatement")>
    <InlineData("Monthly_Report", "FRM_DetailPendingReport")>
    <InlineData("Pending_Report", "FRM_PendingReport")>
    <InlineData("ContactNo_Report", "FRM_FLOOR_DETAILS")>
    <InlineData("GSTR1", "FRM_GSTR1Report")>
    <InlineData("GSTR2", "FRM_GSTR2Report")>
    <InlineData("BackUp_Restore", "BackupnRestore")>
    <InlineData("ToolStripMenuItem16", "BackupnRestore")>
    <InlineData("About", "Aboutus")>
    <InlineData("Register", "Register")>
    <InlineData("btnregistration", "Register")>
    Public Sub EachMenuItemOpensItsScreen(ByVal item As String, ByVal screen As String)
        FreshDatabase()
        Dim opened As New List(Of String)
        RunStart(Sub(h)
                     Dim control = Member(h, item)
                     ' Some entries, such as btnregistration, are buttons, and the rest are menu
                     ' items.
                     If TypeOf control Is Button Then CType(control, Button).PerformClick() Else CType(control, ToolStripItem).PerformClick()
                     ' Every form other than home is recorded and closed, so an item that opens no
                     ' screen, or more than one, fails the assertion.
                     For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(o) o IsNot h).ToList()
                         opened.Add(f.GetType().Name)
                         f.Close()
                     Next
                 End Sub)
        ' Several items share a screen, for example both Search Bill and Daily_Report open
        ' DailyReport.
        Assert.Equal({screen}, opened)
    End Sub
End Class
