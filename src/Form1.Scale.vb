' Lets the user mark which of the twelve chromatic notes belong to a scale, then saves, loads or
' exports that choice. Over a hundred button Click handlers funnel into one routine per note, and
' menu handlers switch the accidental captions, call transup with a step count, and read or write
' the selection. The Boolean note fields are the shared state. The binary save, the binary load
' and the text export all walk those fields in the same order, E, F, F#, G, G#, A, A#, B, C, C#,
' D, D#. A load ends by calling showme, which also runs when the open dialog is cancelled.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' One flag per chromatic note. The export prints a note as selected when its flag is True, and
    ''' save and load write and read these flags as single bytes.
    ''' </summary>
    Dim a As Boolean
    Dim ash As Boolean

    Dim b As Boolean
    Dim c As Boolean
    Dim csh As Boolean
    Dim d As Boolean
    Dim dsh As Boolean
    ''' <summary>
    ''' Flag for E. It is the first byte in the binary scale file and the first note checked by the
    ''' export.
    ''' </summary>
    Dim enote As Boolean
    Dim f As Boolean
    Dim fsh As Boolean
    Dim g As Boolean
    Dim gsh As Boolean
    ''' <summary>
    ''' Chart markers, one per note, filled in only by the text export. Each is "X" when its note is
    ''' selected and "|" otherwise, so each chart cell shows either a mark or the fret line.
    ''' </summary>
    Dim ec As String
    Dim fc As String
    Dim fshc As String
    Dim gc As String
    Dim gshc As String
    Dim ac As String
    Dim ashc As String
    Dim bc As String
    Dim cc As String
    Dim cshc As String
    Dim dc As String
    Dim dshc As String
    ''' <summary>
    ''' These five buttons carry the accidental names as their captions. The sharp/flat menu items
    ''' rewrite the captions, and the export copies them into the note list, so the captions hold
    ''' state that the export depends on.
    ''' </summary>
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button103 As System.Windows.Forms.Button
    ''' <summary>
    ''' Its Value is printed as the Created line of the text export.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Both labels are made visible when a scale file is opened, and Label18 then receives the
    ''' opened file's full path.
    ''' </summary>
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label

    ''' <summary>
    ''' Many buttons share each per-note routine, and these handlers hold no logic of their own, so
    ''' any change to what a note click does belongs in the shared routine.
    ''' </summary>
    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        eclicked()
    End Sub

    Private Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button92.Click
        eclicked()
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        eclicked()
    End Sub

    ''' <summary>
    ''' End stops the application at once, without running the form's normal closing events.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        End
    End Sub


    ''' <summary>
    ''' Button93 through Button103 form one run in chromatic order, F, F#, G, G#, A, A#, B, C, C#,
    ''' D, D#, and each calls the matching routine.
    ''' </summary>
    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        fclicked()
    End Sub

    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        fshclicked()
    End Sub

    Private Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        gclicked()
    End Sub

    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        gshclicked()
    End Sub

    Private Sub Button97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button97.Click
        aclicked()
    End Sub

    Private Sub Button98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button98.Click
        ashclicked()
    End Sub

    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        bclicked()
    End Sub

    Private Sub Button100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button100.Click
        cclicked()
    End Sub

    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        cshclicked()
    End Sub

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        dclicked()
    End Sub

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        dshclicked()
    End Sub

    ''' <summary>
    ''' This run climbs one semitone per button from F at Button1 to D# at Button55. When rewiring a
    ''' button, keep that order or the button will set the wrong note.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        fclicked()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        fshclicked()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        gclicked()
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        gshclicked()
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        aclicked()
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        ashclicked()
    End Sub

    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        bclicked()
    End Sub

    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        cclicked()
    End Sub

    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        cshclicked()
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        dclicked()
    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        dshclicked()
    End Sub

    ''' <summary>
    ''' This run starts at A, climbs by semitones through D# and E, and reaches A again at Button47,
    ''' so A is reachable from two buttons here.
    ''' </summary>
    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        aclicked()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ashclicked()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        bclicked()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        cclicked()
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        cshclicked()
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        dclicked()
    End Sub


    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        dshclicked()
    End Sub

    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        eclicked()
    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        fclicked()
    End Sub

    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        fshclicked()
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        gclicked()
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        gshclicked()
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        aclicked()
    End Sub

    ''' <summary>
    ''' Button106 is the only shown caller of reset.
    ''' </summary>
    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        reset()

    End Sub

    ''' <summary>
    ''' This run goes from D at Button87 up by semitones to D again at Button46, wrapping from D# to
    ''' E along the way.
    ''' </summary>
    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        dclicked()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        dshclicked()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        eclicked()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        fclicked()
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        fshclicked()
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        gclicked()
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        gshclicked()
    End Sub

    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        aclicked()
    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        ashclicked()
    End Sub

    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        bclicked()
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        cclicked()
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        cshclicked()
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        dclicked()
    End Sub

    ''' <summary>
    ''' This run goes from G at Button88 up to G again at Button45. The runs start on A, D, G, B and
    ''' E, the same string order that the export chart uses.
    ''' </summary>
    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        gclicked()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        gshclicked()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        aclicked()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ashclicked()
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        bclicked()
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        cclicked()
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        cshclicked()
    End Sub

    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        dclicked()
    End Sub

    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        dshclicked()
    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        eclicked()
    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        fclicked()
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        fshclicked()
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        gclicked()
    End Sub

    ''' <summary>
    ''' This run goes from B at Button89 up to B again at Button44.
    ''' </summary>
    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        bclicked()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        cclicked()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        cshclicked()
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        dclicked()
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        dshclicked()
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        eclicked()
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        fclicked()
    End Sub

    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        fshclicked()
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        gclicked()
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        gshclicked()
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        aclicked()
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        ashclicked()
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        bclicked()
    End Sub

    ''' <summary>
    ''' This run goes from E at Button90 up to E again at Button43.
    ''' </summary>
    Private Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click
        eclicked()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        fclicked()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        fshclicked()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        gclicked()
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        gshclicked()
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        aclicked()
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        ashclicked()
    End Sub

    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        bclicked()
    End Sub

    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        cclicked()
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        cshclicked()
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        dclicked()
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        dshclicked()
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        eclicked()
    End Sub


    ''' <summary>
    ''' Only the five captions change; no flag is touched. The export reads these captions, so after
    ''' this item F# prints as "F#".
    ''' </summary>
    Private Sub MenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17.Click
        Button94.Text = "F#"
        Button96.Text = "G#"
        Button98.Text = "A#"
        Button101.Text = "C#"
        Button103.Text = "D#"
    End Sub

    ''' <summary>
    ''' Same five buttons as the sharp item, now with flat names. For example, after this item a
    ''' selected F# is exported as "Gb", though the saved binary file does not change.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Button94.Text = "Gb"
        Button96.Text = "Ab"
        Button98.Text = "Bb"
        Button101.Text = "Db"
        Button103.Text = "Eb"
    End Sub

    ''' <summary>
    ''' Button104 and MenuItem9 both pass 1, so they act alike.
    ''' </summary>
    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        transup(1)
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        transup(1)
    End Sub

    ''' <summary>
    ''' MenuItem13 passes 10, and MenuItem12 passes 2.
    ''' </summary>
    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        transup(10)
    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        transup(2)
    End Sub

    ''' <summary>
    ''' Button105 and MenuItem10 both pass 11.
    ''' </summary>
    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        transup(11)
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        transup(11)
    End Sub

    ''' <summary>
    ''' Builds a plain-text fretboard chart from the note flags. It resets the markers, sets them
    ''' and builds the note list from the flags, asks for a path, writes a header, an open-string
    ''' row and twelve fret rows, then opens the written file with the shell.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        'export text file

        Dim notelist As String = " "
        Dim chartrow As String
        Dim textfile As String
        Dim pfile As Integer

        ' The markers are fields, so they are set back to "|" at the start of each export. Without
        ' this, an "X" left from an earlier export would still show for a note that has since been
        ' deselected.
        ec = "|"
        fc = "|"
        fshc = "|"
        gc = "|"
        gshc = "|"
        ac = "|"
        ashc = "|"
        bc = "|"
        cc = "|"
        cshc = "|"
        dc = "|"
        dshc = "|"

        ' The flags are checked in chromatic order from E, so the note list is always ordered E to
        ' D#, whatever order the notes were picked in. For example, with A and E selected,
        ' notelist becomes " E  A  ", including the leading space from its start value.
        If enote = True Then
            ec = "X"
            notelist = notelist & "E  "
        End If
        If f = True Then
            fc = "X"
            notelist = notelist & "F  "
        End If
        If fsh = True Then
            fshc = "X"
            ' The three other accidentals below are printed the same way, from their button
            ' captions. With flat names chosen, a selected F# appears as "Gb  " in the list.
            notelist = notelist & Button94.Text & "  "
        End If
        If g = True Then
            gc = "X"
            notelist = notelist & "G  "
        End If
        If gsh = True Then
            gshc = "X"
            notelist = notelist & Button96.Text & "  "
        End If
        If a = True Then
            ac = "X"
            notelist = notelist & "A  "
        End If
        If ash = True Then
            ashc = "X"
            notelist = notelist & Button98.Text & "  "
        End If
        If b = True Then
            bc = "X"
            notelist = notelist & "B  "
        End If
        If c = True Then
            cc = "X"
            notelist = notelist & "C  "
        End If
        If csh = True Then
            cshc = "X"
            notelist = notelist & Button101.Text & "  "
        End If
        If d = True Then
            dc = "X"
            notelist = notelist & "D  "
        End If
        If dsh = True Then
            dshc = "X"
            notelist = notelist & Button103.Text & "  "
        End If

        ' textfile stays empty when the dialog is cancelled, and that skips the open-and-notify
        ' step at the end.
        textfile = ""
        chartrow = ""

        ' A new dialog is made on each export, so no earlier path is offered.
        Dim oSaveFileDialog As New SaveFileDialog


        oSaveFileDialog.Filter = "Guitar Mode Maker scale  *.gmm.txt" & "|"
        oSaveFileDialog.Title = "Save Guitar Mode Maker Text File "
        oSaveFileDialog.FileName = ""

        ' The dialog's result is not checked; a cancel is detected at the next step because
        ' FileName stays "", as it was set just above.
        oSaveFileDialog.ShowDialog()

        If oSaveFileDialog.FileName <> "" Then

            ' FreeFile returns a file number not in use, which the legacy FileOpen, PrintLine and
            ' FileClose calls below all share.
            pfile = FreeFile()

            ' The extension is always appended to what the user typed. For example, "blues"
            ' becomes "blues.gmm.txt", and a name already ending in ".gmm.txt" gets it a second
            ' time.
            textfile = oSaveFileDialog.FileName & ".gmm.txt"
            ' Output mode creates the file or replaces an existing one.
            FileOpen(pfile, textfile, OpenMode.Output)

            PrintLine(pfile, "Sample Works")
            PrintLine(pfile, "Guitar Mode Maker 3.0 Guitar Scale Printout")
            PrintLine(pfile, "")
            PrintLine(pfile, "")
            ' Prints the full path, with the appended extension, as the scale name.
            PrintLine(pfile, "Scale: " & textfile)
            PrintLine(pfile, "")
            PrintLine(pfile, "Note List: " & notelist)
            PrintLine(pfile, "")
            ' Prints the DateTime through default string conversion, so the format follows the
            ' current culture.
            PrintLine(pfile, "Created: " & DateTimePicker1.Value)

            PrintLine(pfile, "")
            PrintLine(pfile, "")
            PrintLine(pfile, "")
            PrintLine(pfile, "")


            ' Row for the open strings, in the order E, A, D, G, B, E, with "O" for a selected
            ' note and "*" otherwise. With only A and E selected the row reads "(0)
            ' -O---O---*---*---*---O-".
            chartrow = "(0)   -"
            If enote = True Then
                chartrow = chartrow & "O---"
            Else
                chartrow = chartrow & "*---"
            End If
            If a = True Then
                chartrow = chartrow & "O---"
            Else
                chartrow = chartrow & "*---"
            End If
            If d = True Then
                chartrow = chartrow & "O---"
            Else
                chartrow = chartrow & "*---"
            End If
            If g = True Then
                chartrow = chartrow & "O---"
            Else
                chartrow = chartrow & "*---"
            End If
            If b = True Then
                chartrow = chartrow & "O---"
            Else
                chartrow = chartrow & "*---"
            End If
            If enote = True Then
                chartrow = chartrow & "O-"
            Else
                chartrow = chartrow & "*-"
            End If

            PrintLine(pfile, chartrow)

            ' Each fret row n lists, for the six strings in the same order, the marker of the note
            ' n semitones above the open note. At fret 1 that gives F, A#, D#, G#, C and F.
            chartrow = "(1)    " & fc & "   " & ashc & "   " & dshc & "   " & gshc & "   " & cc & "   " & fc
            PrintLine(pfile, chartrow)

            ' Separator printed after every fret row, sized to the six marker columns.
            PrintLine(pfile, "       |---|---|---|---|---| ")

            chartrow = "(2)    " & fshc & "   " & bc & "   " & ec & "   " & ac & "   " & cshc & "   " & fshc
            PrintLine(pfile, chartrow)
            PrintLine(pfile, "       |---|---|---|---|---| ")

            chartrow = "(3)    " & gc & "   " & cc & "   " & fc & "   " & ashc & "   " & dc & "   " & gc
            PrintLine(pfile, chartrow)

            PrintLine(pfile, "       |---|---|---|---|---| ")

            chartrow = "(4)    " & gshc & "   " & cshc & "   " & fshc & "   " & bc & "   " & dshc & "   " & gshc
            PrintLine(pfile, chartrow)
            PrintLine(pfile, "       |---|---|---|---|---| ")

            ' At fret 5 the cells are A, D, G, C, E and A. Each string's fifth fret matches the
            ' next string's open note, except on the G string, whose neighbour is B.
            chartrow = "(5)    " & ac & "   " & dc & "   " & gc & "   " & cc & "   " & ec & "   " & ac
            PrintLine(pfile, chartrow)

            PrintLine(pfile, "       |---|---|---|---|---| ")

            chartrow = "(6)    " & ashc & "   " & dshc & "   " & gshc & "   " & cshc & "   " & fc & "   " & ashc
            PrintLine(pfile, chartrow)

            PrintLine(pfile, "       |---|---|---|---|---| ")

            ' At fret 7 the cells are B, E, A, D, F# and B.
            chartrow = "(7)    " & bc & "   " & ec & "   " & ac & "   " & dc & "   " & fshc & "   " & bc
            PrintLine(pfile, chartrow)

            PrintLine(pfile, "       |---|---|---|---|---| ")

            chartrow = "(8)    " & cc & "   " & fc & "   " & ashc & "   " & dshc & "   " & gc & "   " & cc
            PrintLine(pfile, chartrow)

            PrintLine(pfile, "       |---|---|---|---|---| ")

            chartrow = "(9)    " & cshc & "   " & fshc & "   " & bc & "   " & ec & "   " & gshc & "   " & cshc
            PrintLine(pfile, chartrow)

            PrintLine(pfile, "       |---|---|---|---|---| ")

            ' Two-digit labels are followed by three spaces instead of four, so the marker columns
            ' stay lined up with the one-digit rows.
            chartrow = "(10)   " & dc & "   " & gc & "   " & cc & "   " & fc & "   " & ac & "   " & dc
            PrintLine(pfile, chartrow)

            PrintLine(pfile, "       |---|---|---|---|---| ")

            chartrow = "(11)   " & dshc & "   " & gshc & "   " & cshc & "   " & fshc & "   " & ashc & "   " & dshc
            PrintLine(pfile, chartrow)

            PrintLine(pfile, "       |---|---|---|---|---| ")

            ' Fret 12 repeats the open-string notes, an octave higher.
            chartrow = "(12)   " & ec & "   " & ac & "   " & dc & "   " & gc & "   " & bc & "   " & ec
            PrintLine(pfile, chartrow)

            PrintLine(pfile, "       |---|---|---|---|---| ")

            PrintLine(pfile, "")
            PrintLine(pfile, "")


            PrintLine(pfile, "Notes:_____________________________________________________________________")
            PrintLine(pfile, "")
            PrintLine(pfile, "___________________________________________________________________________")
            PrintLine(pfile, "")
            PrintLine(pfile, "___________________________________________________________________________")
            PrintLine(pfile, "")
            PrintLine(pfile, "___________________________________________________________________________")
            PrintLine(pfile, "")
            PrintLine(pfile, "")
            PrintLine(pfile, "")

            PrintLine(pfile, "Scale File Complete!")
            PrintLine(pfile, "Guitar Mode Maker 3.0, (C) 2005, Sample Works")
            PrintLine(pfile, "http://www.guitar.example")


            ' Closing flushes the written lines; the file must be closed before the shell opens it
            ' below.
            FileClose(pfile)
        End If


        ' textfile is non-empty only when a file was written above, so a cancelled dialog skips
        ' this whole block.
        If textfile <> "" Then
            Try
                ' Process.Start with a document path opens it in the program the shell associates
                ' with its extension.
                System.Diagnostics.Process.Start(textfile)
            Catch ex As Exception
                MessageBox.Show("Unable to open text file?         ", "Unable to open file", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            ' This message appears even when opening failed, because the file itself was written.
            MessageBox.Show("Text File Created", "Text File Created", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' This run covers one octave. The naturals are Button107 to Button114, from C up to C, and the
    ''' accidentals are Button115 to Button119.
    ''' </summary>
    Private Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click
        cclicked()
    End Sub

    Private Sub Button115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button115.Click
        cshclicked()
    End Sub

    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click
        dclicked()
    End Sub

    Private Sub Button116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116.Click
        dshclicked()
    End Sub

    Private Sub Button109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button109.Click
        eclicked()
    End Sub

    Private Sub Button110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button110.Click
        fclicked()
    End Sub

    Private Sub Button117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button117.Click
        fshclicked()
    End Sub

    Private Sub Button111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button111.Click
        gclicked()
    End Sub

    Private Sub Button118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button118.Click
        gshclicked()
    End Sub

    Private Sub Button112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button112.Click
        aclicked()
    End Sub

    Private Sub Button119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button119.Click
        ashclicked()
    End Sub

    Private Sub Button113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button113.Click
        bclicked()
    End Sub

    Private Sub Button114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button114.Click
        cclicked()
    End Sub

    ''' <summary>
    ''' Reads a twelve-byte scale file into the note flags, in the byte order that MenuItem5 writes,
    ''' then calls showme.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Dim r As Integer

        ' The labels become visible before the dialog opens, so they stay visible even if it is
        ' cancelled.
        Label17.Visible = True
        Label18.Visible = True

        Dim oOpenFileDialog As New OpenFileDialog


        ' Only .gs2 files are listed, matching the filter used by the save handler.
        oOpenFileDialog.Filter = "Guitar Mode Maker scale  *.gs2|*.gs2"
        oOpenFileDialog.Title = "Save Guitar Mode Maker Text File "
        oOpenFileDialog.FileName = ""

        oOpenFileDialog.ShowDialog()

        ' A cancel leaves FileName as "", which skips reading and leaves every flag as it was.
        If oOpenFileDialog.FileName <> "" Then

            Label18.Text = oOpenFileDialog.FileName
            ' OpenFile returns a Stream, and the cast to FileStream relies on a file from disk.
            Dim myf As FileStream = CType(oOpenFileDialog.OpenFile(), FileStream)

            ' The bytes are read in the order E, F, F#, G, G#, A, A#, B, C, C#, D, D#. This order
            ' must match the save handler, or notes will come back shifted.
            r = myf.ReadByte()

            ' CBool turns any non-zero value into True and 0 into False, so both 255 and 1 count
            ' as selected. Past the end of a short file, ReadByte returns -1, which also becomes
            ' True.
            enote = CBool(r)

            r = myf.ReadByte()

            f = CBool(r)

            r = myf.ReadByte()

            fsh = CBool(r)

            r = myf.ReadByte()

            g = CBool(r)

            r = myf.ReadByte()

            gsh = CBool(r)

            r = myf.ReadByte()

            a = CBool(r)

            r = myf.ReadByte()

            ash = CBool(r)

            r = myf.ReadByte()

            b = CBool(r)

            r = myf.ReadByte()

            c = CBool(r)

            r = myf.ReadByte()

            csh = CBool(r)

            r = myf.ReadByte()

            d = CBool(r)

            r = myf.ReadByte()

            dsh = CBool(r)


            ' Only the first twelve bytes are read; anything after them is ignored.
            myf.Close()
        End If

        ' showme also runs after a cancel, with the flags unchanged.
        showme()
    End Sub

    ''' <summary>
    ''' Writes the twelve note flags as one byte each, in the same E-to-D# order that MenuItem4
    ''' reads.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Dim r As Byte

        Dim oSaveFileDialog As New SaveFileDialog


        oSaveFileDialog.Filter = "Guitar Mode Maker scale  *.gs2|*.gs2"
        oSaveFileDialog.Title = "Save Guitar Mode Maker Text File "
        oSaveFileDialog.FileName = ""

        oSaveFileDialog.ShowDialog()

        ' As in the other handlers, an empty FileName means the dialog was cancelled, and nothing
        ' is written.
        If oSaveFileDialog.FileName <> "" Then

            ' SaveFileDialog.OpenFile creates the chosen file or replaces its contents.
            Dim myf As FileStream = CType(oSaveFileDialog.OpenFile(), FileStream)

            ' CByte(True) gives 255 and CByte(False) gives 0, so every byte in the file is 0 or
            ' 255. The load side treats any non-zero byte as True, so the two handlers round-trip.
            r = CByte(enote)

            myf.WriteByte(r)


            r = CByte(f)

            myf.WriteByte(r)


            r = CByte(fsh)

            myf.WriteByte(r)


            r = CByte(g)

            myf.WriteByte(r)


            r = CByte(gsh)

            myf.WriteByte(r)


            r = CByte(a)

            myf.WriteByte(r)


            r = CByte(ash)

            myf.WriteByte(r)


            r = CByte(b)

            myf.WriteByte(r)


            r = CByte(c)

            myf.WriteByte(r)


            r = CByte(csh)

            myf.WriteByte(r)


            r = CByte(d)

            myf.WriteByte(r)


            r = CByte(dsh)

            myf.WriteByte(r)


            ' The file ends up exactly twelve bytes long, one per note.
            myf.Close()
        End If
    End Sub

    ''' <summary>
    ''' Writes nine fixed bytes to a fixed path. It uses a SaveFileDialog only for its OpenFile
    ''' method and never shows the dialog, so the user is not asked for a location.
    ''' </summary>
    Private Sub Button120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button120.Click
        Dim bye As Byte
        Dim fs As FileStream
        Dim oSaveFileDialog As New SaveFileDialog
        oSaveFileDialog.FileName = "C:\Program Files\VID_0505200\newsys.dsh"
        ' OpenFile raises an exception if the folder in the path does not exist, and nothing in
        ' this handler catches it.
        fs = CType(oSaveFileDialog.OpenFile(), FileStream)
        ' Five bytes of 255 come first, then four other fixed values, in this exact order.
        ' Changing the order or the count changes what the file holds.
        bye = 255
        fs.WriteByte(bye)
        bye = 255
        fs.WriteByte(bye)
        bye = 255
        fs.WriteByte(bye)
        bye = 255
        fs.WriteByte(bye)
        bye = 255
        fs.WriteByte(bye)
        bye = 10
        fs.WriteByte(bye)
        bye = 14
        fs.WriteByte(bye)
        bye = 22
        fs.WriteByte(bye)
        bye = 18
        fs.WriteByte(bye)
        ' Closing the stream flushes the nine bytes to disk.
        fs.Close()

    End Sub
End Class
