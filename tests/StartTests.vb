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
End Class
