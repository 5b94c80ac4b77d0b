' Plays the selected notes as sound files in two passes while lighting buttons on the form, and
' handles the start-tone choice, the about box, the manual, writing the registration file and
' showing or hiding a text box. playscale reads the flag fields and starttone, and the three
' start-tone menu handlers set starttone, so a tone must be chosen before playscale for its prefix
' to apply. Each played note turns an indicator button yellow and swaps a fret button's image,
' waits on the form's thread, then sets green and the dot image. keylogreg writes whatever
' regvalue holds to a fixed file. MenuItem35 and MenuItem36 show and hide the same three controls
' as a pair.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the Click handler below bind with a Handles clause; in this file Label19
    ''' only has its Visible flag changed, together with TextBox1.
    ''' </summary>
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared WithEvents so MenuItem36_Click can attach through Handles; its own Visible flag
    ''' decides whether the hide command can be reached at all.
    ''' </summary>
    Friend WithEvents MenuItem36 As System.Windows.Forms.MenuItem

#Region " notes "
    ''' <summary>
    ''' A class-level Dim makes both fields Private to Form1. starttone stays Nothing until a
    ''' start-tone menu item sets it; in this file regvalue is only read, by keylogreg.
    ''' </summary>
    Dim regvalue, starttone As String
    ''' <summary>
    ''' Binds to the Win32 Sleep in kernel32, which suspends the calling thread for the given
    ''' milliseconds. playscale runs on the form's thread, so while it waits the window neither
    ''' repaints nor takes input.
    ''' </summary>
    Public Declare Sub Sleep Lib "kernel32" Alias "Sleep" (ByVal dwMilliseconds As Integer)
    Public Sub playscale()
        ' When trial is 0 a modal box appears first, and no sound plays until the user dismisses
        ' it; any other value goes straight to playback.
        If trial = 0 Then
            MessageBox.Show("This is a Trial Version of GMM.  Please take time to register this software for functions without these anoying pop up windows.  Registration allows SyvoTo to continue to create this excellent software!", "Trial Version of GMM")
        End If
        ' First pass: twelve independent flag checks in a fixed order, so each set flag plays once
        ' and each unset flag is skipped with no delay. A block uses the indicator shared by that
        ' flag in both passes (Button92 to Button103) plus a fret button used only in this pass.
        If enote = True Then
            ' Each Refresh repaints at once. The Sleep below blocks the message loop, so without
            ' it the yellow colour and the new image would only appear after the whole scale had
            ' finished.
            Button92.BackColor = Color.Yellow
            Button92.Show()
            Button92.Refresh()
            ' FromFile reads the image from a fixed absolute path on every play. If the file is
            ' missing it throws, and the rest of the scale does not play.
            Button85.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button85.Refresh()
            ' A new SoundClass is created for each note and goes out of scope at the end of its If
            ' block.
            Dim SoundClass As New SoundClass
            ' The sound path is the start-tone prefix plus the note and pass suffix. After
            ' MenuItem26 the prefix is "C:\dravitix\gmm\1", so the first-pass E plays
            ' "C:\dravitix\gmm\1e1.wav". Before any start tone is picked, starttone is Nothing and
            ' & treats it as empty, so only "e1.wav" is passed.
            SoundClass.PlaySoundFile(starttone & "e1.wav")
            ' Holds the highlight for 750 ms. A run with k flags set takes about k × 2 × 750 ms.
            ' For example, three flags give six blocks and about 4.5 s during which the form is
            ' frozen.
            Sleep(750)
            ' The indicator is set to green, not to its colour before the yellow. After a run
            ' every indicator that played is left green, whatever it showed before.
            Button92.BackColor = Color.Green
            Button92.Show()
            Button92.Refresh()
            ' Putting the dot image back marks the end of this note before the next block starts.
            Button85.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button85.Refresh()
        End If
        If f = True Then
            Button93.BackColor = Color.Yellow
            Button93.Show()
            Button93.Refresh()
            Button1.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button1.Refresh()
            Dim SoundClass As New SoundClass
            ' Same pattern with the suffix f1. Blocks differ only in indicator, fret button and
            ' file name, so a new flag needs all three kept consistent in both passes.
            SoundClass.PlaySoundFile(starttone & "f1.wav")
            Sleep(750)
            Button93.BackColor = Color.Green
            Button93.Show()
            Button93.Refresh()
            Button1.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button1.Refresh()
        End If
        If fsh = True Then
            Button94.BackColor = Color.Yellow
            Button94.Show()
            Button94.Refresh()
            Button9.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button9.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "fs1.wav")
            Sleep(750)
            Button94.BackColor = Color.Green
            Button94.Show()
            Button94.Refresh()
            Button9.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button9.Refresh()
        End If
        If g = True Then
            Button95.BackColor = Color.Yellow
            Button95.Show()
            Button95.Refresh()
            Button16.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button16.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "g1.wav")
            Sleep(750)
            Button95.BackColor = Color.Green
            Button95.Show()
            Button95.Refresh()
            Button16.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button16.Refresh()
        End If
        If gsh = True Then
            Button96.BackColor = Color.Yellow
            Button96.Show()
            Button96.Refresh()
            Button23.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button23.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "gs1.wav")
            Sleep(750)
            Button96.BackColor = Color.Green
            Button96.Show()
            Button96.Refresh()
            Button23.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button23.Refresh()
        End If
        If a = True Then
            Button97.BackColor = Color.Yellow
            Button97.Show()
            Button97.Refresh()
            Button86.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button86.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "a1.wav")
            Sleep(750)
            Button97.BackColor = Color.Green
            Button97.Show()
            Button97.Refresh()
            Button86.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button86.Refresh()
        End If
        If ash = True Then
            Button98.BackColor = Color.Yellow
            Button98.Show()
            Button98.Refresh()
            Button2.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button2.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "as1.wav")
            Sleep(750)
            Button98.BackColor = Color.Green
            Button98.Show()
            Button98.Refresh()
            Button2.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button2.Refresh()
        End If
        If b = True Then
            Button99.BackColor = Color.Yellow
            Button99.Show()
            Button99.Refresh()
            Button10.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button10.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "b1.wav")
            Sleep(750)
            Button99.BackColor = Color.Green
            Button99.Show()
            Button99.Refresh()
            Button10.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button10.Refresh()
        End If
        If c = True Then
            Button100.BackColor = Color.Yellow
            Button100.Show()
            Button100.Refresh()
            Button17.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button17.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "c1.wav")
            Sleep(750)
            Button100.BackColor = Color.Green
            Button100.Show()
            Button100.Refresh()
            Button17.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button17.Refresh()
        End If
        If csh = True Then
            Button101.BackColor = Color.Yellow
            Button101.Show()
            Button101.Refresh()
            Button24.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button24.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "cs1.wav")
            Sleep(750)
            Button101.BackColor = Color.Green
            Button101.Show()
            Button101.Refresh()
            Button24.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button24.Refresh()
        End If
        If d = True Then
            Button102.BackColor = Color.Yellow
            Button102.Show()
            Button102.Refresh()
            Button87.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button87.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "d1.wav")
            Sleep(750)
            Button102.BackColor = Color.Green
            Button102.Show()
            Button102.Refresh()
            Button87.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button87.Refresh()
        End If
        If dsh = True Then
            Button103.BackColor = Color.Yellow
            Button103.Show()
            Button103.Refresh()
            Button3.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button3.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "ds1.wav")
            Sleep(750)
            Button103.BackColor = Color.Green
            Button103.Show()
            Button103.Refresh()
            Button3.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button3.Refresh()
        End If
        ' The second pass repeats the same twelve checks in the same order with suffix 2. It
        ' reuses the same indicators but another set of fret buttons: the first-pass E lit
        ' Button85, and this one lights Button11.
        If enote = True Then
            Button92.BackColor = Color.Yellow
            Button92.Show()
            Button92.Refresh()
            Button11.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button11.Refresh()
            Dim SoundClass As New SoundClass
            ' With MenuItem27 chosen, the prefix ends in 3, so this block passes that prefix
            ' joined directly to e2.wav.
            SoundClass.PlaySoundFile(starttone & "e2.wav")
            Sleep(750)
            Button92.BackColor = Color.Green
            Button92.Show()
            Button92.Refresh()
            Button11.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button11.Refresh()
        End If
        If f = True Then
            Button93.BackColor = Color.Yellow
            Button93.Show()
            Button93.Refresh()
            Button18.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button18.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "f2.wav")
            Sleep(750)
            Button93.BackColor = Color.Green
            Button93.Show()
            Button93.Refresh()
            Button18.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button18.Refresh()
        End If
        If fsh = True Then
            Button94.BackColor = Color.Yellow
            Button94.Show()
            Button94.Refresh()
            Button25.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button25.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "fs2.wav")
            Sleep(750)
            Button94.BackColor = Color.Green
            Button94.Show()
            Button94.Refresh()
            Button25.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button25.Refresh()
        End If
        If g = True Then
            Button95.BackColor = Color.Yellow
            Button95.Show()
            Button95.Refresh()
            Button88.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button88.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "g2.wav")
            Sleep(750)
            Button95.BackColor = Color.Green
            Button95.Show()
            Button95.Refresh()
            Button88.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button88.Refresh()
        End If
        If gsh = True Then
            Button96.BackColor = Color.Yellow
            Button96.Show()
            Button96.Refresh()
            Button4.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button4.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "gs2.wav")
            Sleep(750)
            Button96.BackColor = Color.Green
            Button96.Show()
            Button96.Refresh()
            Button4.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button4.Refresh()
        End If
        If a = True Then
            Button97.BackColor = Color.Yellow
            Button97.Show()
            Button97.Refresh()
            Button12.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button12.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "a2.wav")
            Sleep(750)
            Button97.BackColor = Color.Green
            Button97.Show()
            Button97.Refresh()
            Button12.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button12.Refresh()
        End If
        If ash = True Then
            Button98.BackColor = Color.Yellow
            Button98.Show()
            Button98.Refresh()
            Button19.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button19.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "as2.wav")
            Sleep(750)
            Button98.BackColor = Color.Green
            Button98.Show()
            Button98.Refresh()
            Button19.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button19.Refresh()
        End If
        If b = True Then
            Button99.BackColor = Color.Yellow
            Button99.Show()
            Button99.Refresh()
            Button89.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button89.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "b2.wav")
            Sleep(750)
            Button99.BackColor = Color.Green
            Button99.Show()
            Button99.Refresh()
            Button89.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button89.Refresh()
        End If
        If c = True Then
            Button100.BackColor = Color.Yellow
            Button100.Show()
            Button100.Refresh()
            Button5.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button5.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "c2.wav")
            Sleep(750)
            Button100.BackColor = Color.Green
            Button100.Show()
            Button100.Refresh()
            Button5.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button5.Refresh()
        End If
        If csh = True Then
            Button101.BackColor = Color.Yellow
            Button101.Show()
            Button101.Refresh()
            Button13.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button13.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "cs2.wav")
            Sleep(750)
            Button101.BackColor = Color.Green
            Button101.Show()
            Button101.Refresh()
            Button13.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button13.Refresh()
        End If
        If d = True Then
            Button102.BackColor = Color.Yellow
            Button102.Show()
            Button102.Refresh()
            Button20.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button20.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "d2.wav")
            Sleep(750)
            Button102.BackColor = Color.Green
            Button102.Show()
            Button102.Refresh()
            Button20.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button20.Refresh()
        End If
        ' Nothing follows this last block. When playscale returns, every played indicator is green
        ' with the dot image, and starttone is unchanged for the next call.
        If dsh = True Then
            Button103.BackColor = Color.Yellow
            Button103.Show()
            Button103.Refresh()
            Button27.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/stringplay.ccp")
            Button27.Refresh()
            Dim SoundClass As New SoundClass
            SoundClass.PlaySoundFile(starttone & "ds2.wav")
            Sleep(750)
            Button103.BackColor = Color.Green
            Button103.Show()
            Button103.Refresh()
            Button27.BackgroundImage = System.Drawing.Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button27.Refresh()
        End If
    End Sub
#End Region 'display notes
#Region " start tones "
    ''' <summary>
    ''' Each start-tone handler only overwrites starttone, and the latest choice wins; nothing plays
    ''' until playscale runs. The prefix has no trailing separator, so the digit becomes the first
    ''' character of each sound file's name.
    ''' </summary>
    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        starttone = "C:\dravitix\gmm\3"
    End Sub
    ''' <summary>
    ''' Selects the prefix ending in 2; the second-pass C sharp then uses that prefix plus cs2.wav.
    ''' </summary>
    Private Sub MenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem28.Click
        starttone = "C:\dravitix\gmm\2"
    End Sub
    ''' <summary>
    ''' Selects the prefix ending in 1.
    ''' </summary>
    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        starttone = "C:\dravitix\gmm\1"
    End Sub
