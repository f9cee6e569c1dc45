' Turns a plot width and depth, typed into cw and ch, into room sizes for one of 29 numbered
' cases, then shows the plot summary and reveals the output controls. clcltn is the single entry
' point, and its imz argument picks exactly one branch. Each branch parses the two text boxes
' again for every room, multiplies by a room numerator, divides by a divisor shared across that
' branch, and writes the rounded pair to a label as feet. The labels, the two text boxes and
' MDIParent2's lCN and lCA labels form the shared state. Any label the chosen branch does not
' write keeps the text it had before, including text from an earlier call with a different imz.
Partial Public Class MDFcngN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every size is computed as (CInt(text) × numerator) / divisor. The / operator gives a Double,
    ''' and assigning it to an Integer variable rounds to the nearest whole number, with ties going
    ''' to the even value: 3.5 becomes 4, but 10.5 and 12.5 become 10 and 12. The branches use If
    ''' rather than ElseIf, but each tests a different constant, so at most one runs. An imz outside
    ''' 1 to 29 matches no branch, so no room label changes, yet the summary lines and the
    ''' visibility changes at the end still happen.
    ''' </summary>
    Private Sub clcltn(ByVal imz As Integer)
        ' A failure anywhere jumps straight to the handler. That includes cw or ch text that is
        ' empty or not numeric, or an Integer product that overflows. Labels assigned before the
        ' failure keep their new values, while the name, address, plot-size text and the control
        ' visibility at the end are skipped for that call.
        Try
            ' Case 1 uses divisors 18 for width and 31 for depth and fills lKtn, lBD1, lTLT and
            ' lDrng. With cw 36 and ch 62 the kitchen label becomes 36×7/18 = 14 by 62×8/31 = 16,
            ' so "14' x 16'".
            If imz = 1 Then
                ' Integer times Integer stays Integer before the division, so a cw large enough to
                ' push cw×7 past the Integer range raises an overflow error here. Rounding
                ' example: cw 30 gives 210/18 = 11.67, which is stored as 12.
                Dim _K As Integer = (CInt(cw.Text) * 7) / 18
                Dim _kd As Integer = (CInt(ch.Text) * 8) / 31
                lKtn.Text = CStr(_K) + "' x " + CStr(_kd) + "'"
                ' Widths for lBD1, lTLT and lDrng all use 9/18, so they always show the same
                ' value, half of cw rounded; cw 36 gives 18 for each.
                _K = (CInt(cw.Text) * 9) / 18
                _kd = (CInt(ch.Text) * 11) / 31
                lBD1.Text = CStr(_K) + "' x " + CStr(_kd) + "'"
                _K = (CInt(cw.Text) * 9) / 18
                ' Multiplying by 5.5 makes the product a Double, so this line cannot hit Integer
                ' overflow in the multiplication. ch 62 gives 341/31 = 11 exactly.
                _kd = (CInt(ch.Text) * 5.5) / 31
                lTLT.Text = CStr(_K) + "' x " + CStr(_kd) + "'"
                _K = (CInt(cw.Text) * 9) / 18
                _kd = (CInt(ch.Text) * 9) / 31
                lDrng.Text = CStr(_K) + "' x " + CStr(_kd) + "'"
            End If
            ' Case 2 divides widths by 31 and depths by 61 and fills seven labels: lKtn, lBD1,
            ' lLBY, lBD2, lTLT, ltlt2 and lDrng. With cw 31 and ch 61 each label shows its
            ' numerators directly, for example lLBY is 29 by 18. With cw 40 the kitchen width is
            ' 400/31 = 12.9, which is stored as 13.
            If imz = 2 Then
                Dim b1W1 As Integer = (CInt(cw.Text) * 10) / 31
                Dim b1D1 As Integer = (CInt(ch.Text) * 11) / 61
                lKtn.Text = CStr(b1W1) + "' x " + CStr(b1D1) + "'"
                b1W1 = (CInt(cw.Text) * 12) / 31
                b1D1 = (CInt(ch.Text) * 11) / 61
                lBD1.Text = CStr(b1W1) + "' x " + CStr(b1D1) + "'"
                b1W1 = (CInt(cw.Text) * 29) / 31
                b1D1 = (CInt(ch.Text) * 18) / 61
                lLBY.Text = CStr(b1W1) + "' x " + CStr(b1D1) + "'"
                b1W1 = (CInt(cw.Text) * 10) / 31
                b1D1 = (CInt(ch.Text) * 10) / 61
                lBD2.Text = CStr(b1W1) + "' x " + CStr(b1D1) + "'"
                b1W1 = (CInt(cw.Text) * 7) / 31
                b1D1 = (CInt(ch.Text) * 6) / 61
                lTLT.Text = CStr(b1W1) + "' x " + CStr(b1D1) + "'"
                b1W1 = (CInt(cw.Text) * 6) / 31
                b1D1 = (CInt(ch.Text) * 6) / 61
                ltlt2.Text = CStr(b1W1) + "' x " + CStr(b1D1) + "'"
                b1W1 = (CInt(cw.Text) * 13) / 31
                b1D1 = (CInt(ch.Text) * 15) / 61
                lDrng.Text = CStr(b1W1) + "' x " + CStr(b1D1) + "'"

            End If
            ' Case 3 uses divisors 26 and 42. lStr and lTLT share identical formulas and always
            ' match. With ch 42 the kitchen depth is 9.5, which is stored as 10 because 10 is
            ' even. The 5.5 depth of lStr and lTLT is stored as 6, so cw 26 gives "9' x 6'" for
            ' both.
            If imz = 3 Then
                Dim b2W As Integer = (CInt(cw.Text) * 10) / 26
                Dim b2D As Integer = (CInt(ch.Text) * 9.5) / 42
                lKtn.Text = CStr(b2W) + "' x " + CStr(b2D) + "'"
                b2W = (CInt(cw.Text) * 14) / 26
                b2D = (CInt(ch.Text) * 14) / 42
                lBD1.Text = CStr(b2W) + "' x " + CStr(b2D) + "'"
                b2W = (CInt(cw.Text) * 9) / 26
                b2D = (CInt(ch.Text) * 5.5) / 42
                lStr.Text = CStr(b2W) + "' x " + CStr(b2D) + "'"
                b2W = (CInt(cw.Text) * 9) / 26
                b2D = (CInt(ch.Text) * 5.5) / 42
                lTLT.Text = CStr(b2W) + "' x " + CStr(b2D) + "'"
                b2W = (CInt(cw.Text) * 13) / 26
                b2D = (CInt(ch.Text) * 9) / 42
                lDrng.Text = CStr(b2W) + "' x " + CStr(b2D) + "'"

            End If
            ' Case 4 uses divisors 30 and 50 and fills eight labels, including lRdng and lPryr.
            ' lKtn and lStr share the 8/30 by 8/50 formula. With cw 45 and ch 60 both show 12 by
            ' 9.6, and 9.6 is stored as 10.
            If imz = 4 Then
                Dim blW1 As Integer = (CInt(cw.Text) * 8) / 30
                Dim blD1 As Integer = (CInt(ch.Text) * 8) / 50
                lKtn.Text = CStr(blW1) + "' x " + CStr(blD1) + "'"
                blW1 = (CInt(cw.Text) * 8) / 30
                blD1 = (CInt(ch.Text) * 8) / 50
                lStr.Text = CStr(blW1) + "' x " + CStr(blD1) + "'"
                blW1 = (CInt(cw.Text) * 12) / 30
                blD1 = (CInt(ch.Text) * 14) / 50
                lBD1.Text = CStr(blW1) + "' x " + CStr(blD1) + "'"
                blW1 = (CInt(cw.Text) * 7) / 30
                blD1 = (CInt(ch.Text) * 6) / 50
                lTLT.Text = CStr(blW1) + "' x " + CStr(blD1) + "'"
                blW1 = (CInt(cw.Text) * 12) / 30
                blD1 = (CInt(ch.Text) * 10) / 50
                lBD2.Text = CStr(blW1) + "' x " + CStr(blD1) + "'"
                blW1 = (CInt(cw.Text) * 6) / 30
                blD1 = (CInt(ch.Text) * 7) / 50
                lRdng.Text = CStr(blW1) + "' x " + CStr(blD1) + "'"
                blW1 = (CInt(cw.Text) * 6) / 30
                blD1 = (CInt(ch.Text) * 6) / 50
                lPryr.Text = CStr(blW1) + "' x " + CStr(blD1) + "'"
                blW1 = (CInt(cw.Text) * 16) / 30
                blD1 = (CInt(ch.Text) * 12) / 50
                lDrng.Text = CStr(blW1) + "' x " + CStr(blD1) + "'"

            End If
            ' Case 5 uses divisors 15 and 42 and writes no dining label, only lStr, lKtn, lTLT,
            ' lBD1, lLBY, lBD2 and ltlt2. lBD1 and lBD2 share a formula. With cw 20 and ch 50,
            ' lStr becomes 60/15 = 4 by 200/42 = 4.76, shown as "4' x 5'".
            If imz = 5 Then
                Dim _w As Integer = (CInt(cw.Text) * 3) / 15
                Dim _d As Integer = (CInt(ch.Text) * 4) / 42
                lStr.Text = CStr(_w) + "' x " + CStr(_d) + "'"
                _w = (CInt(cw.Text) * 10) / 15
                _d = (CInt(ch.Text) * 7) / 42
                lKtn.Text = CStr(_w) + "' x " + CStr(_d) + "'"
                _w = (CInt(cw.Text) * 3) / 15
                _d = (CInt(ch.Text) * 3) / 42
                lTLT.Text = CStr(_w) + "' x " + CStr(_d) + "'"
                _w = (CInt(cw.Text) * 10) / 15
                _d = (CInt(ch.Text) * 8) / 42
                lBD1.Text = CStr(_w) + "' x " + CStr(_d) + "'"
                _w = (CInt(cw.Text) * 10) / 15
                _d = (CInt(ch.Text) * 10) / 42
                lLBY.Text = CStr(_w) + "' x " + CStr(_d) + "'"
                _w = (CInt(cw.Text) * 10) / 15
                _d = (CInt(ch.Text) * 8) / 42
                lBD2.Text = CStr(_w) + "' x " + CStr(_d) + "'"
                _w = (CInt(cw.Text) * 5) / 15
                _d = (CInt(ch.Text) * 3) / 42
                ltlt2.Text = CStr(_w) + "' x " + CStr(_d) + "'"

            End If
            ' Case 6 uses divisors 33 and 64 and fills twelve labels, among them lDrsng, lRdng,
            ' lGst and ltlt3. Half-step numerators show the even-tie rounding: with cw 33 the lTLT
            ' width 7.5 becomes 8, the lDrsng and ltlt3 width 4.5 becomes 4, and the lPryr width
            ' 5.5 becomes 6.
            If imz = 6 Then
                Dim bbW As Integer = (CInt(cw.Text) * 10) / 33
                Dim bbD As Integer = (CInt(ch.Text) * 12) / 64
                lKtn.Text = CStr(bbW) + "' x " + CStr(bbD) + "'"
                bbW = (CInt(cw.Text) * 7.5) / 33
                bbD = (CInt(ch.Text) * 7) / 64
                lTLT.Text = CStr(bbW) + "' x " + CStr(bbD) + "'"
                ' lBD1 and lBD2 use the same 14/33 by 12/64 formula, and lKtn shares the same
                ' depth. With ch 64 all three depths are 12.
                bbW = (CInt(cw.Text) * 14) / 33
                bbD = (CInt(ch.Text) * 12) / 64
                lBD1.Text = CStr(bbW) + "' x " + CStr(bbD) + "'"
                bbW = (CInt(cw.Text) * 4.5) / 33
                bbD = (CInt(ch.Text) * 6) / 64
                lDrsng.Text = CStr(bbW) + "' x " + CStr(bbD) + "'"
                bbW = (CInt(cw.Text) * 9) / 33
                bbD = (CInt(ch.Text) * 6) / 64
                ltlt2.Text = CStr(bbW) + "' x " + CStr(bbD) + "'"
                bbW = (CInt(cw.Text) * 7) / 33
                bbD = (CInt(ch.Text) * 10) / 64
                lRdng.Text = CStr(bbW) + "' x " + CStr(bbD) + "'"
                bbW = (CInt(cw.Text) * 14) / 33
                bbD = (CInt(ch.Text) * 12) / 64
                lBD2.Text = CStr(bbW) + "' x " + CStr(bbD) + "'"
                bbW = (CInt(cw.Text) * 14) / 33
                bbD = (CInt(ch.Text) * 11) / 64
                lGst.Text = CStr(bbW) + "' x " + CStr(bbD) + "'"
                bbW = (CInt(cw.Text) * 4.5) / 33
                bbD = (CInt(ch.Text) * 8) / 64
                ltlt3.Text = CStr(bbW) + "' x " + CStr(bbD) + "'"
                bbW = (CInt(cw.Text) * 5.5) / 33
                bbD = (CInt(ch.Text) * 5.5) / 64
                lPryr.Text = CStr(bbW) + "' x " + CStr(bbD) + "'"
                bbW = (CInt(cw.Text) * 16) / 33
                bbD = (CInt(ch.Text) * 14) / 64
                lDrng.Text = CStr(bbW) + "' x " + CStr(bbD) + "'"
                bbW = (CInt(cw.Text) * 8) / 33
                bbD = (CInt(ch.Text) * 8) / 64
                lStr.Text = CStr(bbW) + "' x " + CStr(bbD) + "'"

            End If
            ' Case 7 uses divisors 15 and 43 and fills lKtn, lStr, lTLT, lBD1, lBD2 and ltlt2;
            ' lBD1 and lBD2 are always equal. With ch 43 the ltlt2 depth is 3.5, which is stored
            ' as 4, while a ch of 129 gives 10.5, which is stored as 10.
            If imz = 7 Then
                Dim _W7 As Integer = (CInt(cw.Text) * 9) / 15
                Dim _D7 As Integer = (CInt(ch.Text) * 9) / 43
                lKtn.Text = CStr(_W7) + "' x " + CStr(_D7) + "'"
                _W7 = (CInt(cw.Text) * 4) / 15
                _D7 = (CInt(ch.Text) * 4) / 43
                lStr.Text = CStr(_W7) + "' x " + CStr(_D7) + "'"
                _W7 = (CInt(cw.Text) * 4) / 15
                _D7 = (CInt(ch.Text) * 5) / 43
                lTLT.Text = CStr(_W7) + "' x " + CStr(_D7) + "'"
                _W7 = (CInt(cw.Text) * 9) / 15
                _D7 = (CInt(ch.Text) * 10) / 43
                lBD1.Text = CStr(_W7) + "' x " + CStr(_D7) + "'"
                _W7 = (CInt(cw.Text) * 9) / 15
                _D7 = (CInt(ch.Text) * 10) / 43
                lBD2.Text = CStr(_W7) + "' x " + CStr(_D7) + "'"
                _W7 = (CInt(cw.Text) * 5) / 15
                _D7 = (CInt(ch.Text) * 3.5) / 43
                ltlt2.Text = CStr(_W7) + "' x " + CStr(_D7) + "'"

            End If
            ' Case 8 uses divisors 32 and 48 and is the only case here that writes lStr2. It also
            ' fills lding, lPryr and seven others. With cw 40 the kitchen width is 400/32 = 12.5,
            ' which is stored as 12 by the even-tie rule, not 13.
            If imz = 8 Then
                Dim bxW As Integer = (CInt(cw.Text) * 10) / 32
                Dim bxD As Integer = (CInt(ch.Text) * 10) / 48
                lKtn.Text = CStr(bxW) + "' x " + CStr(bxD) + "'"
                bxW = (CInt(cw.Text) * 6) / 32
                bxD = (CInt(ch.Text) * 3) / 48
                lStr.Text = CStr(bxW) + "' x " + CStr(bxD) + "'"
                bxW = (CInt(cw.Text) * 12) / 32
                bxD = (CInt(ch.Text) * 12) / 48
                lBD1.Text = CStr(bxW) + "' x " + CStr(bxD) + "'"
                bxW = (CInt(cw.Text) * 10) / 32
                bxD = (CInt(ch.Text) * 9) / 48
                lding.Text = CStr(bxW) + "' x " + CStr(bxD) + "'"
                bxW = (CInt(cw.Text) * 12) / 32
                bxD = (CInt(ch.Text) * 13) / 48
                lBD2.Text = CStr(bxW) + "' x " + CStr(bxD) + "'"
                bxW = (CInt(cw.Text) * 4) / 32
                bxD = (CInt(ch.Text) * 6) / 48
                lStr2.Text = CStr(bxW) + "' x " + CStr(bxD) + "'"
                bxW = (CInt(cw.Text) * 5) / 32
                bxD = (CInt(ch.Text) * 5) / 48
                lPryr.Text = CStr(bxW) + "' x " + CStr(bxD) + "'"
                bxW = (CInt(cw.Text) * 11) / 32
                bxD = (CInt(ch.Text) * 13) / 48
                lDrng.Text = CStr(bxW) + "' x " + CStr(bxD) + "'"
                bxW = (CInt(cw.Text) * 5) / 32
                bxD = (CInt(ch.Text) * 4) / 48
                lTLT.Text = CStr(bxW) + "' x " + CStr(bxD) + "'"

            End If
            ' Case 9 uses divisors 29 and 38 and fills ten labels, including lBD3, ltlt2 and
            ' ltlt3. lTLT and lStr share one formula. With cw 29 and ch 38 they both show 3 by
            ' 5.5, which is stored as 6, so "3' x 6'".
            If imz = 9 Then
                Dim bmrW As Integer = (CInt(cw.Text) * 11) / 29
                Dim bmrD As Integer = (CInt(ch.Text) * 11) / 38
                lKtn.Text = CStr(bmrW) + "' x " + CStr(bmrD) + "'"
                bmrW = (CInt(cw.Text) * 3) / 29
                bmrD = (CInt(ch.Text) * 5.5) / 38
                lTLT.Text = CStr(bmrW) + "' x " + CStr(bmrD) + "'"
                bmrW = (CInt(cw.Text) * 3) / 29
                bmrD = (CInt(ch.Text) * 5.5) / 38
                lStr.Text = CStr(bmrW) + "' x " + CStr(bmrD) + "'"
                bmrW = (CInt(cw.Text) * 13) / 29
                bmrD = (CInt(ch.Text) * 15) / 38
                lBD1.Text = CStr(bmrW) + "' x " + CStr(bmrD) + "'"
                bmrW = (CInt(cw.Text) * 14) / 29
                bmrD = (CInt(ch.Text) * 17) / 38
                lLBY.Text = CStr(bmrW) + "' x " + CStr(bmrD) + "'"
                bmrW = (CInt(cw.Text) * 13) / 29
                bmrD = (CInt(ch.Text) * 13) / 38
                lBD2.Text = CStr(bmrW) + "' x " + CStr(bmrD) + "'"
                bmrW = (CInt(cw.Text) * 10) / 29
                bmrD = (CInt(ch.Text) * 11) / 38
                lBD3.Text = CStr(bmrW) + "' x " + CStr(bmrD) + "'"
                bmrW = (CInt(cw.Text) * 12) / 29
                bmrD = (CInt(ch.Text) * 11) / 38
                lDrng.Text = CStr(bmrW) + "' x " + CStr(bmrD) + "'"
                bmrW = (CInt(cw.Text) * 5) / 29
                bmrD = (CInt(ch.Text) * 7) / 38
                ltlt2.Text = CStr(bmrW) + "' x " + CStr(bmrD) + "'"
                bmrW = (CInt(cw.Text) * 5) / 29
                bmrD = (CInt(ch.Text) * 4) / 38
                ltlt3.Text = CStr(bmrW) + "' x " + CStr(bmrD) + "'"

            End If
            ' Case 10 uses divisors 30 and 60, and lBD1 and lBD2 always match. With cw 45 and ch
            ' 90 the kitchen shows 540/30 = 18 by 810/60 = 13.5, which is stored as 14, so "18' x
            ' 14'".
            If imz = 10 Then
                Dim csW As Integer = (CInt(cw.Text) * 12) / 30
                Dim csD As Integer = (CInt(ch.Text) * 9) / 60
                lKtn.Text = CStr(csW) + "' x " + CStr(csD) + "'"
                csW = (CInt(cw.Text) * 9) / 30
                csD = (CInt(ch.Text) * 9) / 60
                lStr.Text = CStr(csW) + "' x " + CStr(csD) + "'"
                csW = (CInt(cw.Text) * 11) / 30
                csD = (CInt(ch.Text) * 12) / 60
                lBD1.Text = CStr(csW) + "' x " + CStr(csD) + "'"
                csW = (CInt(cw.Text) * 11) / 30
                csD = (CInt(ch.Text) * 12) / 60
                lBD2.Text = CStr(csW) + "' x " + CStr(csD) + "'"
                csW = (CInt(cw.Text) * 17) / 30
                csD = (CInt(ch.Text) * 28) / 60
                lLBY.Text = CStr(csW) + "' x " + CStr(csD) + "'"
                csW = (CInt(cw.Text) * 15) / 30
                csD = (CInt(ch.Text) * 13) / 60
                lDrng.Text = CStr(csW) + "' x " + CStr(csD) + "'"
                csW = (CInt(cw.Text) * 7) / 30
                csD = (CInt(ch.Text) * 13) / 60
                lTLT.Text = CStr(csW) + "' x " + CStr(csD) + "'"

            End If
            ' Case 11 uses divisors 36 and 47 and fills ten labels, the first in this file to
            ' write lLvng. lKtn and lding share one formula. With cw 36 and ch 47 the living label
            ' reads "11' x 22'" and the kitchen "10' x 10'".
            If imz = 11 Then
                Dim cxW As Integer = (CInt(cw.Text) * 10) / 36
                Dim cxD As Integer = (CInt(ch.Text) * 10) / 47
                lKtn.Text = CStr(cxW) + "' x " + CStr(cxD) + "'"
                cxW = (CInt(cw.Text) * 10) / 36
                cxD = (CInt(ch.Text) * 10) / 47
                lding.Text = CStr(cxW) + "' x " + CStr(cxD) + "'"
                cxW = (CInt(cw.Text) * 14) / 36
                cxD = (CInt(ch.Text) * 10) / 47
                lBD1.Text = CStr(cxW) + "' x " + CStr(cxD) + "'"
                cxW = (CInt(cw.Text) * 7) / 36
                cxD = (CInt(ch.Text) * 6) / 47
                lStr.Text = CStr(cxW) + "' x " + CStr(cxD) + "'"
                cxW = (CInt(cw.Text) * 5) / 36
                cxD = (CInt(ch.Text) * 6) / 47
                lTLT.Text = CStr(cxW) + "' x " + CStr(cxD) + "'"
                cxW = (CInt(cw.Text) * 6) / 36
                cxD = (CInt(ch.Text) * 7) / 47
                ltlt2.Text = CStr(cxW) + "' x " + CStr(cxD) + "'"
                cxW = (CInt(cw.Text) * 5) / 36
                cxD = (CInt(ch.Text) * 7) / 47
                ltlt3.Text = CStr(cxW) + "' x " + CStr(cxD) + "'"
                cxW = (CInt(cw.Text) * 12) / 36
                cxD = (CInt(ch.Text) * 16) / 47
                lDrng.Text = CStr(cxW) + "' x " + CStr(cxD) + "'"
                cxW = (CInt(cw.Text) * 11) / 36
                cxD = (CInt(ch.Text) * 22) / 47
                lLvng.Text = CStr(cxW) + "' x " + CStr(cxD) + "'"
                cxW = (CInt(cw.Text) * 11) / 36
                cxD = (CInt(ch.Text) * 15) / 47
                lBD2.Text = CStr(cxW) + "' x " + CStr(cxD) + "'"

            End If
            ' Case 12 uses divisors 40 and 70 and fills eleven labels, including lDrsng, lBD3,
            ' lGst and lPryr. With cw 40 the ltlt2 width 10.5 is stored as 10. lGst and lStr share
            ' the 7/40 by 9/70 formula.
            If imz = 12 Then
                Dim cyW As Integer = (CInt(cw.Text) * 12) / 40
                Dim cyD As Integer = (CInt(ch.Text) * 10) / 70
                lKtn.Text = CStr(cyW) + "' x " + CStr(cyD) + "'"
                cyW = (CInt(cw.Text) * 10) / 40
                cyD = (CInt(ch.Text) * 10) / 70
                lTLT.Text = CStr(cyW) + "' x " + CStr(cyD) + "'"
                cyW = (CInt(cw.Text) * 16) / 40
                cyD = (CInt(ch.Text) * 16) / 70
                lBD1.Text = CStr(cyW) + "' x " + CStr(cyD) + "'"
                cyW = (CInt(cw.Text) * 10.5) / 40
                cyD = (CInt(ch.Text) * 8) / 70
                ltlt2.Text = CStr(cyW) + "' x " + CStr(cyD) + "'"
                cyW = (CInt(cw.Text) * 5) / 40
                cyD = (CInt(ch.Text) * 8) / 70
                lDrsng.Text = CStr(cyW) + "' x " + CStr(cyD) + "'"
                cyW = (CInt(cw.Text) * 14) / 40
                cyD = (CInt(ch.Text) * 12) / 70
                lDrng.Text = CStr(cyW) + "' x " + CStr(cyD) + "'"
                cyW = (CInt(cw.Text) * 16) / 40
                cyD = (CInt(ch.Text) * 12) / 70
                lBD2.Text = CStr(cyW) + "' x " + CStr(cyD) + "'"
                cyW = (CInt(cw.Text) * 7) / 40
                cyD = (CInt(ch.Text) * 7) / 70
                lPryr.Text = CStr(cyW) + "' x " + CStr(cyD) + "'"
                cyW = (CInt(cw.Text) * 16) / 40
                cyD = (CInt(ch.Text) * 11) / 70
                lBD3.Text = CStr(cyW) + "' x " + CStr(cyD) + "'"
                cyW = (CInt(cw.Text) * 7) / 40
                cyD = (CInt(ch.Text) * 9) / 70
                lGst.Text = CStr(cyW) + "' x " + CStr(cyD) + "'"
                cyW = (CInt(cw.Text) * 7) / 40
                cyD = (CInt(ch.Text) * 9) / 70
                lStr.Text = CStr(cyW) + "' x " + CStr(cyD) + "'"

            End If
            ' Case 13 uses divisors 24 and 53 and fills eight labels. ltlt2 and ltlt3 share one
            ' formula and always match. With cw 24 and ch 53 the dining label is 17 by 10, while
            ' lKtn shows 8 by 10.
            If imz = 13 Then
                Dim cezW As Integer = (CInt(cw.Text) * 8) / 24
                Dim cezD As Integer = (CInt(ch.Text) * 10) / 53
                lKtn.Text = CStr(cezW) + "' x " + CStr(cezD) + "'"
                cezW = (CInt(cw.Text) * 14) / 24
                cezD = (CInt(ch.Text) * 10) / 53
                lBD1.Text = CStr(cezW) + "' x " + CStr(cezD) + "'"
                cezW = (CInt(cw.Text) * 11) / 24
                cezD = (CInt(ch.Text) * 18) / 53
                lLBY.Text = CStr(cezW) + "' x " + CStr(cezD) + "'"
                cezW = (CInt(cw.Text) * 11) / 24
                cezD = (CInt(ch.Text) * 10) / 53
                lBD2.Text = CStr(cezW) + "' x " + CStr(cezD) + "'"
                cezW = (CInt(cw.Text) * 7) / 24
                cezD = (CInt(ch.Text) * 8) / 53
                lTLT.Text = CStr(cezW) + "' x " + CStr(cezD) + "'"
                cezW = (CInt(cw.Text) * 4) / 24
                cezD = (CInt(ch.Text) * 4) / 53
                ltlt2.Text = CStr(cezW) + "' x " + CStr(cezD) + "'"
                cezW = (CInt(cw.Text) * 4) / 24
                cezD = (CInt(ch.Text) * 4) / 53
                ltlt3.Text = CStr(cezW) + "' x " + CStr(cezD) + "'"
                cezW = (CInt(cw.Text) * 17) / 24
                cezD = (CInt(ch.Text) * 10) / 53
                lDrng.Text = CStr(cezW) + "' x " + CStr(cezD) + "'"

            End If
            ' Case 14 uses divisors 25 and 50 and fills six labels. lBD1, lBD2 and lDrng all use
            ' 12/25 by 12/50, so they always show the same text; cw 50 and ch 100 gives "24' x
            ' 24'" for each.
            If imz = 14 Then
                Dim cfzW As Integer = (CInt(cw.Text) * 11) / 25
                Dim cfzD As Integer = (CInt(ch.Text) * 8) / 50
                lKtn.Text = CStr(cfzW) + "' x " + CStr(cfzD) + "'"
                cfzW = (CInt(cw.Text) * 12) / 25
                cfzD = (CInt(ch.Text) * 12) / 50
                lBD1.Text = CStr(cfzW) + "' x " + CStr(cfzD) + "'"
                cfzW = (CInt(cw.Text) * 11) / 25
                cfzD = (CInt(ch.Text) * 19) / 50
                lLvng.Text = CStr(cfzW) + "' x " + CStr(cfzD) + "'"
                cfzW = (CInt(cw.Text) * 12) / 25
                cfzD = (CInt(ch.Text) * 12) / 50
                lBD2.Text = CStr(cfzW) + "' x " + CStr(cfzD) + "'"
                cfzW = (CInt(cw.Text) * 12) / 25
                cfzD = (CInt(ch.Text) * 12) / 50
                lDrng.Text = CStr(cfzW) + "' x " + CStr(cfzD) + "'"
                cfzW = (CInt(cw.Text) * 4) / 25
                cfzD = (CInt(ch.Text) * 5) / 50
                lTLT.Text = CStr(cfzW) + "' x " + CStr(cfzD) + "'"

            End If
            ' Case 15 uses divisors 21 and 50. Every width except lTLT's uses numerator 10, so
            ' those six labels always share one width; cw 42 gives 20 for each of them and 10 for
            ' lTLT.
            If imz = 15 Then
                Dim cn1W As Integer = (CInt(cw.Text) * 10) / 21
                Dim cn1D As Integer = (CInt(ch.Text) * 10) / 50
                lKtn.Text = CStr(cn1W) + "' x " + CStr(cn1D) + "'"
                cn1W = (CInt(cw.Text) * 10) / 21
                cn1D = (CInt(ch.Text) * 13) / 50
                lBD1.Text = CStr(cn1W) + "' x " + CStr(cn1D) + "'"
                cn1W = (CInt(cw.Text) * 10) / 21
                cn1D = (CInt(ch.Text) * 7) / 50
                lding.Text = CStr(cn1W) + "' x " + CStr(cn1D) + "'"
                cn1W = (CInt(cw.Text) * 10) / 21
                cn1D = (CInt(ch.Text) * 9) / 50
                lBD2.Text = CStr(cn1W) + "' x " + CStr(cn1D) + "'"
                cn1W = (CInt(cw.Text) * 10) / 21
                cn1D = (CInt(ch.Text) * 16) / 50
                lLvng.Text = CStr(cn1W) + "' x " + CStr(cn1D) + "'"
                cn1W = (CInt(cw.Text) * 10) / 21
                cn1D = (CInt(ch.Text) * 11) / 50
                lDrng.Text = CStr(cn1W) + "' x " + CStr(cn1D) + "'"
                cn1W = (CInt(cw.Text) * 5) / 21
                cn1D = (CInt(ch.Text) * 4) / 50
                lTLT.Text = CStr(cn1W) + "' x " + CStr(cn1D) + "'"

            End If

            ' Case 16 uses widths over 40 and depths over 74. Most numerators follow case 12, with
            ' lGst using 12 by 12, and lGst2 added with the same formula as lStr. With cw 40 the
            ' ltlt2 width is again 10.5, which is stored as 10.
            If imz = 16 Then
                ' The locals lo and lou exist only inside this If block; each branch declares its
                ' own pair, so values never carry between branches.
                Dim lo As Integer = (CInt(cw.Text) * 12) / 40
                Dim lou As Integer = (CInt(ch.Text) * 10) / 74
                lKtn.Text = CStr(lo) + "' x " + CStr(lou) + "'"
                lo = (CInt(cw.Text) * 10) / 40
                lou = (CInt(ch.Text) * 10) / 74
                lTLT.Text = CStr(lo) + "' x " + CStr(lou) + "'"
                lo = (CInt(cw.Text) * 16) / 40
                lou = (CInt(ch.Text) * 16) / 74
                lBD1.Text = CStr(lo) + "' x " + CStr(lou) + "'"
                lo = (CInt(cw.Text) * 10.5) / 40
                lou = (CInt(ch.Text) * 8) / 74
                ltlt2.Text = CStr(lo) + "' x " + CStr(lou) + "'"
                lo = (CInt(cw.Text) * 5) / 40
                lou = (CInt(ch.Text) * 8) / 74
                lDrsng.Text = CStr(lo) + "' x " + CStr(lou) + "'"
                lo = (CInt(cw.Text) * 12) / 40
                lou = (CInt(ch.Text) * 12) / 74
                lGst.Text = CStr(lo) + "' x " + CStr(lou) + "'"
                lo = (CInt(cw.Text) * 16) / 40
                lou = (CInt(ch.Text) * 12) / 74
                lBD2.Text = CStr(lo) + "' x " + CStr(lou) + "'"
                lo = (CInt(cw.Text) * 7) / 40
                lou = (CInt(ch.Text) * 7) / 74
                lPryr.Text = CStr(lo) + "' x " + CStr(lou) + "'"
                lo = (CInt(cw.Text) * 16) / 40
                lou = (CInt(ch.Text) * 11) / 74
                lBD3.Text = CStr(lo) + "' x " + CStr(lou) + "'"
                lo = (CInt(cw.Text) * 14) / 40
                lou = (CInt(ch.Text) * 14) / 74
                lDrng.Text = CStr(lo) + "' x " + CStr(lou) + "'"
                lo = (CInt(cw.Text) * 7) / 40
                lou = (CInt(ch.Text) * 9) / 74
                lStr.Text = CStr(lo) + "' x " + CStr(lou) + "'"
                lo = (CInt(cw.Text) * 7) / 40
                lou = (CInt(ch.Text) * 9) / 74
                lGst2.Text = CStr(lo) + "' x " + CStr(lou) + "'"

            End If
            ' Case 17 divides widths by 32 and depths by 24 and fills lPryr, lEnt, lLvng, lding,
            ' lKtn, lTLT and lBD1. With cw 32 and ch 24, lLvng reads "11' x 16'". A ch of 30 gives
            ' lLvng depth 480/24 = 20.
            If imz = 17 Then
                Dim cp1W As Integer = (CInt(cw.Text) * 5) / 32
                Dim cp1D As Integer = (CInt(ch.Text) * 6) / 24
                lPryr.Text = CStr(cp1W) + "' x " + CStr(cp1D) + "'"
                cp1W = (CInt(cw.Text) * 6) / 32
                cp1D = (CInt(ch.Text) * 3) / 24
                lEnt.Text = CStr(cp1W) + "' x " + CStr(cp1D) + "'"
                cp1W = (CInt(cw.Text) * 11) / 32
                cp1D = (CInt(ch.Text) * 16) / 24
                lLvng.Text = CStr(cp1W) + "' x " + CStr(cp1D) + "'"
                cp1W = (CInt(cw.Text) * 10) / 32
                cp1D = (CInt(ch.Text) * 8) / 24
                lding.Text = CStr(cp1W) + "' x " + CStr(cp1D) + "'"
                cp1W = (CInt(cw.Text) * 9) / 32
                cp1D = (CInt(ch.Text) * 8) / 24
                lKtn.Text = CStr(cp1W) + "' x " + CStr(cp1D) + "'"
                cp1W = (CInt(cw.Text) * 7) / 32
                cp1D = (CInt(ch.Text) * 4) / 24
                lTLT.Text = CStr(cp1W) + "' x " + CStr(cp1D) + "'"
                cp1W = (CInt(cw.Text) * 11) / 32
                cp1D = (CInt(ch.Text) * 10) / 24
                lBD1.Text = CStr(cp1W) + "' x " + CStr(cp1D) + "'"

            End If

            ' Case 18 uses divisors 30 and 24 and fills six labels. lEnt and lTLT share the 8/30
            ' by 4/24 formula. With cw 45 and ch 36 both show 12 by 6, and lLvng shows 16.5 by 21,
            ' which is stored as 16 by 21.
            If imz = 18 Then
                Dim cp2W As Integer = (CInt(cw.Text) * 11) / 30
                Dim cp2D As Integer = (CInt(ch.Text) * 14) / 24
                lLvng.Text = CStr(cp2W) + "' x " + CStr(cp2D) + "'"
                cp2W = (CInt(cw.Text) * 11) / 30
                cp2D = (CInt(ch.Text) * 8) / 24
                lKtn.Text = CStr(cp2W) + "' x " + CStr(cp2D) + "'"
                cp2W = (CInt(cw.Text) * 8) / 30
                cp2D = (CInt(ch.Text) * 4) / 24
                lEnt.Text = CStr(cp2W) + "' x " + CStr(cp2D) + "'"
                cp2W = (CInt(cw.Text) * 8) / 30
                cp2D = (CInt(ch.Text) * 14) / 24
                lding.Text = CStr(cp2W) + "' x " + CStr(cp2D) + "'"
                cp2W = (CInt(cw.Text) * 8) / 30
                cp2D = (CInt(ch.Text) * 4) / 24
                lTLT.Text = CStr(cp2W) + "' x " + CStr(cp2D) + "'"
                cp2W = (CInt(cw.Text) * 9) / 30
                cp2D = (CInt(ch.Text) * 15) / 24
                lBD1.Text = CStr(cp2W) + "' x " + CStr(cp2D) + "'"

            End If

            ' Case 19 uses divisors 38 and 35 and writes lFmly, lPryr and lEnt along with five
            ' other labels. With cw 38 and ch 35 the dining label is 14 by 13 and lEnt is 5 by 4.
            If imz = 19 Then
                Dim w1 As Integer = (CInt(cw.Text) * 12) / 38
                Dim le1 As Integer = (CInt(ch.Text) * 10) / 35
                lKtn.Text = CStr(w1) + "' x " + CStr(le1) + "'"
                w1 = (CInt(cw.Text) * 14) / 38
                le1 = (CInt(ch.Text) * 11) / 35
                lBD1.Text = CStr(w1) + "' x " + CStr(le1) + "'"
                w1 = (CInt(cw.Text) * 7) / 38
                le1 = (CInt(ch.Text) * 4) / 35
                lTLT.Text = CStr(w1) + "' x " + CStr(le1) + "'"
                w1 = (CInt(cw.Text) * 7) / 38
                le1 = (CInt(ch.Text) * 5) / 35
                ltlt2.Text = CStr(w1) + "' x " + CStr(le1) + "'"
                w1 = (CInt(cw.Text) * 9) / 38
                le1 = (CInt(ch.Text) * 8) / 35
                lFmly.Text = CStr(w1) + "' x " + CStr(le1) + "'"
                w1 = (CInt(cw.Text) * 14) / 38
                le1 = (CInt(ch.Text) * 13) / 35
                lDrng.Text = CStr(w1) + "' x " + CStr(le1) + "'"
                w1 = (CInt(cw.Text) * 5) / 38
                le1 = (CInt(ch.Text) * 6) / 35
                lPryr.Text = CStr(w1) + "' x " + CStr(le1) + "'"
                w1 = (CInt(cw.Text) * 5) / 38
                le1 = (CInt(ch.Text) * 4) / 35
                lEnt.Text = CStr(w1) + "' x " + CStr(le1) + "'"

            End If

            ' Case 20 uses divisors 34 and 35 and fills eleven labels. lTLT, lStOut and lPryr all
            ' use 4/34 by 9/35 and always match; cw 34 and ch 35 gives "4' x 9'" for each.
            If imz = 20 Then
                Dim lv1 As Integer = (CInt(cw.Text) * 10) / 34
                Dim lv2 As Integer = (CInt(ch.Text) * 12) / 35
                lKtn.Text = CStr(lv1) + "' x " + CStr(lv2) + "'"
                lv1 = (CInt(cw.Text) * 4) / 34
                lv2 = (CInt(ch.Text) * 9) / 35
                lTLT.Text = CStr(lv1) + "' x " + CStr(lv2) + "'"
                lv1 = (CInt(cw.Text) * 11) / 34
                lv2 = (CInt(ch.Text) * 14) / 35
                lBD1.Text = CStr(lv1) + "' x " + CStr(lv2) + "'"
                lv1 = (CInt(cw.Text) * 9) / 34
                lv2 = (CInt(ch.Text) * 12) / 35
                lFmly.Text = CStr(lv1) + "' x " + CStr(lv2) + "'"
                lv1 = (CInt(cw.Text) * 12) / 34
                lv2 = (CInt(ch.Text) * 15) / 35
                lding.Text = CStr(lv1) + "' x " + CStr(lv2) + "'"
                lv1 = (CInt(cw.Text) * 9) / 34
                lv2 = (CInt(ch.Text) * 5) / 35
                ltlt2.Text = CStr(lv1) + "' x " + CStr(lv2) + "'"
                lv1 = (CInt(cw.Text) * 4) / 34
                lv2 = (CInt(ch.Text) * 9) / 35
                lStOut.Text = CStr(lv1) + "' x " + CStr(lv2) + "'"
                lv1 = (CInt(cw.Text) * 4) / 34
                lv2 = (CInt(ch.Text) * 9) / 35
                lPryr.Text = CStr(lv1) + "' x " + CStr(lv2) + "'"
                lv1 = (CInt(cw.Text) * 10) / 34
                lv2 = (CInt(ch.Text) * 5) / 35
                lLBY.Text = CStr(lv1) + "' x " + CStr(lv2) + "'"
                lv1 = (CInt(cw.Text) * 14) / 34
                lv2 = (CInt(ch.Text) * 14) / 35
                lLvng.Text = CStr(lv1) + "' x " + CStr(lv2) + "'"
                lv1 = (CInt(cw.Text) * 10) / 34
                lv2 = (CInt(ch.Text) * 4) / 35
                lEnt.Text = CStr(lv1) + "' x " + CStr(lv2) + "'"

            End If

            ' Case 21 uses divisors 45 and 30 and fills ten labels, including lStOut and lOTS.
            ' lEnt and ltlt2 share one formula. Its locals are named l1 and l2; they are Integers
            ' scoped to this block and shadow the form's l1 and l2 labels only here, so case 22
            ' still reaches the labels.
            If imz = 21 Then
                Dim l1 As Integer = (CInt(cw.Text) * 5) / 45
                Dim l2 As Integer = (CInt(ch.Text) * 12) / 30
                lStOut.Text = CStr(l1) + "' x " + CStr(l2) + "'"
                l1 = (CInt(cw.Text) * 14) / 45
                l2 = (CInt(ch.Text) * 16) / 30
                lLvng.Text = CStr(l1) + "' x " + CStr(l2) + "'"
                l1 = (CInt(cw.Text) * 7) / 45
                l2 = (CInt(ch.Text) * 5) / 30
                lPryr.Text = CStr(l1) + "' x " + CStr(l2) + "'"
                l1 = (CInt(cw.Text) * 8) / 45
                l2 = (CInt(ch.Text) * 5) / 30
                lEnt.Text = CStr(l1) + "' x " + CStr(l2) + "'"
                l1 = (CInt(cw.Text) * 8) / 45
                l2 = (CInt(ch.Text) * 8) / 30
                lOTS.Text = CStr(l1) + "' x " + CStr(l2) + "'"
                l1 = (CInt(cw.Text) * 12) / 45
                l2 = (CInt(ch.Text) * 14) / 30
                lding.Text = CStr(l1) + "' x " + CStr(l2) + "'"
                l1 = (CInt(cw.Text) * 8) / 45
                l2 = (CInt(ch.Text) * 4) / 30
                lTLT.Text = CStr(l1) + "' x " + CStr(l2) + "'"
                l1 = (CInt(cw.Text) * 11) / 45
                l2 = (CInt(ch.Text) * 11) / 30
                lKtn.Text = CStr(l1) + "' x " + CStr(l2) + "'"
                l1 = (CInt(cw.Text) * 8) / 45
                l2 = (CInt(ch.Text) * 5) / 30
                ltlt2.Text = CStr(l1) + "' x " + CStr(l2) + "'"
                l1 = (CInt(cw.Text) * 12) / 45
                l2 = (CInt(ch.Text) * 12) / 30
                lBD1.Text = CStr(l1) + "' x " + CStr(l2) + "'"

            End If

            ' Case 22 uses divisors 44 and 56 and fills sixteen labels, the largest set here,
            ' including lbrk, l1 and l2. lStr and lTLT share one formula. With cw 44 and ch 56 the
            ' dining label reads "12' x 19'".
            If imz = 22 Then
                Dim p1 As Integer = (CInt(cw.Text) * 13) / 44
                Dim p2 As Integer = (CInt(ch.Text) * 9) / 56
                lKtn.Text = CStr(p1) + "' x " + CStr(p2) + "'"
                p1 = (CInt(cw.Text) * 5) / 44
                p2 = (CInt(ch.Text) * 6) / 56
                lStr.Text = CStr(p1) + "' x " + CStr(p2) + "'"
                p1 = (CInt(cw.Text) * 5) / 44
                p2 = (CInt(ch.Text) * 6) / 56
                lTLT.Text = CStr(p1) + "' x " + CStr(p2) + "'"
                p1 = (CInt(cw.Text) * 5) / 44
                p2 = (CInt(ch.Text) * 9) / 56
                ltlt2.Text = CStr(p1) + "' x " + CStr(p2) + "'"
                p1 = (CInt(cw.Text) * 13) / 44
                p2 = (CInt(ch.Text) * 14) / 56
                lBD1.Text = CStr(p1) + "' x " + CStr(p2) + "'"
                p1 = (CInt(cw.Text) * 9) / 44
                p2 = (CInt(ch.Text) * 12) / 56
                lbrk.Text = CStr(p1) + "' x " + CStr(p2) + "'"
                p1 = (CInt(cw.Text) * 12) / 44
                p2 = (CInt(ch.Text) * 13) / 56
                lBD2.Text = CStr(p1) + "' x " + CStr(p2) + "'"
                p1 = (CInt(cw.Text) * 9) / 44
                p2 = (CInt(ch.Text) * 7) / 56
                lStOut.Text = CStr(p1) + "' x " + CStr(p2) + "'"
                p1 = (CInt(cw.Text) * 13) / 44
                p2 = (CInt(ch.Text) * 10) / 56
                lFmly.Text = CStr(p1) + "' x " + CStr(p2) + "'"
                p1 = (CInt(cw.Text) * 16) / 44
                p2 = (CInt(ch.Text) * 14) / 56
                lding.Text = CStr(p1) + "' x " + CStr(p2) + "'"
                p1 = (CInt(cw.Text) * 9) / 44
                p2 = (CInt(ch.Text) * 5) / 56
                ltlt3.Text = CStr(p1) + "' x " + CStr(p2) + "'"
                p1 = (CInt(cw.Text) * 13) / 44
                p2 = (CInt(ch.Text) * 6) / 56
                ' l1 and l2 here refer to the form members, because case 21's locals of the same
                ' names are out of scope in this block.
                l1.Text = CStr(p1) + "' x " + CStr(p2) + "'"
                p1 = (CInt(cw.Text) * 12) / 44
                p2 = (CInt(ch.Text) * 19) / 56
                lDrng.Text = CStr(p1) + "' x " + CStr(p2) + "'"
                p1 = (CInt(cw.Text) * 10) / 44
                p2 = (CInt(ch.Text) * 9) / 56
                lEnt.Text = CStr(p1) + "' x " + CStr(p2) + "'"
                p1 = (CInt(cw.Text) * 7) / 44
                p2 = (CInt(ch.Text) * 9) / 56
                lPryr.Text = CStr(p1) + "' x " + CStr(p2) + "'"
                p1 = (CInt(cw.Text) * 12) / 44
                p2 = (CInt(ch.Text) * 9) / 56
                l2.Text = CStr(p1) + "' x " + CStr(p2) + "'"


            End If

            ' Case 23 uses divisors 57 and 43 and fills fifteen labels. lStOut and lPryr share one
            ' formula. With cw 57 and ch 43 the kitchen reads "13' x 19'" and lBD2 "13' x 10'".
            If imz = 23 Then
                Dim p3 As Integer = (CInt(cw.Text) * 8) / 57
                Dim p4 As Integer = (CInt(ch.Text) * 7) / 43
                lStOut.Text = CStr(p3) + "' x " + CStr(p4) + "'"
                p3 = (CInt(cw.Text) * 11) / 57
                p4 = (CInt(ch.Text) * 11) / 43
                lRdng.Text = CStr(p3) + "' x " + CStr(p4) + "'"
                p3 = (CInt(cw.Text) * 5) / 57
                p4 = (CInt(ch.Text) * 8) / 43
                lTLT.Text = CStr(p3) + "' x " + CStr(p4) + "'"
                p3 = (CInt(cw.Text) * 16) / 57
                p4 = (CInt(ch.Text) * 15) / 43
                lDrng.Text = CStr(p3) + "' x " + CStr(p4) + "'"
                p3 = (CInt(cw.Text) * 8) / 57
                p4 = (CInt(ch.Text) * 7) / 43
                lPryr.Text = CStr(p3) + "' x " + CStr(p4) + "'"
                p3 = (CInt(cw.Text) * 8) / 57
                p4 = (CInt(ch.Text) * 6) / 43
                lEnt.Text = CStr(p3) + "' x " + CStr(p4) + "'"
                p3 = (CInt(cw.Text) * 15) / 57
                p4 = (CInt(ch.Text) * 11) / 43
                lOTS.Text = CStr(p3) + "' x " + CStr(p4) + "'"
                p3 = (CInt(cw.Text) * 14) / 57
                p4 = (CInt(ch.Text) * 15) / 43
                lding.Text = CStr(p3) + "' x " + CStr(p4) + "'"
                p3 = (CInt(cw.Text) * 12) / 57
                p4 = (CInt(ch.Text) * 8) / 43
                lFmly.Text = CStr(p3) + "' x " + CStr(p4) + "'"
                p3 = (CInt(cw.Text) * 5) / 57
                p4 = (CInt(ch.Text) * 10) / 43
                ltlt2.Text = CStr(p3) + "' x " + CStr(p4) + "'"
                p3 = (CInt(cw.Text) * 5) / 57
                p4 = (CInt(ch.Text) * 8) / 43
                ltlt3.Text = CStr(p3) + "' x " + CStr(p4) + "'"
                p3 = (CInt(cw.Text) * 6) / 57
                p4 = (CInt(ch.Text) * 7) / 43
                lDrsng.Text = CStr(p3) + "' x " + CStr(p4) + "'"
                p3 = (CInt(cw.Text) * 13) / 57
                p4 = (CInt(ch.Text) * 19) / 43
                lKtn.Text = CStr(p3) + "' x " + CStr(p4) + "'"
                p3 = (CInt(cw.Text) * 13) / 57
                p4 = (CInt(ch.Text) * 12) / 43
                lBD1.Text = CStr(p3) + "' x " + CStr(p4) + "'"
                p3 = (CInt(cw.Text) * 13) / 57
                p4 = (CInt(ch.Text) * 10) / 43
                lBD2.Text = CStr(p3) + "' x " + CStr(p4) + "'"

            End If

            ' Case 24 uses divisors 40 and 23 and fills seven labels. Depth numerators larger than
            ' the width ones pair with a small divisor here. With ch 23 the lFmly depth is 14, and
            ' ch 46 doubles it to 28.
            If imz = 24 Then
                Dim p5 As Integer = (CInt(cw.Text) * 6) / 40
                Dim p6 As Integer = (CInt(ch.Text) * 6) / 23
                lPryr.Text = CStr(p5) + "' x " + CStr(p6) + "'"
                p5 = (CInt(cw.Text) * 14) / 40
                p6 = (CInt(ch.Text) * 12) / 23
                lLvng.Text = CStr(p5) + "' x " + CStr(p6) + "'"
                p5 = (CInt(cw.Text) * 8) / 40
                p6 = (CInt(ch.Text) * 4) / 23
                lEnt.Text = CStr(p5) + "' x " + CStr(p6) + "'"
                p5 = (CInt(cw.Text) * 10) / 40
                p6 = (CInt(ch.Text) * 14) / 23
                lFmly.Text = CStr(p5) + "' x " + CStr(p6) + "'"
                p5 = (CInt(cw.Text) * 4) / 40
                p6 = (CInt(ch.Text) * 6) / 23
                lTLT.Text = CStr(p5) + "' x " + CStr(p6) + "'"
                p5 = (CInt(cw.Text) * 9) / 40
                p6 = (CInt(ch.Text) * 10) / 23
                lKtn.Text = CStr(p5) + "' x " + CStr(p6) + "'"
                p5 = (CInt(cw.Text) * 13) / 40
                p6 = (CInt(ch.Text) * 11) / 23
                lBD1.Text = CStr(p5) + "' x " + CStr(p6) + "'"

            End If

            ' Case 25 uses divisors 27 and 46 and fills eleven labels. lDrsng and lPryr share one
            ' formula, as do lding, lBD1 and lBD2. With cw 27 and ch 46 those last three read "12'
            ' x 10'".
            If imz = 25 Then
                Dim p7 As Integer = (CInt(cw.Text) * 5) / 27
                Dim p8 As Integer = (CInt(ch.Text) * 5) / 46
                lStr.Text = CStr(p7) + "' x " + CStr(p8) + "'"
                p7 = (CInt(cw.Text) * 7) / 27
                p8 = (CInt(ch.Text) * 12) / 46
                lKtn.Text = CStr(p7) + "' x " + CStr(p8) + "'"
                p7 = (CInt(cw.Text) * 6) / 27
                p8 = (CInt(ch.Text) * 7) / 46
                lDrsng.Text = CStr(p7) + "' x " + CStr(p8) + "'"
                p7 = (CInt(cw.Text) * 6) / 27
                p8 = (CInt(ch.Text) * 7) / 46
                lPryr.Text = CStr(p7) + "' x " + CStr(p8) + "'"
                p7 = (CInt(cw.Text) * 5) / 27
                p8 = (CInt(ch.Text) * 7) / 46
                lTLT.Text = CStr(p7) + "' x " + CStr(p8) + "'"
                p7 = (CInt(cw.Text) * 12) / 27
                p8 = (CInt(ch.Text) * 10) / 46
                lding.Text = CStr(p7) + "' x " + CStr(p8) + "'"
                p7 = (CInt(cw.Text) * 12) / 27
                p8 = (CInt(ch.Text) * 10) / 46
                lBD1.Text = CStr(p7) + "' x " + CStr(p8) + "'"
                p7 = (CInt(cw.Text) * 12) / 27
                p8 = (CInt(ch.Text) * 6) / 46
                ltlt2.Text = CStr(p7) + "' x " + CStr(p8) + "'"
                p7 = (CInt(cw.Text) * 12) / 27
                p8 = (CInt(ch.Text) * 15) / 46
                lLvng.Text = CStr(p7) + "' x " + CStr(p8) + "'"
                p7 = (CInt(cw.Text) * 12) / 27
                p8 = (CInt(ch.Text) * 10) / 46
                lBD2.Text = CStr(p7) + "' x " + CStr(p8) + "'"
                p7 = (CInt(cw.Text) * 12) / 27
                p8 = (CInt(ch.Text) * 6) / 46
                lDrng.Text = CStr(p7) + "' x " + CStr(p8) + "'"

            End If

            ' Case 26 uses divisors 26 and 43. lStr and lTLT share one formula, as do lPryr and
            ' lDrng. With cw 26 and ch 43, lLvng reads "12' x 23'" and lPryr and lDrng both read
            ' "6' x 6'".
            If imz = 26 Then
                Dim p9 As Integer = (CInt(cw.Text) * 12) / 26
                Dim p10 As Integer = (CInt(ch.Text) * 6) / 43
                lKtn.Text = CStr(p9) + "' x " + CStr(p10) + "'"
                p9 = (CInt(cw.Text) * 6) / 26
                p10 = (CInt(ch.Text) * 8) / 43
                lStr.Text = CStr(p9) + "' x " + CStr(p10) + "'"
                p9 = (CInt(cw.Text) * 6) / 26
                p10 = (CInt(ch.Text) * 8) / 43
                lTLT.Text = CStr(p9) + "' x " + CStr(p10) + "'"
                p9 = (CInt(cw.Text) * 12) / 26
                p10 = (CInt(ch.Text) * 12) / 43
                lBD1.Text = CStr(p9) + "' x " + CStr(p10) + "'"
                p9 = (CInt(cw.Text) * 12) / 26
                p10 = (CInt(ch.Text) * 23) / 43
                lLvng.Text = CStr(p9) + "' x " + CStr(p10) + "'"
                p9 = (CInt(cw.Text) * 8) / 26
                p10 = (CInt(ch.Text) * 5) / 43
                ltlt2.Text = CStr(p9) + "' x " + CStr(p10) + "'"
                p9 = (CInt(cw.Text) * 6) / 26
                p10 = (CInt(ch.Text) * 6) / 43
                lPryr.Text = CStr(p9) + "' x " + CStr(p10) + "'"
                p9 = (CInt(cw.Text) * 6) / 26
                p10 = (CInt(ch.Text) * 6) / 43
                lDrng.Text = CStr(p9) + "' x " + CStr(p10) + "'"
                p9 = (CInt(cw.Text) * 12) / 26
                p10 = (CInt(ch.Text) * 10) / 43
                lBD2.Text = CStr(p9) + "' x " + CStr(p10) + "'"

            End If

            ' Case 27 uses divisors 26 and 51 and fills eleven labels. lPryr and lDrng share a 6.5
            ' width; cw 26 stores 6.5 as 6, while cw 78 gives 19.5, which is stored as 20.
            If imz = 27 Then
                Dim p11 As Integer = (CInt(cw.Text) * 9) / 26
                Dim p12 As Integer = (CInt(ch.Text) * 10) / 51
                lKtn.Text = CStr(p11) + "' x " + CStr(p12) + "'"
                p11 = (CInt(cw.Text) * 7) / 26
                p12 = (CInt(ch.Text) * 6) / 51
                lDrsng.Text = CStr(p11) + "' x " + CStr(p12) + "'"
                p11 = (CInt(cw.Text) * 8) / 26
                p12 = (CInt(ch.Text) * 6) / 51
                lTLT.Text = CStr(p11) + "' x " + CStr(p12) + "'"
                p11 = (CInt(cw.Text) * 9) / 26
                p12 = (CInt(ch.Text) * 5) / 51
                lStr.Text = CStr(p11) + "' x " + CStr(p12) + "'"
                p11 = (CInt(cw.Text) * 15) / 26
                p12 = (CInt(ch.Text) * 10) / 51
                lding.Text = CStr(p11) + "' x " + CStr(p12) + "'"
                p11 = (CInt(cw.Text) * 11) / 26
                p12 = (CInt(ch.Text) * 12) / 51
                lBD1.Text = CStr(p11) + "' x " + CStr(p12) + "'"
                p11 = (CInt(cw.Text) * 13) / 26
                p12 = (CInt(ch.Text) * 13) / 51
                lLvng.Text = CStr(p11) + "' x " + CStr(p12) + "'"
                p11 = (CInt(cw.Text) * 8) / 26
                p12 = (CInt(ch.Text) * 5) / 51
                ltlt2.Text = CStr(p11) + "' x " + CStr(p12) + "'"
                p11 = (CInt(cw.Text) * 6.5) / 26
                p12 = (CInt(ch.Text) * 6) / 51
                lPryr.Text = CStr(p11) + "' x " + CStr(p12) + "'"
                p11 = (CInt(cw.Text) * 6.5) / 26
                p12 = (CInt(ch.Text) * 6) / 51
                lDrng.Text = CStr(p11) + "' x " + CStr(p12) + "'"
                p11 = (CInt(cw.Text) * 11) / 26
                p12 = (CInt(ch.Text) * 10) / 51
                lBD2.Text = CStr(p11) + "' x " + CStr(p12) + "'"

            End If

            ' Case 28 uses divisors 26 and 41 and fills lStr, lTLT, lBD1, lKtn, lPryr, lding and
            ' lLvng. With cw 26 and ch 41 the kitchen reads "14' x 7'" and the living label "15' x
            ' 10'".
            If imz = 28 Then
                Dim p13 As Integer = (CInt(cw.Text) * 5) / 26
                Dim p14 As Integer = (CInt(ch.Text) * 6) / 41
                lStr.Text = CStr(p13) + "' x " + CStr(p14) + "'"
                p13 = (CInt(cw.Text) * 9) / 26
                p14 = (CInt(ch.Text) * 6) / 41
                lTLT.Text = CStr(p13) + "' x " + CStr(p14) + "'"
                p13 = (CInt(cw.Text) * 10) / 26
                p14 = (CInt(ch.Text) * 13) / 41
                lBD1.Text = CStr(p13) + "' x " + CStr(p14) + "'"
                p13 = (CInt(cw.Text) * 14) / 26
                p14 = (CInt(ch.Text) * 7) / 41
                lKtn.Text = CStr(p13) + "' x " + CStr(p14) + "'"
                p13 = (CInt(cw.Text) * 11) / 26
                p14 = (CInt(ch.Text) * 6) / 41
                lPryr.Text = CStr(p13) + "' x " + CStr(p14) + "'"
                p13 = (CInt(cw.Text) * 13) / 26
                p14 = (CInt(ch.Text) * 11) / 41
                lding.Text = CStr(p13) + "' x " + CStr(p14) + "'"
                p13 = (CInt(cw.Text) * 15) / 26
                p14 = (CInt(ch.Text) * 10) / 41
                lLvng.Text = CStr(p13) + "' x " + CStr(p14) + "'"


            End If

            ' Case 29 uses divisors 24 and 42 and fills seven labels. lKtn and lding share depth
            ' 10/42. With cw 24 and ch 42 the living label reads "15' x 12'", and with cw 36 the
            ' lTLT width is 10.5, which is stored as 10.
            If imz = 29 Then
                Dim p15 As Integer = (CInt(cw.Text) * 7) / 24
                Dim p16 As Integer = (CInt(ch.Text) * 10) / 42
                lKtn.Text = CStr(p15) + "' x " + CStr(p16) + "'"
                p15 = (CInt(cw.Text) * 10) / 24
                p16 = (CInt(ch.Text) * 10) / 42
                lding.Text = CStr(p15) + "' x " + CStr(p16) + "'"
                p15 = (CInt(cw.Text) * 5) / 24
                p16 = (CInt(ch.Text) * 10) / 42
                lPryr.Text = CStr(p15) + "' x " + CStr(p16) + "'"
                p15 = (CInt(cw.Text) * 7) / 24
                p16 = (CInt(ch.Text) * 7) / 42
                lStr.Text = CStr(p15) + "' x " + CStr(p16) + "'"
                p15 = (CInt(cw.Text) * 15) / 24
                p16 = (CInt(ch.Text) * 12) / 42
                lLvng.Text = CStr(p15) + "' x " + CStr(p16) + "'"
                p15 = (CInt(cw.Text) * 7) / 24
                p16 = (CInt(ch.Text) * 5) / 42
                lTLT.Text = CStr(p15) + "' x " + CStr(p16) + "'"
                p15 = (CInt(cw.Text) * 11) / 24
                p16 = (CInt(ch.Text) * 11) / 42
                lBD1.Text = CStr(p15) + "' x " + CStr(p16) + "'"


            End If


            ' Reaches MDIParent2's lCN and lCA labels through the form's name, so this shows
            ' whatever text those labels hold at the moment of the call.
            lName.Text = "Name : " + MDIParent2.lCN.Text
            LAdd.Text = "Address : " + MDIParent2.lCA.Text
            ' Shows the raw text of cw and ch, not the parsed integers, so an entry like 40.5
            ' appears as typed, even though CInt used it as 40 in the sizes above.
            Label3.Text = "Plot Size = " + cw.Text + "' x " + ch.Text + "'  (Approx.)"

            ' These visibility changes run only when every step above succeeded, so these controls
            ' become visible only after the sizes and summary lines have been filled without an
            ' error.
            btnPrnt.Visible = True
            btnPPrvw.Visible = True
            PictureBox2.Visible = True

            GroupBox1.Visible = True
            GroupBox2.Visible = True
            PictureBox3.Visible = True

        Catch ex As Exception
            ' The error text is shown in a message box and the method returns normally; nothing is
            ' reset, so labels keep any mix of new and old values.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
