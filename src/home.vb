Imports System.Data.Sql
Imports System.Data.OleDb
Imports System.Data
Imports Microsoft.Win32
Public Class home
    'This Shop is used for calling Resize Project
    Private rs As New ResizeControl
    Private rs1 As New ShapedForm
    Private commac As String
    Dim constr As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim dr As OleDbDataReader
    Dim dat As Integer

    Dim con As New DBConectivity
    Dim keeperid As Integer

    Private m_ChildFormNumber As Integer

    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub OpenFile(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ViewMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Try
            Application.Exit()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print_Type.Click
        Try
            PrintTypeMaster.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Create_Bill.Click
        Try

            Dim fms As New FRM_GenerateInvoice(Me.Label1.Text.ToString, dat)
            fms.Show()
        Catch ex As Exception
        End Try
        Try

        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As System.Object, e As System.EventArgs) Handles Bill_Keeper.Click
        Try
            FRM_FLOOR_MASTER.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem11_Click(sender As System.Object, e As System.EventArgs) Handles GST_NO_.Click
        Try
            Vat.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem10_Click(sender As System.Object, e As System.EventArgs) Handles Pay_Bill.Click

    End Sub
    Private Sub ToolStripMenuItem9_Click(sender As System.Object, e As System.EventArgs) Handles Pending_Report.Click
        Try
            FRM_PendingReport.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles Edit_Bill.Click
        Try
            Dim p1 As Integer = 0
            Dim frm1 As New FRM_UpdateInvoice("NEW", p1)
            frm1.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles Delete_Bill.Click
        Try
            Dim p As Integer = 0
            Dim frm1 As New FRM_DeleteInvoice("NEW", p)
            frm1.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub home_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If Me.WindowState = FormWindowState.Normal Then
            ' Prevent Form from Maximizing enough to cover the start menu.
            Me.MaximizedBounds = Screen.FromHandle(Me.Handle).WorkingArea
            ' Prevent Sizing of Form
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
        Else
            ' Just in case the window was minimized on another form.
            Me.WindowState = FormWindowState.Normal
        End If

        Me.WindowState = FormWindowState.Maximized

        Dim regvalue As String = CType(Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\.Flex\", "Flxbil", 0), String)
        Dim regvalue1 As String = CType(Microsoft.Win32.Registry.GetValue("HKEY_CLASSES_ROOT\.flex\", "FlxPrt", 0), String)

        Dim regvalue2 As String = CType(Microsoft.Win32.Registry.GetValue("HKEY_CLASSES_ROOT\.flex\", "trial", 0), String)

        If regvalue = "Full" Then

            Label3.Text = "Activated"
            Me.Label2.Visible = False


        Else
            Label3.Text = "Evalution"
            Label2.Text = regvalue2
            Me.Label2.Visible = True


        End If

        If regvalue <> "Full" Then
            If regvalue2 = "0" Then
                btnregistration.Visible = True
                PictureBox1.Visible = True
                MenuStrip.Visible = False
                Exit Sub
            End If
        End If

        '--------------------------------------------------------------------------------
        Try


            If regvalue = "Full" Then
                If regvalue1 = 0 Then
                    MenuStrip.Visible = False
                    btnregistration.Visible = True
                Else
                    MenuStrip.Visible = True
                    btnregistration.Visible = False

                    regvalue1 = regvalue1 - 1
                    Microsoft.Win32.Registry.SetValue("HKEY_CLASSES_ROOT\.flex\", "FlxPrt", regvalue1, Microsoft.Win32.RegistryValueKind.String)

                End If
            Else

                If regvalue2 = Nothing Then
                    Microsoft.Win32.Registry.SetValue("HKEY_CLASSES_ROOT\.flex\", "trial", "30", Microsoft.Win32.RegistryValueKind.String)
                End If

                If regvalue2 = 0 Then
                Else
                    MenuStrip.Visible = True
                    btnregistration.Visible = False
                    regvalue2 = regvalue2 - 1
                    Microsoft.Win32.Registry.SetValue("HKEY_CLASSES_ROOT\.flex\", "trial", regvalue2, Microsoft.Win32.RegistryValueKind.String)
                End If
            End If


        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem12_Click(sender As System.Object, e As System.EventArgs) Handles Print_Bill.Click
        Try
            BilllPrint.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem13_Click(sender As System.Object, e As System.EventArgs) Handles Name_Wise.Click
        Try
            FRM_AccountStatement.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem7_Click(sender As System.Object, e As System.EventArgs) Handles Daily_Report.Click
        Try
            DailyReport.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem8_Click(sender As System.Object, e As System.EventArgs) Handles Monthly_Report.Click
        Try
            FRM_DetailPendingReport.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CalculaterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calculater.Click
        Try
            System.Diagnostics.Process.Start("calc.exe")
        Catch ex As Exception

        End Try

    End Sub
    Private Sub ToolStripMenuItem14_Click(sender As System.Object, e As System.EventArgs) Handles Work_Report.Click
        Try
            FRM_SqrFeetReport.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles About.Click
        Try
            Aboutus.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BackUpToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BackUp_Restore.Click
        Try
            BackupnRestore.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem6_Click(sender As System.Object, e As System.EventArgs) Handles Register.Click
        Try
            Dim F As New Register
            F.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem15_Click(sender As System.Object, e As System.EventArgs) Handles ContactNo_Report.Click
        Try
            FRM_FLOOR_DETAILS.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnregistration_Click(sender As System.Object, e As System.EventArgs) Handles btnregistration.Click
        Try
            Dim F As New Register
            F.Show()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ToolStripMenuItem16_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem16.Click
        Try
            BackupnRestore.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub fillmenu(ByVal DS1 As DataSet)
        Try
            For i = 0 To DS1.Tables(0).Rows.Count - 1
                Dim ms As String = DS1.Tables(0).Rows(i).Item(0).ToString()
                Dim menus As String = DS1.Tables(0).Rows(i).Item(0).ToString().Trim()

                Try
                    FileMenu.DropDownItems(menus).Enabled = True
                Catch ex As Exception
                End Try


                Try
                    EditMenu.DropDownItems(menus).Enabled = True
                Catch ex As Exception
                End Try

            Next

            For i = 0 To DS1.Tables(0).Rows.Count - 1
                Dim menus As String = DS1.Tables(0).Rows(i).Item(0).ToString().Trim()
                EditMenu.DropDownItems(menus).Enabled = True
            Next

        Catch ex As Exception

        End Try
    End Sub
    Public Sub New(ByVal ds As DataSet)
        InitializeComponent()

        dat = CInt(ds.Tables(0).Rows(0)("USER_ID"))
        Label1.Text = "Welcome :- " & ds.Tables(0).Rows(0)("USER_NAME").ToString()
        Try
            Dim ds1 As DataSet = con.fill("SELECT MM.MENU_VALUE,MC.LEVEL_ID,MC.MENU_ID FROM TBL_MENU_CONTROL MC,TBL_MENU_MASTER MM WHERE MC.MENU_ID=MM.MENU_ID AND MC.LEVEL_ID=" & dat & "")
            fillmenu(ds1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem17_Click(sender As System.Object, e As System.EventArgs) Handles Shop_Details.Click
        Try
            ShopDetails.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Customer_Master_Click(sender As System.Object, e As System.EventArgs) Handles Customer_Master.Click
        Try
            frm_customer_master.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GSTR1_Click(sender As System.Object, e As System.EventArgs) Handles GSTR1.Click
        Try
            FRM_GSTR1Report.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GSTR2_Click(sender As System.Object, e As System.EventArgs) Handles GSTR2.Click
        Try
            FRM_GSTR2Report.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FIRST_Click(sender As System.Object, e As System.EventArgs) Handles FIRST.Click

    End Sub

    Private Sub SearchBillToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SearchBillToolStripMenuItem.Click
        Try
            DailyReport.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem2_Click_1(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Try
            System.Diagnostics.Process.Start("calc.exe")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MenuStrip_ItemClicked(sender As System.Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip.ItemClicked

    End Sub

    Private Sub ToolsMenu_Click(sender As System.Object, e As System.EventArgs) Handles ToolsMenu.Click

    End Sub

    Private Sub ToolStripStatusLabel_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripStatusLabel.Click

    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub FileMenu_Click(sender As System.Object, e As System.EventArgs) Handles FileMenu.Click

    End Sub

    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs)
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ConsuntaltBillToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ConsuntaltBillToolStripMenuItem.Click
        Try
            Try
                FRM_PayBill1.Show()
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem3_Click_1(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Try
            FRM_PayBill.Show()
        Catch ex As Exception
        End Try
    End Sub

End Class
