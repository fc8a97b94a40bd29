<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_GenerateInvoice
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_GenerateInvoice))
        Me.txtbillno = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.ddlarchitectname = New System.Windows.Forms.ComboBox()
        Me.txttotalsqft = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtfinalamount = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtpendingamount = New System.Windows.Forms.TextBox()
        Me.btnsaveprint = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteRowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ddlclientname = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtrate = New System.Windows.Forms.TextBox()
        Me.txtadvance = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblamtinword = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ddlflorname = New System.Windows.Forms.ComboBox()
        Me.txtworkinsqft = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnadd = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnaddclient = New System.Windows.Forms.Button()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.rbtnbranchoffice = New System.Windows.Forms.RadioButton()
        Me.rbtnmainoffice = New System.Windows.Forms.RadioButton()
        Me.txtcgstnum = New System.Windows.Forms.TextBox()
        Me.txtsgstnum = New System.Windows.Forms.TextBox()
        Me.txtcgstamount = New System.Windows.Forms.TextBox()
        Me.txtsgstamount = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtbillno
        '
        Me.txtbillno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtbillno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbillno.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtbillno.Location = New System.Drawing.Point(131, 43)
        Me.txtbillno.Multiline = True
        Me.txtbillno.Name = "txtbillno"
        Me.txtbillno.ReadOnly = True
        Me.txtbillno.Size = New System.Drawing.Size(137, 24)
        Me.txtbillno.TabIndex = 102
        Me.txtbillno.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(56, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 23)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "Bill No :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(21, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 23)
        Me.Label3.TabIndex = 104
        Me.Label3.Text = "Consultant :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(511, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 23)
        Me.Label5.TabIndex = 107
        Me.Label5.Text = "Date :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DateTimePicker1.CustomFormat = "dd-MM-yyyy"
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(601, 41)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(128, 24)
        Me.DateTimePicker1.TabIndex = 0
        Me.DateTimePicker1.TabStop = False
        '
        'ddlarchitectname
        '
        Me.ddlarchitectname.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ddlarchitectname.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ddlarchitectname.DropDownHeight = 150
        Me.ddlarchitectname.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlarchitectname.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ddlarchitectname.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ddlarchitectname.FormattingEnabled = True
        Me.ddlarchitectname.IntegralHeight = False
        Me.ddlarchitectname.Location = New System.Drawing.Point(131, 76)
        Me.ddlarchitectname.MaxDropDownItems = 5
        Me.ddlarchitectname.Name = "ddlarchitectname"
        Me.ddlarchitectname.Size = New System.Drawing.Size(464, 26)
        Me.ddlarchitectname.TabIndex = 0
        '
        'txttotalsqft
        '
        Me.txttotalsqft.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttotalsqft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttotalsqft.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txttotalsqft.Location = New System.Drawing.Point(123, 163)
        Me.txttotalsqft.Multiline = True
        Me.txttotalsqft.Name = "txttotalsqft"
        Me.txttotalsqft.ReadOnly = True
        Me.txttotalsqft.Size = New System.Drawing.Size(176, 24)
        Me.txttotalsqft.TabIndex = 100
        Me.txttotalsqft.TabStop = False
        Me.txttotalsqft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(14, 160)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(107, 23)
        Me.Label15.TabIndex = 120
        Me.Label15.Text = "Total [Sqft] :"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(455, 373)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(97, 23)
        Me.Label17.TabIndex = 123
        Me.Label17.Text = "Final Amt :"
        '
        'txtfinalamount
        '
        Me.txtfinalamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtfinalamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfinalamount.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtfinalamount.Location = New System.Drawing.Point(555, 374)
        Me.txtfinalamount.Multiline = True
        Me.txtfinalamount.Name = "txtfinalamount"
        Me.txtfinalamount.ReadOnly = True
        Me.txtfinalamount.Size = New System.Drawing.Size(167, 24)
        Me.txtfinalamount.TabIndex = 203
        Me.txtfinalamount.TabStop = False
        Me.txtfinalamount.Text = "0.00"
        Me.txtfinalamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(435, 407)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 23)
        Me.Label19.TabIndex = 125
        Me.Label19.Text = "Balance Amt :"
        '
        'txtpendingamount
        '
        Me.txtpendingamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtpendingamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpendingamount.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtpendingamount.Location = New System.Drawing.Point(555, 408)
        Me.txtpendingamount.Multiline = True
        Me.txtpendingamount.Name = "txtpendingamount"
        Me.txtpendingamount.ReadOnly = True
        Me.txtpendingamount.Size = New System.Drawing.Size(167, 24)
        Me.txtpendingamount.TabIndex = 210
        Me.txtpendingamount.TabStop = False
        Me.txtpendingamount.Text = "0.00"
        Me.txtpendingamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnsaveprint
        '
        Me.btnsaveprint.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnsaveprint.FlatAppearance.BorderColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnsaveprint.FlatAppearance.BorderSize = 2
        Me.btnsaveprint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.btnsaveprint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsaveprint.Font = New System.Drawing.Font("Lucida Console", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsaveprint.ForeColor = System.Drawing.Color.White
        Me.btnsaveprint.Location = New System.Drawing.Point(555, 440)
        Me.btnsaveprint.Name = "btnsaveprint"
        Me.btnsaveprint.Size = New System.Drawing.Size(167, 35)
        Me.btnsaveprint.TabIndex = 7
        Me.btnsaveprint.Text = "GENERATE BILL"
        Me.btnsaveprint.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(696, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(33, 29)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "X"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Imprint MT Shadow", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(262, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(209, 32)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "CREATE BILL"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteRowToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(177, 26)
        '
        'DeleteRowToolStripMenuItem
        '
        Me.DeleteRowToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DeleteRowToolStripMenuItem.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteRowToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.DeleteRowToolStripMenuItem.Name = "DeleteRowToolStripMenuItem"
        Me.DeleteRowToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.DeleteRowToolStripMenuItem.Text = "Delete Row..."
        '
        'ddlclientname
        '
        Me.ddlclientname.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ddlclientname.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ddlclientname.DropDownHeight = 150
        Me.ddlclientname.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlclientname.Enabled = False
        Me.ddlclientname.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ddlclientname.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ddlclientname.FormattingEnabled = True
        Me.ddlclientname.IntegralHeight = False
        Me.ddlclientname.Location = New System.Drawing.Point(131, 109)
        Me.ddlclientname.MaxDropDownItems = 5
        Me.ddlclientname.Name = "ddlclientname"
        Me.ddlclientname.Size = New System.Drawing.Size(464, 26)
        Me.ddlclientname.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(62, 109)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 23)
        Me.Label10.TabIndex = 229
        Me.Label10.Text = "Client :"
        '
        'txtrate
        '
        Me.txtrate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrate.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtrate.Location = New System.Drawing.Point(131, 373)
        Me.txtrate.Multiline = True
        Me.txtrate.Name = "txtrate"
        Me.txtrate.Size = New System.Drawing.Size(178, 24)
        Me.txtrate.TabIndex = 5
        Me.txtrate.Text = "0.00"
        Me.txtrate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtadvance
        '
        Me.txtadvance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtadvance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtadvance.Location = New System.Drawing.Point(131, 403)
        Me.txtadvance.Multiline = True
        Me.txtadvance.Name = "txtadvance"
        Me.txtadvance.Size = New System.Drawing.Size(178, 24)
        Me.txtadvance.TabIndex = 6
        Me.txtadvance.Text = "0.00"
        Me.txtadvance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(74, 372)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 23)
        Me.Label4.TabIndex = 232
        Me.Label4.Text = "Rate :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(40, 404)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 23)
        Me.Label6.TabIndex = 233
        Me.Label6.Text = "Advance :"
        '
        'lblamtinword
        '
        Me.lblamtinword.AutoSize = True
        Me.lblamtinword.BackColor = System.Drawing.Color.Transparent
        Me.lblamtinword.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblamtinword.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.lblamtinword.Location = New System.Drawing.Point(343, 377)
        Me.lblamtinword.Name = "lblamtinword"
        Me.lblamtinword.Size = New System.Drawing.Size(79, 18)
        Me.lblamtinword.TabIndex = 237
        Me.lblamtinword.Text = "Amount :"
        Me.lblamtinword.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.DataGridView1)
        Me.GroupBox2.Controls.Add(Me.ddlflorname)
        Me.GroupBox2.Controls.Add(Me.txttotalsqft)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.txtworkinsqft)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.btnadd)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 173)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(718, 194)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Location = New System.Drawing.Point(305, 14)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(407, 173)
        Me.DataGridView1.TabIndex = 218
        Me.DataGridView1.TabStop = False
        '
        'ddlflorname
        '
        Me.ddlflorname.DropDownHeight = 150
        Me.ddlflorname.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlflorname.DropDownWidth = 100
        Me.ddlflorname.Enabled = False
        Me.ddlflorname.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ddlflorname.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlflorname.FormattingEnabled = True
        Me.ddlflorname.IntegralHeight = False
        Me.ddlflorname.Location = New System.Drawing.Point(123, 14)
        Me.ddlflorname.MaxDropDownItems = 5
        Me.ddlflorname.Name = "ddlflorname"
        Me.ddlflorname.Size = New System.Drawing.Size(176, 26)
        Me.ddlflorname.TabIndex = 2
        '
        'txtworkinsqft
        '
        Me.txtworkinsqft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtworkinsqft.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtworkinsqft.Location = New System.Drawing.Point(123, 46)
        Me.txtworkinsqft.Multiline = True
        Me.txtworkinsqft.Name = "txtworkinsqft"
        Me.txtworkinsqft.Size = New System.Drawing.Size(176, 24)
        Me.txtworkinsqft.TabIndex = 3
        Me.txtworkinsqft.Text = "1"
        Me.txtworkinsqft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(19, 45)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(102, 23)
        Me.Label13.TabIndex = 114
        Me.Label13.Text = "Area [Sqft]:"
        '
        'btnadd
        '
        Me.btnadd.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnadd.FlatAppearance.BorderColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnadd.FlatAppearance.BorderSize = 2
        Me.btnadd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.btnadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnadd.Font = New System.Drawing.Font("Lucida Console", 18.0!)
        Me.btnadd.ForeColor = System.Drawing.Color.White
        Me.btnadd.Location = New System.Drawing.Point(123, 109)
        Me.btnadd.Name = "btnadd"
        Me.btnadd.Size = New System.Drawing.Size(176, 32)
        Me.btnadd.TabIndex = 4
        Me.btnadd.Text = "Add"
        Me.btnadd.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(11, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 23)
        Me.Label12.TabIndex = 111
        Me.Label12.Text = "Select Floor :"
        '
        'btnaddclient
        '
        Me.btnaddclient.BackColor = System.Drawing.Color.Transparent
        Me.btnaddclient.BackgroundImage = My.Resources.Resources.icon_create_15
        Me.btnaddclient.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnaddclient.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnaddclient.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnaddclient.ForeColor = System.Drawing.Color.White
        Me.btnaddclient.Location = New System.Drawing.Point(601, 103)
        Me.btnaddclient.Name = "btnaddclient"
        Me.btnaddclient.Size = New System.Drawing.Size(39, 32)
        Me.btnaddclient.TabIndex = 219
        Me.btnaddclient.UseVisualStyleBackColor = False
        '
        'txtaddress
        '
        Me.txtaddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtaddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaddress.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtaddress.Location = New System.Drawing.Point(131, 143)
        Me.txtaddress.Multiline = True
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.ReadOnly = True
        Me.txtaddress.Size = New System.Drawing.Size(597, 24)
        Me.txtaddress.TabIndex = 239
        Me.txtaddress.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(43, 142)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 23)
        Me.Label7.TabIndex = 240
        Me.Label7.Text = "Address :"
        '
        'rbtnbranchoffice
        '
        Me.rbtnbranchoffice.AutoSize = True
        Me.rbtnbranchoffice.BackColor = System.Drawing.Color.Transparent
        Me.rbtnbranchoffice.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.rbtnbranchoffice.ForeColor = System.Drawing.Color.White
        Me.rbtnbranchoffice.Location = New System.Drawing.Point(422, 41)
        Me.rbtnbranchoffice.Name = "rbtnbranchoffice"
        Me.rbtnbranchoffice.Size = New System.Drawing.Size(165, 27)
        Me.rbtnbranchoffice.TabIndex = 242
        Me.rbtnbranchoffice.TabStop = True
        Me.rbtnbranchoffice.Text = "BRANCH OFFICE"
        Me.rbtnbranchoffice.UseVisualStyleBackColor = False
        Me.rbtnbranchoffice.Visible = False
        '
        'rbtnmainoffice
        '
        Me.rbtnmainoffice.AutoSize = True
        Me.rbtnmainoffice.BackColor = System.Drawing.Color.Transparent
        Me.rbtnmainoffice.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.rbtnmainoffice.ForeColor = System.Drawing.Color.White
        Me.rbtnmainoffice.Location = New System.Drawing.Point(274, 41)
        Me.rbtnmainoffice.Name = "rbtnmainoffice"
        Me.rbtnmainoffice.Size = New System.Drawing.Size(139, 27)
        Me.rbtnmainoffice.TabIndex = 241
        Me.rbtnmainoffice.TabStop = True
        Me.rbtnmainoffice.Text = "MAIN OFFICE"
        Me.rbtnmainoffice.UseVisualStyleBackColor = False
        Me.rbtnmainoffice.Visible = False
        '
        'txtcgstnum
        '
        Me.txtcgstnum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcgstnum.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtcgstnum.Location = New System.Drawing.Point(131, 433)
        Me.txtcgstnum.Multiline = True
        Me.txtcgstnum.Name = "txtcgstnum"
        Me.txtcgstnum.Size = New System.Drawing.Size(59, 24)
        Me.txtcgstnum.TabIndex = 243
        Me.txtcgstnum.Text = "0"
        Me.txtcgstnum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtsgstnum
        '
        Me.txtsgstnum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsgstnum.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtsgstnum.Location = New System.Drawing.Point(131, 463)
        Me.txtsgstnum.Multiline = True
        Me.txtsgstnum.Name = "txtsgstnum"
        Me.txtsgstnum.Size = New System.Drawing.Size(59, 24)
        Me.txtsgstnum.TabIndex = 244
        Me.txtsgstnum.Text = "0"
        Me.txtsgstnum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcgstamount
        '
        Me.txtcgstamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtcgstamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcgstamount.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtcgstamount.Location = New System.Drawing.Point(196, 433)
        Me.txtcgstamount.Multiline = True
        Me.txtcgstamount.Name = "txtcgstamount"
        Me.txtcgstamount.ReadOnly = True
        Me.txtcgstamount.Size = New System.Drawing.Size(113, 24)
        Me.txtcgstamount.TabIndex = 243
        Me.txtcgstamount.Text = "0.00"
        Me.txtcgstamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtsgstamount
        '
        Me.txtsgstamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtsgstamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsgstamount.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtsgstamount.Location = New System.Drawing.Point(196, 463)
        Me.txtsgstamount.Multiline = True
        Me.txtsgstamount.Name = "txtsgstamount"
        Me.txtsgstamount.ReadOnly = True
        Me.txtsgstamount.Size = New System.Drawing.Size(113, 24)
        Me.txtsgstamount.TabIndex = 244
        Me.txtsgstamount.Text = "0.00"
        Me.txtsgstamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(67, 434)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 23)
        Me.Label8.TabIndex = 245
        Me.Label8.Text = "CGST :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(67, 464)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 23)
        Me.Label9.TabIndex = 246
        Me.Label9.Text = "SGST :"
        '
        'FRM_GenerateInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources._123
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(740, 501)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtsgstamount)
        Me.Controls.Add(Me.txtsgstnum)
        Me.Controls.Add(Me.txtcgstamount)
        Me.Controls.Add(Me.txtcgstnum)
        Me.Controls.Add(Me.rbtnbranchoffice)
        Me.Controls.Add(Me.rbtnmainoffice)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.btnaddclient)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblamtinword)
        Me.Controls.Add(Me.ddlclientname)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtadvance)
        Me.Controls.Add(Me.txtrate)
        Me.Controls.Add(Me.txtbillno)
        Me.Controls.Add(Me.ddlarchitectname)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.btnsaveprint)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtpendingamount)
        Me.Controls.Add(Me.txtfinalamount)
        Me.Controls.Add(Me.Label17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_GenerateInvoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Generate Invoice"
        Me.TopMost = True
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtbillno As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txttotalsqft As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtfinalamount As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtpendingamount As System.Windows.Forms.TextBox
    Friend WithEvents btnsaveprint As System.Windows.Forms.Button
    Friend WithEvents ddlarchitectname As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteRowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ddlclientname As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtrate As System.Windows.Forms.TextBox
    Friend WithEvents txtadvance As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblamtinword As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ddlflorname As System.Windows.Forms.ComboBox
    Friend WithEvents txtworkinsqft As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Private WithEvents btnadd As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Private WithEvents btnaddclient As System.Windows.Forms.Button
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents rbtnbranchoffice As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnmainoffice As System.Windows.Forms.RadioButton
    Friend WithEvents txtcgstnum As System.Windows.Forms.TextBox
    Friend WithEvents txtsgstnum As System.Windows.Forms.TextBox
    Friend WithEvents txtcgstamount As System.Windows.Forms.TextBox
    Friend WithEvents txtsgstamount As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
