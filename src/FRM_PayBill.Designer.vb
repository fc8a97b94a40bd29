<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_PayBill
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_PayBill))
        Me.btnexit = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.ddlarchitectname = New System.Windows.Forms.ComboBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Label1 = New System.Windows.Forms.Label
        Me.txttotalpending = New System.Windows.Forms.TextBox
        Me.txtinvoiceno = New System.Windows.Forms.TextBox
        Me.txtTotalAmount = New System.Windows.Forms.TextBox
        Me.txtAdvance = New System.Windows.Forms.TextBox
        Me.txtCreditAmount = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtPayAmount = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnRecieveAmt = New System.Windows.Forms.Button
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label9 = New System.Windows.Forms.Label
        Me.ddlclientname = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtpaydesc = New System.Windows.Forms.TextBox
        Me.txtaddress = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.btnpaymentdetails = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnexit
        '
        Me.btnexit.BackColor = System.Drawing.Color.Red
        Me.btnexit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnexit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnexit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnexit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.ForeColor = System.Drawing.Color.Black
        Me.btnexit.Location = New System.Drawing.Point(740, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(33, 29)
        Me.btnexit.TabIndex = 5
        Me.btnexit.Text = "X"
        Me.btnexit.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Imprint MT Shadow", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(283, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(219, 32)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "RECIEVE BILL"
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
        Me.ddlarchitectname.Location = New System.Drawing.Point(12, 36)
        Me.ddlarchitectname.MaxDropDownItems = 5
        Me.ddlarchitectname.Name = "ddlarchitectname"
        Me.ddlarchitectname.Size = New System.Drawing.Size(428, 26)
        Me.ddlarchitectname.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Location = New System.Drawing.Point(12, 132)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(428, 187)
        Me.DataGridView1.TabIndex = 221
        Me.DataGridView1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(102, 325)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(163, 23)
        Me.Label1.TabIndex = 222
        Me.Label1.Text = "Total Balance Amt :"
        '
        'txttotalpending
        '
        Me.txttotalpending.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttotalpending.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttotalpending.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txttotalpending.Location = New System.Drawing.Point(271, 325)
        Me.txttotalpending.Multiline = True
        Me.txttotalpending.Name = "txttotalpending"
        Me.txttotalpending.ReadOnly = True
        Me.txttotalpending.Size = New System.Drawing.Size(169, 24)
        Me.txttotalpending.TabIndex = 223
        Me.txttotalpending.TabStop = False
        Me.txttotalpending.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtinvoiceno
        '
        Me.txtinvoiceno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtinvoiceno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtinvoiceno.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtinvoiceno.Location = New System.Drawing.Point(591, 63)
        Me.txtinvoiceno.Multiline = True
        Me.txtinvoiceno.Name = "txtinvoiceno"
        Me.txtinvoiceno.ReadOnly = True
        Me.txtinvoiceno.Size = New System.Drawing.Size(182, 24)
        Me.txtinvoiceno.TabIndex = 1
        Me.txtinvoiceno.TabStop = False
        Me.txtinvoiceno.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTotalAmount
        '
        Me.txtTotalAmount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalAmount.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalAmount.Location = New System.Drawing.Point(591, 93)
        Me.txtTotalAmount.Multiline = True
        Me.txtTotalAmount.Name = "txtTotalAmount"
        Me.txtTotalAmount.ReadOnly = True
        Me.txtTotalAmount.Size = New System.Drawing.Size(182, 24)
        Me.txtTotalAmount.TabIndex = 225
        Me.txtTotalAmount.TabStop = False
        Me.txtTotalAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAdvance
        '
        Me.txtAdvance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAdvance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdvance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtAdvance.Location = New System.Drawing.Point(591, 123)
        Me.txtAdvance.Multiline = True
        Me.txtAdvance.Name = "txtAdvance"
        Me.txtAdvance.ReadOnly = True
        Me.txtAdvance.Size = New System.Drawing.Size(182, 24)
        Me.txtAdvance.TabIndex = 226
        Me.txtAdvance.TabStop = False
        Me.txtAdvance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCreditAmount
        '
        Me.txtCreditAmount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCreditAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCreditAmount.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtCreditAmount.ForeColor = System.Drawing.Color.Red
        Me.txtCreditAmount.Location = New System.Drawing.Point(591, 153)
        Me.txtCreditAmount.Multiline = True
        Me.txtCreditAmount.Name = "txtCreditAmount"
        Me.txtCreditAmount.ReadOnly = True
        Me.txtCreditAmount.Size = New System.Drawing.Size(182, 24)
        Me.txtCreditAmount.TabIndex = 227
        Me.txtCreditAmount.TabStop = False
        Me.txtCreditAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(484, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 23)
        Me.Label2.TabIndex = 228
        Me.Label2.Text = "Invoice No :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(494, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 23)
        Me.Label4.TabIndex = 229
        Me.Label4.Text = "Total Bill  :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(466, 124)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(123, 23)
        Me.Label6.TabIndex = 230
        Me.Label6.Text = "Recieved Bill :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(506, 154)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 23)
        Me.Label7.TabIndex = 231
        Me.Label7.Text = "Balance :"
        '
        'txtPayAmount
        '
        Me.txtPayAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPayAmount.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtPayAmount.Location = New System.Drawing.Point(591, 183)
        Me.txtPayAmount.Multiline = True
        Me.txtPayAmount.Name = "txtPayAmount"
        Me.txtPayAmount.Size = New System.Drawing.Size(182, 24)
        Me.txtPayAmount.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(470, 184)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(119, 23)
        Me.Label8.TabIndex = 233
        Me.Label8.Text = "Pay Amount :"
        '
        'btnRecieveAmt
        '
        Me.btnRecieveAmt.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRecieveAmt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.btnRecieveAmt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRecieveAmt.Font = New System.Drawing.Font("Lucida Console", 14.25!)
        Me.btnRecieveAmt.ForeColor = System.Drawing.Color.White
        Me.btnRecieveAmt.Location = New System.Drawing.Point(591, 282)
        Me.btnRecieveAmt.Name = "btnRecieveAmt"
        Me.btnRecieveAmt.Size = New System.Drawing.Size(182, 32)
        Me.btnRecieveAmt.TabIndex = 4
        Me.btnRecieveAmt.Text = "&RECIEVE BILL"
        Me.btnRecieveAmt.UseVisualStyleBackColor = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DateTimePicker1.CustomFormat = "dd-MM-yyyy"
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(591, 33)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(181, 24)
        Me.DateTimePicker1.TabIndex = 236
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(531, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 23)
        Me.Label9.TabIndex = 237
        Me.Label9.Text = "Date :"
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
        Me.ddlclientname.Location = New System.Drawing.Point(12, 66)
        Me.ddlclientname.MaxDropDownItems = 5
        Me.ddlclientname.Name = "ddlclientname"
        Me.ddlclientname.Size = New System.Drawing.Size(428, 26)
        Me.ddlclientname.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 18)
        Me.Label3.TabIndex = 219
        Me.Label3.Text = "Engineer Name :"
        Me.Label3.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(25, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 18)
        Me.Label10.TabIndex = 239
        Me.Label10.Text = "Client Name: "
        Me.Label10.Visible = False
        '
        'txtpaydesc
        '
        Me.txtpaydesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpaydesc.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtpaydesc.Location = New System.Drawing.Point(591, 216)
        Me.txtpaydesc.Multiline = True
        Me.txtpaydesc.Name = "txtpaydesc"
        Me.txtpaydesc.Size = New System.Drawing.Size(182, 60)
        Me.txtpaydesc.TabIndex = 3
        '
        'txtaddress
        '
        Me.txtaddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtaddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaddress.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtaddress.Location = New System.Drawing.Point(12, 96)
        Me.txtaddress.Multiline = True
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.ReadOnly = True
        Me.txtaddress.Size = New System.Drawing.Size(428, 24)
        Me.txtaddress.TabIndex = 241
        Me.txtaddress.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(442, 216)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(147, 23)
        Me.Label11.TabIndex = 242
        Me.Label11.Text = "Pay Description :"
        '
        'btnpaymentdetails
        '
        Me.btnpaymentdetails.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnpaymentdetails.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.btnpaymentdetails.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnpaymentdetails.Font = New System.Drawing.Font("Lucida Console", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnpaymentdetails.ForeColor = System.Drawing.Color.White
        Me.btnpaymentdetails.Location = New System.Drawing.Point(591, 320)
        Me.btnpaymentdetails.Name = "btnpaymentdetails"
        Me.btnpaymentdetails.Size = New System.Drawing.Size(181, 32)
        Me.btnpaymentdetails.TabIndex = 243
        Me.btnpaymentdetails.Text = "&PAYMENT DETAILS"
        Me.btnpaymentdetails.UseVisualStyleBackColor = False
        '
        'FRM_PayBill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources._123
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.btnexit
        Me.ClientSize = New System.Drawing.Size(785, 361)
        Me.Controls.Add(Me.btnpaymentdetails)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.txtpaydesc)
        Me.Controls.Add(Me.ddlclientname)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.btnRecieveAmt)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtPayAmount)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtCreditAmount)
        Me.Controls.Add(Me.txtAdvance)
        Me.Controls.Add(Me.txtTotalAmount)
        Me.Controls.Add(Me.txtinvoiceno)
        Me.Controls.Add(Me.txttotalpending)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ddlarchitectname)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_PayBill"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PayBill"
        Me.TopMost = True
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnexit As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ddlarchitectname As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txttotalpending As System.Windows.Forms.TextBox
    Friend WithEvents txtinvoiceno As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtAdvance As System.Windows.Forms.TextBox
    Friend WithEvents txtCreditAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPayAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents btnRecieveAmt As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ddlclientname As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtpaydesc As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Private WithEvents btnpaymentdetails As System.Windows.Forms.Button
End Class
