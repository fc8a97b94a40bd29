' Backs up the application's Access database by copying it to a file the user picks, and restores
' it by copying a chosen file over it. Load proposes a backup file name stamped with today's date.
' Each button first asks for a file through ChooseFile and stops unless the dialog returns OK.
' Restore also needs a Yes before it overwrites anything. Any copy failure is shown with its
' message.
Imports System.IO

Public Class BackupnRestore

    Private Sub BackupnRestore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The date is written day-month-year, so backups made on different days get different
            ' default names.
            SaveFileDialog1.FileName = "FlaxBill_" & Date.Now.ToString("dd-MM-yyyy") & ".accdb"
        Catch ex As Exception

        End Try
    End Sub

    ' The database that DBConectivity opens.
    Private Function DatabasePath() As String
        Return Path.Combine(Application.StartupPath, "FlaxBill.accdb")
    End Function

    ' Shows a file dialog over this form and returns the user's answer.
    Protected Overridable Function ChooseFile(ByVal dialog As FileDialog) As DialogResult
        Return dialog.ShowDialog(Me)
    End Function

    Private Sub btnbackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbackup.Click
        Try
            If ChooseFile(SaveFileDialog1) <> DialogResult.OK Then
                Exit Sub
            End If
            ' Overwrite is True, so an existing file with the chosen name is replaced.
            File.Copy(DatabasePath(), SaveFileDialog1.FileName, True)
            MessageBox.Show("Backup Successfully", "Success", MessageBoxButtons.OK)
        Catch ex As Exception
            MessageBox.Show("Backup Failed : " & ex.Message, "ERROR", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub btnrestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrestore.Click
        Try
            If ChooseFile(OpenFileDialog1) <> DialogResult.OK Then
                Exit Sub
            End If
            If MessageBox.Show("Your Current Data Will Be Replaced. Do You Want To Restore Backup", "Title", MessageBoxButtons.YesNo) <> DialogResult.Yes Then
                Exit Sub
            End If
            ' The chosen file is copied over the database file only after both the dialog and the
            ' Yes, so cancelling at either step leaves the data untouched.
            File.Copy(OpenFileDialog1.FileName, DatabasePath(), True)
            MessageBox.Show("Restore Successfully", "Success", MessageBoxButtons.OK)
        Catch ex As Exception
            MessageBox.Show("Restore Failed : " & ex.Message, "ERROR", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
