''' <summary>
''' Tests of the use count at byte 5 of both registration files: an allowed start lowers it in both
''' copies, and a start with no files, unequal copies or no uses left locks the form.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Test> Public Sub StartWithUsesLeftCountsOneDown()
        Start(5)
        Assert.That(Uses(RegGmm), Iz.EqualTo(4))
        Assert.That(Uses(RegProgramFiles), Iz.EqualTo(4))
        Assert.That(boxes, Iz.EqualTo({"Guitar Mode Maker Trial Version Detected"}))
        Assert.That(Ctl("Button85").Visible And Ctl("Button92").Visible And Ctl("Button107").Visible)
        Assert.That(Ctl("Label13").Visible, Iz.False)
    End Sub

    ''' <summary>
    ''' Locked means the fretboard, note and piano buttons are all hidden and Label13 shows.
    ''' </summary>
    Private Function Locked() As Boolean
        Return Not Ctl("Button85").Visible And Not Ctl("Button92").Visible And Not Ctl("Button107").Visible And Ctl("Label13").Visible
    End Function

    <Test> Public Sub StartWithoutRegistrationFilesLocks()
        Assert.DoesNotThrow(Sub() Start())
        Assert.That(Locked())
        Assert.That(boxes, Does.Contain("Guitar Mode Maker TRIAL USES EXPIRED"))
        ' Without files, both copies are expected to exist afterwards holding zero uses.
        Assert.That(Uses(RegGmm), Iz.EqualTo(0))
        Assert.That(Uses(RegProgramFiles), Iz.EqualTo(0))
    End Sub

    <Test> Public Sub CopiesThatDifferInByte3Lock()
        WriteReg(RegGmm, 5)
        ' This copy differs from the other only at index 2.
        File.WriteAllBytes(RegProgramFiles, New Byte() {255, 255, 7, 255, 255, 5, 14, 22, 18})
        Start()
        Assert.That(Locked())
    End Sub

    <Test> Public Sub LastUseWritesZeroAndTheNextStartLocks()
        Start(1)
        Assert.That(Locked(), Iz.False)
        Assert.That(boxes, Iz.EqualTo({"Guitar Mode Maker Trial Version Detected"}))
        Assert.That(Uses(RegGmm), Iz.EqualTo(0))
        form.Dispose()
        ' Start() without a count reuses the files the first start left at zero.
        Start()
        Assert.That(Locked())
    End Sub
End Class
