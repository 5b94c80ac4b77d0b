' Runs a use-counted trial check kept in two nine-byte files at fixed paths. checkreg reads both
' files into the first and second sets of byte fields, tests them against fixed values and against
' each other, and calls failreg on each failed test. It then lowers the stored count by one and
' has writeusefile write the new count into both files. failreg hides the form's buttons and
' leaves Label13 showing, and clicking that label ends the program. writevalidreg writes a pair of
' files that pass every check, and the remaining handlers open a local page or start playscale.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set to 0 in checkreg; MenuItem21 reveals Label13 and TextBox1 only while it is 0.
    ''' </summary>
    Private trial As Int16
    ''' <summary>
    ''' Bytes 1 to 9, in order a to i, of the C:\dravitix\gmm file. All nine are set to 0 when that
    ''' file cannot be read in full.
    ''' </summary>
    Private cka1 As Byte
    Private ckb1 As Byte
    Private ckc1 As Byte
    Private ckd1 As Byte
    Private cke1 As Byte
    Private ckf1 As Byte
    Private ckg1 As Byte
    Private ckh1 As Byte
    Private cki1 As Byte
    ''' <summary>
    ''' Bytes 1 to 9, in order a to i, of the C:\Program Files\VID_0505200 file, zeroed in the same
    ''' way when it cannot be read.
    ''' </summary>
    Private cka2 As Byte
    Private ckb2 As Byte
    Private ckc2 As Byte
    Private ckd2 As Byte
    Private cke2 As Byte
    Private ckf2 As Byte
    Private ckg2 As Byte
    Private ckh2 As Byte
    Private cki2 As Byte
    ''' <summary>
    ''' Uses left after this run, computed as byte 6 of the first file minus one, so a stored 5
    ''' gives 4. Int16 lets it hold -1 when byte 6 is 0; the write routines clamp that to 0 before
    ''' storing it.
    ''' </summary>
    Private usesleft As Int16

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents Button99 As System.Windows.Forms.Button
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents Button105 As System.Windows.Forms.Button
    Friend WithEvents Button106 As System.Windows.Forms.Button
    Friend WithEvents Button107 As System.Windows.Forms.Button
    Friend WithEvents Button108 As System.Windows.Forms.Button
    Friend WithEvents Button109 As System.Windows.Forms.Button
    Friend WithEvents Button110 As System.Windows.Forms.Button
    Friend WithEvents Button111 As System.Windows.Forms.Button
    Friend WithEvents Button112 As System.Windows.Forms.Button
    Friend WithEvents Button113 As System.Windows.Forms.Button
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents Button115 As System.Windows.Forms.Button
    Friend WithEvents Button116 As System.Windows.Forms.Button
    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents Button118 As System.Windows.Forms.Button
    Friend WithEvents Button119 As System.Windows.Forms.Button
    Friend WithEvents Button120 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label

    ''' <summary>
    ''' Reads two nine-byte files, one under C:\dravitix\gmm and one under C:\Program
    ''' Files\VID_0505200, and requires fixed values in bytes 1, 2, 4, 5, 7 and 9 of both. Bytes 3,
    ''' 6 and 7 must also match between the files. Byte 8 is never checked.
    ''' </summary>
    Sub checkreg()
        Dim fStreamW2 As FileStream

        'check registration info

        'open registration blocks
        Try
            ' The dialog is never shown. OpenFile simply opens the path set in FileName for
            ' reading.
            Dim ofd As OpenFileDialog = New OpenFileDialog()
            Dim o As String
            o = ""
            ofd.FileName = "C:\dravitix\gmm\newsys.dsh"
            Dim fStreamW1a As FileStream
            fStreamW1a = CType(ofd.OpenFile, FileStream)

            ' ReadByte returns -1 at end of file, and assigning -1 to a Byte field throws. A file
            ' shorter than nine bytes therefore goes to the Catch below.
            cka1 = fStreamW1a.ReadByte
            ckb1 = fStreamW1a.ReadByte
            ckc1 = fStreamW1a.ReadByte
            ckd1 = fStreamW1a.ReadByte
            cke1 = fStreamW1a.ReadByte
            ckf1 = fStreamW1a.ReadByte
            ckg1 = fStreamW1a.ReadByte
            ckh1 = fStreamW1a.ReadByte
            cki1 = fStreamW1a.ReadByte
            fStreamW1a.Close()

        Catch ex As Exception
            ' Any failure, such as a missing folder, a missing file or a short file, zeroes all
            ' nine first-file values, even those already read. A 0 then fails the first
            ' fixed-value check below.
            cka1 = 0
            ckb1 = 0
            ckc1 = 0
            ckd1 = 0
            cke1 = 0
            ckf1 = 0
            ckg1 = 0
            ckh1 = 0
            cki1 = 0
        End Try

        ' A missing or short second file is caught the same way as the first, so the checks
        ' below call failreg.
        Try
            Dim ofd2 As OpenFileDialog = New OpenFileDialog()

            ofd2.FileName = "C:\Program Files\VID_0505200\newsys.dsh"
            fStreamW2 = CType(ofd2.OpenFile, FileStream)

            cka2 = fStreamW2.ReadByte
            ckb2 = fStreamW2.ReadByte
            ckc2 = fStreamW2.ReadByte
            ckd2 = fStreamW2.ReadByte
            cke2 = fStreamW2.ReadByte
            ckf2 = fStreamW2.ReadByte
            ckg2 = fStreamW2.ReadByte
            ckh2 = fStreamW2.ReadByte
            cki2 = fStreamW2.ReadByte
            fStreamW2.Close()
        Catch ex As Exception
            cka2 = 0
            ckb2 = 0
            ckc2 = 0
            ckd2 = 0
            cke2 = 0
            ckf2 = 0
            ckg2 = 0
            ckh2 = 0
            cki2 = 0
        End Try

        ' Each check calls failreg on its own, so the message can appear more than once. If both
        ' files are missing, twelve fixed-value checks fail. The three cross-file checks pass
        ' because both sides are 0, and the zero count at byte 6 adds one more call.
        If (cka1 <> 255) Then
            failreg()
        End If
        If (cka2 <> 255) Then
            failreg()
        End If
        If (ckb1 <> 255) Then
            failreg()
        End If
        If (ckb2 <> 255) Then
            failreg()
        End If
        If (ckd1 <> 255) Then
            failreg()
        End If
        If (ckd2 <> 255) Then
            failreg()
        End If
        If (cke1 <> 255) Then
            failreg()
        End If
        If (cke2 <> 255) Then
            failreg()
        End If
        If (ckg1 <> 14) Then
            failreg()
        End If
        If (ckg2 <> 14) Then
            failreg()
        End If
        If (cki1 <> 18) Then
            failreg()
        End If
        If (cki2 <> 18) Then
            failreg()
        End If
        'check block integrities
        If (ckc1 <> ckc2) Then
            failreg()
        End If
        If (ckf1 <> ckf2) Then
            failreg()
        End If
        If (ckg1 <> ckg2) Then
            failreg()
        End If

        ' Nothing between here and the If below changes trial, so that branch runs on every call.
        Me.trial = 0
        ' A stored count of 0 at byte 6 means no uses remain.
        If (ckf1 = 0) Then
            failreg()
        End If
        ' Worked example: byte 6 read as 3 gives usesleft 2, and writeusefile stores 2. The next
        ' run reads 2 and stores 1. A run that reads 1 stores 0, and the run after that reaches
        ' failreg here.
        Me.usesleft = ckf1
        Me.usesleft = Me.usesleft - 1
        If (Me.trial = 0) Then
            ' This call must come after usesleft is lowered, because it writes that value as byte
            ' 6 of both files. It also rewrites bytes 3 and 8 the same way in both, which keeps
            ' the cross-file checks matching.
            writeusefile()
            ' The count shown is the one after this run's decrement, so a stored 3 tells the user
            ' 2 uses remain.
            MessageBox.Show("Trial Version of Guitar Mode Maker 3.0 detected!" + vbCrLf + _
            vbCrLf + "You have " + CStr(Me.usesleft) + " uses left.  Once these uses have expired, the program will not fuction.  This program does have all functions available during the trial version and all gs2 files saved during the trial will be accessable with the full version." + vbCrLf + "" + vbCrLf + "For more information please contact SyvoTo." + vbCrLf + "" + vbCrLf + "", "Guitar Mode Maker Trial Version Detected", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub
    ''' <summary>
    ''' Shows the expiry message, then hides Button1 through Button120 and TextBox1 and leaves
    ''' Label13 on screen. Label13_Click ends the program, so that label becomes the user's way out.
    ''' failreg returns to its caller, and the caller goes on with its own remaining steps.
    ''' </summary>
    Sub failreg()
        MessageBox.Show("Trial Version of Guitar Mode Maker 3.0 detected!" + vbCrLf + vbCrLf + "Your trial uses are finished!" + vbCrLf + vbCrLf + "This error is also generated when you try to uninstall the program and reinstall the program to increase the length of use, or when registration files are not located in the directory C:\dravitix\gmm.  Trying to edit the ccp files with a text or hex editor will also generate this error." + vbCrLf + vbCrLf + "If you are registered, re-enter your registration code at the next window and restart the program.  The program will reactivate.  If you are unable to enter the registration code, contact SyvoTo. " + vbCrLf + vbCrLf + "For more information please contact SyvoTo." + vbCrLf + vbCrLf, "Guitar Mode Maker TRIAL USES EXPIRED", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        Button8.Visible = False
        Button9.Visible = False

        Button10.Visible = False
        Button11.Visible = False
        Button12.Visible = False
        Button13.Visible = False
        Button14.Visible = False
        Button15.Visible = False
        Button16.Visible = False
        Button17.Visible = False
        Button18.Visible = False
        Button19.Visible = False

        Button20.Visible = False
        Button21.Visible = False
        Button22.Visible = False
        Button23.Visible = False
        Button24.Visible = False
        Button25.Visible = False
        Button26.Visible = False
        Button27.Visible = False
        Button28.Visible = False
        Button29.Visible = False

        Button30.Visible = False
        Button31.Visible = False
        Button32.Visible = False
        Button33.Visible = False
        Button34.Visible = False
        Button35.Visible = False
        Button36.Visible = False
        Button37.Visible = False
        Button38.Visible = False
        Button39.Visible = False

        Button40.Visible = False
        Button41.Visible = False
        Button42.Visible = False
        Button43.Visible = False
        Button44.Visible = False
        Button45.Visible = False
        Button46.Visible = False
        Button47.Visible = False
        Button48.Visible = False
        Button49.Visible = False

        Button50.Visible = False
        Button51.Visible = False
        Button52.Visible = False
        Button53.Visible = False
        Button54.Visible = False
        Button55.Visible = False
        Button56.Visible = False
        Button57.Visible = False
        Button58.Visible = False
        Button59.Visible = False

        Button60.Visible = False
        Button61.Visible = False
        Button62.Visible = False
        Button63.Visible = False
        Button64.Visible = False
        Button65.Visible = False
        Button66.Visible = False
        Button67.Visible = False
        Button68.Visible = False
        Button69.Visible = False

        Button70.Visible = False
        Button71.Visible = False
        Button72.Visible = False
        Button73.Visible = False
        Button74.Visible = False
        Button75.Visible = False
        Button76.Visible = False
        Button77.Visible = False
        Button78.Visible = False
        Button79.Visible = False

        Button80.Visible = False
        Button81.Visible = False
        Button82.Visible = False
        Button83.Visible = False
        Button84.Visible = False
        Button85.Visible = False
        Button86.Visible = False
        Button87.Visible = False
        Button88.Visible = False
        Button89.Visible = False

        Button90.Visible = False
        Button91.Visible = False
        Button92.Visible = False
        Button93.Visible = False
        Button94.Visible = False
        Button95.Visible = False
        Button96.Visible = False
        Button97.Visible = False
        Button98.Visible = False
        Button99.Visible = False

        Button100.Visible = False
        Button101.Visible = False
        Button102.Visible = False
        Button103.Visible = False
        Button104.Visible = False
        Button105.Visible = False
        Button106.Visible = False
        Button107.Visible = False
        Button108.Visible = False
        Button109.Visible = False

        Button110.Visible = False
        Button111.Visible = False
        Button112.Visible = False
        Button113.Visible = False
        Button114.Visible = False
        Button115.Visible = False
        Button116.Visible = False
        Button117.Visible = False
        Button118.Visible = False
        Button119.Visible = False

        Button120.Visible = False

        ' Label13 is set visible after the buttons and TextBox1 are hidden, so it is the only one
        ' of these controls left showing.
        Label13.Visible = True
        TextBox1.Visible = False
        Label13.Show()
    End Sub

    ''' <summary>
    ''' Writes the same nine bytes to both files: 255 in bytes 1 to 5, usesleft in byte 6, then 14,
    ''' 22 and 18. Because the two files are identical, the cross-file comparisons in checkreg pass
    ''' on the next run, and each fixed-value check is met.
    ''' </summary>
    Sub writeusefile()
        Dim fStreamW As FileStream
        Dim iwrite As Byte
        Dim fStreamW2 As FileStream
        ' Clamping first keeps the conversion to Byte at byte 6 from throwing when usesleft is -1.
        ' That happens when byte 6 was read as 0.
        If (Me.usesleft < 0) Then
            Me.usesleft = 0
        End If
        ' The dialog is not shown. SaveFileDialog.OpenFile creates the file named in FileName or
        ' truncates an existing one, so the nine bytes written below become the whole file.
        Dim sfd As SaveFileDialog = New SaveFileDialog()
        sfd.FileName = "C:\Program Files\VID_0505200\newsys.dsh"
        fStreamW = CType(sfd.OpenFile, FileStream)

        iwrite = 255
        fStreamW.WriteByte(iwrite)
        iwrite = 255
        fStreamW.WriteByte(iwrite)
        iwrite = 255
        fStreamW.WriteByte(iwrite)
        iwrite = 255
        fStreamW.WriteByte(iwrite)
        iwrite = 255
        fStreamW.WriteByte(iwrite)

        ' When set by checkreg, usesleft fits in a Byte: it is at least 0 after the clamp and at
        ' most 254, because it came from a byte minus one.
        iwrite = Me.usesleft
        fStreamW.WriteByte(iwrite)

        iwrite = 14
        fStreamW.WriteByte(iwrite)
        iwrite = 22
        fStreamW.WriteByte(iwrite)
        iwrite = 18
        fStreamW.WriteByte(iwrite)

        fStreamW.Close()

        Dim sfd2 As SaveFileDialog = New SaveFileDialog()
        sfd2.FileName = "C:\dravitix\gmm\newsys.dsh"
        ' The C:\dravitix\gmm copy gets exactly the same bytes, in the same order, as the Program
        ' Files copy written above.
        fStreamW2 = CType(sfd2.OpenFile, FileStream)
        iwrite = 255
        fStreamW2.WriteByte(iwrite)
        iwrite = 255
        fStreamW2.WriteByte(iwrite)
        iwrite = 255
        fStreamW2.WriteByte(iwrite)
        iwrite = 255
        fStreamW2.WriteByte(iwrite)
        iwrite = 255
        fStreamW2.WriteByte(iwrite)

        iwrite = Me.usesleft
        fStreamW2.WriteByte(iwrite)

        iwrite = 14
        fStreamW2.WriteByte(iwrite)
        iwrite = 22
        fStreamW2.WriteByte(iwrite)
        iwrite = 18
        fStreamW2.WriteByte(iwrite)
        fStreamW2.Close()

    End Sub

    ''' <summary>
    ''' Shows the label and text box only while trial is 0. checkreg sets trial to 0 on every call,
    ''' and no code here gives it any other value.
    ''' </summary>
    Private Sub MenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem21.Click
        If Me.trial = 0 Then
            Me.Label13.Visible = True
            Me.TextBox1.Visible = True
            Me.Label13.Show()
            Me.TextBox1.Show()
        End If
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, so clicking this label after failreg is how the
    ''' program closes.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        End
    End Sub

    ''' <summary>
    ''' Writes 255, 255, 48, 255, 255, 10, 14, 48 and 18 to both files. These bytes meet every
    ''' fixed-value check in checkreg, match each other and hold a nonzero count. The next checkreg
    ''' therefore passes, lowers the count from 10 to 9, and through writeusefile rewrites bytes 3
    ''' and 8 as 255 and 22.
    ''' </summary>
    Sub writevalidreg()
        Dim fStreamW1 As FileStream
        Dim iwrite As Byte
        If (Me.usesleft < 0) Then
            Me.usesleft = 0
        End If
        Dim sfd1 As SaveFileDialog = New SaveFileDialog()
        sfd1.FileName = "C:\Program Files\VID_0505200\newsys.dsh"
        ' As in writeusefile, OpenFile creates or truncates the file at FileName without showing a
        ' dialog, so it ends up holding exactly these nine bytes.
        fStreamW1 = CType(sfd1.OpenFile, FileStream)

        iwrite = 255
        fStreamW1.WriteByte(iwrite)
        iwrite = 255
        fStreamW1.WriteByte(iwrite)
        iwrite = 48
        fStreamW1.WriteByte(iwrite)
        iwrite = 255
        fStreamW1.WriteByte(iwrite)
        iwrite = 255
        fStreamW1.WriteByte(iwrite)

        iwrite = 10
        fStreamW1.WriteByte(iwrite)

        iwrite = 14
        fStreamW1.WriteByte(iwrite)
        iwrite = 48
        fStreamW1.WriteByte(iwrite)
        iwrite = 18
        fStreamW1.WriteByte(iwrite)

        fStreamW1.Close()
        Dim fStreamW2 As FileStream
        Dim sfd2 As SaveFileDialog = New SaveFileDialog()
        ' The first dialog is reused with a new FileName, so this writes the C:\dravitix\gmm copy.
        sfd1.FileName = "C:\dravitix\gmm\newsys.dsh"
        fStreamW2 = CType(sfd1.OpenFile, FileStream)
        iwrite = 255
        fStreamW2.WriteByte(iwrite)
        iwrite = 255
        fStreamW2.WriteByte(iwrite)
        iwrite = 48
        fStreamW2.WriteByte(iwrite)
        iwrite = 255
        fStreamW2.WriteByte(iwrite)
        iwrite = 255
        fStreamW2.WriteByte(iwrite)

        iwrite = 10
        fStreamW2.WriteByte(iwrite)

        iwrite = 14
        fStreamW2.WriteByte(iwrite)
        iwrite = 48
        fStreamW2.WriteByte(iwrite)
        iwrite = 18
        fStreamW2.WriteByte(iwrite)

        fStreamW2.Close()
    End Sub


    ''' <summary>
    ''' PictureBox1 and MenuItem23 both just call playscale, so a change to what either control does
    ''' belongs in playscale.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        playscale()
    End Sub

    Private Sub MenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem20.Click
        ' Process.Start on an .html path opens it in the program the system has associated with
        ' that file type. It throws if the file cannot be found.
        Process.Start("C:\dravitix\gmm\redir.html")
    End Sub


    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        playscale()
    End Sub

End Class