#End Region 'set start tone
#Region " help "
    ''' <summary>
    ''' Shows one modal information box built from fixed text joined with vbCrLf line breaks; it
    ''' reads and changes no form state.
    ''' </summary>
    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        MessageBox.Show("Guitar Mode Maker 3.0," & vbCrLf & "SyvoTo" & vbCrLf & vbCrLf & "Guitar Mode Maker was created to help the guitar player learn scales and chord patterns.  This software was created to help the guitar player be more imaginitive and creative with the scales, chords, and modes." & vbCrLf & vbCrLf & "Guitar Mode Maker 3.0 uses the new interface that is much easier to use and allows the user to click on the acutal fret boeard to select notes.  GMM 3.0 also has a piano keyboard to allow for easy entering of notes.  " & vbCrLf & vbCrLf & "Guitar Mode Maker 3.0 scales can be used by Bass Guitar Mode Maker 3.0 users." & vbCrLf & vbCrLf & "For More information, visit us on the web at http://guitar.syvoto.com", "Guitar Mode Maker 3.0 - About GMM", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        ' Passes a fixed document path to Process.Start so the program associated with the file
        ' type opens it. No Try surrounds the call, so a failure to open surfaces as an exception
        ' from this handler.
        System.Diagnostics.Process.Start("C:/dravitix/gmm/manual.pdf")
    End Sub
    ''' <summary>
    ''' Writes a text file with a fixed layout of eight lines: a marker line, a blank line, a title,
    ''' a blank line, regvalue three times, and the marker again.
    ''' </summary>
    Public Sub keylogreg()
        Dim dlg As SaveFileDialog = New SaveFileDialog()
        With dlg
            .Filter = "Guitar Mode Maker scale  *.gmm.txt|"
            .Title = "Save Guitar Mode Maker Text File "
            .FileName = "C:\Program Files\VID_0505200\regval.ccp"
        End With

        Dim fileNumber As Integer
        Dim mfile As String
        ' FreeFile returns a file number that the legacy file functions are not using, so this
        ' write does not collide with another open file.
        fileNumber = FreeFile()
        ' A fixed absolute path; the folder must already exist, because FileOpen does not create
        ' directories.
        mfile = "C:\Program Files\VID_0505200\regval.dsh"

        ' OpenMode.Output creates the file or truncates an existing one, so each call replaces the
        ' earlier contents instead of appending to them.
        FileOpen(fileNumber, mfile, OpenMode.Output)
        PrintLine(fileNumber, "**-REGVAL.dsh-**")
        PrintLine(fileNumber, "")
        PrintLine(fileNumber, "Dash Registration Key File")
        PrintLine(fileNumber, "")
        ' regvalue is written as it stands at the time of the call; the same value goes on all
        ' three lines.
        PrintLine(fileNumber, regvalue)
        PrintLine(fileNumber, regvalue)
        PrintLine(fileNumber, regvalue)
        PrintLine(fileNumber, "**-REGVAL.dsh-**")

        ' Closing flushes the lines to disk and frees the number for later FreeFile calls.
        FileClose(fileNumber)
    End Sub
#End Region 'notes about GMM, manual, reg val
#Region " reg val show "
    ''' <summary>
    ''' Reveals the entry box, its label and the hide command together. Any text already in TextBox1
    ''' is kept.
    ''' </summary>
    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        MenuItem36.Visible = True
        TextBox1.Visible = True
        Label19.Visible = True

    End Sub
    ''' <summary>
    ''' Clears the text as well as hiding the box, so the next MenuItem35 shows an empty box.
    ''' MenuItem36 hides itself last, so it can only be reached while the controls are showing.
    ''' </summary>
    Private Sub MenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem36.Click
        TextBox1.Visible = False
        TextBox1.Text = ""
        Label19.Visible = False
        MenuItem36.Visible = False
    End Sub
#End Region
End Class
