''' <summary>
''' Checks log writing and the simpler windows: Help and About open and close, the reboot prompt's
''' Later closes it, and each question-mark icon shows its explaining message box.
''' </summary>
Public Class WindowTests
    Inherits SweeperTest

    <Fact>
    Public Sub EachLogMessageIsAppendedAsOneLine()
        ' SweeperTest points LOG_DIR at a new file for each test, so the log holds only these two
        ' lines.
        updateLogFile("first message")
        updateLogFile("second message")

        ' The part in parentheses varies, so only the fixed text around it is matched.
        Assert.Collection(LogLines(),
                          Sub(line) Assert.Matches("^Worm Sweeper \(.+\) - first message$", line),
                          Sub(line) Assert.Matches("^Worm Sweeper \(.+\) - second message$", line))
    End Sub

    <Fact>
    Public Sub HelpAndAboutOpenTheirWindowsAndDoneClosesThem()
        OnFormsThread(Sub()
                          Press(Forms.frmMain.btnHelp)
                          Dim help As frmHelp = Forms.frmHelp
                          Assert.True(help.Visible)
                          Press(help.btnDone)
                          ' IsDisposed shows that Done closed the window rather than hiding it.
                          Assert.True(help.IsDisposed)

                          Press(Forms.frmMain.btnAbout)
                          ' About opens frmSplash.
                          Dim about As frmSplash = Forms.frmSplash
                          Assert.True(about.Visible)
                          Press(about.btnDone)
                          Assert.True(about.IsDisposed)
                      End Sub)
    End Sub

    <Fact>
    Public Sub RebootLaterClosesThePrompt()
        OnFormsThread(Sub()
                          Dim reboot As frmReboot = Forms.frmReboot
                          reboot.Show()
                          Press(reboot.btnLater)
                          ' Later closes the prompt, disposing it.
                          Assert.True(reboot.IsDisposed)
                      End Sub)
    End Sub

    <Fact>
    Public Sub TheQuestionMarksExplainTheirWindows()
        Dim shown As List(Of String) = Nothing

        ' Answering collects both message boxes' texts in the order they appeared.
        OnFormsThread(Sub() shown = Answering(Nothing, Sub()
                                                           Press(Forms.frmUserFilter.imgQuestion)
                                                           Press(Forms.frmRestore.imgQuestion)
                                                       End Sub))

        Assert.Equal(2, shown.Count)
        Assert.StartsWith("Items that look like legitimate programs generally have recognizable names", shown(0))
        Assert.StartsWith("This is a list of the backups you made.", shown(1))
    End Sub
End Class
