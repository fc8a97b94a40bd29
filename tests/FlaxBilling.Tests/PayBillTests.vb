''' <summary>
''' Receive Bill > Client (FRM_PayBill), its Payment Details (FRM_PayBillDetails) and Receive Bill >
''' Consultant (FRM_PayBill1), driven as a user drives them.
''' </summary>
Public Class PayBillTests
    ''' <summary>Raises an event of a control the way a user's action does (OnCellClick, ...).</summary>
    Private Shared Sub Raise(ByVal control As Control, ByVal onEvent As String, ByVal e As EventArgs)
        control.GetType().GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub

    Private Shared Function Pick(ByVal box As ComboBox, ByVal index As Integer) As ComboBox
        box.SelectedIndex = index
        Raise(box, "OnSelectionChangeCommitted", EventArgs.Empty)
        Return box
    End Function

    ''' <summary>Clicks a button that the designer declares Private.</summary>
    Private Shared Sub Click(ByVal frm As Form, ByVal button As String)
        CType(frm.GetType().GetProperty(button, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm), Button).PerformClick()
    End Sub

    Private Shared Function Scalar(ByVal sql As String) As Object
        Return New DBConectivity().fill(sql).Tables(0).Rows(0)(0)
    End Function

    <Fact>
    Public Sub ClientPaymentRaisesTheBillsAdvanceAndIsLogged()
        FreshDatabase()
        MakeBill(7, New Date(2026, 1, 5), 100, 10, 400)
        Using frm As New FRM_PayBill
            frm.Show()
            Pick(frm.ddlarchitectname, 1)
            Pick(frm.ddlclientname, 1)
            Assert.Equal(7, frm.DataGridView1.Rows(0).Cells("BILL_NO").Value)
            Assert.Equal("600", frm.txttotalpending.Text)
            frm.DataGridView1.Rows(0).Selected = True
            Raise(frm.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
            Assert.Equal("600", frm.txtCreditAmount.Text)
            For Each typed In {"2", "25", "250", "250.", "250.0", "250.00"}
                frm.txtPayAmount.Text = typed
            Next
            Assert.Equal("350.00", frm.txtCreditAmount.Text)
            Dim texts = Answering(Sub() Click(frm, "btnRecieveAmt"))
            Assert.Equal({"Payment Recieved Successfully"}, texts)
            Assert.Equal(650D, CDec(Scalar("SELECT ADVANCE FROM TBL_BILL_HEADER WHERE BILL_NO=7")))
            Dim logged = New DBConectivity().fill("SELECT DEBIT,CREDIT,CLIENT_ID FROM TBL_PAY_DETAIL WHERE BILL_NO=7 AND PAY_DESC<>'Advance Deposit'").Tables(0).Rows(0)
            Assert.Equal({250D, 350D, 7D}, {CDec(logged(0)), CDec(logged(1)), CDec(logged(2))})
            ' More than the 350 left is refused and nothing is written.
            frm.DataGridView1.Rows(0).Selected = True
            Raise(frm.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
            frm.txtPayAmount.Text = "400"
            Assert.Equal({"Please Enter Valid Pay Amount"}, Answering(Sub() Click(frm, "btnRecieveAmt")))
            Assert.Equal(650D, CDec(Scalar("SELECT ADVANCE FROM TBL_BILL_HEADER WHERE BILL_NO=7")))
            Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM TBL_PAY_DETAIL")))
        End Using
    End Sub
End Class
