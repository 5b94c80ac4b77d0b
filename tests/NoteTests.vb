''' <summary>
''' Tests of toggling notes, reset and transposing. Each note's picked state is read from its flag
''' through Scale() and shown by its note button, Green when picked and DimGray when not.
''' </summary>
Public Class NoteTests
    Inherits FormTest

    <Test> Public Sub FretNoteButtonAndPianoKeyEachToggleTheirNote()
        Start(5)
        ' A fretboard position (E), a note button (A) and a piano key (C), with each note's button.
        For Each t As String() In {({"Button85", "E", "Button92"}), ({"Button97", "A", "Button97"}), ({"Button107", "C", "Button100"})}
            CType(Ctl(t(0)), Button).PerformClick()
            Assert.That(Scale(), Iz.EqualTo(t(1)))
            Assert.That(Ctl(t(2)).BackColor, Iz.EqualTo(Color.Green))
            CType(Ctl(t(0)), Button).PerformClick()
            Assert.That(Scale(), Iz.Empty)
            Assert.That(Ctl(t(2)).BackColor, Iz.EqualTo(Color.DimGray))
        Next
    End Sub

    <Test> Public Sub ResetClearsTheScale()
        Start(5)
        Pick("E", "G", "B", "D#")
        CType(Ctl("Button106"), Button).PerformClick()
        Assert.That(Scale(), Iz.Empty)
        Assert.That(Ctl("Button103").BackColor, Iz.EqualTo(Color.DimGray))
    End Sub

    <Test> Public Sub TransposeWrapsPastDSharpAndE()
        Start(5)
        Pick("E", "A", "D#")
        CType(Ctl("Button104"), Button).PerformClick()
        ' Button104 moves each note up one semitone, wrapping D# round to E: E A D# becomes F A#
        ' E.
        Assert.That(Scale(), Iz.EqualTo("E F A#"))
        ' Button105 moves down one semitone; twice takes E F A# to D D# G#.
        CType(Ctl("Button105"), Button).PerformClick()
        CType(Ctl("Button105"), Button).PerformClick()
        Assert.That(Scale(), Iz.EqualTo("G# D D#"))
        ' MenuItem12 moves two semitones up and MenuItem13 two down: G# D D# becomes A# E F.
        form.MenuItem12.PerformClick()
        Assert.That(Scale(), Iz.EqualTo("E F A#"))
        form.MenuItem13.PerformClick()
        Assert.That(Scale(), Iz.EqualTo("G# D D#"))
        Assert.That(Ctl("Button102").BackColor, Iz.EqualTo(Color.Green))
    End Sub
End Class
