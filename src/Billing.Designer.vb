<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Billing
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Billing))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtbillno = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtcustomername = New System.Windows.Forms.ComboBox()
        Me.txtpaydetailid = New System.Windows.Forms.TextBox()
        Me.txtupdate = New System.Windows.Forms.TextBox()
        Me.txtbillheadiid = New System.Windows.Forms.TextBox()
        Me.txtdetailid = New System.Windows.Forms.TextBox()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtcontactno = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtworksqft = New System.Windows.Forms.TextBox()
        Me.comboprinttype = New System.Windows.Forms.ComboBox()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.dgvtypeofwork = New System.Windows.Forms.DataGridView()
        Me.btndelete = New System.Windows.Forms.Button()
        Me.txtprintqty = New System.Windows.Forms.TextBox()
        Me.btnedit = New System.Windows.Forms.Button()
        Me.txtprintrate = New System.Windows.Forms.TextBox()
        Me.btnadd = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtsizewidth = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtsizeheight = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtdescription = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txttotalamount = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtfinalamount = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtdesigncharges = New System.Windows.Forms.TextBox()
        Me.txtvatamount = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtadvance = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtpendingamount = New System.Windows.Forms.TextBox()
        Me.btnsaveprint = New System.Windows.Forms.Button()
        Me.btnexit = New System.Windows.Forms.Button()
        Me.combovat = New System.Windows.Forms.ComboBox()
        Me.txtvatno = New System.Windows.Forms.TextBox()
        Me.txtvatnamount = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tempfinalamt = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvtypeofwork, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Purple
        Me.Label1.Location = New System.Drawing.Point(345, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 32)
        Me.Label1.TabIndex = 109
        Me.Label1.Text = "Billing"
        '
        'txtbillno
        '
        Me.txtbillno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtbillno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbillno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbillno.Location = New System.Drawing.Point(156, 39)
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
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(84, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 18)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "Bill No :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(141, 18)
        Me.Label3.TabIndex = 104
        Me.Label3.Text = "Customer Name :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(511, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 18)
        Me.Label4.TabIndex = 106
        Me.Label4.Text = "Contact No :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(534, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 18)
        Me.Label5.TabIndex = 107
        Me.Label5.Text = "Bill Date :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DateTimePicker1.CustomFormat = "dd-MM-yyyy"
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(618, 49)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(161, 24)
        Me.DateTimePicker1.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.txtcustomername)
        Me.GroupBox1.Controls.Add(Me.txtpaydetailid)
        Me.GroupBox1.Controls.Add(Me.txtupdate)
        Me.GroupBox1.Controls.Add(Me.txtbillheadiid)
        Me.GroupBox1.Controls.Add(Me.txtdetailid)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.txtaddress)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtcontactno)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 17)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(785, 142)
        Me.GroupBox1.TabIndex = 108
        Me.GroupBox1.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.OldLace
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Book Antiqua", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(508, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 30)
        Me.Label21.TabIndex = 219
        Me.Label21.Text = "Label23"
        Me.Label21.Visible = False
        '
        'txtcustomername
        '
        Me.txtcustomername.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtcustomername.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txtcustomername.DropDownHeight = 150
        Me.txtcustomername.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.txtcustomername.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcustomername.FormattingEnabled = True
        Me.txtcustomername.IntegralHeight = False
        Me.txtcustomername.Location = New System.Drawing.Point(148, 52)
        Me.txtcustomername.MaxDropDownItems = 5
        Me.txtcustomername.Name = "txtcustomername"
        Me.txtcustomername.Size = New System.Drawing.Size(360, 24)
        Me.txtcustomername.TabIndex = 218
        '
        'txtpaydetailid
        '
        Me.txtpaydetailid.Location = New System.Drawing.Point(47, 105)
        Me.txtpaydetailid.Name = "txtpaydetailid"
        Me.txtpaydetailid.Size = New System.Drawing.Size(33, 20)
        Me.txtpaydetailid.TabIndex = 217
        Me.txtpaydetailid.Visible = False
        '
        'txtupdate
        '
        Me.txtupdate.Location = New System.Drawing.Point(8, 105)
        Me.txtupdate.Name = "txtupdate"
        Me.txtupdate.Size = New System.Drawing.Size(33, 20)
        Me.txtupdate.TabIndex = 216
        Me.txtupdate.Visible = False
        '
        'txtbillheadiid
        '
        Me.txtbillheadiid.Location = New System.Drawing.Point(8, 19)
        Me.txtbillheadiid.Name = "txtbillheadiid"
        Me.txtbillheadiid.Size = New System.Drawing.Size(33, 20)
        Me.txtbillheadiid.TabIndex = 130
        Me.txtbillheadiid.Visible = False
        '
        'txtdetailid
        '
        Me.txtdetailid.Location = New System.Drawing.Point(47, 19)
        Me.txtdetailid.Name = "txtdetailid"
        Me.txtdetailid.Size = New System.Drawing.Size(33, 20)
        Me.txtdetailid.TabIndex = 121
        Me.txtdetailid.Visible = False
        '
        'txtaddress
        '
        Me.txtaddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddress.Location = New System.Drawing.Point(148, 82)
        Me.txtaddress.Multiline = True
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(360, 54)
        Me.txtaddress.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(67, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 18)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "Address :"
        '
        'txtcontactno
        '
        Me.txtcontactno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcontactno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcontactno.Location = New System.Drawing.Point(618, 85)
        Me.txtcontactno.MaxLength = 10
        Me.txtcontactno.Multiline = True
        Me.txtcontactno.Name = "txtcontactno"
        Me.txtcontactno.Size = New System.Drawing.Size(161, 24)
        Me.txtcontactno.TabIndex = 4
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.txtworksqft)
        Me.GroupBox2.Controls.Add(Me.comboprinttype)
        Me.GroupBox2.Controls.Add(Me.txtamount)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.dgvtypeofwork)
        Me.GroupBox2.Controls.Add(Me.btndelete)
        Me.GroupBox2.Controls.Add(Me.txtprintqty)
        Me.GroupBox2.Controls.Add(Me.btnedit)
        Me.GroupBox2.Controls.Add(Me.txtprintrate)
        Me.GroupBox2.Controls.Add(Me.btnadd)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtsizewidth)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txtsizeheight)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.txtdescription)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 161)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(785, 190)
        Me.GroupBox2.TabIndex = 110
        Me.GroupBox2.TabStop = False
        '
        'txtworksqft
        '
        Me.txtworksqft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtworksqft.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtworksqft.Location = New System.Drawing.Point(6, 161)
        Me.txtworksqft.Multiline = True
        Me.txtworksqft.Name = "txtworksqft"
        Me.txtworksqft.Size = New System.Drawing.Size(93, 24)
        Me.txtworksqft.TabIndex = 201
        Me.txtworksqft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtworksqft.Visible = False
        '
        'comboprinttype
        '
        Me.comboprinttype.DropDownHeight = 150
        Me.comboprinttype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboprinttype.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboprinttype.FormattingEnabled = True
        Me.comboprinttype.IntegralHeight = False
        Me.comboprinttype.Location = New System.Drawing.Point(107, 13)
        Me.comboprinttype.MaxDropDownItems = 5
        Me.comboprinttype.Name = "comboprinttype"
        Me.comboprinttype.Size = New System.Drawing.Size(259, 24)
        Me.comboprinttype.TabIndex = 5
        '
        'txtamount
        '
        Me.txtamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtamount.Location = New System.Drawing.Point(107, 130)
        Me.txtamount.Multiline = True
        Me.txtamount.Name = "txtamount"
        Me.txtamount.ReadOnly = True
        Me.txtamount.Size = New System.Drawing.Size(259, 24)
        Me.txtamount.TabIndex = 11
        Me.txtamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(28, 133)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(75, 18)
        Me.Label20.TabIndex = 115
        Me.Label20.Text = "Amount :"
        '
        'dgvtypeofwork
        '
        Me.dgvtypeofwork.AllowUserToAddRows = False
        Me.dgvtypeofwork.AllowUserToDeleteRows = False
        Me.dgvtypeofwork.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvtypeofwork.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvtypeofwork.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgvtypeofwork.Location = New System.Drawing.Point(372, 13)
        Me.dgvtypeofwork.Name = "dgvtypeofwork"
        Me.dgvtypeofwork.ReadOnly = True
        Me.dgvtypeofwork.Size = New System.Drawing.Size(407, 171)
        Me.dgvtypeofwork.TabIndex = 126
        '
        'btndelete
        '
        Me.btndelete.BackColor = System.Drawing.Color.Black
        Me.btndelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndelete.ForeColor = System.Drawing.Color.White
        Me.btndelete.Location = New System.Drawing.Point(290, 156)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.Size = New System.Drawing.Size(76, 32)
        Me.btndelete.TabIndex = 13
        Me.btndelete.Text = "Delete"
        Me.btndelete.UseVisualStyleBackColor = False
        '
        'txtprintqty
        '
        Me.txtprintqty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprintqty.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprintqty.Location = New System.Drawing.Point(284, 101)
        Me.txtprintqty.Multiline = True
        Me.txtprintqty.Name = "txtprintqty"
        Me.txtprintqty.Size = New System.Drawing.Size(82, 24)
        Me.txtprintqty.TabIndex = 10
        Me.txtprintqty.Text = "1"
        Me.txtprintqty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnedit
        '
        Me.btnedit.BackColor = System.Drawing.Color.Black
        Me.btnedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnedit.ForeColor = System.Drawing.Color.White
        Me.btnedit.Location = New System.Drawing.Point(198, 156)
        Me.btnedit.Name = "btnedit"
        Me.btnedit.Size = New System.Drawing.Size(76, 32)
        Me.btnedit.TabIndex = 12
        Me.btnedit.Text = "Edit"
        Me.btnedit.UseVisualStyleBackColor = False
        '
        'txtprintrate
        '
        Me.txtprintrate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprintrate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprintrate.Location = New System.Drawing.Point(107, 101)
        Me.txtprintrate.Multiline = True
        Me.txtprintrate.Name = "txtprintrate"
        Me.txtprintrate.Size = New System.Drawing.Size(82, 24)
        Me.txtprintrate.TabIndex = 9
        Me.txtprintrate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnadd
        '
        Me.btnadd.BackColor = System.Drawing.Color.Black
        Me.btnadd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnadd.ForeColor = System.Drawing.Color.White
        Me.btnadd.Location = New System.Drawing.Point(105, 156)
        Me.btnadd.Name = "btnadd"
        Me.btnadd.Size = New System.Drawing.Size(76, 32)
        Me.btnadd.TabIndex = 11
        Me.btnadd.Text = "ADD"
        Me.btnadd.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(197, 104)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 18)
        Me.Label14.TabIndex = 119
        Me.Label14.Text = "Quantity :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(16, 103)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 18)
        Me.Label13.TabIndex = 114
        Me.Label13.Text = "Print Rate:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(222, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 24)
        Me.Label12.TabIndex = 117
        Me.Label12.Text = "X"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(321, 77)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 13)
        Me.Label11.TabIndex = 118
        Me.Label11.Text = "(SQFT)"
        '
        'txtsizewidth
        '
        Me.txtsizewidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsizewidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsizewidth.Location = New System.Drawing.Point(249, 72)
        Me.txtsizewidth.Multiline = True
        Me.txtsizewidth.Name = "txtsizewidth"
        Me.txtsizewidth.Size = New System.Drawing.Size(66, 24)
        Me.txtsizewidth.TabIndex = 8
        Me.txtsizewidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(176, 76)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 13)
        Me.Label10.TabIndex = 116
        Me.Label10.Text = "(SQFT)"
        '
        'txtsizeheight
        '
        Me.txtsizeheight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsizeheight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsizeheight.Location = New System.Drawing.Point(107, 72)
        Me.txtsizeheight.Multiline = True
        Me.txtsizeheight.Name = "txtsizeheight"
        Me.txtsizeheight.Size = New System.Drawing.Size(66, 24)
        Me.txtsizeheight.TabIndex = 7
        Me.txtsizeheight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(13, 75)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 18)
        Me.Label9.TabIndex = 113
        Me.Label9.Text = "Print Size :"
        '
        'txtdescription
        '
        Me.txtdescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdescription.Location = New System.Drawing.Point(107, 43)
        Me.txtdescription.Multiline = True
        Me.txtdescription.Name = "txtdescription"
        Me.txtdescription.Size = New System.Drawing.Size(259, 24)
        Me.txtdescription.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(0, 46)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 18)
        Me.Label7.TabIndex = 112
        Me.Label7.Text = "Description :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(10, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 18)
        Me.Label8.TabIndex = 111
        Me.Label8.Text = "Print Type :"
        '
        'txttotalamount
        '
        Me.txttotalamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttotalamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttotalamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotalamount.Location = New System.Drawing.Point(362, 356)
        Me.txttotalamount.Multiline = True
        Me.txttotalamount.Name = "txttotalamount"
        Me.txttotalamount.ReadOnly = True
        Me.txttotalamount.Size = New System.Drawing.Size(120, 24)
        Me.txttotalamount.TabIndex = 100
        Me.txttotalamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(241, 358)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(118, 18)
        Me.Label15.TabIndex = 120
        Me.Label15.Text = "Total Amount :"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(14, 359)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(57, 20)
        Me.CheckBox1.TabIndex = 141
        Me.CheckBox1.Text = "VAT"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(507, 390)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(116, 18)
        Me.Label17.TabIndex = 123
        Me.Label17.Text = "Final Amount :"
        '
        'txtfinalamount
        '
        Me.txtfinalamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtfinalamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfinalamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfinalamount.Location = New System.Drawing.Point(626, 387)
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
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(486, 360)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(138, 18)
        Me.Label18.TabIndex = 122
        Me.Label18.Text = "Desing Charges :"
        '
        'txtdesigncharges
        '
        Me.txtdesigncharges.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdesigncharges.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdesigncharges.Location = New System.Drawing.Point(626, 358)
        Me.txtdesigncharges.Multiline = True
        Me.txtdesigncharges.Name = "txtdesigncharges"
        Me.txtdesigncharges.Size = New System.Drawing.Size(163, 24)
        Me.txtdesigncharges.TabIndex = 16
        Me.txtdesigncharges.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtvatamount
        '
        Me.txtvatamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtvatamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvatamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvatamount.Location = New System.Drawing.Point(145, 357)
        Me.txtvatamount.Multiline = True
        Me.txtvatamount.Name = "txtvatamount"
        Me.txtvatamount.ReadOnly = True
        Me.txtvatamount.Size = New System.Drawing.Size(94, 24)
        Me.txtvatamount.TabIndex = 207
        Me.txtvatamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtvatamount.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(541, 420)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(81, 18)
        Me.Label16.TabIndex = 124
        Me.Label16.Text = "Advance :"
        '
        'txtadvance
        '
        Me.txtadvance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtadvance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadvance.Location = New System.Drawing.Point(626, 417)
        Me.txtadvance.Multiline = True
        Me.txtadvance.Name = "txtadvance"
        Me.txtadvance.Size = New System.Drawing.Size(163, 24)
        Me.txtadvance.TabIndex = 17
        Me.txtadvance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(484, 450)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(140, 18)
        Me.Label19.TabIndex = 125
        Me.Label19.Text = "Pending Amount :"
        '
        'txtpendingamount
        '
        Me.txtpendingamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtpendingamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpendingamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpendingamount.Location = New System.Drawing.Point(626, 447)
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
        Me.btnsaveprint.Location = New System.Drawing.Point(12, 424)
        Me.btnsaveprint.Name = "btnsaveprint"
        Me.btnsaveprint.Size = New System.Drawing.Size(140, 47)
        Me.btnsaveprint.TabIndex = 18
        Me.btnsaveprint.Text = "PRINT BILL"
        Me.btnsaveprint.UseVisualStyleBackColor = False
        '
        'btnexit
        '
        Me.btnexit.BackColor = System.Drawing.Color.Red
        Me.btnexit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnexit.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.ForeColor = System.Drawing.Color.White
        Me.btnexit.Location = New System.Drawing.Point(168, 424)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(117, 47)
        Me.btnexit.TabIndex = 19
        Me.btnexit.Text = "E X I T"
        Me.btnexit.UseVisualStyleBackColor = False
        '
        'combovat
        '
        Me.combovat.DropDownHeight = 150
        Me.combovat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combovat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combovat.FormattingEnabled = True
        Me.combovat.IntegralHeight = False
        Me.combovat.Location = New System.Drawing.Point(69, 356)
        Me.combovat.MaxDropDownItems = 5
        Me.combovat.Name = "combovat"
        Me.combovat.Size = New System.Drawing.Size(72, 24)
        Me.combovat.TabIndex = 151
        Me.combovat.Visible = False
        '
        'txtvatno
        '
        Me.txtvatno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtvatno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvatno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvatno.Location = New System.Drawing.Point(69, 384)
        Me.txtvatno.Multiline = True
        Me.txtvatno.Name = "txtvatno"
        Me.txtvatno.ReadOnly = True
        Me.txtvatno.Size = New System.Drawing.Size(170, 24)
        Me.txtvatno.TabIndex = 214
        Me.txtvatno.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtvatno.Visible = False
        '
        'txtvatnamount
        '
        Me.txtvatnamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtvatnamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvatnamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvatnamount.Location = New System.Drawing.Point(362, 387)
        Me.txtvatnamount.Multiline = True
        Me.txtvatnamount.Name = "txtvatnamount"
        Me.txtvatnamount.ReadOnly = True
        Me.txtvatnamount.Size = New System.Drawing.Size(120, 24)
        Me.txtvatnamount.TabIndex = 215
        Me.txtvatnamount.Text = "0"
        Me.txtvatnamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(241, 389)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(119, 18)
        Me.Label22.TabIndex = 121
        Me.Label22.Text = "Vat + Amount :"
        '
        'tempfinalamt
        '
        Me.tempfinalamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tempfinalamt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tempfinalamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tempfinalamt.Location = New System.Drawing.Point(362, 414)
        Me.tempfinalamt.Multiline = True
        Me.tempfinalamt.Name = "tempfinalamt"
        Me.tempfinalamt.ReadOnly = True
        Me.tempfinalamt.Size = New System.Drawing.Size(120, 24)
        Me.tempfinalamt.TabIndex = 217
        Me.tempfinalamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tempfinalamt.Visible = False
        '
        'Billing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(801, 485)
        Me.Controls.Add(Me.tempfinalamt)
        Me.Controls.Add(Me.txtvatnamount)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.txtvatno)
        Me.Controls.Add(Me.combovat)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.btnsaveprint)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtpendingamount)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtadvance)
        Me.Controls.Add(Me.txtvatamount)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txttotalamount)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtdesigncharges)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtfinalamount)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtbillno)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Billing"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Billing"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgvtypeofwork, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtbillno As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtdescription As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtsizeheight As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtsizewidth As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtprintrate As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtprintqty As System.Windows.Forms.TextBox
    Private WithEvents btndelete As System.Windows.Forms.Button
    Private WithEvents btnedit As System.Windows.Forms.Button
    Private WithEvents btnadd As System.Windows.Forms.Button
    Friend WithEvents dgvtypeofwork As System.Windows.Forms.DataGridView
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txttotalamount As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtfinalamount As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtdesigncharges As System.Windows.Forms.TextBox
    Friend WithEvents txtvatamount As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtadvance As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtpendingamount As System.Windows.Forms.TextBox
    Friend WithEvents btnsaveprint As System.Windows.Forms.Button
    Friend WithEvents btnexit As System.Windows.Forms.Button
    Friend WithEvents txtamount As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtdetailid As System.Windows.Forms.TextBox
    Friend WithEvents combovat As System.Windows.Forms.ComboBox
    Friend WithEvents comboprinttype As System.Windows.Forms.ComboBox
    Friend WithEvents txtbillheadiid As System.Windows.Forms.TextBox
    Friend WithEvents txtvatno As System.Windows.Forms.TextBox
    Friend WithEvents txtupdate As System.Windows.Forms.TextBox
    Friend WithEvents txtvatnamount As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents tempfinalamt As System.Windows.Forms.TextBox
    Friend WithEvents txtpaydetailid As System.Windows.Forms.TextBox
    Friend WithEvents txtworksqft As System.Windows.Forms.TextBox
    Friend WithEvents txtcontactno As System.Windows.Forms.TextBox
    Friend WithEvents txtcustomername As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
End Class
