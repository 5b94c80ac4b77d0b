''' <summary>
''' Starts Form1 as the program does, in the working folder that ./gmm test lays out (GMM_WORK),
''' and answers its message boxes and file dialogs from a timer that ticks inside their modal
''' loops.
''' </summary>
Public MustInherit Class FormTest
    Protected Const RegGmm As String = "c:/dravitix/gmm/newsys.dsh"
    Protected Const RegProgramFiles As String = "c:/Program Files/VID_0505200/newsys.dsh"
    Protected Shared ReadOnly Notes() As String = {"E", "F", "F#", "G", "G#", "A", "A#", "B", "C", "C#", "D", "D#"}
    Private Shared ReadOnly Flags() As String = {"enote", "f", "fsh", "g", "gsh", "a", "ash", "b", "c", "csh", "d", "dsh"}
    Protected form As Form1
    ' The captions of the boxes answered, in order, and the paths the next file dialogs get.
    Protected boxes As New List(Of String)
    Protected paths As New Queue(Of String)
    Private WithEvents answer As Timer

    <SetUp> Public Sub EnterWork()
        Environment.CurrentDirectory = Environment.GetEnvironmentVariable("GMM_WORK")
        For Each p As String In {RegGmm, RegProgramFiles, "playsound.log"}
            File.Delete(p)
        Next
        boxes.Clear()
        paths.Clear()
        answer = New Timer With {.Interval = 50}
        answer.Start()
    End Sub

    <TearDown> Public Sub CloseForm()
        answer.Dispose()
        If form IsNot Nothing Then form.Dispose()
    End Sub

    Protected Shared Sub WriteReg(ByVal path As String, ByVal uses As Byte)
        File.WriteAllBytes(path, New Byte() {255, 255, 255, 255, 255, uses, 14, 22, 18})
    End Sub

    ''' <summary>Starts the form with both registration files showing this many uses left.</summary>
    Protected Sub Start(ByVal uses As Byte)
        WriteReg(RegGmm, uses)
        WriteReg(RegProgramFiles, uses)
        Start()
    End Sub

    Protected Sub Start()
        form = New Form1()
        form.Show()
        Application.DoEvents()
    End Sub

    Protected Function Ctl(ByVal name As String) As Control
        Return form.Controls(name)
    End Function

    ''' <summary>Raises a control's Click the way a user's click does.</summary>
    Protected Shared Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Picks notes with their note buttons, Button92 (E) to Button103 (D#).</summary>
    Protected Sub Pick(ByVal ParamArray names() As String)
        For Each n As String In names
            CType(Ctl("Button" & (92 + Array.IndexOf(Notes, n))), Button).PerformClick()
        Next
    End Sub

    ''' <summary>The picked notes, E to D#, read from the form's twelve flags.</summary>
    Protected Function Scale() As String
        Dim picked As New List(Of String)
        For i As Integer = 0 To 11
            If CBool(GetType(Form1).GetField(Flags(i), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)) Then picked.Add(Notes(i))
        Next
        Return String.Join(" ", picked)
    End Function

    ''' <summary>The notes a scale file marks as picked, E to D#, one byte each.</summary>
    Protected Shared Function Saved(ByVal path As String) As String
        Dim bytes() As Byte = File.ReadAllBytes(path)
        Assert.That(bytes.Length, Iz.EqualTo(12))
        Return String.Join(" ", Enumerable.Range(0, 12).Where(Function(i) bytes(i) <> 0).Select(Function(i) Notes(i)))
    End Function

    Protected Shared Function Uses(ByVal path As String) As Byte
        Return File.ReadAllBytes(path)(5)
    End Function

    Private Sub answer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles answer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal Then Continue For
            Dim name As ComboBox = All(f).OfType(Of ComboBox)().FirstOrDefault(Function(x) x.DropDownStyle = ComboBoxStyle.DropDown)
            If name Is Nothing Then
                boxes.Add(f.Text)
                f.Close()
            Else
                name.Text = paths.Dequeue()
                All(f).OfType(Of Button)().First(Function(x) x.Text.Replace("&", "") = "Save" OrElse x.Text.Replace("&", "") = "Open").PerformClick()
            End If
        Next
    End Sub

    Private Shared Function All(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(All(x)))
    End Function
End Class
