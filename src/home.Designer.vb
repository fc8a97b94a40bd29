<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class home
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(home))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Print_Type = New System.Windows.Forms.ToolStripMenuItem()
        Me.FIRST = New System.Windows.Forms.ToolStripSeparator()
        Me.Customer_Master = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.Bill_Keeper = New System.Windows.Forms.ToolStripMenuItem()
        Me.SECOND = New System.Windows.Forms.ToolStripSeparator()
        Me.GST_NO_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.THIRD = New System.Windows.Forms.ToolStripSeparator()
        Me.Shop_Details = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Create_Bill = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Pay_Bill = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SearchBillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.Edit_Bill = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Delete_Bill = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.SearchBill = New System.Windows.Forms.ToolStripMenuItem()
        Me.Print_Bill = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.Work_Report = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.Name_Wise = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ContactNo_Report = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Daily_Report = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.Monthly_Report = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.Pending_Report = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GSTR1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.GSTR2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.GSTR3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Calculater = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.BackUp_Restore = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.About = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.Register = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnregistration = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ConsuntaltBillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.CadetBlue
        Me.MenuStrip.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.EditMenu, Me.SearchBill, Me.ToolsMenu, Me.ToolStripMenuItem2, Me.ToolStripMenuItem16, Me.HelpMenu, Me.ExitToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.SearchBill
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(910, 40)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Print_Type, Me.FIRST, Me.Customer_Master, Me.ToolStripSeparator13, Me.Bill_Keeper, Me.SECOND, Me.GST_NO_, Me.THIRD, Me.Shop_Details})
        Me.FileMenu.Font = New System.Drawing.Font("Lucida Fax", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileMenu.ForeColor = System.Drawing.Color.White
        Me.FileMenu.Image = My.Resources.Resources._256base_home
        Me.FileMenu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(113, 36)
        Me.FileMenu.Text = "&Details"
        '
        'Print_Type
        '
        Me.Print_Type.CheckOnClick = True
        Me.Print_Type.Enabled = False
        Me.Print_Type.Font = New System.Drawing.Font("Lucida Fax", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print_Type.ForeColor = System.Drawing.Color.Black
        Me.Print_Type.Image = My.Resources.Resources._256base_rundo
        Me.Print_Type.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Print_Type.Name = "Print_Type"
        Me.Print_Type.Size = New System.Drawing.Size(265, 30)
        Me.Print_Type.Text = "&Consultant Details"
        '
        'FIRST
        '
        Me.FIRST.Name = "FIRST"
        Me.FIRST.Size = New System.Drawing.Size(262, 6)
        '
        'Customer_Master
        '
        Me.Customer_Master.CheckOnClick = True
        Me.Customer_Master.Enabled = False
        Me.Customer_Master.Font = New System.Drawing.Font("Lucida Fax", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Customer_Master.Image = My.Resources.Resources._256base_rundo
        Me.Customer_Master.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Customer_Master.Name = "Customer_Master"
        Me.Customer_Master.Size = New System.Drawing.Size(265, 30)
        Me.Customer_Master.Text = "&Client Details"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(262, 6)
        '
        'Bill_Keeper
        '
        Me.Bill_Keeper.CheckOnClick = True
        Me.Bill_Keeper.Enabled = False
        Me.Bill_Keeper.Font = New System.Drawing.Font("Lucida Fax", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bill_Keeper.Image = My.Resources.Resources._256base_rundo
        Me.Bill_Keeper.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Bill_Keeper.Name = "Bill_Keeper"
        Me.Bill_Keeper.Size = New System.Drawing.Size(265, 30)
        Me.Bill_Keeper.Text = "&Floor Details"
        '
        'SECOND
        '
        Me.SECOND.Name = "SECOND"
        Me.SECOND.Size = New System.Drawing.Size(262, 6)
        Me.SECOND.Visible = False
        '
        'GST_NO_
        '
        Me.GST_NO_.CheckOnClick = True
        Me.GST_NO_.Enabled = False
        Me.GST_NO_.Font = New System.Drawing.Font("Lucida Fax", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GST_NO_.Image = My.Resources.Resources._256base_rundo
        Me.GST_NO_.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GST_NO_.Name = "GST_NO_"
        Me.GST_NO_.Size = New System.Drawing.Size(265, 30)
        Me.GST_NO_.Text = "&GST NO"
        Me.GST_NO_.Visible = False
        '
        'THIRD
        '
        Me.THIRD.Name = "THIRD"
        Me.THIRD.Size = New System.Drawing.Size(262, 6)
        '
        'Shop_Details
        '
        Me.Shop_Details.CheckOnClick = True
        Me.Shop_Details.Enabled = False
        Me.Shop_Details.Font = New System.Drawing.Font("Lucida Fax", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shop_Details.Image = My.Resources.Resources._256base_rundo
        Me.Shop_Details.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Shop_Details.Name = "Shop_Details"
        Me.Shop_Details.Size = New System.Drawing.Size(265, 30)
        Me.Shop_Details.Text = "&Office Details"
        '
        'EditMenu
        '
        Me.EditMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Create_Bill, Me.ToolStripSeparator2, Me.Pay_Bill, Me.ToolStripSeparator1, Me.SearchBillToolStripMenuItem, Me.ToolStripSeparator18, Me.Edit_Bill, Me.ToolStripSeparator3, Me.Delete_Bill, Me.ToolStripSeparator17})
        Me.EditMenu.Font = New System.Drawing.Font("Lucida Fax", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditMenu.ForeColor = System.Drawing.Color.White
        Me.EditMenu.Image = My.Resources.Resources.dollar
        Me.EditMenu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EditMenu.Name = "EditMenu"
        Me.EditMenu.ShowShortcutKeys = False
        Me.EditMenu.Size = New System.Drawing.Size(76, 36)
        Me.EditMenu.Text = "&Bill"
        '
        'Create_Bill
        '
        Me.Create_Bill.CheckOnClick = True
        Me.Create_Bill.Enabled = False
        Me.Create_Bill.Image = My.Resources.Resources._256_6
        Me.Create_Bill.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Create_Bill.Name = "Create_Bill"
        Me.Create_Bill.Size = New System.Drawing.Size(197, 30)
        Me.Create_Bill.Text = "&Create Bill"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(194, 6)
        '
        'Pay_Bill
        '
        Me.Pay_Bill.CheckOnClick = True
        Me.Pay_Bill.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripSeparator19, Me.ConsuntaltBillToolStripMenuItem})
        Me.Pay_Bill.Enabled = False
        Me.Pay_Bill.Image = My.Resources.Resources._256_61
        Me.Pay_Bill.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pay_Bill.Name = "Pay_Bill"
        Me.Pay_Bill.Size = New System.Drawing.Size(197, 30)
        Me.Pay_Bill.Text = "&Recieve Bill"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(194, 6)
        '
        'SearchBillToolStripMenuItem
        '
        Me.SearchBillToolStripMenuItem.Image = My.Resources.Resources._256_62
        Me.SearchBillToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SearchBillToolStripMenuItem.Name = "SearchBillToolStripMenuItem"
        Me.SearchBillToolStripMenuItem.Size = New System.Drawing.Size(197, 30)
        Me.SearchBillToolStripMenuItem.Text = "Search Bill"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(194, 6)
        '
        'Edit_Bill
        '
        Me.Edit_Bill.CheckOnClick = True
        Me.Edit_Bill.Enabled = False
        Me.Edit_Bill.Image = My.Resources.Resources._256_6
        Me.Edit_Bill.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Edit_Bill.Name = "Edit_Bill"
        Me.Edit_Bill.Size = New System.Drawing.Size(197, 30)
        Me.Edit_Bill.Text = "&Update Bill"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(194, 6)
        '
        'Delete_Bill
        '
        Me.Delete_Bill.CheckOnClick = True
        Me.Delete_Bill.Enabled = False
        Me.Delete_Bill.Image = My.Resources.Resources._256_6
        Me.Delete_Bill.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Delete_Bill.Name = "Delete_Bill"
        Me.Delete_Bill.Size = New System.Drawing.Size(197, 30)
        Me.Delete_Bill.Text = "&Delete Bill"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(194, 6)
        '
        'SearchBill
        '
        Me.SearchBill.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Print_Bill, Me.ToolStripSeparator12, Me.Work_Report, Me.ToolStripSeparator6, Me.Name_Wise, Me.ToolStripSeparator9, Me.ContactNo_Report, Me.ToolStripSeparator5, Me.Daily_Report, Me.ToolStripSeparator7, Me.Monthly_Report, Me.ToolStripSeparator8, Me.Pending_Report, Me.ToolStripSeparator14, Me.ToolStripMenuItem1})
        Me.SearchBill.Font = New System.Drawing.Font("Lucida Fax", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchBill.ForeColor = System.Drawing.Color.White
        Me.SearchBill.Image = CType(resources.GetObject("SearchBill.Image"), System.Drawing.Image)
        Me.SearchBill.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SearchBill.Name = "SearchBill"
        Me.SearchBill.Size = New System.Drawing.Size(122, 36)
        Me.SearchBill.Text = "&Reports"
        '
        'Print_Bill
        '
        Me.Print_Bill.CheckOnClick = True
        Me.Print_Bill.Image = My.Resources.Resources.icon31
        Me.Print_Bill.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Print_Bill.Name = "Print_Bill"
        Me.Print_Bill.Size = New System.Drawing.Size(311, 30)
        Me.Print_Bill.Text = "&Re-Print Bill"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(308, 6)
        '
        'Work_Report
        '
        Me.Work_Report.CheckOnClick = True
        Me.Work_Report.Image = My.Resources.Resources.icon31
        Me.Work_Report.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Work_Report.Name = "Work_Report"
        Me.Work_Report.Size = New System.Drawing.Size(311, 30)
        Me.Work_Report.Text = "&Work Report"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(308, 6)
        '
        'Name_Wise
        '
        Me.Name_Wise.CheckOnClick = True
        Me.Name_Wise.Image = My.Resources.Resources.icon31
        Me.Name_Wise.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Name_Wise.Name = "Name_Wise"
        Me.Name_Wise.Size = New System.Drawing.Size(311, 30)
        Me.Name_Wise.Text = "&Bill Payment Statement"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(308, 6)
        Me.ToolStripSeparator9.Visible = False
        '
        'ContactNo_Report
        '
        Me.ContactNo_Report.CheckOnClick = True
        Me.ContactNo_Report.Image = My.Resources.Resources.icon31
        Me.ContactNo_Report.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ContactNo_Report.Name = "ContactNo_Report"
        Me.ContactNo_Report.Size = New System.Drawing.Size(311, 30)
        Me.ContactNo_Report.Text = "&HideWorking Details"
        Me.ContactNo_Report.Visible = False
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(308, 6)
        '
        'Daily_Report
        '
        Me.Daily_Report.CheckOnClick = True
        Me.Daily_Report.Image = My.Resources.Resources.icon31
        Me.Daily_Report.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Daily_Report.Name = "Daily_Report"
        Me.Daily_Report.Size = New System.Drawing.Size(311, 30)
        Me.Daily_Report.Text = "&Search Bill"
        Me.Daily_Report.Visible = False
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(308, 6)
        Me.ToolStripSeparator7.Visible = False
        '
        'Monthly_Report
        '
        Me.Monthly_Report.CheckOnClick = True
        Me.Monthly_Report.Image = My.Resources.Resources.icon31
        Me.Monthly_Report.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Monthly_Report.Name = "Monthly_Report"
        Me.Monthly_Report.Size = New System.Drawing.Size(311, 30)
        Me.Monthly_Report.Text = "&Detail Pending Report"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(308, 6)
        '
        'Pending_Report
        '
        Me.Pending_Report.CheckOnClick = True
        Me.Pending_Report.Image = My.Resources.Resources.icon31
        Me.Pending_Report.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pending_Report.Name = "Pending_Report"
        Me.Pending_Report.Size = New System.Drawing.Size(311, 30)
        Me.Pending_Report.Text = "&Pending Report"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(308, 6)
        Me.ToolStripSeparator14.Visible = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.CheckOnClick = True
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GSTR1, Me.ToolStripSeparator15, Me.GSTR2, Me.ToolStripSeparator16, Me.GSTR3})
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.icon31
        Me.ToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(311, 30)
        Me.ToolStripMenuItem1.Text = "&GST Reports"
        Me.ToolStripMenuItem1.Visible = False
        '
        'GSTR1
        '
        Me.GSTR1.Font = New System.Drawing.Font("Garamond", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GSTR1.Image = My.Resources.Resources.icon43
        Me.GSTR1.Name = "GSTR1"
        Me.GSTR1.Size = New System.Drawing.Size(148, 26)
        Me.GSTR1.Text = "GST R1 "
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(145, 6)
        '
        'GSTR2
        '
        Me.GSTR2.Font = New System.Drawing.Font("Garamond", 14.25!, System.Drawing.FontStyle.Bold)
        Me.GSTR2.Image = My.Resources.Resources.icon43
        Me.GSTR2.Name = "GSTR2"
        Me.GSTR2.Size = New System.Drawing.Size(148, 26)
        Me.GSTR2.Text = "GSTR2 "
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(145, 6)
        '
        'GSTR3
        '
        Me.GSTR3.Font = New System.Drawing.Font("Garamond", 14.25!, System.Drawing.FontStyle.Bold)
        Me.GSTR3.Image = My.Resources.Resources.icon43
        Me.GSTR3.Name = "GSTR3"
        Me.GSTR3.Size = New System.Drawing.Size(148, 26)
        Me.GSTR3.Text = "GST R3"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Calculater, Me.ToolStripSeparator11, Me.BackUp_Restore, Me.ToolStripSeparator4})
        Me.ToolsMenu.Font = New System.Drawing.Font("Lucida Fax", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolsMenu.ForeColor = System.Drawing.Color.White
        Me.ToolsMenu.Image = My.Resources.Resources.binfo
        Me.ToolsMenu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(99, 36)
        Me.ToolsMenu.Text = "&Tools"
        Me.ToolsMenu.Visible = False
        '
        'Calculater
        '
        Me.Calculater.Image = My.Resources.Resources.icon43
        Me.Calculater.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Calculater.Name = "Calculater"
        Me.Calculater.Size = New System.Drawing.Size(250, 30)
        Me.Calculater.Text = "&Calculater"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(247, 6)
        '
        'BackUp_Restore
        '
        Me.BackUp_Restore.Image = My.Resources.Resources._256base_save
        Me.BackUp_Restore.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BackUp_Restore.Name = "BackUp_Restore"
        Me.BackUp_Restore.Size = New System.Drawing.Size(250, 30)
        Me.BackUp_Restore.Text = "&BackUp/Restore "
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(247, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Font = New System.Drawing.Font("Lucida Fax", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.calc
        Me.ToolStripMenuItem2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(78, 36)
        Me.ToolStripMenuItem2.Text = "&Calc"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Font = New System.Drawing.Font("Lucida Fax", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem16.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem16.Image = My.Resources.Resources._256base_save1
        Me.ToolStripMenuItem16.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(116, 36)
        Me.ToolStripMenuItem16.Text = "&Backup"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.About, Me.ToolStripSeparator10, Me.Register})
        Me.HelpMenu.Font = New System.Drawing.Font("Lucida Fax", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpMenu.ForeColor = System.Drawing.Color.White
        Me.HelpMenu.Image = My.Resources.Resources.help
        Me.HelpMenu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(112, 36)
        Me.HelpMenu.Text = "&About"
        '
        'About
        '
        Me.About.Image = My.Resources.Resources.contact
        Me.About.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(198, 38)
        Me.About.Text = "&Contact us"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(195, 6)
        '
        'Register
        '
        Me.Register.Image = My.Resources.Resources.bregister
        Me.Register.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Register.Name = "Register"
        Me.Register.Size = New System.Drawing.Size(198, 38)
        Me.Register.Text = "&Register"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources._256_2
        Me.ExitToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(81, 36)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 425)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(910, 28)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Font = New System.Drawing.Font("Cambria", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(798, 23)
        Me.ToolStripStatusLabel.Text = "SelteVo Software Solutiuons : +91  0000 000000 | 0000 000000 support@billing" & _
    ".example"
        '
        'btnregistration
        '
        Me.btnregistration.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnregistration.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnregistration.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnregistration.ForeColor = System.Drawing.Color.White
        Me.btnregistration.Location = New System.Drawing.Point(0, 2)
        Me.btnregistration.Name = "btnregistration"
        Me.btnregistration.Size = New System.Drawing.Size(140, 32)
        Me.btnregistration.TabIndex = 19
        Me.btnregistration.Text = "Registration"
        Me.btnregistration.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.OldLace
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(832, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 24)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Expire
        Me.PictureBox1.Location = New System.Drawing.Point(419, 219)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(553, 309)
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(13, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 14)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Label2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.GreenYellow
        Me.Label3.Location = New System.Drawing.Point(12, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 23)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Label3"
        '
        'ConsuntaltBillToolStripMenuItem
        '
        Me.ConsuntaltBillToolStripMenuItem.Image = My.Resources.Resources.binfo
        Me.ConsuntaltBillToolStripMenuItem.Name = "ConsuntaltBillToolStripMenuItem"
        Me.ConsuntaltBillToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.ConsuntaltBillToolStripMenuItem.Text = "Consuntalt"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(217, 6)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = My.Resources.Resources.binfo
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(184, 26)
        Me.ToolStripMenuItem3.Text = "Client"
        '
        'home
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources._1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(910, 453)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.btnregistration)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.Name = "home"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SelteVo Billing Software v.2019"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Edit_Bill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Delete_Bill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Print_Type As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Calculater As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackUp_Restore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Pay_Bill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Bill_Keeper As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GST_NO_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchBill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Print_Bill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Work_Report As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Name_Wise As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Daily_Report As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Monthly_Report As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Pending_Report As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Register As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactNo_Report As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnregistration As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Create_Bill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Shop_Details As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FIRST As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SECOND As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents THIRD As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Customer_Master As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GSTR1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GSTR2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GSTR3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchBillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ConsuntaltBillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator

End Class
