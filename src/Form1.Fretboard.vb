' Keeps twelve Boolean note flags and paints a grid of form buttons to match them. Each clicked
' handler flips one flag, transup rotates all twelve flags through a fixed list order, and reset
' clears them. Every one of these then calls showme, which is the only code here that turns flags
' into visuals. showme repaints all twelve groups on every call, not just the group that changed,
' so it can follow any change to any mix of flags. Each button image is read from disk again on
' every repaint.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Repaints the groups in the fixed order enote, f, fsh, g, gsh, a, ash, b, c, csh, d, dsh.
    ''' Each group owns its own grid buttons (78 in all, and no button appears in two groups). It
    ''' also owns one status button, running Button92 to Button103 in that same order, and one or
    ''' two image buttons between Button107 and Button119. Because no button is shared, the order of
    ''' the blocks does not change the final picture.
    ''' </summary>
    Sub showme()

        ' The True and False blocks test the same Boolean, so exactly one of them runs on each
        ' call. Both list the same set of buttons in a different order. If a button were added to
        ' only one block, it would keep whatever it showed last when the flag flipped the other
        ' way.
        If enote = True Then

            ' Image.FromFile throws if the file is missing or is not a readable image. The
            ' exception stops showme at that line, so groups already painted show the new state
            ' and later groups keep the old one.
            Button85.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button48.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button83.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button11.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button34.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button90.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button43.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button66.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            ' The group's image button shows p2 when the flag is on and p1 when off. Groups whose
            ' flag name ends in sh use pb2 and pb1 instead.
            Button109.BackgroundImage = Image.FromFile("c:/dravitix/gmm/p2.ccp")
            ' Status button colours: Green with black text for on, DimGray with white text for
            ' off. Every group uses the same pair.
            Button92.BackColor = Color.Green
            Button92.ForeColor = Color.Black

        End If

        If enote = False Then

            Button48.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button83.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button11.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button34.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            ' Button90 and Button85 get blank rather than string when off. Buttons 86 to 89 do the
            ' same in the a, d, g and b groups, so Buttons 85 to 90 are the only grid buttons that
            ' ever show blank.
            Button90.BackgroundImage = Image.FromFile("c:/dravitix/gmm/blank.ccp")
            Button43.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button66.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button85.BackgroundImage = Image.FromFile("c:/dravitix/gmm/blank.ccp")
            Button109.BackgroundImage = Image.FromFile("c:/dravitix/gmm/p1.ccp")
            Button92.BackColor = Color.DimGray
            Button92.ForeColor = Color.White
        End If


        'f---
        If f = True Then

            ' This group has six grid buttons and no blank variant, so every one of them goes back
            ' to string when the flag is off.
            Button1.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button75.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button18.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button59.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button41.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button6.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button110.BackgroundImage = Image.FromFile("c:/dravitix/gmm/p2.ccp")
            Button93.BackColor = Color.Green
            Button93.ForeColor = Color.Black

        End If

        If f = False Then

            ' The same seven buttons as the True block. Button110 returns to p1 and Button93 to
            ' the off colours.
            Button1.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button75.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button18.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button59.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button41.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button6.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button110.BackgroundImage = Image.FromFile("c:/dravitix/gmm/p1.ccp")
            Button93.BackColor = Color.DimGray
            Button93.ForeColor = Color.White
        End If

        ''fsh


        If fsh = True Then

            ' The grid buttons take the same dot1 image as the other groups; only the image button
            ' differs, using pb2.
            Button9.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button68.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button25.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button52.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button80.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button14.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button117.BackgroundImage = Image.FromFile("c:/dravitix/gmm/pb2.ccp")
            Button94.BackColor = Color.Green
            Button94.ForeColor = Color.Black

        End If

        If fsh = False Then

            ' Off state for this group: string on all six grid buttons, pb1 on Button117.
            Button9.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button68.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button25.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button52.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button80.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button14.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button117.BackgroundImage = Image.FromFile("c:/dravitix/gmm/pb1.ccp")
            Button94.BackColor = Color.DimGray
            Button94.ForeColor = Color.White

        End If

        'gs

        If g = True Then

            ' Seven grid buttons here. The seventh, Button88, is the one that switches to blank
            ' rather than string when the flag is off.
            Button16.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button61.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button32.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button45.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button72.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button21.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button88.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button111.BackgroundImage = Image.FromFile("c:/dravitix/gmm/p2.ccp")
            Button95.BackColor = Color.Green
            Button95.ForeColor = Color.Black

        End If

        If g = False Then

            Button16.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button61.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button32.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button45.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button72.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button21.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button88.BackgroundImage = Image.FromFile("c:/dravitix/gmm/blank.ccp")
            Button111.BackgroundImage = Image.FromFile("c:/dravitix/gmm/p1.ccp")
            Button95.BackColor = Color.DimGray
            Button95.ForeColor = Color.White
        End If

        ''   -----gsh

        If gsh = True Then

            ' Same pattern as fsh: six grid buttons plus a pb image on Button118 and the status
            ' colours on Button96.
            Button23.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button54.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button39.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button4.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button65.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button28.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button118.BackgroundImage = Image.FromFile("c:/dravitix/gmm/pb2.ccp")
            Button96.BackColor = Color.Green
            Button96.ForeColor = Color.Black

        End If

        If gsh = False Then

            Button23.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button54.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button39.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button4.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button65.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button28.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button118.BackgroundImage = Image.FromFile("c:/dravitix/gmm/pb1.ccp")
            Button96.BackColor = Color.DimGray
            Button96.ForeColor = Color.White
        End If



        If a = True Then

            ' Seven grid buttons again. Button86 is the one that falls back to blank when off.
            Button30.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button47.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button82.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button12.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button58.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button35.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button86.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button112.BackgroundImage = Image.FromFile("c:/dravitix/gmm/p2.ccp")
            Button97.BackColor = Color.Green
            Button97.ForeColor = Color.Black
        End If

        If a = False Then

            Button30.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button47.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button82.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button12.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button58.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button35.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button86.BackgroundImage = Image.FromFile("c:/dravitix/gmm/blank.ccp")
            Button112.BackgroundImage = Image.FromFile("c:/dravitix/gmm/p1.ccp")
            Button97.BackColor = Color.DimGray
            Button97.ForeColor = Color.White
        End If

        ''----ash

        If ash = True Then

            ' Six grid buttons, pb2 on Button119 and the status colours on Button98.
            Button37.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button2.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button74.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button19.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button51.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button42.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button119.BackgroundImage = Image.FromFile("c:/dravitix/gmm/pb2.ccp")
            Button98.BackColor = Color.Green
            Button98.ForeColor = Color.Black
        End If

        If ash = False Then

            Button37.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button2.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button74.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button19.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button51.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button42.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button119.BackgroundImage = Image.FromFile("c:/dravitix/gmm/pb1.ccp")
            Button98.BackColor = Color.DimGray
            Button98.ForeColor = Color.White
        End If

        ''b
        If b = True Then

            ' Button89 is this group's blank-when-off button; the other six use string.
            Button84.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button10.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button67.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button26.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button44.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button79.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button89.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button113.BackgroundImage = Image.FromFile("c:/dravitix/gmm/p2.ccp")
            Button99.BackColor = Color.Green
            Button99.ForeColor = Color.Black
        End If

        If b = False Then

            Button84.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button10.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button67.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button26.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button44.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button79.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button89.BackgroundImage = Image.FromFile("c:/dravitix/gmm/blank.ccp")
            Button113.BackgroundImage = Image.FromFile("c:/dravitix/gmm/p1.ccp")
            Button99.BackColor = Color.DimGray
            Button99.ForeColor = Color.White
        End If

        If c = True Then

            Button76.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button17.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button60.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button33.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button5.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button71.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            ' This group has two image buttons, Button107 and Button114. They always switch
            ' together, both to p2 here and both to p1 in the off block.
            Button107.BackgroundImage = Image.FromFile("c:/dravitix/gmm/p2.ccp")
            Button114.BackgroundImage = Image.FromFile("c:/dravitix/gmm/p2.ccp")
            Button100.BackColor = Color.Green
            Button100.ForeColor = Color.Black
        End If

        If c = False Then

            Button76.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button17.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button60.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button33.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button5.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button71.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button107.BackgroundImage = Image.FromFile("c:/dravitix/gmm/p1.ccp")
            Button114.BackgroundImage = Image.FromFile("c:/dravitix/gmm/p1.ccp")
            Button100.BackColor = Color.DimGray
            Button100.ForeColor = Color.White
        End If

        'csh

        If csh = True Then

            ' Six grid buttons, with pb2 and pb1 on Button115.
            Button69.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button24.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button53.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button40.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button13.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button64.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button115.BackgroundImage = Image.FromFile("c:/dravitix/gmm/pb2.ccp")
            Button101.BackColor = Color.Green
            Button101.ForeColor = Color.Black

        End If

        If csh = False Then

            Button69.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button24.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button53.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button40.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button13.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button64.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button115.BackgroundImage = Image.FromFile("c:/dravitix/gmm/pb1.ccp")
            Button101.BackColor = Color.DimGray
            Button101.ForeColor = Color.White
        End If

        ''d

        If d = True Then

            ' Button87 is this group's blank-when-off button; the image button is Button108.
            Button62.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button31.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button46.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button81.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button20.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button57.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button87.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button108.BackgroundImage = Image.FromFile("c:/dravitix/gmm/p2.ccp")
            Button102.BackColor = Color.Green
            Button102.ForeColor = Color.Black

        End If

        If d = False Then

            Button62.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button31.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button46.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button81.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button20.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button57.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button87.BackgroundImage = Image.FromFile("c:/dravitix/gmm/blank.ccp")
            Button108.BackgroundImage = Image.FromFile("c:/dravitix/gmm/p1.ccp")
            Button102.BackColor = Color.DimGray
            Button102.ForeColor = Color.White
        End If
        ''dsh

        If dsh = True Then

            ' Last group in the repaint order. It uses Button103, the end of the Button92 to
            ' Button103 status range, and Button116 for its pb image.
            Button55.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button38.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button3.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button73.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button27.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button50.BackgroundImage = Image.FromFile("c:/dravitix/gmm/dot1.ccp")
            Button116.BackgroundImage = Image.FromFile("c:/dravitix/gmm/pb2.ccp")
            Button103.BackColor = Color.Green
            Button103.ForeColor = Color.Black
        End If

        If dsh = False Then

            Button55.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button38.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button3.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button73.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button27.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button50.BackgroundImage = Image.FromFile("c:/dravitix/gmm/string.ccp")
            Button116.BackgroundImage = Image.FromFile("c:/dravitix/gmm/pb1.ccp")
            Button103.BackColor = Color.DimGray
            Button103.ForeColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Each note handler switches its own flag and redraws the board.
    ''' </summary>
    Sub eclicked()
        ' Not on the current value means repeated clicks alternate on and off. Only this flag
        ' changes, so the other eleven stay as they were and any combination of notes can be lit
        ' at once.
        enote = Not enote
        showme()
    End Sub

    Sub fclicked()
        ' showme repaints every group, not only f, so each toggle reloads all the images from
        ' disk.
        f = Not f
        showme()
    End Sub

    Sub fshclicked()
        ' Same toggle-then-repaint pattern as the other handlers; the flag change is visible only
        ' after showme runs.
        fsh = Not fsh
        showme()
    End Sub

    Sub gclicked()
        g = Not g
        showme()
    End Sub

    Sub gshclicked()
        gsh = Not gsh
        showme()
    End Sub

    Sub aclicked()
        a = Not a
        showme()
    End Sub

    Sub ashclicked()
        ash = Not ash
        showme()
    End Sub

    Sub bclicked()
        b = Not b
        showme()
    End Sub

    Sub cclicked()
        c = Not c
        showme()
    End Sub

    Sub cshclicked()
        csh = Not csh
        showme()
    End Sub

    Sub dclicked()
        d = Not d
        showme()
    End Sub

    Sub dshclicked()
        dsh = Not dsh
        showme()
    End Sub

    ''' <summary>
    ''' Moves every flag n half steps up the chromatic order E to D#, wrapping round from D# to E.
    ''' transup(11) is one half step down and transup(10) a whole step down.
    ''' </summary>
    Sub transup(ByVal n As Integer)
        ' Snapshot of the flags in index order 0 = enote through 11 = dsh, matching showme's group
        ' order. Boolean is a value type, so the array holds copies. The reads below see the
        ' pre-shift values even after earlier lines have overwritten the fields. Without the
        ' snapshot, later flags would read already-shifted values.
        Dim old() As Boolean = {enote, f, fsh, g, gsh, a, ash, b, c, csh, d, dsh}
        ' Flag i now reads old((12 - n + i) Mod 12), the flag n places below it, so each lit flag
        ' moves n places up. Example n = 1: n becomes 11, so enote = old(11) = dsh, f = old(0) =
        ' enote and fsh = old(1) = f. Both n = 0 and n = 12 leave every flag in place. A negative
        ' n shifts down: n = -1 becomes 13, so enote = old(1) = f.
        n = 12 - n
        ' VB's Mod keeps the sign of the dividend, so n above 12 makes this first index negative.
        ' For example, n = 13 gives old(-1) and raises IndexOutOfRangeException here, before any
        ' flag is assigned, so the flags stay unchanged and showme is not called. Any n of 12 or
        ' less keeps every index within 0 to 11.
        enote = old(n Mod 12)
        f = old((n + 1) Mod 12)
        fsh = old((n + 2) Mod 12)
        g = old((n + 3) Mod 12)
        gsh = old((n + 4) Mod 12)
        a = old((n + 5) Mod 12)
        ash = old((n + 6) Mod 12)
        b = old((n + 7) Mod 12)
        c = old((n + 8) Mod 12)
        csh = old((n + 9) Mod 12)
        d = old((n + 10) Mod 12)
        ' The last assignment wraps fully: with n = 1 it reads old(22 Mod 12) = old(10) = d.
        dsh = old((n + 11) Mod 12)
        ' The repaint runs once, after all twelve flags hold their shifted values, so the board
        ' never shows a half-rotated state.
        showme()
    End Sub

    ''' <summary>
    ''' Turns every note off and repaints. Afterwards each grid button shows string or blank, the
    ''' image buttons show p1 or pb1, and every status button is DimGray with white text.
    ''' </summary>
    Sub reset()
        enote = False
        f = False
        fsh = False
        g = False
        gsh = False
        a = False
        ash = False
        b = False
        c = False
        csh = False
        d = False
        dsh = False
        ' Without this call the flags would be cleared but the buttons would keep showing the
        ' previous state until the next toggle or transpose.
        showme()
    End Sub

End Class
