' Exports the current scale in all twelve keys as .gs2 files, shows the program's registered or
' unregistered status, and plays sound files. The export handler shifts the shared note fields
' with transup before each write, so each file holds the scale after a further step. Its calls add
' up to a fixed total, so the scale is left where it started. The note fields, TextBox1, Label19
' and MenuItem36 are form state shared with other handlers.
Imports Microsoft.VisualBasic
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The shifts are 11 before the loop, 1 per key and 1 at the end, which is 24 in all. If an
    ''' error happens at key 3, the count is 11 + 3 + (12 - 3) + 1 = 24, so the early exit keeps the
    ''' same total.
    ''' </summary>
    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        transup(11)
        Dim inx As Integer
        Dim keyname() As String
        ' Slot 0 is left unused so that each index matches the loop counter, 1 to 12.
        ReDim keyname(12)
        Dim scalename As String
        keyname(1) = "C"
        keyname(2) = "C#"
        keyname(3) = "D"
        keyname(4) = "D#"
        keyname(5) = "E"
        keyname(6) = "F"
        keyname(7) = "F#"
        keyname(8) = "G"
        keyname(9) = "G#"
        keyname(10) = "A"
        keyname(11) = "A#"
        keyname(12) = "B"

        scalename = TextBox1.Text
        ' With an empty name nothing is written, but the closing transup(1) still runs, so the
        ' shift totals 11 + 1 = 12 instead of 24.
        If scalename <> "" Then
            For inx = 1 To 12
                ' The dialog is never shown. OpenFile creates the file named only by FileName, for
                ' example C#Dorian.gs2 for key 2 and the name Dorian.
                Dim saveFileDialog1 As New SaveFileDialog()
                saveFileDialog1.Filter = "Guitar Mode Maker scale  *.gs2|*.gs2"
                saveFileDialog1.Title = "Save Guitar Mode Maker Text File "
                saveFileDialog1.FileName = keyname(inx) & scalename & ".gs2"

                Dim mx As Byte

                If saveFileDialog1.FileName <> "" Then
                    Label19.Text = saveFileDialog1.FileName
                    Label19.Show()
                    Label19.Refresh()
                    transup(1)
                    Dim st1 As IO.FileStream
                    Try
                        st1 = saveFileDialog1.OpenFile
                        ' Twelve bytes are written, one per note field, in a fixed order that
                        ' starts at E and ends at D#.
                        mx = enote
                        st1.WriteByte(mx)
                        mx = f
                        st1.WriteByte(mx)
                        mx = fsh
                        st1.WriteByte(mx)
                        mx = g
                        st1.WriteByte(mx)
                        mx = gsh
                        st1.WriteByte(mx)
                        mx = a
                        st1.WriteByte(mx)
                        mx = ash
                        st1.WriteByte(mx)
                        mx = b
                        st1.WriteByte(mx)
                        mx = c
                        st1.WriteByte(mx)
                        mx = csh
                        st1.WriteByte(mx)
                        mx = d
                        st1.WriteByte(mx)
                        mx = dsh
                        st1.WriteByte(mx)
                        st1.Close()
                    Catch ex As Exception
                        ' A name that cannot be a file name stops here, at the first key. The
                        ' keys not reached still owe their transup(1), so the closing transup(1)
                        ' brings the scale back as it was.
                        MessageBox.Show("No scale files were created" & vbCrLf & "An error occured with the name", "Error creating scales", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        transup(12 - inx)
                        Exit For
                    End Try
                End If
            Next inx
        Else
            MessageBox.Show("No scale files were created" & vbCrLf & "An error occured with the name", "Error creating scales", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If
        ' The cleanup runs on success, on an empty name and on an error, and it restores the
        ' prompt for the next use.
        TextBox1.Text = ""
        TextBox1.Visible = False
        Label19.Visible = False
        MenuItem36.Visible = False
        Label19.Text = "Enter scale name and click here to save all 12 scales"
        transup(1)
    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        ' A trial value other than 0 or 1 shows no message.
        If trial = 1 Then MessageBox.Show("You are using a registered version of GMM", "Registered Version GMM 3.0", MessageBoxButtons.OK, MessageBoxIcon.Information)
        If trial = 0 Then
            Dim cr As String
            ' Four character codes, each prefixed with "!!!", are followed by many blank lines
            ' before the closing request.
            cr = "!!!" & Chr(cka1) & " " & "!!!" & Chr(ckb1) & " " & "!!!" & Chr(ckd2) & " " & "!!!" & Chr(ckg2) & " " & _
                vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & _
                vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & _
                vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & _
                vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & vbCrLf & " " & _
                vbCrLf & "Report code as requested"


            MessageBox.Show(cr, "unregistered Version GMM 3.0", MessageBoxButtons.OK, MessageBoxIcon.Question)
        End If
    End Sub

    ''' <summary>
    ''' Wraps the winmm PlaySound function so the form can play a wave file given by path.
    ''' </summary>
    Public Class SoundClass
        Public Declare Auto Function PlaySound Lib "winmm.dll" _
        (ByVal name As String, ByVal hmod As Int32, _
        ByVal flags As Int32) As Int32
        Public Const SND_SYNC As Int32 = &H0   ' play synchronously (default) 
        Public Const SND_ASYNC As Int32 = &H1  ' play asynchronously 
        Public Const SND_FILENAME As Int32 = &H20000   ' name is a file name 
        Public Const SND_RESOURCE As Int32 = &H40004   ' name is a resource name or atom 
        Public Sub PlaySoundFile(ByVal filename As String)
            ' Combining SND_FILENAME with SND_ASYNC treats the name as a path and returns at once,
            ' without waiting for playback to finish. The handle argument is 0 because no resource
            ' module is used.
            PlaySound(filename, 0, (SND_FILENAME Or SND_ASYNC))
        End Sub 'PlaySoundFile 
    End Class
End Class
