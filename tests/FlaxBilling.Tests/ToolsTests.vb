' Drives the backup/restore and registration forms through their buttons, then checks the message
' texts that Answering returns along with the database or registry state afterwards. The backup
' tests use a form subclass whose file-dialog step returns OK, and they set the dialog FileName
' themselves before clicking. BackupChangeRestore takes one backup, changes the data, then
' restores. The floor list then shows whether the restore undid the change. The register test
' compares registry snapshots taken before and after to show nothing was written.
Imports Microsoft.Win32

Public Class BackupnRestoreTests
    ''' <summary>The form with its file dialogs answered OK: each returns the FileName a test set.</summary>
    Private Class Chosen
        Inherits BackupnRestore
        ''' <summary>
        ''' Skips showing the dialog, so the form reads whatever FileName the test set on that
        ''' dialog.
        ''' </summary>
        Protected Overrides Function ChooseFile(ByVal dialog As FileDialog) As DialogResult
            Return DialogResult.OK
        End Function
    End Class

    ''' <summary>
    ''' Floor names in FLOOR_ID order, used by the backup tests as a fingerprint of the database
    ''' contents.
    ''' </summary>
    Private Shared Function Floors() As List(Of String)
        Dim ds As DataSet = New DBConectivity().fill("SELECT FLOOR_NAME FROM TBL_FLOOR_MASTER ORDER BY FLOOR_ID")
        Return ds.Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString()).ToList()
    End Function

    ''' <summary>Backs the data up to a new file, adds bill 2, then restores answering reply.</summary>
    Private Shared Function BackupChangeRestore(ByVal reply As DialogResult) As List(Of String)
        FreshDatabase()
        MakeBill(1, #1/5/2026#, 100, 10, 0)
        ' A GUID file name in the temp folder gives each run its own backup file, and Finally
        ' deletes it even when an assertion fails.
        Dim backup = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".accdb")
        Try
            Using frm As New Chosen
                frm.Show()
                frm.SaveFileDialog1.FileName = backup
                Assert.Equal({"Backup Successfully"}, Answering(Sub() frm.btnbackup.PerformClick()))
                ' Made after the backup, so its data exists only in the current database.
                MakeBill(2, #1/6/2026#, 50, 10, 0)
                frm.OpenFileDialog1.FileName = backup
                ' reply answers the confirmation question the restore asks before replacing data.
                Return Answering(Sub() frm.btnrestore.PerformClick(), reply)
            End Using
        Finally
            IO.File.Delete(backup)
        End Try
    End Function

    <Fact>
    Public Sub RestoreBringsBackTheDataOfTheBackup()
        Dim texts = BackupChangeRestore(DialogResult.Yes)
        Assert.Equal({"Your Current Data Will Be Replaced. Do You Want To Restore Backup", "Restore Successfully"}, texts)
        ' Only the data from before the backup remains, so the change from bill 2 is gone.
        Assert.Equal({"Floor 1"}, Floors())
    End Sub

    <Fact>
    Public Sub RestoreAnsweredNoKeepsTheCurrentData()
        BackupChangeRestore(DialogResult.No)
        Assert.Equal({"Floor 1", "Floor 2"}, Floors())
    End Sub

    <Fact>
    Public Sub BackupThatCannotBeWrittenSaysWhy()
        FreshDatabase()
        MakeBill(1, #1/5/2026#, 100, 10, 0)
        Using frm As New Chosen
            frm.Show()
            ' The GUID folder is never created, so the backup cannot be written to this path.
            frm.SaveFileDialog1.FileName = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString(), "FlaxBill.accdb")
            Dim texts = Answering(Sub() frm.btnbackup.PerformClick())
            Assert.StartsWith("Backup Failed : ", Assert.Single(texts))
        End Using
    End Sub
End Class

Public Class RegisterTests
    ''' <summary>The registry values home reads, and whether their keys exist.</summary>
    Private Shared Function RegistryState() As String
        ' With Nothing as the default, a missing value gives an empty part, and the two Is Nothing
        ' flags record whether each key exists.
        Return String.Join("|", Registry.GetValue("HKEY_CURRENT_USER\.Flex\", "Flxbil", Nothing),
                           Registry.GetValue("HKEY_CLASSES_ROOT\.flex\", "FlxPrt", Nothing),
                           Registry.GetValue("HKEY_CLASSES_ROOT\.flex\", "trial", Nothing),
                           Registry.CurrentUser.OpenSubKey(".Flex") Is Nothing,
                           Registry.ClassesRoot.OpenSubKey(".flex") Is Nothing)
    End Function

    <Fact>
    Public Sub RefusesAnEmptyKeyAndAMadeUpOneAndWritesNothing()
        Dim before = RegistryState()
        Using frm As New Register
            frm.Show()
            Assert.Equal("Evalution", frm.lblstatus.Text)
            Assert.Equal({"Enter Registration Key"}, Answering(Sub() frm.btnregister.PerformClick()))
            frm.txtkey.Text = "ABCD-1234-EFGH-5678"
            Assert.Equal({"Invalid Registration Key"}, Answering(Sub() frm.btnregister.PerformClick()))
        End Using
        ' An identical snapshot shows that neither refused attempt created keys or values.
        Assert.Equal(before, RegistryState())
    End Sub
End Class
