''' <summary>
''' What the tests share: a fresh database for each test, and answers to the message boxes that a
''' form shows while a test drives it.
''' </summary>
Public Module Helpers
    ''' <summary>Removes the database, so the stand-in makes it again from FlaxBill.sql.</summary>
    Public Sub FreshDatabase()
        IO.File.Delete(IO.Path.Combine(Application.StartupPath, "FlaxBill.accdb"))
    End Sub

    ''' <summary>
    ''' Runs action; each message box it shows is answered with reply (or with its only button),
    ''' and the texts of the boxes are returned in the order they were shown.
    ''' </summary>
    Public Function Answering(ByVal action As Action, Optional ByVal reply As DialogResult = DialogResult.Yes) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If box.GetType().Name <> "MessageBoxForm" OrElse Not box.Visible Then Continue For
                    texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                    Dim buttons = box.Controls.OfType(Of Button)().Where(Function(b) b.Visible).ToList()
                    Dim answer = buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = reply.ToString())
                    If answer Is Nothing Then answer = buttons.First()
                    answer.PerformClick()
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return texts
    End Function
    ''' <summary>Picks item index of the list and raises SelectionChangeCommitted, as a user's pick does.</summary>
    Public Sub Pick(ByVal list As ComboBox, ByVal index As Integer)
        list.SelectedIndex = index
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, {EventArgs.Empty})
    End Sub

    ''' <summary>Selects the grid row and raises CellClick, as a left click on it does.</summary>
    Public Sub ClickRow(ByVal grid As DataGridView, ByVal index As Integer)
        grid.ClearSelection()
        grid.Rows(index).Selected = True
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(1, index)})
    End Sub

    ''' <summary>Raises an event of a control the way a user's action does (OnCellClick, OnClick, ...).</summary>
    Public Sub Raise(ByVal control As Control, ByVal onEvent As String, ByVal e As EventArgs)
        control.GetType().GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>Raises CellMouseUp with the right button on the row, as a right click on it does.</summary>
    Public Sub RightClickRow(ByVal grid As DataGridView, ByVal index As Integer)
        Raise(grid, "OnCellMouseUp", New DataGridViewCellMouseEventArgs(1, index, 5, 5, New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0)))
    End Sub

    ''' <summary>Runs action with the thread's culture set to name, as on a machine set to it.</summary>
    Public Sub InCulture(ByVal name As String, ByVal action As Action)
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(name)
        Try
            action()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    ''' <summary>The rows that sql reads from the database.</summary>
    Public Function Rows(ByVal sql As String) As List(Of DataRow)
        Return CType(New DBConectivity().fill(sql), DataSet).Tables(0).Rows.Cast(Of DataRow).ToList()
    End Function

    ''' <summary>
    ''' Writes a consultant, a client of theirs, a floor and one bill of a single floor line, with the
    ''' SQL that FRM_GenerateInvoice sends; taxes are percentages. Returns the consultant's id.
    ''' </summary>
    Public Function MakeBill(ByVal billNo As Integer, ByVal billDate As Date, ByVal sqft As Decimal, ByVal rate As Decimal, ByVal advance As Decimal, Optional ByVal cgst As Decimal = 0, Optional ByVal sgst As Decimal = 0, Optional ByVal consultant As String = "Consultant") As Integer
        Dim con As New DBConectivity
        Dim id As Integer = billNo
        con.executequery("INSERT INTO TBL_ARCHITECT_MASTER(ARCHITECT_ID,ARCHITECT_NAME,ARCHITECT_ADDRESS,ARCHITECT_CONTACT,ARCHITECT_EMAILID,ISVALID) VALUES (" & id & ",'" & consultant & "','Road " & id & "','555','c@example.org','Y')")
        con.executequery("INSERT INTO TBL_CLIENT_MASTER(CLIENT_ID,ARCHITECT_ID,CLIENT_NAME,NAME_OF_PROJECT,SUBJECT,CONTACT_NO,EMAIL_ID,ISVALID,BILLYN) VALUES (" & id & "," & id & ",'Client " & id & "','Project " & id & "','Street " & id & "','556','k@example.org','Y','N')")
        con.executequery("INSERT INTO TBL_FLOOR_MASTER(FLOOR_ID,FLOOR_NAME,ISVALID) VALUES (" & id + 100 & ",'Floor " & id & "','Y')")
        Dim amount As Decimal = sqft * rate
        Dim cgstAmount As Decimal = amount * cgst / 100, sgstAmount As Decimal = amount * sgst / 100
        Dim final As Decimal = amount + cgstAmount + sgstAmount
        Dim inv = Globalization.CultureInfo.InvariantCulture
        con.executequery("INSERT INTO TBL_BILL_DETAIL(BILL_NO,FLOOR_ID,WORKINSQFT,ISVALID) VALUES (" & billNo & "," & id + 100 & "," & sqft.ToString(inv) & ",'Y')")
        con.executequery("INSERT INTO TBL_BILL_HEADER(BILL_NO,ARCHITECT_ID,CLIENT_ID,BILL_DATE,TOTAL_SQFT,RATE,ADVANCE,FINAL_AMOUNT,AMTINWORD,TRANSACTION_DATE,ISVALID,CGSTNUM,CGSTAMOUNT,SGSTNUM,SGSTAMOUNT,OFFICEID) VALUES (" & billNo & "," & id & "," & id & ",'" & billDate.ToString("dd-MM-yyyy") & "'," & sqft.ToString(inv) & "," & rate.ToString(inv) & "," & advance.ToString(inv) & "," & final.ToString(inv) & ",'" & AmountInWord(final) & "','" & Date.Now.ToString("dd-MM-yyyy") & "','Y'," & cgst.ToString(inv) & "," & cgstAmount.ToString(inv) & "," & sgst.ToString(inv) & "," & sgstAmount.ToString(inv) & ",1)")
        con.executequery("INSERT INTO TBL_PAY_DETAIL (BILL_NO,ARCHITECT_ID,CLIENT_ID,PAY_DATE,DEBIT,CREDIT,TRANS_DATE,PAY_DESC,ISVALID) VALUES(" & billNo & "," & id & "," & id & ",'" & billDate.ToString("dd-MM-yyyy") & "'," & advance.ToString(inv) & "," & (final - advance).ToString(inv) & ",'" & Date.Now.ToString("dd-MM-yyyy") & "','Advance Deposit','Y')")
        Return id
    End Function
End Module
