Imports System.Data.OleDb
Public Class ShopDetails

    Dim rs As New ResizeControl
    Dim rs1 As New ShapedForm
    Dim commac As String
    Dim constr As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim dr As OleDbDataReader

    Dim con As New DBConectivity

    Private Sub Vat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            rbtnmainoffice.Checked = True
            RefressData()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub RefressData()
        Try
            Dim ds As DataSet

            If rbtnmainoffice.Checked = True Then
                ds = con.fill("SELECT * FROM TBL_SHOP_DETAILS WHERE SHOP_ID=" & 1 & "")
            ElseIf rbtnbranchoffice.Checked = True Then
                ds = con.fill("SELECT * FROM TBL_SHOP_DETAILS WHERE SHOP_ID=" & 2 & "")

            End If
            txtshopname.Text = ds.Tables(0).Rows(0)("SHOP_NAME").ToString
            txtshopaddress.Text = ds.Tables(0).Rows(0)("SHOP_ADDRESS").ToString
            txtcontactno1.Text = ds.Tables(0).Rows(0)("SHOP_CONTACT1").ToString
            txtcontactno2.Text = ds.Tables(0).Rows(0)("SHOP_CONTACT2").ToString
            txtgstno.Text = ds.Tables(0).Rows(0)("SHOP_GSTNO").ToString
            txtemailid.Text = ds.Tables(0).Rows(0)("SHOP_EMAILID").ToString
            txtpassword.Text = ds.Tables(0).Rows(0)("SHOP_EMAILPASS").ToString
        Catch ex As Exception
            txtshopname.Clear()
            txtshopaddress.Clear()
            txtcontactno1.Clear()
            txtcontactno2.Clear()
            txtgstno.Clear()
            txtemailid.Clear()
            txtpassword.Clear()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnupdate.Click
        Try
            If rbtnmainoffice.Checked = True Then
                con.executequery("Update TBL_SHOP_DETAILS set [SHOP_NAME] = '" & txtshopname.Text.ToString().Replace("'", "''") & "',[SHOP_ADDRESS] = '" & txtshopaddress.Text.ToString().Replace("'", "''") & "',[SHOP_CONTACT1] = '" & txtcontactno1.Text.ToString().Replace("'", "''") & "',[SHOP_CONTACT2] = '" & txtcontactno2.Text.ToString().Replace("'", "''") & "',[SHOP_GSTNO] = '" & txtgstno.Text.ToString().Replace("'", "''") & "',[SHOP_EMAILID]='" & txtemailid.Text.ToString().Replace("'", "''") & "',[SHOP_EMAILPASS]='" & txtpassword.Text.ToString().Replace("'", "''") & "'where SHOP_ID=" & 1)

            ElseIf rbtnbranchoffice.Checked = True Then

                con.executequery("Update TBL_SHOP_DETAILS set [SHOP_NAME] = '" & txtshopname.Text.ToString().Replace("'", "''") & "',[SHOP_ADDRESS] = '" & txtshopaddress.Text.ToString().Replace("'", "''") & "',[SHOP_CONTACT1] = '" & txtcontactno1.Text.ToString().Replace("'", "''") & "',[SHOP_CONTACT2] = '" & txtcontactno2.Text.ToString().Replace("'", "''") & "',[SHOP_GSTNO] = '" & txtgstno.Text.ToString().Replace("'", "''") & "',[SHOP_EMAILID]='" & txtemailid.Text.ToString().Replace("'", "''") & "',[SHOP_EMAILPASS]='" & txtpassword.Text.ToString().Replace("'", "''") & "'where SHOP_ID=" & 2)

            End If

            RefressData()
            MsgBox("Update Successfully", MsgBoxStyle.MsgBoxRight)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Try
            Me.Close()

        Catch ex As Exception

        End Try
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Try
                If txtemailid.Text = "" Or txtpassword.Text = "" Then
                    MessageBox.Show("Enter Valid Email And Password", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub

                End If
                Using SMTP As New System.Net.Mail.SmtpClient()
                Dim email As System.Net.Mail.MailMessage

                SMTP.Credentials = New System.Net.NetworkCredential(txtemailid.Text.ToString(), txtpassword.Text.ToString())
                SMTP.Port = 587
                SMTP.Host = "smtp.gmail.com"
                SMTP.EnableSsl = True
                email = New System.Net.Mail.MailMessage()
                Using email
                email.From = New System.Net.Mail.MailAddress(txtemailid.Text.ToString(), txtemailid.Text.ToString())
                email.To.Add(txtemailid.Text.ToString())

                email.Subject = "Your Email Configuration Successfully !!!!"
                email.Body = "Shop Name :" & txtshopname.Text.ToString() & "Shop Adress :" & txtshopaddress.Text.ToString()

                SMTP.Send(email)
                End Using
                End Using
                MessageBox.Show("Configuration Successfully !!!! Login With Your Email To Test" + txtemailid.Text.ToString(), "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)


            Catch ex As Exception
                MessageBox.Show("Check Your Network Connection " & vbCrLf & " Check Email Id & Password", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub rbtnmainoffice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnmainoffice.CheckedChanged
        Try
            RefressData()
            If rbtnmainoffice.Checked = True Then
                rbtnmainoffice.ForeColor = Color.GreenYellow
                rbtnbranchoffice.ForeColor = Color.White

            Else
                rbtnmainoffice.ForeColor = Color.White
                rbtnbranchoffice.ForeColor = Color.GreenYellow

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub rbtnbranchoffice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnbranchoffice.CheckedChanged
        Try
            RefressData()
            If rbtnmainoffice.Checked = True Then
                rbtnmainoffice.ForeColor = Color.GreenYellow
                rbtnbranchoffice.ForeColor = Color.White

            Else
                rbtnmainoffice.ForeColor = Color.White
                rbtnbranchoffice.ForeColor = Color.GreenYellow

            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
