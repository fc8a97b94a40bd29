''' <summary>Office Details' test-mail button, sending to the SMTP stand-in (stubs/smtp-standin.sh).</summary>
Public Class ShopDetailsMailTests
    ''' <summary>
    ''' Each delivered message becomes a new file in this directory, so the tests compare the file
    ''' list before and after sending.
    ''' </summary>
    Private Const Inbox As String = "/tmp/smtp-standin/Maildir/new"

    Private Function SendTestMail(ByVal emailid As String, ByVal password As String) As List(Of String)
        Using f As New ShopDetails
            f.Show()
            f.txtemailid.Text = emailid
            f.txtpassword.Text = password
            f.txtshopname.Text = "Flax Office"
            f.txtshopaddress.Text = "12 Ring Road"
            f.Button1.Visible = True ' the designer hides it, and PerformClick skips a hidden button
            Return Answering(Sub() f.Button1.PerformClick())
        End Using
    End Function

    <Fact>
    Public Sub DeliversTheTestMailToTheOfficeAddress()
        Dim before = IO.Directory.GetFiles(Inbox)
        Dim texts = SendTestMail("office@example.com", "secret")
        Assert.StartsWith("Configuration Successfully", Assert.Single(texts))
        ' The only file that was not there before is this test's message. Assert.Single also fails
        ' if nothing or more than one message arrived.
        Dim mail = IO.File.ReadAllText(Assert.Single(IO.Directory.GetFiles(Inbox).Except(before)))
        Assert.Contains("To: office@example.com", mail)
        Assert.Contains("From: ""office@example.com"" <office@example.com>", mail)
        Assert.Contains("Subject: Your Email Configuration Successfully !!!!", mail)
        ' The body joins each label to its value with no separator between the fields.
        Assert.Contains("Shop Name :Flax OfficeShop Adress :12 Ring Road", mail)
    End Sub

    <Theory>
    <InlineData("", "secret")>
    <InlineData("office@example.com", "")>
    Public Sub RefusesAnEmptyEmailIdOrPassword(ByVal emailid As String, ByVal password As String)
        Dim before = IO.Directory.GetFiles(Inbox)
        Assert.Equal({"Enter Valid Email And Password"}, SendTestMail(emailid, password))
        ' A refused send must leave the directory unchanged.
        Assert.Equal(before, IO.Directory.GetFiles(Inbox))
    End Sub
End Class
