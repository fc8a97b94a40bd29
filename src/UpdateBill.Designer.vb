<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateBill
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UpdateBill))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.txtupdate = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtbillno = New System.Windows.Forms.TextBox()
        Me.btnfindbill = New System.Windows.Forms.Button()
        Me.txtkeepername = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtdate = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.txtcontactno = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtworksqft = New System.Windows.Forms.TextBox()
        Me.txtdescription = New System.Windows.Forms.TextBox()
        Me.txtprinttype = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.btndelete = New System.Windows.Forms.Button()
        Me.txtprintqty = New System.Windows.Forms.TextBox()
        Me.btnedit = New System.Windows.Forms.Button()
        Me.txtprintrate = New System.Windows.Forms.TextBox()
        Me.txtremainingamt = New System.Windows.Forms.TextBox()
        Me.btnadd = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtsizewidth = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtsizeheight = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.dgvtypeofwork = New System.Windows.Forms.DataGridView()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.txtvatno = New System.Windows.Forms.TextBox()
        Me.combovat = New System.Windows.Forms.ComboBox()
        Me.txtvatamount = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.tempfinalamt = New System.Windows.Forms.TextBox()
        Me.txtvatnamount = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txttotalamount = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtpendingamount = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtadvance = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtdesigncharges = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtfinalamount = New System.Windows.Forms.TextBox()
        Me.txtbillheadiid = New System.Windows.Forms.TextBox()
        Me.txtdetailid = New System.Windows.Forms.TextBox()
        Me.txtpaydetailid = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvtypeofwork, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.txtupdate)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtbillno)
        Me.GroupBox1.Controls.Add(Me.btnfindbill)
        Me.GroupBox1.Controls.Add(Me.txtkeepername)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtname)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtdate)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtaddress)
        Me.GroupBox1.Controls.Add(Me.txtcontactno)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(767, 113)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DateTimePicker1.CustomFormat = "dd-MM-yyyy"
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(-1, -4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(123, 24)
        Me.DateTimePicker1.TabIndex = 253
        Me.DateTimePicker1.Visible = False
        '
        'txtupdate
        '
        Me.txtupdate.Location = New System.Drawing.Point(577, -11)
        Me.txtupdate.Name = "txtupdate"
        Me.txtupdate.Size = New System.Drawing.Size(33, 20)
        Me.txtupdate.TabIndex = 251
        Me.txtupdate.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 18)
        Me.Label2.TabIndex = 238
        Me.Label2.Text = "Bill No :"
        '
        'txtbillno
        '
        Me.txtbillno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbillno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbillno.Location = New System.Drawing.Point(2, 42)
        Me.txtbillno.Multiline = True
        Me.txtbillno.Name = "txtbillno"
        Me.txtbillno.Size = New System.Drawing.Size(115, 29)
        Me.txtbillno.TabIndex = 18
        '
        'btnfindbill
        '
        Me.btnfindbill.BackColor = System.Drawing.Color.Black
        Me.btnfindbill.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfindbill.ForeColor = System.Drawing.Color.White
        Me.btnfindbill.Location = New System.Drawing.Point(2, 74)
        Me.btnfindbill.Name = "btnfindbill"
        Me.btnfindbill.Size = New System.Drawing.Size(115, 32)
        Me.btnfindbill.TabIndex = 198
        Me.btnfindbill.Text = "Search Bill"
        Me.btnfindbill.UseVisualStyleBackColor = False
        '
        'txtkeepername
        '
        Me.txtkeepername.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtkeepername.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtkeepername.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtkeepername.Location = New System.Drawing.Point(526, 83)
        Me.txtkeepername.Multiline = True
        Me.txtkeepername.Name = "txtkeepername"
        Me.txtkeepername.Size = New System.Drawing.Size(237, 24)
        Me.txtkeepername.TabIndex = 237
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(421, 86)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(99, 18)
        Me.Label12.TabIndex = 236
        Me.Label12.Text = "Bill Keeper :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(154, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 18)
        Me.Label3.TabIndex = 215
        Me.Label3.Text = "Name :"
        '
        'txtname
        '
        Me.txtname.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtname.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname.Location = New System.Drawing.Point(239, 24)
        Me.txtname.Multiline = True
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(338, 24)
        Me.txtname.TabIndex = 216
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(580, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 18)
        Me.Label4.TabIndex = 217
        Me.Label4.Text = "Date :"
        '
        'txtdate
        '
        Me.txtdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdate.Location = New System.Drawing.Point(634, 24)
        Me.txtdate.Multiline = True
        Me.txtdate.Name = "txtdate"
        Me.txtdate.Size = New System.Drawing.Size(130, 24)
        Me.txtdate.TabIndex = 215
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(154, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 18)
        Me.Label5.TabIndex = 218
        Me.Label5.Text = "Address :"
        '
        'txtaddress
        '
        Me.txtaddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtaddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddress.Location = New System.Drawing.Point(239, 54)
        Me.txtaddress.Multiline = True
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(525, 24)
        Me.txtaddress.TabIndex = 219
        '
        'txtcontactno
        '
        Me.txtcontactno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtcontactno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcontactno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcontactno.Location = New System.Drawing.Point(239, 83)
        Me.txtcontactno.Multiline = True
        Me.txtcontactno.Name = "txtcontactno"
        Me.txtcontactno.Size = New System.Drawing.Size(177, 24)
        Me.txtcontactno.TabIndex = 221
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(125, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 18)
        Me.Label6.TabIndex = 220
        Me.Label6.Text = "Contact No :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Purple
        Me.Label1.Location = New System.Drawing.Point(303, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 32)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Update Bill"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.txtworksqft)
        Me.GroupBox2.Controls.Add(Me.txtdescription)
        Me.GroupBox2.Controls.Add(Me.txtprinttype)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.txtamount)
        Me.GroupBox2.Controls.Add(Me.btndelete)
        Me.GroupBox2.Controls.Add(Me.txtprintqty)
        Me.GroupBox2.Controls.Add(Me.btnedit)
        Me.GroupBox2.Controls.Add(Me.txtprintrate)
        Me.GroupBox2.Controls.Add(Me.txtremainingamt)
        Me.GroupBox2.Controls.Add(Me.btnadd)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txtsizewidth)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.txtsizeheight)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.dgvtypeofwork)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 135)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(764, 195)
        Me.GroupBox2.TabIndex = 215
        Me.GroupBox2.TabStop = False
        '
        'txtworksqft
        '
        Me.txtworksqft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtworksqft.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtworksqft.Location = New System.Drawing.Point(9, 160)
        Me.txtworksqft.Multiline = True
        Me.txtworksqft.Name = "txtworksqft"
        Me.txtworksqft.Size = New System.Drawing.Size(93, 24)
        Me.txtworksqft.TabIndex = 251
        Me.txtworksqft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtworksqft.Visible = False
        '
        'txtdescription
        '
        Me.txtdescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdescription.Location = New System.Drawing.Point(106, 44)
        Me.txtdescription.Multiline = True
        Me.txtdescription.Name = "txtdescription"
        Me.txtdescription.Size = New System.Drawing.Size(259, 24)
        Me.txtdescription.TabIndex = 243
        '
        'txtprinttype
        '
        Me.txtprinttype.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprinttype.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprinttype.Location = New System.Drawing.Point(107, 14)
        Me.txtprinttype.Multiline = True
        Me.txtprinttype.Name = "txtprinttype"
        Me.txtprinttype.Size = New System.Drawing.Size(259, 24)
        Me.txtprinttype.TabIndex = 242
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.Location = New System.Drawing.Point(29, 134)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(75, 18)
        Me.Label22.TabIndex = 241
        Me.Label22.Text = "Amount :"
        '
        'txtamount
        '
        Me.txtamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtamount.Location = New System.Drawing.Point(107, 131)
        Me.txtamount.Multiline = True
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(259, 24)
        Me.txtamount.TabIndex = 232
        Me.txtamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btndelete
        '
        Me.btndelete.BackColor = System.Drawing.Color.Black
        Me.btndelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndelete.ForeColor = System.Drawing.Color.White
        Me.btndelete.Location = New System.Drawing.Point(290, 157)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.Size = New System.Drawing.Size(76, 32)
        Me.btndelete.TabIndex = 231
        Me.btndelete.Text = "Delete"
        Me.btndelete.UseVisualStyleBackColor = False
        '
        'txtprintqty
        '
        Me.txtprintqty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprintqty.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprintqty.Location = New System.Drawing.Point(284, 102)
        Me.txtprintqty.Multiline = True
        Me.txtprintqty.Name = "txtprintqty"
        Me.txtprintqty.Size = New System.Drawing.Size(82, 24)
        Me.txtprintqty.TabIndex = 228
        Me.txtprintqty.Text = "1"
        Me.txtprintqty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnedit
        '
        Me.btnedit.BackColor = System.Drawing.Color.Black
        Me.btnedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnedit.ForeColor = System.Drawing.Color.White
        Me.btnedit.Location = New System.Drawing.Point(198, 157)
        Me.btnedit.Name = "btnedit"
        Me.btnedit.Size = New System.Drawing.Size(76, 32)
        Me.btnedit.TabIndex = 230
        Me.btnedit.Text = "Edit"
        Me.btnedit.UseVisualStyleBackColor = False
        '
        'txtprintrate
        '
        Me.txtprintrate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprintrate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprintrate.Location = New System.Drawing.Point(107, 102)
        Me.txtprintrate.Multiline = True
        Me.txtprintrate.Name = "txtprintrate"
        Me.txtprintrate.Size = New System.Drawing.Size(82, 24)
        Me.txtprintrate.TabIndex = 227
        Me.txtprintrate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtremainingamt
        '
        Me.txtremainingamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtremainingamt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtremainingamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtremainingamt.Location = New System.Drawing.Point(120, 309)
        Me.txtremainingamt.Multiline = True
        Me.txtremainingamt.Name = "txtremainingamt"
        Me.txtremainingamt.ReadOnly = True
        Me.txtremainingamt.Size = New System.Drawing.Size(177, 24)
        Me.txtremainingamt.TabIndex = 234
        '
        'btnadd
        '
        Me.btnadd.BackColor = System.Drawing.Color.Black
        Me.btnadd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnadd.ForeColor = System.Drawing.Color.White
        Me.btnadd.Location = New System.Drawing.Point(105, 157)
        Me.btnadd.Name = "btnadd"
        Me.btnadd.Size = New System.Drawing.Size(76, 32)
        Me.btnadd.TabIndex = 229
        Me.btnadd.Text = "ADD"
        Me.btnadd.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 312)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(97, 18)
        Me.Label11.TabIndex = 233
        Me.Label11.Text = "Remaining :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(197, 105)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 18)
        Me.Label14.TabIndex = 226
        Me.Label14.Text = "Quantity :"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(16, 104)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 18)
        Me.Label15.TabIndex = 225
        Me.Label15.Text = "Print Rate:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(222, 71)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 24)
        Me.Label16.TabIndex = 224
        Me.Label16.Text = "X"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(321, 78)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 13)
        Me.Label17.TabIndex = 223
        Me.Label17.Text = "(SQFT)"
        '
        'txtsizewidth
        '
        Me.txtsizewidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsizewidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsizewidth.Location = New System.Drawing.Point(249, 73)
        Me.txtsizewidth.Multiline = True
        Me.txtsizewidth.Name = "txtsizewidth"
        Me.txtsizewidth.Size = New System.Drawing.Size(66, 24)
        Me.txtsizewidth.TabIndex = 222
        Me.txtsizewidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(176, 77)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 13)
        Me.Label18.TabIndex = 221
        Me.Label18.Text = "(SQFT)"
        '
        'txtsizeheight
        '
        Me.txtsizeheight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsizeheight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsizeheight.Location = New System.Drawing.Point(107, 73)
        Me.txtsizeheight.Multiline = True
        Me.txtsizeheight.Name = "txtsizeheight"
        Me.txtsizeheight.Size = New System.Drawing.Size(66, 24)
        Me.txtsizeheight.TabIndex = 220
        Me.txtsizeheight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(13, 77)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(91, 18)
        Me.Label19.TabIndex = 219
        Me.Label19.Text = "Print Size :"
        '
        'dgvtypeofwork
        '
        Me.dgvtypeofwork.AllowUserToAddRows = False
        Me.dgvtypeofwork.AllowUserToDeleteRows = False
        Me.dgvtypeofwork.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgvtypeofwork.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvtypeofwork.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgvtypeofwork.Location = New System.Drawing.Point(372, 12)
        Me.dgvtypeofwork.Name = "dgvtypeofwork"
        Me.dgvtypeofwork.ReadOnly = True
        Me.dgvtypeofwork.Size = New System.Drawing.Size(385, 177)
        Me.dgvtypeofwork.TabIndex = 222
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(0, 47)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 18)
        Me.Label20.TabIndex = 217
        Me.Label20.Text = "Description :"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(10, 17)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(94, 18)
        Me.Label21.TabIndex = 216
        Me.Label21.Text = "Print Type :"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Red
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(155, 397)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(140, 45)
        Me.Button2.TabIndex = 235
        Me.Button2.Text = "Exit"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'btnupdate
        '
        Me.btnupdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnupdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnupdate.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnupdate.ForeColor = System.Drawing.Color.White
        Me.btnupdate.Location = New System.Drawing.Point(9, 397)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(140, 45)
        Me.btnupdate.TabIndex = 214
        Me.btnupdate.Text = "Update Now"
        Me.btnupdate.UseVisualStyleBackColor = False
        '
        'txtvatno
        '
        Me.txtvatno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtvatno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvatno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvatno.Location = New System.Drawing.Point(64, 363)
        Me.txtvatno.Multiline = True
        Me.txtvatno.Name = "txtvatno"
        Me.txtvatno.ReadOnly = True
        Me.txtvatno.Size = New System.Drawing.Size(170, 24)
        Me.txtvatno.TabIndex = 219
        Me.txtvatno.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtvatno.Visible = False
        '
        'combovat
        '
        Me.combovat.DropDownHeight = 150
        Me.combovat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combovat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combovat.FormattingEnabled = True
        Me.combovat.IntegralHeight = False
        Me.combovat.Location = New System.Drawing.Point(64, 335)
        Me.combovat.MaxDropDownItems = 5
        Me.combovat.Name = "combovat"
        Me.combovat.Size = New System.Drawing.Size(72, 24)
        Me.combovat.TabIndex = 217
        Me.combovat.Visible = False
        '
        'txtvatamount
        '
        Me.txtvatamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtvatamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvatamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvatamount.Location = New System.Drawing.Point(140, 336)
        Me.txtvatamount.Multiline = True
        Me.txtvatamount.Name = "txtvatamount"
        Me.txtvatamount.ReadOnly = True
        Me.txtvatamount.Size = New System.Drawing.Size(94, 24)
        Me.txtvatamount.TabIndex = 218
        Me.txtvatamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtvatamount.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(9, 338)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(57, 20)
        Me.CheckBox1.TabIndex = 216
        Me.CheckBox1.Text = "VAT"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'tempfinalamt
        '
        Me.tempfinalamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tempfinalamt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tempfinalamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tempfinalamt.Location = New System.Drawing.Point(363, 396)
        Me.tempfinalamt.Multiline = True
        Me.tempfinalamt.Name = "tempfinalamt"
        Me.tempfinalamt.ReadOnly = True
        Me.tempfinalamt.Size = New System.Drawing.Size(120, 24)
        Me.tempfinalamt.TabIndex = 240
        Me.tempfinalamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtvatnamount
        '
        Me.txtvatnamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtvatnamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvatnamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvatnamount.Location = New System.Drawing.Point(363, 366)
        Me.txtvatnamount.Multiline = True
        Me.txtvatnamount.Name = "txtvatnamount"
        Me.txtvatnamount.ReadOnly = True
        Me.txtvatnamount.Size = New System.Drawing.Size(120, 24)
        Me.txtvatnamount.TabIndex = 238
        Me.txtvatnamount.Text = "0"
        Me.txtvatnamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(242, 368)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(119, 18)
        Me.Label7.TabIndex = 239
        Me.Label7.Text = "Vat + Amount :"
        '
        'txttotalamount
        '
        Me.txttotalamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttotalamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttotalamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotalamount.Location = New System.Drawing.Point(363, 335)
        Me.txttotalamount.Multiline = True
        Me.txttotalamount.Name = "txttotalamount"
        Me.txttotalamount.ReadOnly = True
        Me.txttotalamount.Size = New System.Drawing.Size(120, 24)
        Me.txttotalamount.TabIndex = 236
        Me.txttotalamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(242, 337)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 18)
        Me.Label8.TabIndex = 237
        Me.Label8.Text = "Total Amount :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(483, 425)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(140, 18)
        Me.Label9.TabIndex = 248
        Me.Label9.Text = "Pending Amount :"
        '
        'txtpendingamount
        '
        Me.txtpendingamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtpendingamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpendingamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpendingamount.Location = New System.Drawing.Point(625, 422)
        Me.txtpendingamount.Multiline = True
        Me.txtpendingamount.Name = "txtpendingamount"
        Me.txtpendingamount.ReadOnly = True
        Me.txtpendingamount.Size = New System.Drawing.Size(144, 24)
        Me.txtpendingamount.TabIndex = 247
        Me.txtpendingamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(540, 395)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 18)
        Me.Label10.TabIndex = 246
        Me.Label10.Text = "Advance :"
        '
        'txtadvance
        '
        Me.txtadvance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtadvance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtadvance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadvance.Location = New System.Drawing.Point(625, 392)
        Me.txtadvance.Multiline = True
        Me.txtadvance.Name = "txtadvance"
        Me.txtadvance.ReadOnly = True
        Me.txtadvance.Size = New System.Drawing.Size(144, 24)
        Me.txtadvance.TabIndex = 245
        Me.txtadvance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(485, 337)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(138, 18)
        Me.Label13.TabIndex = 244
        Me.Label13.Text = "Desing Charges :"
        '
        'txtdesigncharges
        '
        Me.txtdesigncharges.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdesigncharges.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdesigncharges.Location = New System.Drawing.Point(625, 335)
        Me.txtdesigncharges.Multiline = True
        Me.txtdesigncharges.Name = "txtdesigncharges"
        Me.txtdesigncharges.Size = New System.Drawing.Size(144, 24)
        Me.txtdesigncharges.TabIndex = 243
        Me.txtdesigncharges.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(506, 367)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(116, 18)
        Me.Label23.TabIndex = 242
        Me.Label23.Text = "Final Amount :"
        '
        'txtfinalamount
        '
        Me.txtfinalamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtfinalamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfinalamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfinalamount.Location = New System.Drawing.Point(625, 364)
        Me.txtfinalamount.Multiline = True
        Me.txtfinalamount.Name = "txtfinalamount"
        Me.txtfinalamount.ReadOnly = True
        Me.txtfinalamount.Size = New System.Drawing.Size(144, 24)
        Me.txtfinalamount.TabIndex = 241
        Me.txtfinalamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtbillheadiid
        '
        Me.txtbillheadiid.Location = New System.Drawing.Point(509, 5)
        Me.txtbillheadiid.Name = "txtbillheadiid"
        Me.txtbillheadiid.Size = New System.Drawing.Size(33, 20)
        Me.txtbillheadiid.TabIndex = 250
        Me.txtbillheadiid.Visible = False
        '
        'txtdetailid
        '
        Me.txtdetailid.Location = New System.Drawing.Point(548, 5)
        Me.txtdetailid.Name = "txtdetailid"
        Me.txtdetailid.Size = New System.Drawing.Size(33, 20)
        Me.txtdetailid.TabIndex = 249
        Me.txtdetailid.Visible = False
        '
        'txtpaydetailid
        '
        Me.txtpaydetailid.Location = New System.Drawing.Point(14, 366)
        Me.txtpaydetailid.Name = "txtpaydetailid"
        Me.txtpaydetailid.Size = New System.Drawing.Size(33, 20)
        Me.txtpaydetailid.TabIndex = 252
        Me.txtpaydetailid.Visible = False
        '
        'UpdateBill
        '
        Me.AcceptButton = Me.btnfindbill
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(786, 458)
        Me.Controls.Add(Me.txtpaydetailid)
        Me.Controls.Add(Me.txtbillheadiid)
        Me.Controls.Add(Me.txtdetailid)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtpendingamount)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtadvance)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtdesigncharges)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtfinalamount)
        Me.Controls.Add(Me.tempfinalamt)
        Me.Controls.Add(Me.txtvatnamount)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txttotalamount)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtvatno)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.combovat)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtvatamount)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "UpdateBill"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UpdateBill"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgvtypeofwork, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents btnfindbill As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtbillno As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtkeepername As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btnupdate As System.Windows.Forms.Button
    Friend WithEvents txtremainingamt As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents dgvtypeofwork As System.Windows.Forms.DataGridView
    Friend WithEvents txtcontactno As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtdate As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtamount As System.Windows.Forms.TextBox
    Private WithEvents btndelete As System.Windows.Forms.Button
    Friend WithEvents txtprintqty As System.Windows.Forms.TextBox
    Private WithEvents btnedit As System.Windows.Forms.Button
    Friend WithEvents txtprintrate As System.Windows.Forms.TextBox
    Private WithEvents btnadd As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtsizewidth As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtsizeheight As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtvatno As System.Windows.Forms.TextBox
    Friend WithEvents combovat As System.Windows.Forms.ComboBox
    Friend WithEvents txtvatamount As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents tempfinalamt As System.Windows.Forms.TextBox
    Friend WithEvents txtvatnamount As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txttotalamount As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtpendingamount As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtadvance As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtdesigncharges As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtfinalamount As System.Windows.Forms.TextBox
    Friend WithEvents txtupdate As System.Windows.Forms.TextBox
    Friend WithEvents txtbillheadiid As System.Windows.Forms.TextBox
    Friend WithEvents txtdetailid As System.Windows.Forms.TextBox
    Friend WithEvents txtprinttype As System.Windows.Forms.TextBox
    Friend WithEvents txtdescription As System.Windows.Forms.TextBox
    Friend WithEvents txtworksqft As System.Windows.Forms.TextBox
    Friend WithEvents txtpaydetailid As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
End Class
