Imports System.Environment
Imports System.Security.Cryptography
Imports System.Text
Imports Microsoft.Win32
Module mdlSweeper

    '/*
    ' * 
    ' * mdlSweeper.vb
    ' * WormSweeper
    ' * 
    ' * @description - This module is in charge of coordinating and handling the processing
    ' * code and procedures. From reading information from the system's registry, extracting it
    ' * and sending it to different forms, to also cleaning and restoring the computer from a previous
    ' * state/backup. This module's code is non-specific in the sense that it does not interact directly
    ' * with the GUI apart from a few lines, rather it serves as the unseen engine within this application.
    ' */

    'variable declarations
#Region "Directories and Variable delcarations"
    'file locations for the excepted applications database
    Public LOG_DIR As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Worm Sweeper\log\logfile.txt"
    Public BACKUP_DIR As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Worm Sweeper\backup\"
    Public SAFE_DIR As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Worm Sweeper\archives\safe.ws"
    Public REMOVE_DIR As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Worm Sweeper\archives\remove.ws"

    'OS specs
    Dim OS_PLATFORM As String = Environment.OSVersion.Platform.ToString 'reads the OS platform (not too accurate)
    Dim OS_64BIT As Boolean = Environment.Is64BitOperatingSystem 'sees if OS is 64bit or 32bit 

    'Operating system section declarations
    'struct which stores large amount of archived programs to be identified and cleaned
    Public Structure sweepPaths_64bit
        ''' <summary>
        ''' A Visual Basic Structure needs at least one instance field, and Shared members do not
        ''' count, so this field lets the type compile while it only serves as a holder for the
        ''' shared path arrays.
        ''' </summary>
        Private reserved As Byte
        Public Shared HKCU() As String = {"SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "SOFTWARE\Microsoft\Windows\CurrentVersion\RunOnce"}
        ''' <summary>
        ''' The Wow6432Node keys hold the Run entries of 32-bit programs on 64-bit Windows.
        ''' </summary>
        Public Shared HKLM() As String = {"SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "SOFTWARE\Microsoft\Windows\CurrentVersion\RunOnce", "SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Run", "SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\RunOnce"}
        Public Shared HDD() As String = {Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\AppData\Roaming\Microsoft\Windows\Start Menu\Programs\Startup"}
    End Structure
    Public Structure sweepPaths_32bit
        Private reserved As Byte
        Public Shared HKCU() As String = {"SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "SOFTWARE\Microsoft\Windows\CurrentVersion\RunOnce"}
        Public Shared HKLM() As String = {"SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "SOFTWARE\Microsoft\Windows\CurrentVersion\RunOnce"}
        Public Shared HDD() As String = {Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\AppData\Roaming\Microsoft\Windows\Start Menu\Programs\Startup"}
    End Structure

    'archived lists
    Private archiveSafe As New ArrayList()
    Private archiveRemove As New ArrayList()

    'local declarations
    Dim array_LOCAL_MACHINE = New ArrayList
    Dim array_CURRENT_USER = New ArrayList
    Dim array_HDD = New ArrayList
    Dim detectedMalicious As New ArrayList
    Dim grayArea As New ArrayList

    'encryption key for 3DES
    Private TripleDES_KEY As String = "YOUR_3DES_KEY"

    'global declarations
    Public canceledMidClean As Boolean = False

    'reload archived lists
    Public Sub loadArchives()
        Try

            ' Both files are read before anything is added, so if either read fails both lists are
            ' left unchanged. Nothing clears the lists here, so a second call adds every entry
            ' again.
            Dim tempSafeTable As String = IO.File.ReadAllText(SAFE_DIR)
            Dim tempRemoveTable As String = IO.File.ReadAllText(REMOVE_DIR)
            ' Splitting on CR and LF separately and dropping empty parts gives one entry per line
            ' for CRLF, LF or CR endings, and skips blank lines.
            Dim ArchiveSafeList As String() = tempSafeTable.Split(New Char() {ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            Dim ArchiveRemoveList As String() = tempRemoveTable.Split(New Char() {ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)

            'add entries to the archived lists
            For Each entry As String In ArchiveSafeList
                archiveSafe.Add(entry)
            Next
            For Each entry As String In ArchiveRemoveList
                archiveRemove.Add(entry)
            Next
        Catch
            MsgBox("Error accessing Worm Sweeper archives.", vbCritical, "Worm Sweeper")
        End Try
    End Sub

    'class used to store registry entries 
    Public Class regkey
        ''' <summary>
        ''' This holds the text "true" or "false", not a Boolean, and is written into the backup XML
        ''' as it is.
        ''' </summary>
        Public enabled As String     'stores status of entry (HDD entries val -> true:enabled,false:disabled ; REG entries val -> true:existant,false:nonexistant)
        Public data As String   'stores file location of where that regkey pulls from
        Public path As String   'store full path of registry entry loaction
        Public text As String   'stores document name / registry value
        Public base As String   'stores directory location

        Sub New(ByVal rEnabled As String, ByVal rData As String, ByVal rPath As String, ByVal rText As String)

            enabled = rEnabled

            data = rData

            path = rPath

            text = rText

            ' rPath must contain a backslash, because IndexOf returning -1 makes Substring throw.
            ' For "HKEY_LOCAL_MACHINE\SOFTWARE\...\Run" base is "HKEY_LOCAL_MACHINE".
            base = rPath.Substring(0, rPath.IndexOf("\"))     'parse base address 

        End Sub
    End Class

#End Region

    'check if this computer is compatible
    Public Function verifyCompatiblePlatform()
        ' The result is False only on Win32NT when the full OS name contains "Windows 7" or
        ' "Windows Vista". Either check failing sets it to True.
        Dim status As Boolean = False

        If Environment.OSVersion.Platform.ToString <> "Win32NT" Then
            status = True
        End If

        If My.Computer.Info.OSFullName.IndexOf("Windows 7") = -1 And My.Computer.Info.OSFullName.IndexOf("Windows Vista") = -1 Then
            status = True
        End If

        'return result
        Return status
    End Function

    'extract all enabled registry values based on platform
    Public Function extractRegKeys(ByVal addToResultWindow As Boolean)

        'reset local variables
        array_LOCAL_MACHINE = New ArrayList
        array_CURRENT_USER = New ArrayList
        array_HDD = New ArrayList
        detectedMalicious = New ArrayList
        grayArea = New ArrayList

        frmProgress.lblProgress.Text = "Scanning your computer"

        'if system is a 64 bit OS
        If OS_64BIT Then

            For Each search As String In sweepPaths_64bit.HKLM
                getRegistryValues(search, "HKEY_LOCAL_MACHINE", addToResultWindow)
            Next

            For Each search As String In sweepPaths_64bit.HKCU
                getRegistryValues(search, "HKEY_CURRENT_USER", addToResultWindow)
            Next

            For Each search As String In sweepPaths_64bit.HDD
                ' Each directory adds one whole list, so array_HDD is a list of lists. This is why
                ' backupRegistry uses two nested loops for it.
                array_HDD.Add(getHDDValues(search, addToResultWindow))
            Next

        ElseIf Not OS_64BIT Then    'if system is a 32 bit OS

            For Each search As String In sweepPaths_32bit.HKLM
                getRegistryValues(search, "HKEY_LOCAL_MACHINE", addToResultWindow)
            Next

            For Each search As String In sweepPaths_32bit.HKCU
                getRegistryValues(search, "HKEY_CURRENT_USER", addToResultWindow)
            Next

            For Each search As String In sweepPaths_32bit.HDD
                array_HDD.Add(getHDDValues(search, addToResultWindow))
            Next

        End If

        Return True
    End Function

    'extract registry values
    Public Function getRegistryValues(ByVal regPath, ByVal regType, ByVal addToResultWindow)

        'add to appropriate extracted registry items from local machine
        Dim baseKey As RegistryKey
        Dim grabKey As RegistryKey
        Dim hiveEntries As ArrayList

        If regType = "HKEY_LOCAL_MACHINE" Then
            baseKey = Registry.LocalMachine     'define access to the HKLM
            ' OpenSubKey is outside the Try, so an access error here reaches the caller. A missing
            ' key returns Nothing, which GetValueNames then turns into an exception caught below.
            grabKey = baseKey.OpenSubKey(regPath, True)  'open subkeys & set write capability to true
            hiveEntries = array_LOCAL_MACHINE
        ElseIf regType = "HKEY_CURRENT_USER" Then
            baseKey = Registry.CurrentUser     'define access to the HKCU
            grabKey = baseKey.OpenSubKey(regPath, True)  'open subkeys & set write capability to true
            hiveEntries = array_CURRENT_USER
        End If

        Try
            Dim arrayofvalues As String() = grabKey.GetValueNames 'store each values found to a string()

            For Each regvalue As String In arrayofvalues
                Dim e As regkey     'temp variable for each valid value
                Dim status, keyPath As String

                status = ""
                keyPath = ""

                'skip any invalid entries
                If (regvalue = "" Or regvalue = " ") = True Then
                    Continue For
                End If

                'determine the status of the registry item StartUp
                If archiveRemove.IndexOf(regvalue) = -1 Then

                    If archiveSafe.IndexOf(regvalue) = -1 Then
                        status = "Unknown"
                        keyPath = regType + "\" + regPath
                        'add reg item to the array list of registry items which we are unaware about (GRAY AREA)
                        e = New regkey("true", grabKey.GetValue(regvalue), regType + "\" + regPath, regvalue)
                        hiveEntries.Add(e)
                        grayArea.Add(e)
                    Else
                        status = "Safe"
                        keyPath = regType + "\" + regPath
                        'add reg item to the hive's list which stores (SAFE ITEMS)
                        e = New regkey("true", grabKey.GetValue(regvalue), regType + "\" + regPath, regvalue)
                        hiveEntries.Add(e)
                    End If

                Else
                    updateLogFile("Malicious program found: " & regvalue)
                    status = "Malicious"
                    keyPath = regType + "\" + regPath
                    'add reg item to (MALICIOUS AREA)
                    e = New regkey("false", grabKey.GetValue(regvalue), regType + "\" + regPath, regvalue)
                    detectedMalicious.Add(e)
                End If

                'add to result table if specified
                If addToResultWindow = True Then
                    frmResult.dgResults.Rows.Add(regvalue, status, e.data, keyPath)
                    ' The label text is converted to a number by late binding, so it must hold a
                    ' number. processClean sets it to 0 before scanning.
                    frmResult.lblItemCount.Text = (frmResult.lblItemCount.Text() + 1)
                End If

            Next
            grabKey.Close()

            Return True
        Catch ex As Exception
            ' The return value is True on success or the exception text on failure, so callers
            ' cannot treat it as a Boolean.
            Return ex.Message
        End Try

    End Function

    'extract file source and exe file  
    Public Function getHDDValues(ByVal filePath, ByVal addToResultWindow)
        Dim alHDD = New ArrayList()

        'define the access to the directory specified
        Dim folder As New IO.DirectoryInfo(filePath)

        'define access to all files in the specified directory (HDD) -> warning if password protection applied to files, then it generates exception 
        Dim arrayofvalues() As IO.FileInfo = folder.GetFiles()

        'for each file, add to array and set to be true
        For Each entry As IO.FileInfo In arrayofvalues
            ' Each startup file is stored as {file name, directory, directory, "true"}.
            ' backupRegistry reads index 0 as text, 1 as data, 2 as path and 3 as enabled, so both
            ' places must keep this order.
            Dim values() As String = {entry.Name, filePath, filePath, "true"}
            alHDD.Add(values)

            ' Startup folder files are always shown as Safe. They are not checked against either
            ' archive and are never added to grayArea or detectedMalicious.
            If addToResultWindow = True Then
                frmResult.dgResults.Rows.Add(entry.Name, "Safe", filePath, filePath)
                frmResult.lblItemCount.Text = (frmResult.lblItemCount.Text() + 1)
            End If

        Next

        'progress bar
        frmProgress.pBar.Value += 5

        Return alHDD
    End Function

    'restore settings from a backup
    Public Sub restoreBackup(ByVal path)
        Dim sys_xmlDoc As New Xml.XmlDocument()
        ' With no resolver, Load does not fetch external DTDs or entities referenced by the file.
        sys_xmlDoc.XmlResolver = Nothing
        sys_xmlDoc.Load(path)

        updateLogFile("Begining to restore backup - '" + path + "'")

        'Get all nodes
        Dim sys_childRootList As Xml.XmlNodeList = sys_xmlDoc.DocumentElement.ChildNodes

        'for each node in each child
        For Each sys_childRoot As Xml.XmlNode In sys_childRootList
            For Each sys_NODE As Xml.XmlNode In sys_childRoot.ChildNodes

                'extract information
                Dim my_text As String = sys_NODE.InnerText
                ' Every node must carry enabled, data and path attributes. A missing one throws
                ' here, and values already written earlier in the loop stay in place.
                Dim my_enabled As String = sys_NODE.Attributes.ItemOf("enabled").Value
                Dim my_data As String = sys_NODE.Attributes.ItemOf("data").Value
                Dim my_path As String = sys_NODE.Attributes.ItemOf("path").Value

                'create a registry key object
                Dim my_regkey As New regkey(my_enabled, my_data, my_path, my_text)

                ' The hive is picked from the path attribute inside insertRegistryValue, not from
                ' this element name. Nodes under HDD are read, but nothing is written for them.
                If sys_childRoot.Name.ToString = "HKEY_LOCAL_MACHINE" Then
                    insertRegistryValue(my_regkey)
                ElseIf sys_childRoot.Name.ToString = "HKEY_CURRENT_USER" Then
                    insertRegistryValue(my_regkey)
                ElseIf sys_childRoot.Name.ToString = "HDD" Then
                End If

            Next
        Next

        MsgBox("Backup sucessfully restored!", vbInformation, "Worm Sweeper")
        updateLogFile("Restore completed sucessfully" + vbNewLine)
    End Sub

    'load list of backup entries
    Public Function getBackupList()
        'clear existing items in list
        frmRestore.lbRestorePoints.Items.Clear()

        'define the access to the directory specified
        Dim folder As New IO.DirectoryInfo(BACKUP_DIR)

        'define access to all files in the specified directory -> warning if password protection applied to files, then it generates exception
        Dim arrayofvalues() As IO.FileInfo = folder.GetFiles()
        For Each entry As IO.FileInfo In arrayofvalues
            ' The extension check is case-sensitive, so a file ending in ".WS" is not listed.
            If entry.Extension = ".ws" Then
                ' Inserting at index 0 lists the files in the reverse of the order GetFiles
                ' returned them.
                frmRestore.lbRestorePoints.Items.Insert(0, entry.Name)
            End If
        Next

        'Show up the restore menu
        frmRestore.Show()
        Return True
    End Function

    'backup registry
    Public Function backupRegistry()

        'extract registry information
        Call extractRegKeys(False)

        frmProgress.lblProgress.Text = "Creating backup..."
        updateLogFile("Creating backup")

        frmProgress.pBar.Value = 50

        'define new xml document
        Dim xml As New Xml.XmlDocument()

        'define new element root
        Dim xmlElementParent As Xml.XmlElement = xml.CreateElement("WormSweeper")
        xmlElementParent.SetAttribute("timestamp", DateTime.Now)

        Dim xmlElement_LOCAL_MACHINE As Xml.XmlElement = xml.CreateElement("HKEY_LOCAL_MACHINE")
        For Each array As Object In array_LOCAL_MACHINE
            Dim xmlnode As Xml.XmlNode = xml.CreateElement("regkey")
            xmlnode.Attributes.Append(xml.CreateAttribute("enabled"))
            xmlnode.Attributes.Append(xml.CreateAttribute("data"))
            xmlnode.Attributes.Append(xml.CreateAttribute("path"))
            xmlnode.Attributes.ItemOf("enabled").Value = array.enabled
            xmlnode.InnerText = array.text
            xmlnode.Attributes.ItemOf("data").Value = array.data
            xmlnode.Attributes.ItemOf("path").Value = array.path
            xmlElement_LOCAL_MACHINE.AppendChild(xmlnode)
        Next

        Dim xmlElement_CURRENT_USER As Xml.XmlElement = xml.CreateElement("HKEY_CURRENT_USER")
        For Each array As Object In array_CURRENT_USER
            Dim xmlnode As Xml.XmlNode = xml.CreateElement("regkey")
            xmlnode.Attributes.Append(xml.CreateAttribute("enabled"))
            xmlnode.Attributes.Append(xml.CreateAttribute("data"))
            xmlnode.Attributes.Append(xml.CreateAttribute("path"))
            xmlnode.Attributes.ItemOf("enabled").Value = array.enabled
            xmlnode.Attributes.ItemOf("data").Value = array.data
            xmlnode.Attributes.ItemOf("path").Value = array.path
            xmlnode.InnerText = array.text
            xmlElement_CURRENT_USER.AppendChild(xmlnode)
        Next

        Dim xmlElement_HDD As Xml.XmlElement = xml.CreateElement("HDD")
        For Each array As Object In array_HDD
            For Each array_item As Object In array
                Dim xmlnode As Xml.XmlNode = xml.CreateElement("regkey")
                xmlnode.Attributes.Append(xml.CreateAttribute("enabled"))
                xmlnode.Attributes.Append(xml.CreateAttribute("data"))
                xmlnode.Attributes.Append(xml.CreateAttribute("path"))
                xmlnode.Attributes.ItemOf("enabled").Value = array_item(3)
                xmlnode.Attributes.ItemOf("data").Value = array_item(1)
                xmlnode.Attributes.ItemOf("path").Value = array_item(2)
                xmlnode.InnerText = array_item(0)
                xmlElement_HDD.AppendChild(xmlnode)
            Next
        Next

        xml.AppendChild(xmlElementParent)
        ' restoreBackup picks sections by element name, so the order of these three sections does
        ' not matter when restoring.
        xmlElementParent.AppendChild(xmlElement_LOCAL_MACHINE)
        xmlElementParent.AppendChild(xmlElement_CURRENT_USER)
        xmlElementParent.AppendChild(xmlElement_HDD)

        'encode into UTF8
        Dim data As Byte() = New System.Text.UTF8Encoding(True).GetBytes(xml.OuterXml)

        'save xml document
        Dim fBackup As String = Microsoft.VisualBasic.Now.Date.ToShortDateString.Replace("/", "-")
        ' This is whole seconds since midnight, so 13:05:09 gives 47109. Two backups in the same
        ' second on the same day get the same name, and File.Create overwrites the first.
        Dim time As String = Microsoft.VisualBasic.Int(Microsoft.VisualBasic.Now.TimeOfDay.TotalSeconds)
        Dim n_fBackup As String = "backup " + fBackup + " " + time + ".ws"
        ' BACKUP_DIR ends with a backslash because the file name is appended to it directly.
        Dim n_file As IO.FileStream = IO.File.Create(BACKUP_DIR & n_fBackup, 1024)
        n_file.Write(data, 0, data.Length)
        n_file.Close()

        updateLogFile("Backup completed successfully" + vbNewLine)
        MsgBox("Backup completed!", vbInformation, "Worm Sweeper")
        Return True
    End Function

    'clean process
    Public Sub processClean()
        'progress Bar
        frmProgress.Show()
        frmMain.Hide()
        frmProgress.imgIcon.Image = My.Resources.resImages.success

        'status
        frmProgress.lblStatus.Text = "Cleaning your computer"
        updateLogFile("Clean started")

        'reset form items
        frmResult.dgResults.Rows.Clear()
        frmUserFilter.dgUnknown.Rows.Clear()
        frmResult.lblItemCount.Text = 0
        frmUserFilter.lblItemCount.Text = 0
        frmProgress.pBar.Value = 0

        'grab registry information
        Call extractRegKeys(True)

        'add unidentified registry values to frmUserFilter
        For Each entry As regkey In grayArea
            frmUserFilter.dgUnknown.Rows.Add(CheckState.Unchecked, entry.text, "Unknown", entry.data, entry.path)
            frmUserFilter.lblItemCount.Text = (frmUserFilter.lblItemCount.Text() + 1)
        Next

        'show the filter window and ask the user about any suspicious programs
        frmUserFilter.ShowDialog()

        'user canceled operations mid-clean
        If canceledMidClean Then
            Exit Sub
        End If

        'delete malicious entries
        For Each entry As regkey In detectedMalicious
            cleanRegistryValue(entry, entry.path)
        Next

        updateLogFile("Clean completed sucessfully" + vbNewLine)

        'change the status to the user
        frmProgress.lblProgress.Text = "Completed sucessfully"
        frmProgress.pBar.Value = 100
        frmProgress.btnDone.Show()
        frmProgress.btnDetails.Show()
        frmProgress.btnCancel.Hide()
        frmReboot.Visible = True
    End Sub

    'remove a specific registry entry
    Public Function cleanRegistryValue(ByVal entry As regkey, ByVal path As String)
        Dim baseKey As RegistryKey, grabKey As RegistryKey, base As Integer


        ' This strips the hive name. For
        ' "HKEY_CURRENT_USER\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", base is 18 and path
        ' becomes "SOFTWARE\Microsoft\Windows\CurrentVersion\Run", as the scan spells it. The path
        ' argument passed in is always overwritten here.
        base = entry.path.IndexOf("\") + 1
        path = entry.path.Substring(base, entry.path.Length - base)

        If entry.base = "HKEY_LOCAL_MACHINE" Then   'if registry entry is on the local machine
            baseKey = Registry.LocalMachine             'define access to the HKLM
            grabKey = baseKey.OpenSubKey(path, True)    'open the particular subkey in the HKLM & set write capability to true
        ElseIf entry.base = "HKEY_CURRENT_USER" Then    'if registry entry is in the current user
            baseKey = Registry.CurrentUser              'define access to HKCU
            grabKey = baseKey.OpenSubKey(path, True)    'open the particular subkey in the HKCU & set write capability to true
        ElseIf entry.base = "HDD" Then                  'if registry entry is pointing to a location on the HDD    
        End If
        updateLogFile("Removing " & entry.text & " - " & entry.path)

        'delete reg value
        grabKey.DeleteValue(entry.text, True)
        grabKey.Close()

        Return True
    End Function

    'insert a specific registry entry
    Public Function insertRegistryValue(ByVal entry As regkey)
        Dim baseKey As RegistryKey, grabKey As RegistryKey, base As Integer, path As String
        base = entry.path.IndexOf("\") + 1
        path = entry.path.Substring(base, entry.path.Length - base)

        If entry.base = "HKEY_LOCAL_MACHINE" Then   'if registry entry is on the local machine
            baseKey = Registry.LocalMachine             'define access to the HKLM
            grabKey = baseKey.OpenSubKey(path, True)    'open the particular subkey in the HKLM & set write capability to true
        ElseIf entry.base = "HKEY_CURRENT_USER" Then    'if registry entry is in the current user
            baseKey = Registry.CurrentUser              'define access to HKCU
            grabKey = baseKey.OpenSubKey(path, True)    'open the particular subkey in the HKCU & set write capability to true
        ElseIf entry.base = "HDD" Then                  'if registry entry is pointing to a location on the HDD    
        End If

        ' Passing a String makes SetValue write a REG_SZ value, replacing any value with the same
        ' name whatever its earlier kind.
        grabKey.SetValue(entry.text, entry.data)
        grabKey.Close()

        Return True
    End Function

    'set grey to malicious in the array
    Public Sub grayToMalicious()
        'for each entry
        For Each row As DataGridViewRow In frmUserFilter.dgUnknown.Rows
            ' Columns follow the order used in processClean: 0 checkbox, 1 value name, 2 status, 3
            ' data, 4 full key path.
            If row.Cells(0).Value = True Then
                'add entries to array UNSAFE entries
                Dim regc As New regkey("false", row.Cells(3).Value, row.Cells(4).Value, row.Cells(1).Value)
                detectedMalicious.Add(regc)

                'change status
                For Each value As Object In frmResult.dgResults.Rows
                    ' Rows are matched by value name only, so a row with the same name under a
                    ' different key is relabelled too.
                    If value.Cells(0).Value = regc.text Then
                        value.Cells(1).Value = "Malicious"
                    End If
                Next
                updateLogFile("User selected malicious: " + row.Cells(1).Value)
            End If
        Next
    End Sub

    'when user cancels the progess, show the main menu and hide the progress window
    Public Sub cancelProgress()
        ' This puts the progress window back in its starting state so the next run begins from
        ' zero.
        frmMain.Show()
        frmProgress.Hide()
        frmProgress.pBar.Value = 0
        frmProgress.lblProgress.Text = "Preparing to sweep..."
        frmProgress.btnDone.Hide()
        frmProgress.btnDetails.Hide()
        frmProgress.btnCancel.Show()
    End Sub

    'update log file   
    Public Sub updateLogFile(ByVal update)
        Try
            ' Each log line reads "Worm Sweeper (<current time>) - <message>".
            IO.File.AppendAllText(LOG_DIR, "Worm Sweeper (" + Now.ToString + ") - " + update + vbNewLine)
        Catch
            'no log file exists
            IO.File.CreateText(LOG_DIR)
        End Try
    End Sub

    'show log file
    Public Sub showLogFile()
        'attempt to open the file, if it exists..
        Try
            ' Opening the text file starts its associated program. If the file is missing, the
            ' error is ignored.
            Process.Start(LOG_DIR)
        Catch
            'do nothing
        End Try
    End Sub

    'restart computer
    Public Sub restartComputer()
        ' This restarts with no delay. End then stops the program at once, without running form
        ' closing events.
        Process.Start("shutdown", "-r -t 00")
        End
    End Sub

    'encrypt data with triple DES
    Private Function TripleDESEncode(ByVal value As String) As String
        Dim objDESCrypto As New TripleDESCryptoServiceProvider
        Dim myKey As String = TripleDES_KEY
        objDESCrypto.IV = New Byte(7) {}
        objDESCrypto.Key = (New PasswordDeriveBytes(myKey, New Byte(-1) {})).CryptDeriveKey("RC2", "MD5", 128, New Byte(7) {})
        Dim ms As New IO.MemoryStream((value.Length * 2) - 1)
        Dim cs As New CryptoStream(ms, objDESCrypto.CreateEncryptor, CryptoStreamMode.Write)
        Dim strBytes() As Byte = System.Text.Encoding.UTF8.GetBytes(value)
        cs.Write(strBytes, 0, strBytes.Length)
        cs.FlushFinalBlock()
        Dim retval((ms.Length) - 1) As Byte
        ms.Position = 0
        ms.Read(retval, 0, ms.Length)
        cs.Close()
        Return Convert.ToBase64String(retval)
    End Function

    'decrypt data with triple DES
    Public Function TripleDESDecode(ByVal value As String) As String
        Dim objDESCrypto As New TripleDESCryptoServiceProvider
        Dim myKey As String = TripleDES_KEY
        objDESCrypto.IV = New Byte(7) {}
        objDESCrypto.Key = (New PasswordDeriveBytes(myKey, New Byte(-1) {})).CryptDeriveKey("RC2", "MD5", 128, New Byte(7) {})
        Dim byteInput() As Byte = Convert.FromBase64String(value)
        Dim ms As New IO.MemoryStream(value.Length)
        Dim cs As New CryptoStream(ms, objDESCrypto.CreateDecryptor, CryptoStreamMode.Write)
        cs.Write(byteInput, 0, byteInput.Length)
        cs.FlushFinalBlock()
        Dim output(ms.Length - 1) As Byte
        ms.Position = 0
        ms.Read(output, 0, ms.Length)
        cs.Close()
        Return System.Text.Encoding.UTF8.GetString(output)
    End Function

End Module
