<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Billing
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Billing))
        Me.txtbillno = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.txtcustomername = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.comboprinttype = New System.Windows.Forms.ComboBox()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtprintqty = New System.Windows.Forms.TextBox()
        Me.txtprintrate = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnadd = New System.Windows.Forms.Button()
        Me.txtsizewidth = New System.Windows.Forms.TextBox()
        Me.txtsizeheight = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtdescription = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtcgstnumber = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txttotalamount = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.txtcgstpercent = New System.Windows.Forms.TextBox()
        Me.txtworksqft = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtfinalamount = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtdesigncharges = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtadvance = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtpendingamount = New System.Windows.Forms.TextBox()
        Me.btnsaveprint = New System.Windows.Forms.Button()
        Me.txtvatno = New System.Windows.Forms.TextBox()
        Me.txtvatnamount = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tempfinalamt = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteRowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtsgstnumber = New System.Windows.Forms.TextBox()
        Me.txtsgstpercent = New System.Windows.Forms.TextBox()
        Me.txtigstnumber = New System.Windows.Forms.TextBox()
        Me.txtigstpercent = New System.Windows.Forms.TextBox()
        Me.lblcgst = New System.Windows.Forms.Label()
        Me.lblsgst = New System.Windows.Forms.Label()
        Me.lbligst = New System.Windows.Forms.Label()
        Me.lblamtinword = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtbillno
        '
        Me.txtbillno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtbillno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbillno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbillno.Location = New System.Drawing.Point(127, 39)
        Me.txtbillno.Multiline = True
        Me.txtbillno.Name = "txtbillno"
        Me.txtbillno.ReadOnly = True
        Me.txtbillno.Size = New System.Drawing.Size(104, 24)
        Me.txtbillno.TabIndex = 102
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(23, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 18)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "Invoice No :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 18)
        Me.Label3.TabIndex = 104
        Me.Label3.Text = "Enter Name :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(573, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(114, 18)
        Me.Label5.TabIndex = 107
        Me.Label5.Text = "Invoice Date :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DateTimePicker1.CustomFormat = "dd-MM-yyyy"
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(691, 39)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(126, 24)
        Me.DateTimePicker1.TabIndex = 2
        '
        'txtcustomername
        '
        Me.txtcustomername.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtcustomername.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txtcustomername.DropDownHeight = 150
        Me.txtcustomername.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.txtcustomername.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.txtcustomername.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcustomername.FormattingEnabled = True
        Me.txtcustomername.IntegralHeight = False
        Me.txtcustomername.Location = New System.Drawing.Point(127, 72)
        Me.txtcustomername.MaxDropDownItems = 5
        Me.txtcustomername.Name = "txtcustomername"
        Me.txtcustomername.Size = New System.Drawing.Size(690, 24)
        Me.txtcustomername.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.DataGridView1)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.comboprinttype)
        Me.GroupBox2.Controls.Add(Me.txtamount)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.txtprintqty)
        Me.GroupBox2.Controls.Add(Me.txtprintrate)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.btnadd)
        Me.GroupBox2.Controls.Add(Me.txtsizewidth)
        Me.GroupBox2.Controls.Add(Me.txtsizeheight)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.txtdescription)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 93)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(818, 229)
        Me.GroupBox2.TabIndex = 110
        Me.GroupBox2.TabStop = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1.Location = New System.Drawing.Point(297, 14)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(515, 208)
        Me.DataGridView1.TabIndex = 218
        Me.DataGridView1.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(66, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 18)
        Me.Label6.TabIndex = 220
        Me.Label6.Text = "Rate :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(198, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 18)
        Me.Label4.TabIndex = 219
        Me.Label4.Text = "X"
        '
        'comboprinttype
        '
        Me.comboprinttype.DropDownHeight = 150
        Me.comboprinttype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboprinttype.DropDownWidth = 300
        Me.comboprinttype.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.comboprinttype.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboprinttype.FormattingEnabled = True
        Me.comboprinttype.IntegralHeight = False
        Me.comboprinttype.Location = New System.Drawing.Point(123, 14)
        Me.comboprinttype.MaxDropDownItems = 5
        Me.comboprinttype.Name = "comboprinttype"
        Me.comboprinttype.Size = New System.Drawing.Size(169, 24)
        Me.comboprinttype.TabIndex = 1
        '
        'txtamount
        '
        Me.txtamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtamount.Location = New System.Drawing.Point(123, 163)
        Me.txtamount.Multiline = True
        Me.txtamount.Name = "txtamount"
        Me.txtamount.ReadOnly = True
        Me.txtamount.Size = New System.Drawing.Size(169, 24)
        Me.txtamount.TabIndex = 11
        Me.txtamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(40, 166)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(79, 18)
        Me.Label20.TabIndex = 115
        Me.Label20.Text = "Amount :"
        '
        'txtprintqty
        '
        Me.txtprintqty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprintqty.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprintqty.Location = New System.Drawing.Point(123, 133)
        Me.txtprintqty.Multiline = True
        Me.txtprintqty.Name = "txtprintqty"
        Me.txtprintqty.Size = New System.Drawing.Size(169, 24)
        Me.txtprintqty.TabIndex = 6
        Me.txtprintqty.Text = "1"
        Me.txtprintqty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtprintrate
        '
        Me.txtprintrate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprintrate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprintrate.Location = New System.Drawing.Point(123, 104)
        Me.txtprintrate.Multiline = True
        Me.txtprintrate.Name = "txtprintrate"
        Me.txtprintrate.Size = New System.Drawing.Size(169, 24)
        Me.txtprintrate.TabIndex = 5
        Me.txtprintrate.Text = "1"
        Me.txtprintrate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(34, 136)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 18)
        Me.Label13.TabIndex = 114
        Me.Label13.Text = "Quantity :"
        '
        'btnadd
        '
        Me.btnadd.BackColor = System.Drawing.Color.Navy
        Me.btnadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnadd.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnadd.ForeColor = System.Drawing.Color.White
        Me.btnadd.Location = New System.Drawing.Point(123, 190)
        Me.btnadd.Name = "btnadd"
        Me.btnadd.Size = New System.Drawing.Size(169, 32)
        Me.btnadd.TabIndex = 7
        Me.btnadd.Text = "ADD"
        Me.btnadd.UseVisualStyleBackColor = False
        '
        'txtsizewidth
        '
        Me.txtsizewidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsizewidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsizewidth.Location = New System.Drawing.Point(222, 73)
        Me.txtsizewidth.Multiline = True
        Me.txtsizewidth.Name = "txtsizewidth"
        Me.txtsizewidth.Size = New System.Drawing.Size(70, 24)
        Me.txtsizewidth.TabIndex = 4
        Me.txtsizewidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtsizeheight
        '
        Me.txtsizeheight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsizeheight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsizeheight.Location = New System.Drawing.Point(123, 73)
        Me.txtsizeheight.Multiline = True
        Me.txtsizeheight.Name = "txtsizeheight"
        Me.txtsizeheight.Size = New System.Drawing.Size(70, 24)
        Me.txtsizeheight.TabIndex = 3
        Me.txtsizeheight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(26, 76)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 18)
        Me.Label9.TabIndex = 113
        Me.Label9.Text = "Print Size :"
        '
        'txtdescription
        '
        Me.txtdescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdescription.Location = New System.Drawing.Point(123, 43)
        Me.txtdescription.Multiline = True
        Me.txtdescription.Name = "txtdescription"
        Me.txtdescription.Size = New System.Drawing.Size(169, 24)
        Me.txtdescription.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(13, 46)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 18)
        Me.Label7.TabIndex = 112
        Me.Label7.Text = "Description :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(17, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 18)
        Me.Label8.TabIndex = 111
        Me.Label8.Text = "Print Type :"
        '
        'txtcgstnumber
        '
        Me.txtcgstnumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcgstnumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcgstnumber.Location = New System.Drawing.Point(361, 386)
        Me.txtcgstnumber.Multiline = True
        Me.txtcgstnumber.Name = "txtcgstnumber"
        Me.txtcgstnumber.Size = New System.Drawing.Size(54, 24)
        Me.txtcgstnumber.TabIndex = 11
        Me.txtcgstnumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtcgstnumber.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(529, 329)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(123, 18)
        Me.Label15.TabIndex = 120
        Me.Label15.Text = "Total Amount :"
        '
        'txttotalamount
        '
        Me.txttotalamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttotalamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttotalamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotalamount.Location = New System.Drawing.Point(654, 326)
        Me.txttotalamount.Multiline = True
        Me.txttotalamount.Name = "txttotalamount"
        Me.txttotalamount.ReadOnly = True
        Me.txttotalamount.Size = New System.Drawing.Size(163, 24)
        Me.txttotalamount.TabIndex = 100
        Me.txttotalamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(4, 332)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(127, 20)
        Me.CheckBox1.TabIndex = 8
        Me.CheckBox1.Text = "INCLUDE GST"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'txtcgstpercent
        '
        Me.txtcgstpercent.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtcgstpercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcgstpercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcgstpercent.Location = New System.Drawing.Point(421, 386)
        Me.txtcgstpercent.Multiline = True
        Me.txtcgstpercent.Name = "txtcgstpercent"
        Me.txtcgstpercent.ReadOnly = True
        Me.txtcgstpercent.Size = New System.Drawing.Size(103, 24)
        Me.txtcgstpercent.TabIndex = 207
        Me.txtcgstpercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtcgstpercent.Visible = False
        '
        'txtworksqft
        '
        Me.txtworksqft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtworksqft.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtworksqft.Location = New System.Drawing.Point(4, 386)
        Me.txtworksqft.Multiline = True
        Me.txtworksqft.Name = "txtworksqft"
        Me.txtworksqft.Size = New System.Drawing.Size(26, 24)
        Me.txtworksqft.TabIndex = 201
        Me.txtworksqft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtworksqft.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(528, 360)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(122, 18)
        Me.Label17.TabIndex = 123
        Me.Label17.Text = "Final Amount :"
        '
        'txtfinalamount
        '
        Me.txtfinalamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtfinalamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfinalamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfinalamount.Location = New System.Drawing.Point(654, 356)
        Me.txtfinalamount.Multiline = True
        Me.txtfinalamount.Name = "txtfinalamount"
        Me.txtfinalamount.ReadOnly = True
        Me.txtfinalamount.Size = New System.Drawing.Size(163, 24)
        Me.txtfinalamount.TabIndex = 203
        Me.txtfinalamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(222, 332)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(133, 18)
        Me.Label18.TabIndex = 122
        Me.Label18.Text = "Desing Charges :"
        '
        'txtdesigncharges
        '
        Me.txtdesigncharges.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdesigncharges.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdesigncharges.Location = New System.Drawing.Point(361, 326)
        Me.txtdesigncharges.Multiline = True
        Me.txtdesigncharges.Name = "txtdesigncharges"
        Me.txtdesigncharges.Size = New System.Drawing.Size(163, 24)
        Me.txtdesigncharges.TabIndex = 9
        Me.txtdesigncharges.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(274, 364)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(83, 18)
        Me.Label16.TabIndex = 124
        Me.Label16.Text = "Advance :"
        '
        'txtadvance
        '
        Me.txtadvance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtadvance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadvance.Location = New System.Drawing.Point(361, 356)
        Me.txtadvance.Multiline = True
        Me.txtadvance.Name = "txtadvance"
        Me.txtadvance.Size = New System.Drawing.Size(163, 24)
        Me.txtadvance.TabIndex = 10
        Me.txtadvance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(525, 389)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(131, 18)
        Me.Label19.TabIndex = 125
        Me.Label19.Text = "Credit Amount :"
        '
        'txtpendingamount
        '
        Me.txtpendingamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtpendingamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpendingamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpendingamount.Location = New System.Drawing.Point(654, 386)
        Me.txtpendingamount.Multiline = True
        Me.txtpendingamount.Name = "txtpendingamount"
        Me.txtpendingamount.ReadOnly = True
        Me.txtpendingamount.Size = New System.Drawing.Size(163, 24)
        Me.txtpendingamount.TabIndex = 210
        Me.txtpendingamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnsaveprint
        '
        Me.btnsaveprint.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnsaveprint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsaveprint.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsaveprint.ForeColor = System.Drawing.Color.White
        Me.btnsaveprint.Location = New System.Drawing.Point(654, 416)
        Me.btnsaveprint.Name = "btnsaveprint"
        Me.btnsaveprint.Size = New System.Drawing.Size(163, 36)
        Me.btnsaveprint.TabIndex = 14
        Me.btnsaveprint.Text = "PRINT INVOICE"
        Me.btnsaveprint.UseVisualStyleBackColor = False
        '
        'txtvatno
        '
        Me.txtvatno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtvatno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvatno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvatno.Location = New System.Drawing.Point(3, 464)
        Me.txtvatno.Multiline = True
        Me.txtvatno.Name = "txtvatno"
        Me.txtvatno.ReadOnly = True
        Me.txtvatno.Size = New System.Drawing.Size(99, 24)
        Me.txtvatno.TabIndex = 214
        Me.txtvatno.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtvatno.Visible = False
        '
        'txtvatnamount
        '
        Me.txtvatnamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtvatnamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvatnamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvatnamount.Location = New System.Drawing.Point(4, 358)
        Me.txtvatnamount.Multiline = True
        Me.txtvatnamount.Name = "txtvatnamount"
        Me.txtvatnamount.ReadOnly = True
        Me.txtvatnamount.Size = New System.Drawing.Size(27, 24)
        Me.txtvatnamount.TabIndex = 215
        Me.txtvatnamount.Text = "0"
        Me.txtvatnamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtvatnamount.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(4, 443)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(119, 18)
        Me.Label22.TabIndex = 121
        Me.Label22.Text = "GST+Amount :"
        Me.Label22.Visible = False
        '
        'tempfinalamt
        '
        Me.tempfinalamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tempfinalamt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tempfinalamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tempfinalamt.Location = New System.Drawing.Point(3, 416)
        Me.tempfinalamt.Multiline = True
        Me.tempfinalamt.Name = "tempfinalamt"
        Me.tempfinalamt.ReadOnly = True
        Me.tempfinalamt.Size = New System.Drawing.Size(27, 24)
        Me.tempfinalamt.TabIndex = 217
        Me.tempfinalamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tempfinalamt.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(-1, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(830, 33)
        Me.Panel1.TabIndex = 218
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(791, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(33, 29)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "X"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Georgia", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(303, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(225, 29)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Generate Invoice"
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
        'txtsgstnumber
        '
        Me.txtsgstnumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsgstnumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsgstnumber.Location = New System.Drawing.Point(361, 416)
        Me.txtsgstnumber.Multiline = True
        Me.txtsgstnumber.Name = "txtsgstnumber"
        Me.txtsgstnumber.Size = New System.Drawing.Size(54, 24)
        Me.txtsgstnumber.TabIndex = 12
        Me.txtsgstnumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtsgstnumber.Visible = False
        '
        'txtsgstpercent
        '
        Me.txtsgstpercent.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtsgstpercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsgstpercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsgstpercent.Location = New System.Drawing.Point(421, 416)
        Me.txtsgstpercent.Multiline = True
        Me.txtsgstpercent.Name = "txtsgstpercent"
        Me.txtsgstpercent.ReadOnly = True
        Me.txtsgstpercent.Size = New System.Drawing.Size(103, 24)
        Me.txtsgstpercent.TabIndex = 221
        Me.txtsgstpercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtsgstpercent.Visible = False
        '
        'txtigstnumber
        '
        Me.txtigstnumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtigstnumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtigstnumber.Location = New System.Drawing.Point(361, 446)
        Me.txtigstnumber.Multiline = True
        Me.txtigstnumber.Name = "txtigstnumber"
        Me.txtigstnumber.Size = New System.Drawing.Size(54, 24)
        Me.txtigstnumber.TabIndex = 13
        Me.txtigstnumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtigstnumber.Visible = False
        '
        'txtigstpercent
        '
        Me.txtigstpercent.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtigstpercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtigstpercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtigstpercent.Location = New System.Drawing.Point(421, 446)
        Me.txtigstpercent.Multiline = True
        Me.txtigstpercent.Name = "txtigstpercent"
        Me.txtigstpercent.ReadOnly = True
        Me.txtigstpercent.Size = New System.Drawing.Size(103, 24)
        Me.txtigstpercent.TabIndex = 223
        Me.txtigstpercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtigstpercent.Visible = False
        '
        'lblcgst
        '
        Me.lblcgst.AutoSize = True
        Me.lblcgst.BackColor = System.Drawing.Color.Transparent
        Me.lblcgst.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcgst.Location = New System.Drawing.Point(296, 389)
        Me.lblcgst.Name = "lblcgst"
        Me.lblcgst.Size = New System.Drawing.Size(62, 18)
        Me.lblcgst.TabIndex = 225
        Me.lblcgst.Text = "CGST :"
        Me.lblcgst.Visible = False
        '
        'lblsgst
        '
        Me.lblsgst.AutoSize = True
        Me.lblsgst.BackColor = System.Drawing.Color.Transparent
        Me.lblsgst.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsgst.Location = New System.Drawing.Point(297, 419)
        Me.lblsgst.Name = "lblsgst"
        Me.lblsgst.Size = New System.Drawing.Size(61, 18)
        Me.lblsgst.TabIndex = 226
        Me.lblsgst.Text = "SGST :"
        Me.lblsgst.Visible = False
        '
        'lbligst
        '
        Me.lbligst.AutoSize = True
        Me.lbligst.BackColor = System.Drawing.Color.Transparent
        Me.lbligst.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbligst.Location = New System.Drawing.Point(298, 449)
        Me.lbligst.Name = "lbligst"
        Me.lbligst.Size = New System.Drawing.Size(59, 18)
        Me.lbligst.TabIndex = 227
        Me.lbligst.Text = "IGST :"
        Me.lbligst.Visible = False
        '
        'lblamtinword
        '
        Me.lblamtinword.AutoSize = True
        Me.lblamtinword.BackColor = System.Drawing.Color.Transparent
        Me.lblamtinword.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblamtinword.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.lblamtinword.Location = New System.Drawing.Point(81, 392)
        Me.lblamtinword.Name = "lblamtinword"
        Me.lblamtinword.Size = New System.Drawing.Size(79, 18)
        Me.lblamtinword.TabIndex = 221
        Me.lblamtinword.Text = "Amount :"
        Me.lblamtinword.Visible = False
        '
        'FRM_Billing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.back1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(825, 479)
        Me.Controls.Add(Me.lblamtinword)
        Me.Controls.Add(Me.lbligst)
        Me.Controls.Add(Me.lblsgst)
        Me.Controls.Add(Me.lblcgst)
        Me.Controls.Add(Me.txtigstnumber)
        Me.Controls.Add(Me.txtigstpercent)
        Me.Controls.Add(Me.txtsgstnumber)
        Me.Controls.Add(Me.txtsgstpercent)
        Me.Controls.Add(Me.txtbillno)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtvatnamount)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.txtworksqft)
        Me.Controls.Add(Me.txtcustomername)
        Me.Controls.Add(Me.txtcgstnumber)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.tempfinalamt)
        Me.Controls.Add(Me.txtvatno)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.btnsaveprint)
        Me.Controls.Add(Me.txtpendingamount)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txttotalamount)
        Me.Controls.Add(Me.txtadvance)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtcgstpercent)
        Me.Controls.Add(Me.txtfinalamount)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.txtdesigncharges)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_Billing"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Billing"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtbillno As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtdescription As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtsizeheight As System.Windows.Forms.TextBox
    Friend WithEvents txtsizewidth As System.Windows.Forms.TextBox
    Friend WithEvents txtprintrate As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtprintqty As System.Windows.Forms.TextBox
    Private WithEvents btnadd As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txttotalamount As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtfinalamount As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtdesigncharges As System.Windows.Forms.TextBox
    Friend WithEvents txtcgstpercent As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtadvance As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtpendingamount As System.Windows.Forms.TextBox
    Friend WithEvents btnsaveprint As System.Windows.Forms.Button
    Friend WithEvents txtamount As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents comboprinttype As System.Windows.Forms.ComboBox
    Friend WithEvents txtvatno As System.Windows.Forms.TextBox
    Friend WithEvents txtvatnamount As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents tempfinalamt As System.Windows.Forms.TextBox
    Friend WithEvents txtworksqft As System.Windows.Forms.TextBox
    Friend WithEvents txtcustomername As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteRowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtcgstnumber As System.Windows.Forms.TextBox
    Friend WithEvents txtsgstnumber As System.Windows.Forms.TextBox
    Friend WithEvents txtsgstpercent As System.Windows.Forms.TextBox
    Friend WithEvents txtigstnumber As System.Windows.Forms.TextBox
    Friend WithEvents txtigstpercent As System.Windows.Forms.TextBox
    Friend WithEvents lblcgst As System.Windows.Forms.Label
    Friend WithEvents lblsgst As System.Windows.Forms.Label
    Friend WithEvents lbligst As System.Windows.Forms.Label
    Friend WithEvents lblamtinword As System.Windows.Forms.Label
End Class
