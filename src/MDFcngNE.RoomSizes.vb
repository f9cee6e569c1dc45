' Turns a plot width and height typed into cw and ch into room-size captions for one numbered
' layout, then fills in the name, address and plot-size captions and shows the print and preview
' controls. The routine picks the one block whose number matches, scales fixed factors for each
' room by the entered width and height, and writes text such as 12' x 6' into that room's label.
' All state lives in the form's controls: the boxes are reread on every line, and labels a block
' does not touch keep their earlier text. Conversion errors are caught and shown in a message box.
Partial Class MDFcngNE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' imz selects the layout: blocks exist for 1 to 5 and 7 to 14. For 6, or any value outside 1
    ''' to 14, no room label changes, but the name, address and plot-size captions and the control
    ''' visibility below are still set. In that case cw and ch are never converted, so unreadable
    ''' input raises no error there.
    ''' </summary>
    Private Sub clcltn(ByVal imz As Integer)
        Try
            ' Each block keeps to its own pair of variables, although only one block can run per
            ' call. The values are Integer, so each Double quotient is rounded when stored, with
            ' halves going to the even number. For example, 8.5 becomes 8 and 11.5 becomes 12.
            Dim l, b, l1, b1, l2, b2, l3, b3, l4, b4, l5, b5, l6, b6, l7, b7, l8, b8, l9, b9, l10, b10, l11, b11, l12, b12, l13, b13, l14, b14, l15, b15 As Integer
            ' The blocks are separate If statements rather than ElseIf. Since imz matches at most
            ' one of them, exactly one block runs for a matching value. Within a block, the width
            ' divisor and height divisor stay the same for every room, so all rooms in a layout
            ' scale by the same two ratios.
            If imz = 1 Then
                ' Each dimension is computed as CInt(box) times a room factor divided by the
                ' block's divisor. The "/" operator always yields a Double, even when both
                ' operands are Integer. Worked example with cw = 30: 30 * 7 / 18 = 11.67, which is
                ' stored as 12.
                l = CInt(cw.Text) * 7 / 18
                ' CInt on empty or non-numeric text throws. Because the first two lines of every
                ' block convert cw and then ch before any label is assigned, bad input leaves all
                ' of that block's labels unchanged and jumps straight to the Catch. Worked example
                ' with ch = 40: 40 * 4.5 / 31 = 5.81, which is stored as 6.
                b = (CInt(ch.Text) * 4.5) / 31
                ' The caption joins the two rounded integers with a foot mark and an x. With the
                ' values traced above, this gives 12' x 6'. A zero entry yields 0 for that side,
                ' and a negative entry yields a negative size.
                lStr.Text = l & "' x " & b & "'"
                ' l and b are overwritten for each room. Only the label assignment keeps a result,
                ' so the order of rooms within a block does not affect any value.
                l = CInt(cw.Text) * 7 / 18
                b = (CInt(ch.Text) * 6) / 31
                lKtn.Text = l & "' x " & b & "'"
                l = (CInt(cw.Text) * 9) / 18
                b = (CInt(ch.Text) * 11) / 31
                lBD1.Text = l & "' x " & b & "'"
                l = (CInt(cw.Text) * 5.5) / 18
                b = (CInt(ch.Text) * 6) / 31
                lTLT.Text = l & "' x " & b & "'"
                l = (CInt(cw.Text) * 9) / 18
                b = (CInt(ch.Text) * 9) / 31
                lDrng.Text = l & "' x " & b & "'"
            End If
            ' Worked example with cw = 50 and ch = 82: 50 * 12 / 25 = 24 and 82 * 11 / 41 = 22, so
            ' lBD1 reads 24' x 22'.
            If imz = 2 Then
                l1 = (CInt(cw.Text) * 12) / 25
                b1 = (CInt(ch.Text) * 11) / 41
                lBD1.Text = l1 & "' x " & b1 & "'"
                l1 = (CInt(cw.Text) * 11) / 25
                b1 = (CInt(ch.Text) * 11) / 41
                lBD2.Text = l1 & "' x " & b1 & "'"
                l1 = (CInt(cw.Text) * 7) / 25
                b1 = (CInt(ch.Text) * 8) / 41
                lStr.Text = l1 & "' x " & b1 & "'"
                l1 = (CInt(cw.Text) * 7.5) / 25
                b1 = (CInt(ch.Text) * 10) / 41
                lKtn.Text = l1 & "' x " & b1 & "'"
                l1 = (CInt(cw.Text) * 7) / 25
                b1 = (CInt(ch.Text) * 5) / 41
                lTLT.Text = l1 & "' x " & b1 & "'"
                l1 = (CInt(cw.Text) * 13) / 25
                b1 = (CInt(ch.Text) * 9) / 41
                lDrng.Text = l1 & "' x " & b1 & "'"
            End If
            If imz = 3 Then
                l2 = (CInt(cw.Text) * 15) / 30
                b2 = (CInt(ch.Text) * 11.5) / 51
                lBD1.Text = l2 & "' x " & b2 & "'"
                l2 = (CInt(cw.Text) * 13.5) / 30
                b2 = (CInt(ch.Text) * 11.5) / 51
                lBD2.Text = l2 & "' x " & b2 & "'"
                l2 = (CInt(cw.Text) * 8) / 30
                b2 = (CInt(ch.Text) * 6) / 51
                lStr.Text = l2 & "' x " & b2 & "'"
                l2 = (CInt(cw.Text) * 8) / 30
                b2 = (CInt(ch.Text) * 10) / 51
                lTLT.Text = l2 & "' x " & b2 & "'"
                l2 = (CInt(cw.Text) * 8) / 30
                b2 = (CInt(ch.Text) * 9.5) / 51
                lKtn.Text = l2 & "' x " & b2 & "'"
                l2 = (CInt(cw.Text) * 14.5) / 30
                b2 = (CInt(ch.Text) * 14.5) / 51
                lDrng.Text = l2 & "' x " & b2 & "'"
                ' lRdng is set here and in layouts 4 and 5. After switching to a layout without
                ' it, the label still holds the last value it was given.
                l2 = (CInt(cw.Text) * 8.5) / 30
                b2 = (CInt(ch.Text) * 6) / 51
                lRdng.Text = l2 & "' x " & b2 & "'"
                l2 = (CInt(cw.Text) * 6) / 30
                b2 = (CInt(ch.Text) * 6) / 51
                lPryr.Text = l2 & "' x " & b2 & "'"
            End If
            If imz = 4 Then
                l3 = (CInt(cw.Text) * 15) / 35
                b3 = (CInt(ch.Text) * 14) / 61
                lBD1.Text = l3 & "' x " & b3 & "'"
                l3 = (CInt(cw.Text) * 6) / 35
                b3 = (CInt(ch.Text) * 9) / 61
                lTLT.Text = l3 & "' x " & b3 & "'"
                l3 = (CInt(cw.Text) * 12) / 35
                b3 = (CInt(ch.Text) * 14) / 61
                lBD2.Text = l3 & "' x " & b3 & "'"
                l3 = (CInt(cw.Text) * 7) / 35
                b3 = (CInt(ch.Text) * 7.5) / 61
                ltlt2.Text = l3 & "' x " & b3 & "'"
                l3 = (CInt(cw.Text) * 6) / 35
                b3 = (CInt(ch.Text) * 4.5) / 61
                lDrsng.Text = l3 & "' x " & b3 & "'"
                l3 = (CInt(cw.Text) * 8) / 35
                b3 = (CInt(ch.Text) * 8) / 61
                lRdng.Text = l3 & "' x " & b3 & "'"
                l3 = (CInt(cw.Text) * 12) / 35
                b3 = (CInt(ch.Text) * 10) / 61
                lKtn.Text = l3 & "' x " & b3 & "'"
                l3 = (CInt(cw.Text) * 8) / 35
                b3 = (CInt(ch.Text) * 8) / 61
                lStr.Text = l3 & "' x " & b3 & "'"
                l3 = (CInt(cw.Text) * 11) / 35
                b3 = (CInt(ch.Text) * 14) / 61
                lGst.Text = l3 & "' x " & b3 & "'"
                l3 = (CInt(cw.Text) * 5.5) / 35
                b3 = (CInt(ch.Text) * 5.5) / 61
                lPryr.Text = l3 & "' x " & b3 & "'"
                l3 = (CInt(cw.Text) * 16) / 35
                b3 = (CInt(ch.Text) * 14) / 61
                lDrng.Text = l3 & "' x " & b3 & "'"
                l3 = (CInt(cw.Text) * 7) / 35
                b3 = (CInt(ch.Text) * 7) / 61
                ltlt3.Text = l3 & "' x " & b3 & "'"
            End If
            If imz = 5 Then
                l4 = (CInt(cw.Text) * 18) / 40
                b4 = (CInt(ch.Text) * 14) / 65
                lBD1.Text = l4 & "' x " & b4 & "'"
                l4 = (CInt(cw.Text) * 8) / 40
                b4 = (CInt(ch.Text) * 10.5) / 65
                lTLT.Text = l4 & "' x " & b4 & "'"
                l4 = (CInt(cw.Text) * 12) / 40
                b4 = (CInt(ch.Text) * 16) / 65
                lBD2.Text = l4 & "' x " & b4 & "'"
                l4 = (CInt(cw.Text) * 12) / 40
                b4 = (CInt(ch.Text) * 15) / 65
                lBD3.Text = l4 & "' x " & b4 & "'"
                l4 = (CInt(cw.Text) * 8) / 40
                b4 = (CInt(ch.Text) * 5) / 65
                lDrsng.Text = l4 & "' x " & b4 & "'"
                l4 = (CInt(cw.Text) * 7) / 40
                b4 = (CInt(ch.Text) * 7) / 65
                ltlt2.Text = l4 & "' x " & b4 & "'"
                l4 = (CInt(cw.Text) * 12) / 40
                b4 = (CInt(ch.Text) * 10) / 65
                lKtn.Text = l4 & "' x " & b4 & "'"
                l4 = (CInt(cw.Text) * 7) / 40
                b4 = (CInt(ch.Text) * 9) / 65
                lStr.Text = l4 & "' x " & b4 & "'"
                l4 = (CInt(cw.Text) * 12) / 40
                b4 = (CInt(ch.Text) * 14) / 65
                lGst.Text = l4 & "' x " & b4 & "'"
                l4 = (CInt(cw.Text) * 7) / 40
                b4 = (CInt(ch.Text) * 7) / 65
                lPryr.Text = l4 & "' x " & b4 & "'"
                l4 = (CInt(cw.Text) * 9) / 40
                b4 = (CInt(ch.Text) * 9) / 65
                lRdng.Text = l4 & "' x " & b4 & "'"
            End If
            ' From this layout on, lding, lLvng and lEnt appear. With cw = 27 and ch = 35, each
            ' result equals its factor exactly.
            If imz = 7 Then
                l8 = (CInt(cw.Text) * 12) / 27
                b8 = (CInt(ch.Text) * 10) / 35
                lBD1.Text = l8 & "' x " & b8 & "'"
                l8 = (CInt(cw.Text) * 7) / 27
                b8 = (CInt(ch.Text) * 4) / 35
                lTLT.Text = l8 & "' x " & b8 & "'"
                l8 = (CInt(cw.Text) * 9) / 27
                b8 = (CInt(ch.Text) * 10) / 35
                lKtn.Text = l8 & "' x " & b8 & "'"
                l8 = (CInt(cw.Text) * 14) / 27
                b8 = (CInt(ch.Text) * 10) / 35
                lding.Text = l8 & "' x " & b8 & "'"
                l8 = (CInt(cw.Text) * 13) / 27
                b8 = (CInt(ch.Text) * 13) / 35
                lLvng.Text = l8 & "' x " & b8 & "'"
                l8 = (CInt(cw.Text) * 6) / 27
                b8 = (CInt(ch.Text) * 6) / 35
                lPryr.Text = l8 & "' x " & b8 & "'"
                l8 = (CInt(cw.Text) * 6) / 27
                b8 = (CInt(ch.Text) * 6) / 35
                lEnt.Text = l8 & "' x " & b8 & "'"
            End If
            ' In this layout the width divisor, 38, is larger than the height divisor, 27. It is
            ' the reverse of most earlier blocks.
            If imz = 8 Then
                l9 = (CInt(cw.Text) * 6) / 38
                b9 = (CInt(ch.Text) * 6) / 27
                lEnt.Text = l9 & "' x " & b9 & "'"
                l9 = (CInt(cw.Text) * 10) / 38
                b9 = (CInt(ch.Text) * 12) / 27
                lKtn.Text = l9 & "' x " & b9 & "'"
                l9 = (CInt(cw.Text) * 8) / 38
                b9 = (CInt(ch.Text) * 6) / 27
                lPryr.Text = l9 & "' x " & b9 & "'"
                l9 = (CInt(cw.Text) * 9) / 38
                b9 = (CInt(ch.Text) * 13) / 27
                lding.Text = l9 & "' x " & b9 & "'"
                l9 = (CInt(cw.Text) * 5) / 38
                b9 = (CInt(ch.Text) * 7) / 27
                lTLT.Text = l9 & "' x " & b9 & "'"
                l9 = (CInt(cw.Text) * 12) / 38
                b9 = (CInt(ch.Text) * 13) / 27
                lLvng.Text = l9 & "' x " & b9 & "'"
                l9 = (CInt(cw.Text) * 12) / 38
                b9 = (CInt(ch.Text) * 12) / 27
                lBD1.Text = l9 & "' x " & b9 & "'"
            End If
            If imz = 9 Then
                l10 = (CInt(cw.Text) * 11) / 35
                b10 = (CInt(ch.Text) * 10) / 27
                lKtn.Text = l10 & "' x " & b10 & "'"
                l10 = (CInt(cw.Text) * 11) / 35
                b10 = (CInt(ch.Text) * 15) / 27
                lBD1.Text = l10 & "' x " & b10 & "'"
                l10 = (CInt(cw.Text) * 10) / 35
                b10 = (CInt(ch.Text) * 4) / 27
                lEnt.Text = l10 & "' x " & b10 & "'"
                l10 = (CInt(cw.Text) * 10) / 35
                b10 = (CInt(ch.Text) * 14) / 27
                lding.Text = l10 & "' x " & b10 & "'"
                l10 = (CInt(cw.Text) * 7) / 35
                b10 = (CInt(ch.Text) * 4) / 27
                lTLT.Text = l10 & "' x " & b10 & "'"
                l10 = (CInt(cw.Text) * 12) / 35
                b10 = (CInt(ch.Text) * 18) / 27
                lLvng.Text = l10 & "' x " & b10 & "'"
            End If
            If imz = 10 Then
                l11 = (CInt(cw.Text) * 16) / 35
                b11 = (CInt(ch.Text) * 12) / 36
                lDrng.Text = l11 & "' x " & b11 & "'"
                l11 = (CInt(cw.Text) * 5) / 35
                b11 = (CInt(ch.Text) * 8) / 36
                lTLT.Text = l11 & "' x " & b11 & "'"
                l11 = (CInt(cw.Text) * 12) / 35
                b11 = (CInt(ch.Text) * 12) / 36
                lBD1.Text = l11 & "' x " & b11 & "'"
                l11 = (CInt(cw.Text) * 9) / 35
                b11 = (CInt(ch.Text) * 4) / 36
                ltlt2.Text = l11 & "' x " & b11 & "'"
                l11 = (CInt(cw.Text) * 11) / 35
                b11 = (CInt(ch.Text) * 9) / 36
                lFmly.Text = l11 & "' x " & b11 & "'"
                l11 = (CInt(cw.Text) * 11) / 35
                b11 = (CInt(ch.Text) * 9) / 36
                lKtn.Text = l11 & "' x " & b11 & "'"
                l11 = (CInt(cw.Text) * 5) / 35
                b11 = (CInt(ch.Text) * 6) / 36
                lPryr.Text = l11 & "' x " & b11 & "'"
                l11 = (CInt(cw.Text) * 17) / 35
                b11 = (CInt(ch.Text) * 6) / 36
                lEnt.Text = l11 & "' x " & b11 & "'"
            End If
            If imz = 11 Then
                l12 = (CInt(cw.Text) * 8) / 46
                b12 = (CInt(ch.Text) * 9) / 31
                lLBY.Text = l12 & "' x " & b12 & "'"
                l12 = (CInt(cw.Text) * 10) / 46
                b12 = (CInt(ch.Text) * 9) / 31
                lKtn.Text = l12 & "' x " & b12 & "'"
                l12 = (CInt(cw.Text) * 13) / 46
                b12 = (CInt(ch.Text) * 11) / 31
                lBD1.Text = l12 & "' x " & b12 & "'"
                l12 = (CInt(cw.Text) * 10) / 46
                b12 = (CInt(ch.Text) * 6) / 31
                lEnt.Text = l12 & "' x " & b12 & "'"
                l12 = (CInt(cw.Text) * 8) / 46
                b12 = (CInt(ch.Text) * 5) / 31
                lTLT.Text = l12 & "' x " & b12 & "'"
                l12 = (CInt(cw.Text) * 8) / 46
                b12 = (CInt(ch.Text) * 6) / 31
                lOTS.Text = l12 & "' x " & b12 & "'"
                l12 = (CInt(cw.Text) * 14) / 46
                b12 = (CInt(ch.Text) * 8) / 31
                lFmly.Text = l12 & "' x " & b12 & "'"
                l12 = (CInt(cw.Text) * 11) / 46
                b12 = (CInt(ch.Text) * 11) / 31
                lding.Text = l12 & "' x " & b12 & "'"
                l12 = (CInt(cw.Text) * 11) / 46
                b12 = (CInt(ch.Text) * 8) / 31
                lStOut.Text = l12 & "' x " & b12 & "'"
                l12 = (CInt(cw.Text) * 11) / 46
                b12 = (CInt(ch.Text) * 16) / 31
                lLvng.Text = l12 & "' x " & b12 & "'"
                l12 = (CInt(cw.Text) * 11) / 46
                b12 = (CInt(ch.Text) * 5) / 31
                ltlt2.Text = l12 & "' x " & b12 & "'"
            End If
            If imz = 12 Then
                l13 = (CInt(cw.Text) * 16) / 42
                b13 = (CInt(ch.Text) * 25) / 57
                lDrng.Text = l13 & "' x " & b13 & "'"
                l13 = (CInt(cw.Text) * 12) / 42
                b13 = (CInt(ch.Text) * 8) / 57
                lStOut.Text = l13 & "' x " & b13 & "'"
                l13 = (CInt(cw.Text) * 6) / 42
                b13 = (CInt(ch.Text) * 5) / 57
                lTLT.Text = l13 & "' x " & b13 & "'"
                l13 = (CInt(cw.Text) * 6) / 42
                b13 = (CInt(ch.Text) * 5) / 57
                lDrsng.Text = l13 & "' x " & b13 & "'"
                l13 = (CInt(cw.Text) * 12) / 42
                b13 = (CInt(ch.Text) * 12) / 57
                lBD1.Text = l13 & "' x " & b13 & "'"
                l13 = (CInt(cw.Text) * 12) / 42
                b13 = (CInt(ch.Text) * 15) / 57
                lBD2.Text = l13 & "' x " & b13 & "'"
                l13 = (CInt(cw.Text) * 5) / 42
                b13 = (CInt(ch.Text) * 9) / 57
                ltlt2.Text = l13 & "' x " & b13 & "'"
                l13 = (CInt(cw.Text) * 11) / 42
                b13 = (CInt(ch.Text) * 13) / 57
                lKtn.Text = l13 & "' x " & b13 & "'"
                l13 = (CInt(cw.Text) * 18) / 42
                b13 = (CInt(ch.Text) * 17) / 57
                lFmly.Text = l13 & "' x " & b13 & "'"
                l13 = (CInt(cw.Text) * 8) / 42
                b13 = (CInt(ch.Text) * 8) / 57
                lPryr.Text = l13 & "' x " & b13 & "'"
                l13 = (CInt(cw.Text) * 12) / 42
                b13 = (CInt(ch.Text) * 8) / 57
                lEnt.Text = l13 & "' x " & b13 & "'"
            End If
            ' Worked example with cw = 22 and ch = 36: lBD1 reads 13' x 10'.
            If imz = 13 Then
                l14 = (CInt(cw.Text) * 13) / 22
                b14 = (CInt(ch.Text) * 10) / 36
                lBD1.Text = l14 & "' x " & b14 & "'"
                l14 = (CInt(cw.Text) * 8) / 22
                b14 = (CInt(ch.Text) * 4) / 36
                lTLT.Text = l14 & "' x " & b14 & "'"
                l14 = (CInt(cw.Text) * 10) / 22
                b14 = (CInt(ch.Text) * 8) / 36
                lKtn.Text = l14 & "' x " & b14 & "'"
                l14 = (CInt(cw.Text) * 10) / 22
                b14 = (CInt(ch.Text) * 12) / 36
                lding.Text = l14 & "' x " & b14 & "'"
                l14 = (CInt(cw.Text) * 14) / 22
                b14 = (CInt(ch.Text) * 11) / 36
                lLvng.Text = l14 & "' x " & b14 & "'"
                l14 = (CInt(cw.Text) * 6) / 22
                b14 = (CInt(ch.Text) * 8) / 36
                lEnt.Text = l14 & "' x " & b14 & "'"
            End If
            ' This is the last layout; any larger imz updates no room label. With cw = 35 and ch =
            ' 22, lLvng reads 13' x 14'.
            If imz = 14 Then
                l15 = (CInt(cw.Text) * 10) / 35
                b15 = (CInt(ch.Text) * 9) / 22
                lKtn.Text = l15 & "' x " & b15 & "'"
                l15 = (CInt(cw.Text) * 12) / 35
                b15 = (CInt(ch.Text) * 11) / 22
                lBD1.Text = l15 & "' x " & b15 & "'"
                l15 = (CInt(cw.Text) * 10) / 35
                b15 = (CInt(ch.Text) * 4) / 22
                lEnt.Text = l15 & "' x " & b15 & "'"
                l15 = (CInt(cw.Text) * 8) / 35
                b15 = (CInt(ch.Text) * 11) / 22
                lding.Text = l15 & "' x " & b15 & "'"
                l15 = (CInt(cw.Text) * 8) / 35
                b15 = (CInt(ch.Text) * 5) / 22
                lTLT.Text = l15 & "' x " & b15 & "'"
                l15 = (CInt(cw.Text) * 13) / 35
                b15 = (CInt(ch.Text) * 14) / 22
                lLvng.Text = l15 & "' x " & b15 & "'"
            End If
            ' These lines run only after any selected block finishes without throwing. They copy
            ' the text of MDIParent2's lCN and lCA labels behind fixed prefixes.
            lName.Text = "Name : " & MDIParent2.lCN.Text
            LAdd.Text = "Address : " & MDIParent2.lCA.Text
            ' The plot size uses the boxes' raw text rather than the converted integers. A value
            ' therefore appears exactly as typed, spacing and decimals included.
            Label3.Text = "Plot Size = " & cw.Text & "' x " & ch.Text & "'  (Approx.)"
            ' The print and preview buttons, pictures and group boxes become visible only on this
            ' success path. An exception earlier in the Try leaves them in their previous state.
            btnPrnt.Visible = True
            btnPPrvw.Visible = True
            PictureBox2.Visible = True
            GroupBox1.Visible = True
            GroupBox2.Visible = True
            PictureBox3.Visible = True
        Catch ex As Exception
            ' Any failure, such as an invalid cast from empty or non-numeric input, or an overflow
            ' from a very large entry, is reported only by its message. The routine then returns
            ' without a rethrow.
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
