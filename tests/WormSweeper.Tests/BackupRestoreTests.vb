''' <summary>
''' Checks that Backup writes the Run values and Startup-folder files to one XML file in BACKUP_DIR,
''' and that Restore lists those files and writes a chosen backup's values back to the HKCU Run key.
''' Each test sets up its lists, Run values and files through SweeperTest. It drives the program's
''' forms on the forms' thread with OnFormsThread and collects the message boxes' texts with
''' Answering. The file's sections, attributes and the absence of the malicious entry are read back
''' with XPath.
''' </summary>
Public Class BackupRestoreTests
    Inherits SweeperTest

    <Fact>
    Public Sub BackupWritesEachStartupEntry()
        ' wsBackupSafe goes in the safe list and wsBackupBad in the remove list, so the backup
        ' should keep the first and leave out the second.
        LoadLists("wsBackupSafe", "wsBackupBad")
        AddRunValue("wsBackupSafe", "C:\safe.exe")
        AddRunValue("wsBackupBad", "C:\bad.exe")
        ' An empty file in the test's Startup folder, which SweeperTest set as the only HDD sweep
        ' path, stands for a Startup-folder item.
        IO.File.WriteAllText(IO.Path.Combine(Startup, "tray.lnk"), "")
        Dim shown As List(Of String) = Nothing

        ' No window handler is given: the only modal window expected is the completion message
        ' box, whose text Answering returns.
        OnFormsThread(Sub() shown = Answering(Nothing, Sub() Press(Forms.frmMain.btnBackup)))

        Assert.Equal({"Backup completed!"}, shown)
        ' Assert.Single also proves that exactly one backup file was written.
        Dim file As String = Assert.Single(IO.Directory.GetFiles(BACKUP_DIR))
        ' The name is "backup", one token without spaces, a number and ".ws".
        Assert.Matches("^backup \S+ \d+\.ws$", IO.Path.GetFileName(file))
        Dim backup As New Xml.XmlDocument()
        backup.Load(file)
        Assert.Equal("WormSweeper", backup.DocumentElement.Name)
        Assert.NotEmpty(backup.DocumentElement.GetAttribute("timestamp"))
        ' The section order is checked as well as the names.
        Assert.Equal({"HKEY_LOCAL_MACHINE", "HKEY_CURRENT_USER", "HDD"}, backup.DocumentElement.ChildNodes.Cast(Of Xml.XmlNode)().Select(Function(section) section.Name))
        ' The XPath picks the regkey element whose text is the value's name.
        Dim safe = DirectCast(backup.SelectSingleNode("/WormSweeper/HKEY_CURRENT_USER/regkey[.='wsBackupSafe']"), Xml.XmlElement)
        Assert.Equal({"true", "C:\safe.exe", "HKEY_CURRENT_USER\" & RunKey}, {safe.GetAttribute("enabled"), safe.GetAttribute("data"), safe.GetAttribute("path")})
        ' A malicious entry is left out, and a Startup-folder file is kept by its name.
        Assert.Null(backup.SelectSingleNode("//regkey[.='wsBackupBad']"))
        Dim tray = DirectCast(backup.SelectSingleNode("/WormSweeper/HDD/regkey"), Xml.XmlElement)
        ' For a Startup-folder file, the element's text is the file name, and data and path both
        ' hold the folder.
        Assert.Equal({"tray.lnk", "true", Startup, Startup}, {tray.InnerText, tray.GetAttribute("enabled"), tray.GetAttribute("data"), tray.GetAttribute("path")})
    End Sub

    <Fact>
    Public Sub RestoreListsBackupsByNameAndWritesADeletedValueBack()
        ' With both lists empty, wsRestored is neither safe nor malicious, and the test expects
        ' the backup to hold it all the same.
        LoadLists("", "")
        AddRunValue("wsRestored", "C:\restored.exe")
        Dim shown As List(Of String) = Nothing
        Dim listed As Object = Nothing

        OnFormsThread(Sub()
                          ' The backup is made by a direct call rather than the button, and
                          ' Answering closes its message box.
                          Answering(Nothing, Sub() backupRegistry())
                          Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(RunKey, True)
                              ' The value is deleted after the backup, so only the restore can
                              ' bring it back.
                              key.DeleteValue("wsRestored")
                          End Using
                          Press(Forms.frmMain.btnRestore)
                          Dim restore As frmRestore = Forms.frmRestore
                          ' Only one backup exists, so the list must hold exactly one item; it is
                          ' kept for the check outside the thread.
                          listed = Assert.Single(restore.lbRestorePoints.Items)
                          restore.lbRestorePoints.SelectedIndex = 0
                          ' Double-clicking the selected backup restores it; the protected
                          ' OnDoubleClick is raised through reflection.
                          shown = Answering(Nothing, Sub() Raise(restore.lbRestorePoints, "OnDoubleClick", EventArgs.Empty))
                          Assert.False(restore.Visible)
                      End Sub)

        ' The list shows the bare file name, not its full path.
        Assert.Equal(IO.Path.GetFileName(IO.Directory.GetFiles(BACKUP_DIR).Single()), listed)
        Assert.Equal({"Backup sucessfully restored!"}, shown)
        Assert.Equal("C:\restored.exe", RunValue("wsRestored"))
    End Sub

    <Fact>
    Public Sub RestoreListsOnlyBackupFilesAndRefusesAnInvalidChoice()
        ' BACKUP_DIR ends in a separator, so plain concatenation puts the file inside the folder;
        ' a file without .ws should not be listed.
        IO.File.WriteAllText(BACKUP_DIR & "notes.txt", "")
        ' This backup's regkey element has no data attribute.
        IO.File.WriteAllText(BACKUP_DIR & "broken.ws", "<WormSweeper><HKEY_CURRENT_USER><regkey enabled=""true"" path=""HKEY_CURRENT_USER\" & RunKey & """>wsBroken</regkey></HKEY_CURRENT_USER></WormSweeper>")
        Dim listed As Object() = Nothing
        Dim shown As List(Of String) = Nothing

        OnFormsThread(Sub()
                          Press(Forms.frmMain.btnRestore)
                          Dim restore As frmRestore = Forms.frmRestore
                          listed = restore.lbRestorePoints.Items.Cast(Of Object)().ToArray()
                          shown = Answering(Nothing, Sub()
                                                         ' The first double-click comes with nothing
                                                         ' selected.
                                                         Raise(restore.lbRestorePoints, "OnDoubleClick", EventArgs.Empty)
                                                         restore.lbRestorePoints.SelectedIndex = 0
                                                         ' The entry has no data attribute.
                                                         Raise(restore.lbRestorePoints, "OnDoubleClick", EventArgs.Empty)
                                                     End Sub)
                          Press(restore.btnDone)
                      End Sub)

        Assert.Equal({"broken.ws"}, listed)
        ' The empty selection and the broken file each give the same refusal.
        Assert.Equal({"Must select a valid backup file", "Must select a valid backup file"}, shown)
        ' The refused backup wrote nothing to the Run key.
        Assert.Null(RunValue("wsBroken"))
    End Sub
End Class
