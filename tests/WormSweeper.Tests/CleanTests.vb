''' <summary>
''' Drives the whole Clean flow: the main window's Clean button, the filter window for unknown
''' items, the progress window, the reboot prompt and the details grid. Every test starts with one
''' safe, one malicious and one unlisted Run value, plus a Startup-folder file. The Clean helper
''' ticks the named rows in the filter window and closes it. The tests then check which Run values
''' remain, the log lines and the windows' states.
''' </summary>
Public Class CleanTests
    Inherits SweeperTest

    Public Sub New()
        ' wsOdd is in neither list, so it is the unknown item the filter window offers.
        LoadLists("wsSafe" & vbCrLf, "wsBad" & vbCrLf)
        AddRunValue("wsSafe", "safe.exe")
        AddRunValue("wsBad", "bad.exe")
        AddRunValue("wsOdd", "odd.exe")
        IO.File.WriteAllText(IO.Path.Combine(Startup, "startup.lnk"), "")
        ' The filter and progress windows start new, as in a new session.
        OnFormsThread(Sub()
                          ' Setting a default form instance to Nothing disposes it, so the next
                          ' Forms access creates a new window.
                          Forms.frmUserFilter = Nothing
                          Forms.frmProgress = Nothing
                      End Sub)
    End Sub

    ' Presses Clean, ticks the named rows in the filter window and presses its Done, or its Cancel
    ' when cancel is set. Returns the names that the filter window listed.
    Private Function Clean(ticked As String(), Optional cancel As Boolean = False) As List(Of String)
        Dim listed As New List(Of String)
        ' Answering hands this handler the filter window; message boxes are not expected during a
        ' clean.
        Answering(Sub(window)
                      Dim filter = DirectCast(window, frmUserFilter)
                      For Each row As DataGridViewRow In filter.dgUnknown.Rows
                          ' Column 1 holds the item's name; column 0 is its tick box.
                          listed.Add(CStr(row.Cells(1).Value))
                          If ticked.Contains(CStr(row.Cells(1).Value)) Then
                              ' As a click ticks it: the box becomes the current cell and is edited.
                              filter.dgUnknown.CurrentCell = row.Cells(0)
                              DirectCast(row.Cells(0), DataGridViewCheckBoxCell).EditingCellFormattedValue = True
                              ' Marking the cell dirty raises the grid's
                              ' CurrentCellDirtyStateChanged event, as a real click would.
                              filter.dgUnknown.NotifyCurrentCellDirty(True)
                          End If
                      Next
                      Press(If(cancel, filter.btnCancel, filter.btnDone))
                  End Sub,
                  Sub() Press(Forms.frmMain.btnClean))
        ' The list is empty when the filter window opened with no rows or never opened.
        Return listed
    End Function

    <Fact>
    Public Sub CleanRemovesTheMaliciousAndTheTickedAndKeepsTheRest()
        ' A second unknown value that is left unticked.
        AddRunValue("wsOther", "other.exe")
        Dim listed As List(Of String) = Nothing

        OnFormsThread(Sub()
                          listed = Clean({"wsOdd"})
                          Dim progress As frmProgress = Forms.frmProgress
                          Assert.Equal("Completed sucessfully", progress.lblProgress.Text)
                          ' The reboot prompt is shown once the clean completes.
                          Assert.True(Forms.frmReboot.Visible)
                          Press(Forms.frmReboot.btnLater)
                          ' Once the filter window is gone, the progress window answers again.
                          Assert.True(progress.Enabled)
                          Press(progress.btnDetails)
                          Assert.True(Forms.frmResult.Visible)
                          Press(Forms.frmResult.btnDone)
                          Press(progress.btnDone)
                          Assert.True(Forms.frmMain.Visible)
                          Assert.True(Forms.frmMain.Enabled)
                      End Sub)

        ' Only unknown items are offered: the safe value, the malicious value and the safe Startup
        ' file are not. The names are sorted because their order is not asserted.
        Assert.Equal({"wsOdd", "wsOther"}, listed.OrderBy(Function(name) name))
        ' wsBad goes as malicious and wsOdd as ticked; the safe value and the unticked unknown
        ' value stay.
        Assert.Equal({Nothing, Nothing, "safe.exe", "other.exe"}, {RunValue("wsBad"), RunValue("wsOdd"), RunValue("wsSafe"), RunValue("wsOther")})
        Assert.True(IO.File.Exists(IO.Path.Combine(Startup, "startup.lnk")))
        Dim log As String() = LogLines()
        For Each line As String In {"Clean started", "Malicious program found: wsBad", "User selected malicious: wsOdd",
                                    "Removing wsBad - HKEY_CURRENT_USER\" & RunKey, "Removing wsOdd - HKEY_CURRENT_USER\" & RunKey, "Clean completed sucessfully"}
            ' Each log line begins with a prefix ending in ") - ", so only the message after it is
            ' compared.
            Assert.Contains(log, Function(entry) entry.EndsWith(") - " & line))
        Next
    End Sub

    <Fact>
    Public Sub CancelInTheFilterRemovesNothingAndLeavesTheMainWindowAnswering()
        OnFormsThread(Sub()
                          ' Cancel is pressed after ticking, so nothing that was ticked should be
                          ' removed.
                          Clean({"wsOdd"}, cancel:=True)
                          Assert.False(Forms.frmProgress.Visible)
                          Assert.True(Forms.frmMain.Visible)
                          Assert.True(Forms.frmMain.Enabled)
                      End Sub)

        ' A module flag read back after the canceled clean.
        Assert.True(canceledMidClean)
        ' The malicious and the ticked values both survive the cancel.
        Assert.Equal({"bad.exe", "odd.exe"}, {RunValue("wsBad"), RunValue("wsOdd")})
        Assert.EndsWith(") - Clean canceled by user", LogLines().Last())
    End Sub

    <Fact>
    Public Sub ASecondCleanDoesNotFindWhatTheFirstRemoved()
        OnFormsThread(Sub()
                          ' The first clean removes wsBad and wsOdd.
                          Clean({"wsOdd"})
                          Press(Forms.frmReboot.btnLater)
                          ' The second filter window lists nothing, since wsOdd is already gone.
                          Assert.Empty(Clean({}))
                          Press(Forms.frmReboot.btnLater)
                          Press(Forms.frmProgress.btnDone)
                      End Sub)

        ' Only one "found" line means the second clean did not find wsBad again.
        Assert.Single(LogLines(), Function(line) line.EndsWith(") - Malicious program found: wsBad"))
        Assert.Equal(2, LogLines().Count(Function(line) line.EndsWith(") - Clean completed sucessfully")))
    End Sub

    <Fact>
    Public Sub DetailsShowsEachScannedItemWithItsStatus()
        AddRunValue("wsOther", "other.exe")
        Dim rows As String()() = Nothing
        Dim count As String = Nothing

        OnFormsThread(Sub()
                          Clean({"wsOdd"})
                          Press(Forms.frmReboot.btnLater)
                          Press(Forms.frmProgress.btnDetails)
                          Dim results As frmResult = Forms.frmResult
                          Assert.True(results.Visible)
                          ' Each row becomes an array of its cells' values as strings.
                          rows = results.dgResults.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row.Cells.Cast(Of DataGridViewCell)().Select(Function(cell) CStr(cell.Value)).ToArray()).ToArray()
                          count = results.lblItemCount.Text
                          Press(results.btnDone)
                          Press(Forms.frmProgress.btnDone)
                      End Sub)

        Dim key As String = "HKEY_CURRENT_USER\" & RunKey
        ' Rows are name, status, data and location; wsOdd shows as Malicious once the user ticked
        ' it. The rows are sorted by name because the scan order is not asserted.
        Assert.Equal({
            ({"startup.lnk", "Safe", Startup, Startup}),
            ({"wsBad", "Malicious", "bad.exe", key}),
            ({"wsOdd", "Malicious", "odd.exe", key}),
            ({"wsOther", "Unknown", "other.exe", key}),
            ({"wsSafe", "Safe", "safe.exe", key})}, rows.OrderBy(Function(row) row(0)))
        ' The count label matches the five scanned items.
        Assert.Equal("5", count)
    End Sub

    <Fact>
    Public Sub DoneCancelOrClosingResetsTheProgressWindowAndShowsTheMainWindow()
        OnFormsThread(Sub()
                          ' The same check runs for Done, for Cancel and for closing the window
                          ' directly.
                          For Each finish As Action(Of frmProgress) In {Sub(window As frmProgress) Press(window.btnDone), Sub(window As frmProgress) Press(window.btnCancel), Sub(window As frmProgress) window.Close()}
                              Dim progress As frmProgress = Forms.frmProgress
                              progress.Show()
                              Forms.frmMain.Hide()
                              ' The window is put in its finished state before it is ended.
                              progress.pBar.Value = 100
                              progress.lblProgress.Text = "Completed sucessfully"
                              progress.btnDone.Show()
                              progress.btnDetails.Show()
                              progress.btnCancel.Hide()
                              finish(progress)
                              Assert.False(progress.Visible)
                              Assert.True(Forms.frmMain.Visible)
                              ' Read again through Forms: if closing disposed the instance, a new
                              ' one is created, so the check holds whether the window was reset or
                              ' replaced.
                              progress = Forms.frmProgress
                              progress.Show()
                              Assert.Equal(0, progress.pBar.Value)
                              Assert.Equal("Preparing to sweep...", progress.lblProgress.Text)
                              ' The start state shows only Cancel.
                              Assert.Equal({False, False, True}, {progress.btnDone.Visible, progress.btnDetails.Visible, progress.btnCancel.Visible})
                              progress.Hide()
                          Next
                      End Sub)
    End Sub
End Class
