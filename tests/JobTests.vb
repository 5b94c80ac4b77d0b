''' <summary>
''' Tests of scale files, the twelve-key save, the chart text file, tone playback and the about
''' boxes. File dialogs take the next path queued in paths, and boxes collects message box captions
''' in the order answered. Saved and Scale list notes from E to D#, so the expected strings follow
''' that order, not the order picked.
''' </summary>
Public Class ScaleFileTests
    Inherits FormTest

    <Test> Public Sub SavedScaleLoadsBack()
        Start(5)
        Pick("E", "G", "A#", "D#")
        Dim name As String = Path.GetFullPath("saved.gs2")
        paths.Enqueue(name)
        form.MenuItem5.PerformClick()
        Assert.That(Saved(name), Iz.EqualTo("E G A# D#"))
        ' Button106 clears the scale, so the notes checked after loading must come from the file.
        CType(Ctl("Button106"), Button).PerformClick()
        paths.Enqueue(name)
        form.MenuItem4.PerformClick()
        Assert.That(Scale(), Iz.EqualTo("E G A# D#"))
        Assert.That(Ctl("Label18").Text, Iz.EqualTo(name))
    End Sub

    <Test> Public Sub ShortFileLoadsItsMissingNotesAsPicked()
        Start(5)
        ' Only E is set, and D and D#, past the file's ten bytes, are expected to load as picked.
        File.WriteAllBytes("short.gs2", New Byte() {255, 0, 0, 0, 0, 0, 0, 0, 0, 0})
        paths.Enqueue(Path.GetFullPath("short.gs2"))
        form.MenuItem4.PerformClick()
        Assert.That(Scale(), Iz.EqualTo("E D D#"))
    End Sub

    <Test> Public Sub TwelveScaleSaveWritesEveryKey()
        Start(5)
        Pick("C", "D", "E", "F", "G", "A", "B")
        form.MenuItem35.PerformClick()
        Ctl("TextBox1").Text = "Blues"
        ' A Label has no PerformClick, so its Click is raised through OnClick.
        Click(Ctl("Label19"))
        Dim keys() As String = {"C", "C#", "D", "D#", "E", "F", "F#", "G", "G#", "A", "A#", "B"}
        For Each k As String In keys
            Assert.That(File.Exists(k & "Blues.gs2"), k)
        Next
        Assert.That(Saved("CBlues.gs2"), Iz.EqualTo("E F G A B C D"))
        ' transup(11) and one transup(1) per key shift C by 12 semitones, back to the picked
        ' notes, and D by 14, a shift of two: C D E F G A B becomes D E F# G A B C#. With the
        ' closing transup(1), 24 in all, the scale ends as picked.
        Assert.That(Saved("DBlues.gs2"), Iz.EqualTo("E F# G A B C# D"))
        Assert.That(Scale(), Iz.EqualTo("E F G A B C D"))
        Assert.That(Ctl("TextBox1").Visible, Iz.False)
    End Sub

    <Test> Public Sub TwelveScaleSaveWithANameThatCannotBeAFileNameKeepsTheScale()
        Start(5)
        Pick("E", "C")
        form.MenuItem35.PerformClick()
        ' The slash makes the first file, CMajor/Minor.gs2, fail to open. The handler then runs
        ' transup(11), transup(1), transup(12 - 1) and the closing transup(1), 24 semitones in
        ' all, so the scale stays E C.
        Ctl("TextBox1").Text = "Major/Minor"
        Click(Ctl("Label19"))
        Assert.That(boxes.Last(), Iz.EqualTo("Error creating scales"))
        Assert.That(Scale(), Iz.EqualTo("E C"))
        Assert.That(Ctl("TextBox1").Visible, Iz.False)
    End Sub

    <Test> Public Sub TwelveScaleSaveWithoutANameWritesNothingAndCancelEmptiesTheName()
        Start(5)
        form.MenuItem35.PerformClick()
        Click(Ctl("Label19"))
        Assert.That(boxes.Last(), Iz.EqualTo("Error creating scales"))
        Assert.That(File.Exists("C.gs2"), Iz.False)
        form.MenuItem35.PerformClick()
        Ctl("TextBox1").Text = "Jazz"
        form.MenuItem36.PerformClick()
        Assert.That(Ctl("TextBox1").Visible Or Ctl("Label19").Visible, Iz.False)
        Assert.That(Ctl("TextBox1").Text, Iz.Empty)
    End Sub

    <Test> Public Sub TextFileListsTheNotesAndMarksTheChart()
        Start(5)
        form.MenuItem18.PerformClick()
        Pick("E", "A", "A#")
        paths.Enqueue(Path.GetFullPath("chart"))
        form.MenuItem7.PerformClick()
        Dim lines() As String = File.ReadAllLines("chart.gmm.txt")
        Assert.That(lines, Has.Some.StartsWith("Note List:  E  A  Bb"))
        Assert.That(lines, Has.Some.EqualTo("(5)    X   |   |   |   X   X"))
        Assert.That(boxes.Last(), Iz.EqualTo("Text File Created"))
    End Sub
End Class

Public Class PlayAndHelpTests
    Inherits FormTest

    <Test> Public Sub PlayTonesAsksForEachPickedNoteTwiceInOrder()
        Start(5)
        Pick("E", "C")
        form.MenuItem28.PerformClick()
        form.MenuItem23.PerformClick()
        Assert.That(boxes.Last(), Iz.EqualTo("Trial Version of GMM"))
        ' Each picked note is asked for once per pass, E before C, with the pass number ending the
        ' file name.
        Assert.That(File.ReadAllLines("playsound.log"), Iz.EqualTo({"C:\dravitix\gmm\2e1.wav", "C:\dravitix\gmm\2c1.wav", "C:\dravitix\gmm\2e2.wav", "C:\dravitix\gmm\2c2.wav"}))
        Assert.That(Ctl("Button92").BackColor, Iz.EqualTo(Color.Green))
        Assert.That(Ctl("Button100").BackColor, Iz.EqualTo(Color.Green))
    End Sub

    <Test> Public Sub AboutAndRegistrationStatusShowTheirBoxes()
        Start(5)
        form.MenuItem30.PerformClick()
        Click(Ctl("Label15"))
        ' Skip(1) passes over the trial box shown at start-up.
        Assert.That(boxes.Skip(1), Iz.EqualTo({"Guitar Mode Maker 3.0 - About GMM", "unregistered Version GMM 3.0"}))
    End Sub
End Class
