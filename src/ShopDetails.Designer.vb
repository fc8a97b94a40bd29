<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShopDetails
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ShopDetails))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtshopaddress = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnexit = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtshopname = New System.Windows.Forms.TextBox()
        Me.txtcontactno1 = New System.Windows.Forms.TextBox()
        Me.txtcontactno2 = New System.Windows.Forms.TextBox()
        Me.txtgstno = New System.Windows.Forms.TextBox()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.txtemailid = New System.Windows.Forms.TextBox()
        Me.txtpassword = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.rbtnmainoffice = New System.Windows.Forms.RadioButton()
        Me.rbtnbranchoffice = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(15, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 23)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Office Name :"
        '
        'txtshopaddress
        '
        Me.txtshopaddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtshopaddress.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtshopaddress.Location = New System.Drawing.Point(134, 115)
        Me.txtshopaddress.Multiline = True
        Me.txtshopaddress.Name = "txtshopaddress"
        Me.txtshopaddress.Size = New System.Drawing.Size(450, 59)
        Me.txtshopaddress.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(46, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 23)
        Me.Label3.TabIndex = 200
        Me.Label3.Text = "Address :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(24, 182)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 23)
        Me.Label4.TabIndex = 201
        Me.Label4.Text = "Contact No :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Cambria", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(353, 182)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 23)
        Me.Label5.TabIndex = 204
        Me.Label5.Text = "/"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(51, 250)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 23)
        Me.Label6.TabIndex = 206
        Me.Label6.Text = "GST NO :"
        '
        'btnexit
        '
        Me.btnexit.BackColor = System.Drawing.Color.Red
        Me.btnexit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnexit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnexit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.ForeColor = System.Drawing.Color.Black
        Me.btnexit.Location = New System.Drawing.Point(556, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(33, 29)
        Me.btnexit.TabIndex = 6
        Me.btnexit.Text = "X"
        Me.btnexit.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Imprint MT Shadow", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(211, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(258, 32)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "OFFICE DETAILS"
        '
        'txtshopname
        '
        Me.txtshopname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtshopname.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtshopname.Location = New System.Drawing.Point(134, 80)
        Me.txtshopname.Multiline = True
        Me.txtshopname.Name = "txtshopname"
        Me.txtshopname.Size = New System.Drawing.Size(450, 24)
        Me.txtshopname.TabIndex = 0
        '
        'txtcontactno1
        '
        Me.txtcontactno1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcontactno1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtcontactno1.Location = New System.Drawing.Point(135, 183)
        Me.txtcontactno1.Multiline = True
        Me.txtcontactno1.Name = "txtcontactno1"
        Me.txtcontactno1.Size = New System.Drawing.Size(215, 24)
        Me.txtcontactno1.TabIndex = 2
        '
        'txtcontactno2
        '
        Me.txtcontactno2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcontactno2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtcontactno2.Location = New System.Drawing.Point(375, 183)
        Me.txtcontactno2.Multiline = True
        Me.txtcontactno2.Name = "txtcontactno2"
        Me.txtcontactno2.Size = New System.Drawing.Size(209, 24)
        Me.txtcontactno2.TabIndex = 3
        '
        'txtgstno
        '
        Me.txtgstno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtgstno.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtgstno.Location = New System.Drawing.Point(134, 251)
        Me.txtgstno.Multiline = True
        Me.txtgstno.Name = "txtgstno"
        Me.txtgstno.Size = New System.Drawing.Size(450, 24)
        Me.txtgstno.TabIndex = 4
        '
        'btnupdate
        '
        Me.btnupdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnupdate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnupdate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.btnupdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnupdate.Font = New System.Drawing.Font("Lucida Console", 18.0!)
        Me.btnupdate.ForeColor = System.Drawing.Color.Transparent
        Me.btnupdate.Location = New System.Drawing.Point(134, 281)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(130, 31)
        Me.btnupdate.TabIndex = 5
        Me.btnupdate.Text = "UPDATE"
        Me.btnupdate.UseVisualStyleBackColor = False
        '
        'txtemailid
        '
        Me.txtemailid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtemailid.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtemailid.Location = New System.Drawing.Point(134, 215)
        Me.txtemailid.Multiline = True
        Me.txtemailid.Name = "txtemailid"
        Me.txtemailid.Size = New System.Drawing.Size(450, 24)
        Me.txtemailid.TabIndex = 214
        '
        'txtpassword
        '
        Me.txtpassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpassword.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtpassword.Location = New System.Drawing.Point(16, 280)
        Me.txtpassword.Multiline = True
        Me.txtpassword.Name = "txtpassword"
        Me.txtpassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtpassword.Size = New System.Drawing.Size(82, 24)
        Me.txtpassword.TabIndex = 215
        Me.txtpassword.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(45, 213)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 23)
        Me.Label7.TabIndex = 216
        Me.Label7.Text = "Email Id :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(12, 254)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 23)
        Me.Label8.TabIndex = 217
        Me.Label8.Text = "Password :"
        Me.Label8.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Transparent
        Me.Button1.Location = New System.Drawing.Point(301, 284)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(283, 31)
        Me.Button1.TabIndex = 218
        Me.Button1.Text = "EMAIL CONGIGURATION"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'rbtnmainoffice
        '
        Me.rbtnmainoffice.AutoSize = True
        Me.rbtnmainoffice.BackColor = System.Drawing.Color.Transparent
        Me.rbtnmainoffice.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.rbtnmainoffice.ForeColor = System.Drawing.Color.White
        Me.rbtnmainoffice.Location = New System.Drawing.Point(135, 43)
        Me.rbtnmainoffice.Name = "rbtnmainoffice"
        Me.rbtnmainoffice.Size = New System.Drawing.Size(139, 27)
        Me.rbtnmainoffice.TabIndex = 219
        Me.rbtnmainoffice.TabStop = True
        Me.rbtnmainoffice.Text = "MAIN OFFICE"
        Me.rbtnmainoffice.UseVisualStyleBackColor = False
        Me.rbtnmainoffice.Visible = False
        '
        'rbtnbranchoffice
        '
        Me.rbtnbranchoffice.AutoSize = True
        Me.rbtnbranchoffice.BackColor = System.Drawing.Color.Transparent
        Me.rbtnbranchoffice.Font = New System.Drawing.Font("Cambria", 14.25!)
        Me.rbtnbranchoffice.ForeColor = System.Drawing.Color.White
        Me.rbtnbranchoffice.Location = New System.Drawing.Point(283, 43)
        Me.rbtnbranchoffice.Name = "rbtnbranchoffice"
        Me.rbtnbranchoffice.Size = New System.Drawing.Size(165, 27)
        Me.rbtnbranchoffice.TabIndex = 221
        Me.rbtnbranchoffice.TabStop = True
        Me.rbtnbranchoffice.Text = "BRANCH OFFICE"
        Me.rbtnbranchoffice.UseVisualStyleBackColor = False
        Me.rbtnbranchoffice.Visible = False
        '
        'ShopDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.FlaxBilling.My.Resources.Resources._123
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(596, 324)
        Me.Controls.Add(Me.rbtnbranchoffice)
        Me.Controls.Add(Me.rbtnmainoffice)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtpassword)
        Me.Controls.Add(Me.txtemailid)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.txtgstno)
        Me.Controls.Add(Me.txtcontactno2)
        Me.Controls.Add(Me.txtcontactno1)
        Me.Controls.Add(Me.txtshopname)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtshopaddress)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ShopDetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vat"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtshopaddress As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnexit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtshopname As System.Windows.Forms.TextBox
    Friend WithEvents txtcontactno1 As System.Windows.Forms.TextBox
    Friend WithEvents txtcontactno2 As System.Windows.Forms.TextBox
    Friend WithEvents txtgstno As System.Windows.Forms.TextBox
    Friend WithEvents btnupdate As System.Windows.Forms.Button
    Friend WithEvents txtemailid As System.Windows.Forms.TextBox
    Friend WithEvents txtpassword As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents rbtnmainoffice As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnbranchoffice As System.Windows.Forms.RadioButton
End Class
