''' <summary>
''' Checks how the two list files are read and how getRegistryValues classes HKCU Run values into
''' the results grid. The Statuses helper clears the grid, scans the Run key and reads back each
''' row's name and status. The tests cover mixed line ends, a missing list file and a missing key.
''' </summary>
Public Class ScanTests
    Inherits SweeperTest

    ' Scans the HKCU Run key into the results grid and returns each value's status there.
    Private Function Statuses() As Dictionary(Of String, String)
        Dim found As New Dictionary(Of String, String)
        OnFormsThread(Sub()
                          ' Clearing first keeps rows from earlier scans out of the result.
                          Forms.frmResult.dgResults.Rows.Clear()
                          getRegistryValues(RunKey, "HKEY_CURRENT_USER", True)
                          For Each row As DataGridViewRow In Forms.frmResult.dgResults.Rows
                              ' Column 0 holds the name and column 1 the status; a repeated name
                              ' keeps its last status.
                              found(CStr(row.Cells(0).Value)) = CStr(row.Cells(1).Value)
                          Next
                      End Sub)
        Return found
    End Function

    <Fact>
    Public Sub ListsTakeOneNameALineWhateverTheLineEnds()
        ' The lists mix CR, LF and CRLF endings, with blank lines and a leading line break; each
        ' name must still come out whole.
        LoadLists("wsLineA" & vbCr & "wsLineB" & vbLf & vbLf & "wsLineC" & vbCrLf & vbCrLf, vbCrLf & "wsLineD" & vbCr & vbCr & "wsLineE")
        For Each name As String In {"wsLineA", "wsLineB", "wsLineC", "wsLineD", "wsLineE"}
            AddRunValue(name, name & ".exe")
        Next

        Dim found As Dictionary(Of String, String) = Statuses()

        Assert.Equal({"Safe", "Safe", "Safe", "Malicious", "Malicious"}, {found("wsLineA"), found("wsLineB"), found("wsLineC"), found("wsLineD"), found("wsLineE")})
    End Sub

    <Fact>
    Public Sub AMissingListLeavesBothListsAsTheyWereAndSaysSo()
        ' remove.ws is never written, since SweeperTest only creates the folders, so loading the
        ' lists fails.
        IO.File.WriteAllText(SAFE_DIR, "wsHalfLoaded")
        AddRunValue("wsHalfLoaded", "half.exe")
        Dim shown As List(Of String) = Nothing

        OnFormsThread(Sub() shown = Answering(Nothing, Sub() loadArchives()))

        Assert.Equal({"Error accessing Worm Sweeper archives."}, shown)
        ' safe.ws names this value, yet it scans as Unknown, so the safe list was not taken from
        ' the half-present files.
        Assert.Equal("Unknown", Statuses()("wsHalfLoaded"))
    End Sub

    <Fact>
    Public Sub AMissingRunKeyIsSkipped()
        Dim answer As Object = Nothing
        ' Starting at -1 shows that a count of 0 really comes from the grid.
        Dim rows As Integer = -1

        OnFormsThread(Sub()
                          Forms.frmResult.dgResults.Rows.Clear()
                          answer = getRegistryValues(RunKey & "\wsNoSuchKey", "HKEY_CURRENT_USER", True)
                          rows = Forms.frmResult.dgResults.Rows.Count
                      End Sub)

        ' A missing key gives back a String rather than throwing; its text is not checked.
        Assert.IsType(Of String)(answer)
        Assert.Equal(0, rows)
    End Sub
End Class
