Public Class StartTests
    <Fact>
    Public Sub ThisPlatformIsAnsweredUnsupported()
        ' True is the program's answer for an unsupported system; frmMain's Load then shows
        ' frmUnsupported, whose Done ends the program.
        Assert.True(verifyCompatiblePlatform())
    End Sub
End Class
