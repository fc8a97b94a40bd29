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
End Module
