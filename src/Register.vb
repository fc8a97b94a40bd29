''' <summary>
''' Shows whether the program is activated and lets the user submit a registration key. Load reads
''' two registry values and shows Activated when the HKEY_CURRENT_USER one is exactly "Full".
''' Otherwise it shows the evaluation state with the trial value. The register button checks that a
''' key was typed, passes it to LicenceServer.IsValidKey, and shows a message only when the key is
''' refused.
''' </summary>
Public Class Register

    Dim licence As New LicenceServer

    Private Sub Register_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The values home reads at start; this screen only reads them.
            Dim regvalue As String = CType(Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\.Flex\", "Flxbil", 0), String)
            Dim regvalue2 As String = CType(Microsoft.Win32.Registry.GetValue("HKEY_CLASSES_ROOT\.flex\", "trial", 0), String)

            ' The comparison is case-sensitive, so any other value, or none at all, leads to the
            ' evaluation branch.
            If regvalue = "Full" Then
                lblstatus.Text = "Activated"
                Label2.Visible = False
                lbltrial.Visible = False
            Else
                lblstatus.Text = "Evalution"
                lbltrial.Text = regvalue2
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnregister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnregister.Click
        Try
            ' Because of the trim, a key made only of spaces counts as empty.
            If txtkey.Text.Trim() = "" Then
                MessageBox.Show("Enter Registration Key", "ERROR", MessageBoxButtons.OK)
                txtkey.Focus()
                Exit Sub
            End If

            ' The maker's licence server decides; nothing is written to the registry here.
            If licence.IsValidKey(txtkey.Text.Trim()) = False Then
                MessageBox.Show("Invalid Registration Key", "ERROR", MessageBoxButtons.OK)
                txtkey.Focus()
            End If
        Catch ex As Exception
            ' Every exception from the key check ends here with this message, whatever its cause.
            MessageBox.Show("Check Your Network Connection", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
