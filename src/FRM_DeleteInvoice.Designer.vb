<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_DeleteInvoice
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtbillno = New System.Windows.Forms.TextBox()
        Me.btnshow = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtarchitectname = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtclientname = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txttotalsqft = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtrate = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtadvance = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtcgstnum = New System.Windows.Forms.TextBox()
        Me.txtcgstamount = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtsgstnum = New System.Windows.Forms.TextBox()
        Me.txtsgstamount = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtfinalamount = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtpendingamount = New System.Windows.Forms.TextBox()
        Me.btnDeleteInvoice = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Imprint MT Shadow", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(270, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 32)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "DELETE BILL"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(695, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(33, 29)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "X"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(56, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 23)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "Bill No :"
        '
        'txtbillno
        '
        Me.txtbillno.BackColor = System.Drawing.Color.White
        Me.txtbillno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbillno.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtbillno.Location = New System.Drawing.Point(131, 43)
        Me.txtbillno.Multiline = True
        Me.txtbillno.Name = "txtbillno"
        Me.txtbillno.Size = New System.Drawing.Size(81, 24)
        Me.txtbillno.TabIndex = 0
        Me.txtbillno.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnshow
        '
        Me.btnshow.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnshow.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.btnshow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnshow.Font = New System.Drawing.Font("Baskerville Old Face", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnshow.ForeColor = System.Drawing.Color.White
        Me.btnshow.Location = New System.Drawing.Point(218, 41)
        Me.btnshow.Name = "btnshow"
        Me.btnshow.Size = New System.Drawing.Size(64, 26)
        Me.btnshow.TabIndex = 1
        Me.btnshow.Text = "Show"
        Me.btnshow.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(22, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 23)
        Me.Label3.TabIndex = 105
        Me.Label3.Text = "Consultant :"
        '
        'txtarchitectname
        '
        Me.txtarchitectname.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtarchitectname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtarchitectname.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtarchitectname.Location = New System.Drawing.Point(131, 76)
        Me.txtarchitectname.Multiline = True
        Me.txtarchitectname.Name = "txtarchitectname"
        Me.txtarchitectname.ReadOnly = True
        Me.txtarchitectname.Size = New System.Drawing.Size(398, 24)
        Me.txtarchitectname.TabIndex = 200
        Me.txtarchitectname.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(63, 111)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 23)
        Me.Label10.TabIndex = 107
        Me.Label10.Text = "Client :"
        '
        'txtclientname
        '
        Me.txtclientname.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtclientname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclientname.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtclientname.Location = New System.Drawing.Point(131, 109)
        Me.txtclientname.Multiline = True
        Me.txtclientname.Name = "txtclientname"
        Me.txtclientname.ReadOnly = True
        Me.txtclientname.Size = New System.Drawing.Size(398, 24)
        Me.txtclientname.TabIndex = 201
        Me.txtclientname.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(538, 107)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 23)
        Me.Label5.TabIndex = 109
        Me.Label5.Text = "Date :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dd-MM-yyyy"
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(600, 107)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(128, 24)
        Me.DateTimePicker1.TabIndex = 202
        Me.DateTimePicker1.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(43, 143)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 23)
        Me.Label7.TabIndex = 111
        Me.Label7.Text = "Address :"
        '
        'txtaddress
        '
        Me.txtaddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtaddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaddress.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtaddress.Location = New System.Drawing.Point(131, 142)
        Me.txtaddress.Multiline = True
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.ReadOnly = True
        Me.txtaddress.Size = New System.Drawing.Size(597, 24)
        Me.txtaddress.TabIndex = 203
        Me.txtaddress.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.DataGridView1)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.txttotalsqft)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 172)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(716, 194)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(6, 14)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(480, 173)
        Me.DataGridView1.TabIndex = 218
        Me.DataGridView1.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(500, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(103, 23)
        Me.Label15.TabIndex = 115
        Me.Label15.Text = "Total [Sqft]:"
        '
        'txttotalsqft
        '
        Me.txttotalsqft.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttotalsqft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttotalsqft.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txttotalsqft.Location = New System.Drawing.Point(500, 42)
        Me.txttotalsqft.Multiline = True
        Me.txttotalsqft.Name = "txttotalsqft"
        Me.txttotalsqft.ReadOnly = True
        Me.txttotalsqft.Size = New System.Drawing.Size(205, 24)
        Me.txttotalsqft.TabIndex = 204
        Me.txttotalsqft.TabStop = False
        Me.txttotalsqft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(70, 372)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 23)
        Me.Label4.TabIndex = 117
        Me.Label4.Text = "Rate :"
        '
        'txtrate
        '
        Me.txtrate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtrate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrate.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtrate.Location = New System.Drawing.Point(131, 372)
        Me.txtrate.Multiline = True
        Me.txtrate.Name = "txtrate"
        Me.txtrate.ReadOnly = True
        Me.txtrate.Size = New System.Drawing.Size(179, 24)
        Me.txtrate.TabIndex = 205
        Me.txtrate.TabStop = False
        Me.txtrate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(40, 403)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 23)
        Me.Label6.TabIndex = 119
        Me.Label6.Text = "Advance :"
        '
        'txtadvance
        '
        Me.txtadvance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtadvance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtadvance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtadvance.Location = New System.Drawing.Point(131, 402)
        Me.txtadvance.Multiline = True
        Me.txtadvance.Name = "txtadvance"
        Me.txtadvance.ReadOnly = True
        Me.txtadvance.Size = New System.Drawing.Size(179, 24)
        Me.txtadvance.TabIndex = 206
        Me.txtadvance.TabStop = False
        Me.txtadvance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Label8.TabIndex = 121
        Me.Label8.Text = "CGST :"
        '
        'txtcgstnum
        '
        Me.txtcgstnum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtcgstnum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcgstnum.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtcgstnum.Location = New System.Drawing.Point(131, 433)
        Me.txtcgstnum.Multiline = True
        Me.txtcgstnum.Name = "txtcgstnum"
        Me.txtcgstnum.ReadOnly = True
        Me.txtcgstnum.Size = New System.Drawing.Size(59, 24)
        Me.txtcgstnum.TabIndex = 207
        Me.txtcgstnum.TabStop = False
        Me.txtcgstnum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.txtcgstamount.TabIndex = 208
        Me.txtcgstamount.TabStop = False
        Me.txtcgstamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Label9.TabIndex = 124
        Me.Label9.Text = "SGST :"
        '
        'txtsgstnum
        '
        Me.txtsgstnum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtsgstnum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsgstnum.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtsgstnum.Location = New System.Drawing.Point(131, 463)
        Me.txtsgstnum.Multiline = True
        Me.txtsgstnum.Name = "txtsgstnum"
        Me.txtsgstnum.ReadOnly = True
        Me.txtsgstnum.Size = New System.Drawing.Size(59, 24)
        Me.txtsgstnum.TabIndex = 209
        Me.txtsgstnum.TabStop = False
        Me.txtsgstnum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.txtsgstamount.TabIndex = 210
        Me.txtsgstamount.TabStop = False
        Me.txtsgstamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(455, 372)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(97, 23)
        Me.Label17.TabIndex = 127
        Me.Label17.Text = "Final Amt :"
        '
        'txtfinalamount
        '
        Me.txtfinalamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtfinalamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfinalamount.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtfinalamount.Location = New System.Drawing.Point(555, 371)
        Me.txtfinalamount.Multiline = True
        Me.txtfinalamount.Name = "txtfinalamount"
        Me.txtfinalamount.ReadOnly = True
        Me.txtfinalamount.Size = New System.Drawing.Size(167, 24)
        Me.txtfinalamount.TabIndex = 211
        Me.txtfinalamount.TabStop = False
        Me.txtfinalamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(432, 406)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 23)
        Me.Label19.TabIndex = 129
        Me.Label19.Text = "Balance Amt :"
        '
        'txtpendingamount
        '
        Me.txtpendingamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtpendingamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpendingamount.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtpendingamount.Location = New System.Drawing.Point(555, 405)
        Me.txtpendingamount.Multiline = True
        Me.txtpendingamount.Name = "txtpendingamount"
        Me.txtpendingamount.ReadOnly = True
        Me.txtpendingamount.Size = New System.Drawing.Size(167, 24)
        Me.txtpendingamount.TabIndex = 212
        Me.txtpendingamount.TabStop = False
        Me.txtpendingamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnDeleteInvoice
        '
        Me.btnDeleteInvoice.BackColor = System.Drawing.Color.Maroon
        Me.btnDeleteInvoice.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.btnDeleteInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteInvoice.Font = New System.Drawing.Font("Lucida Console", 14.25!)
        Me.btnDeleteInvoice.ForeColor = System.Drawing.Color.White
        Me.btnDeleteInvoice.Location = New System.Drawing.Point(555, 437)
        Me.btnDeleteInvoice.Name = "btnDeleteInvoice"
        Me.btnDeleteInvoice.Size = New System.Drawing.Size(167, 35)
        Me.btnDeleteInvoice.TabIndex = 2
        Me.btnDeleteInvoice.Text = "DELETE INVOICE"
        Me.btnDeleteInvoice.UseVisualStyleBackColor = False
        '
        'FRM_DeleteInvoice
        '
        Me.AcceptButton = Me.btnshow
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.FlaxBilling.My.Resources.Resources._123
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(740, 501)
        Me.Controls.Add(Me.btnDeleteInvoice)
        Me.Controls.Add(Me.txtpendingamount)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtfinalamount)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtsgstamount)
        Me.Controls.Add(Me.txtsgstnum)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtcgstamount)
        Me.Controls.Add(Me.txtcgstnum)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtadvance)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtrate)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtclientname)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtarchitectname)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnshow)
        Me.Controls.Add(Me.txtbillno)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FRM_DeleteInvoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Delete Invoice"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtbillno As System.Windows.Forms.TextBox
    Friend WithEvents btnshow As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtarchitectname As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtclientname As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txttotalsqft As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtrate As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtadvance As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtcgstnum As System.Windows.Forms.TextBox
    Friend WithEvents txtcgstamount As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtsgstnum As System.Windows.Forms.TextBox
    Friend WithEvents txtsgstamount As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtfinalamount As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtpendingamount As System.Windows.Forms.TextBox
    Friend WithEvents btnDeleteInvoice As System.Windows.Forms.Button

End Class
