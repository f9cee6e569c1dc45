' Turns a typed plot width and depth into approximate room dimensions for one of eighteen fixed
' floor layouts, then presents them with the client's details. clcltn picks a layout block by its
' imz argument. Each block scales a per-room width and depth numerator by cw.Text and ch.Text over
' that layout's two fixed divisors, and writes the result as feet text into size labels that all
' layouts share. After the blocks it copies the client name and address from MDIParent2, restates
' the plot size and shows the layout panel with its print buttons. State between calls lives only
' in the form's controls: a call overwrites just the labels its layout names, and a panel once
' shown stays visible.
Imports System.Drawing.Printing
Imports System.Windows.Forms.PrintPreviewDialog

Partial Public Class MDFcngw
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the size labels for layout imz from the width in cw and the depth in ch. It then shows
    ''' the client details and reveals the layout with its print and preview buttons. Only values 1
    ''' to 18 match a block. Any other value changes no size label but still runs the closing part.
    ''' </summary>
    Private Sub clcltn(ByVal imz As Integer)
        '----------------------------------------------------------------------imz 1
        Try


            ' A size label that the chosen layout does not write keeps its text from an earlier
            ' call. For example, lLvng is written only by layouts 1, 8, 11, 15, 16, 17 and 18.
            If imz = 1 Then
                ' x and y are Integer, but every quotient is a Double, because / in Visual Basic
                ' always divides as Double. So each size is rounded to the nearest whole foot when
                ' it is stored, and an exact half goes to the even number. With cw = 42, 42 * 5 /
                ' 28 = 7.5 stores 8, but 42 * 7 / 28 = 10.5 stores 10.
                Dim x As Integer
                Dim y As Integer

                '------------------------------------------------Strm

                x = (CInt(cw.Text) * 4) / 28
                ' Every room in a layout uses the same two divisors, here 28 and 46. So a 28' x
                ' 46' plot gets the numerators back unchanged, for example 4' x 6' for this room.
                ' With ch = 50, 50 * 6 / 46 = 6.52 stores 7.
                y = (CInt(ch.Text) * 6) / 46
                ' The & operator turns each Integer into its decimal text, so with cw = 28 and ch
                ' = 50 this label reads 4' x 7'. Every size label in the method is built with this
                ' same pattern.
                lStr.Text = x & "' x " & y & "'"

                '--------------------------------------------------Bed Room 1

                x = (CInt(cw.Text) * 12) / 28
                ' Bed room 1 and the kitchen below share the depth numerator 11, so their second
                ' figures always match in this layout; with ch = 46 both read 11.
                y = (CInt(ch.Text) * 11) / 46
                ' lBD1, like lKtn and lTLT, is written by every layout from 1 to 18. So after any
                ' call that completes, these three labels hold that layout's sizes.
                lBD1.Text = x & "' x " & y & "'"

                '--------------------------------------------------Kitchen

                x = (CInt(cw.Text) * 10) / 28
                y = (CInt(ch.Text) * 11) / 46
                lKtn.Text = x & "' x " & y & "'"

                '----------------------------------------------------Parayer Rooom

                x = (CInt(cw.Text) * 4) / 28
                ' The prayer room's width ratio of 4 over 28 equals the first store room's, so
                ' both show the same width; with cw = 35, 35 * 4 / 28 = 5 exactly.
                y = (CInt(ch.Text) * 5) / 46
                lPryr.Text = x & "' x " & y & "'"

                '--------------------------------------------------------------Living 

                x = (CInt(cw.Text) * 15) / 28
                ' On a 30' x 50' plot, 30 * 15 / 28 = 16.07 stores 16 and 50 * 20 / 46 = 21.74
                ' stores 22, so the living label reads 16' x 22'.
                y = (CInt(ch.Text) * 20) / 46
                lLvng.Text = x & "' x " & y & "'"

                '-----------------------------------------------------------Strm

                x = (CInt(cw.Text) * 6) / 28
                ' On a 20' x 30' plot, 20 * 6 / 28 = 4.29 stores 4 and 30 * 9 / 46 = 5.87 stores
                ' 6, giving 4' x 6'.
                y = (CInt(ch.Text) * 9) / 46
                lStr2.Text = x & "' x " & y & "'"

                '--------------------------------------------------Bed Room 2

                x = (CInt(cw.Text) * 11) / 28
                y = (CInt(ch.Text) * 11) / 46
                lBD2.Text = x & "' x " & y & "'"

                '------------------------------------------------------------TlvTyply

                x = (CInt(cw.Text) * 7) / 28
                ' lTLT and ltlt2 share the depth numerator 7, so the two toilets differ only in
                ' width: 7 against 5 shares of the 28 divisor.
                y = (CInt(ch.Text) * 7) / 46
                lTLT.Text = x & "' x " & y & "'"

                ' With cw = 14, 14 * 5 / 28 = 2.5 stores 2 by rounding to even, while 14 * 7 / 28
                ' = 3.5 above stores 4.
                x = (CInt(cw.Text) * 5) / 28
                y = (CInt(ch.Text) * 7) / 46
                ltlt2.Text = x & "' x " & y & "'"
            End If

            ' Layout 2 divides by 42 and 73. It writes no ltlt2 and no lLvng, so those labels keep
            ' any earlier text.
            If imz = 2 Then
                ' Each If block declares its own x and y, scoped to that block. This lets every
                ' layout block declare the same names again without clashing.
                Dim x As Integer
                Dim y As Integer

                ' A width or depth of zero passes CInt and gives 0 for every figure, since only
                ' the fixed divisors are divided by. A negative entry yields negative sizes; for
                ' example, cw = -42 makes this width -17.
                x = (CInt(cw.Text) * 17) / 42
                y = (CInt(ch.Text) * 15) / 73
                ' On a 40' x 70' plot, 40 * 17 / 42 = 16.19 and 70 * 15 / 73 = 14.38, so this
                ' label reads 16' x 14'.
                lBD1.Text = x & "' x " & y & "'"

                ' lPryr and lStr below use the same ratios, 7/42 by 5/73, so in this layout they
                ' always show identical text.
                x = (CInt(cw.Text) * 7) / 42
                y = (CInt(ch.Text) * 5) / 73
                lPryr.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 42
                y = (CInt(ch.Text) * 10) / 73
                lKtn.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 7) / 42
                y = (CInt(ch.Text) * 5) / 73
                lStr.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 14) / 42
                y = (CInt(ch.Text) * 14) / 73
                lBD2.Text = x & "' x " & y & "'"

                ' A half-foot numerator makes the product a Double before the division, so nothing
                ' is lost until the assignment rounds. With cw = 42, 42 * 19.5 / 42 = 19.5 stores
                ' 20.
                x = (CInt(cw.Text) * 19.5) / 42
                y = (CInt(ch.Text) * 14) / 73
                lLBY.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 5) / 42
                y = (CInt(ch.Text) * 8) / 73
                lStr2.Text = x & "' x " & y & "'"

                ' With cw = 44, 44 * 6.5 / 42 = 6.81 stores 7, while cw = 42 gives exactly 6.5,
                ' which stores 6.
                x = (CInt(cw.Text) * 6.5) / 42
                y = (CInt(ch.Text) * 6) / 73
                lTLT.Text = x & "' x " & y & "'"

                ' lDrng and lStOut below both use the depth numerator 15, as lBD1 does, so all
                ' three show the same second figure in this layout.
                x = (CInt(cw.Text) * 14) / 42
                y = (CInt(ch.Text) * 15) / 73
                lDrng.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 42
                y = (CInt(ch.Text) * 15) / 73
                lStOut.Text = x & "' x " & y & "'"
            End If

            ' Layout 3 divides by 32 and 53. It writes no lPryr, so that label keeps any earlier
            ' text.
            If imz = 3 Then
                Dim x As Integer
                Dim y As Integer

                ' On a 40' x 60' plot, 40 * 12 / 32 = 15 and 60 * 12 / 53 = 13.58, so lBD1 reads
                ' 15' x 14'.
                x = (CInt(cw.Text) * 12) / 32
                y = (CInt(ch.Text) * 12) / 53
                lBD1.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 32
                y = (CInt(ch.Text) * 12) / 53
                lKtn.Text = x & "' x " & y & "'"

                ' With cw = 30, 30 * 20 / 32 = 18.75 stores 19.
                x = (CInt(cw.Text) * 20) / 32
                y = (CInt(ch.Text) * 17) / 53
                lLBY.Text = x & "' x " & y & "'"

                ' A small depth share rounds coarsely: ch = 53 gives 4, but ch = 60 gives 4.53,
                ' which stores 5.
                x = (CInt(cw.Text) * 10) / 32
                y = (CInt(ch.Text) * 4) / 53
                lStr.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 6) / 32
                y = (CInt(ch.Text) * 5) / 53
                lTLT.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 4) / 32
                y = (CInt(ch.Text) * 5) / 53
                ltlt2.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 32
                y = (CInt(ch.Text) * 14) / 53
                ' lBD2 and lDrng below share the depth numerator 14, so their second figures
                ' always match.
                lBD2.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 12) / 32
                y = (CInt(ch.Text) * 14) / 53
                lDrng.Text = x & "' x " & y & "'"

            End If

            ' Layout 4 divides the width by 28, as layout 1 does, but the depth by 60, and writes
            ' nine labels. lLvng and lDrng are not among them, so they keep their earlier text.
            If imz = 4 Then
                Dim x As Integer
                Dim y As Integer

                ' lStr and lPryr below both use 4/28 by 6/60 and always read alike; with ch = 60
                ' the depth is 6, and with ch = 50 it is 5.
                x = (CInt(cw.Text) * 4) / 28
                y = (CInt(ch.Text) * 6) / 60
                lStr.Text = x & "' x " & y & "'"

                ' lBD1 and lBD2 below share 12/28 by 12/60, so both bedrooms show identical sizes
                ' in this layout.
                x = (CInt(cw.Text) * 12) / 28
                y = (CInt(ch.Text) * 12) / 60
                lBD1.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 28
                y = (CInt(ch.Text) * 12) / 60
                lKtn.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 4) / 28
                y = (CInt(ch.Text) * 6) / 60
                lPryr.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 7) / 28
                y = (CInt(ch.Text) * 10) / 60
                lStr2.Text = x & "' x " & y & "'"

                ' lLBY takes half the width: cw = 25 gives 12.5, which stores 12.
                x = (CInt(cw.Text) * 14) / 28
                y = (CInt(ch.Text) * 22) / 60
                lLBY.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 12) / 28
                y = (CInt(ch.Text) * 12) / 60
                lBD2.Text = x & "' x " & y & "'"

                ' lTLT and ltlt2 share the depth 8/60; ch = 45 gives exactly 6.
                x = (CInt(cw.Text) * 7) / 28
                y = (CInt(ch.Text) * 8) / 60
                lTLT.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 5) / 28
                y = (CInt(ch.Text) * 8) / 60
                ltlt2.Text = x & "' x " & y & "'"

            End If

            ' Layout 5 divides by 28 and 50 and writes seven labels. It sets neither lStr nor
            ' lPryr, so those keep their earlier text.
            If imz = 5 Then
                Dim x As Integer
                Dim y As Integer

                ' A 28' x 50' plot gives 15' x 12'. With ch = 40, 40 * 12 / 50 = 9.6 stores 10.
                x = (CInt(cw.Text) * 15) / 28
                y = (CInt(ch.Text) * 12) / 50
                lLBY.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 11) / 28
                y = (CInt(ch.Text) * 11) / 50
                lKtn.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 11) / 28
                y = (CInt(ch.Text) * 15) / 50
                lBD1.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 7) / 28
                y = (CInt(ch.Text) * 5) / 50
                lTLT.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 4) / 28
                y = (CInt(ch.Text) * 5) / 50
                ltlt2.Text = x & "' x " & y & "'"

                ' lBD2 and lDrng below use the identical ratios 11/28 by 13/50, so they always
                ' read the same here.
                x = (CInt(cw.Text) * 11) / 28
                y = (CInt(ch.Text) * 13) / 50
                lBD2.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 11) / 28
                y = (CInt(ch.Text) * 13) / 50
                lDrng.Text = x & "' x " & y & "'"

            End If

            ' lOTS is written by this layout only.
            If imz = 6 Then
                Dim x As Integer
                Dim y As Integer

                ' Layout 6 divides by 26 and 54 and writes ten labels. On a 30' x 60' plot, 30 *
                ' 12 / 26 = 13.85 stores 14 and 60 * 11 / 54 = 12.22 stores 12.
                x = (CInt(cw.Text) * 12) / 26
                y = (CInt(ch.Text) * 11) / 54
                lBD1.Text = x & "' x " & y & "'"

                ' lKtn, lOTS, lStr and lTLT all use the depth numerator 7 over 54, so all four
                ' show the same depth.
                x = (CInt(cw.Text) * 7) / 26
                y = (CInt(ch.Text) * 7) / 54
                lKtn.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 5) / 26
                y = (CInt(ch.Text) * 7) / 54
                lOTS.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 8) / 26
                y = (CInt(ch.Text) * 7) / 54
                lStr.Text = x & "' x " & y & "'"

                ' lLBY and lDrng below use the identical ratios 11/26 by 13/54.
                x = (CInt(cw.Text) * 11) / 26
                y = (CInt(ch.Text) * 13) / 54
                lLBY.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 9) / 26
                y = (CInt(ch.Text) * 7) / 54
                lTLT.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 11) / 26
                y = (CInt(ch.Text) * 10) / 54
                lBD2.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 9) / 26
                ' With ch = 40, 40 * 4 / 54 = 2.96 stores 3.
                y = (CInt(ch.Text) * 4) / 54
                ltlt2.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 26
                y = (CInt(ch.Text) * 8) / 54
                lStOut.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 11) / 26
                y = (CInt(ch.Text) * 13) / 54
                lDrng.Text = x & "' x " & y & "'"

            End If

            ' lStr3 is written by this layout only. Its three store labels each take their own
            ' share of the plot.
            If imz = 7 Then
                Dim x As Integer
                Dim y As Integer

                ' Layout 7 divides by 28 and 60, as layout 4 does, and writes ten labels.
                x = (CInt(cw.Text) * 12) / 28
                y = (CInt(ch.Text) * 10) / 60
                lBD1.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 8) / 28
                y = (CInt(ch.Text) * 8) / 60
                lStr.Text = x & "' x " & y & "'"

                ' lPryr and lStr2 below share 4/28 by 6/60 and read alike. The same holds for lTLT
                ' and ltlt2, which share 7/28 by 5/60.
                x = (CInt(cw.Text) * 4) / 28
                y = (CInt(ch.Text) * 6) / 60
                lPryr.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 4) / 28
                y = (CInt(ch.Text) * 6) / 60
                lStr2.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 8) / 28
                y = (CInt(ch.Text) * 10) / 60
                lKtn.Text = x & "' x " & y & "'"

                ' With cw = 30, 30 * 17 / 28 = 18.21 stores 18.
                x = (CInt(cw.Text) * 17) / 28
                y = (CInt(ch.Text) * 12) / 60
                lLBY.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 8) / 28
                ' With ch = 66, 66 * 5 / 60 = 5.5 stores 6, the even neighbour.
                y = (CInt(ch.Text) * 5) / 60
                lStr3.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 7) / 28
                y = (CInt(ch.Text) * 5) / 60
                lTLT.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 7) / 28
                y = (CInt(ch.Text) * 5) / 60
                ltlt2.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 12) / 28
                y = (CInt(ch.Text) * 12) / 60
                lDrng.Text = x & "' x " & y & "'"

            End If

            ' Layout 8 divides by 29 and 56 and writes six labels. lStr, lPryr and ltlt2 keep
            ' their earlier text.
            If imz = 8 Then
                Dim x As Integer
                Dim y As Integer

                ' lBD1, lLvng and lDrng share the width 13/29. A 30' wide plot gives 13.45 for
                ' each, which stores 13.
                x = (CInt(cw.Text) * 13) / 29
                y = (CInt(ch.Text) * 10) / 56
                lBD1.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 29
                y = (CInt(ch.Text) * 10) / 56
                lKtn.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 29
                y = (CInt(ch.Text) * 9) / 56
                lBD2.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 13) / 29
                y = (CInt(ch.Text) * 14) / 56
                lLvng.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 13) / 29
                y = (CInt(ch.Text) * 11) / 56
                lDrng.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 4) / 29
                ' With ch = 50, 50 * 5 / 56 = 4.46 stores 4.
                y = (CInt(ch.Text) * 5) / 56
                lTLT.Text = x & "' x " & y & "'"

            End If

            ' Layout 9 divides by 25 and 41 and writes six labels.
            If imz = 9 Then
                Dim x As Integer
                Dim y As Integer

                x = (CInt(cw.Text) * 8) / 25
                y = (CInt(ch.Text) * 10) / 41
                lBD1.Text = x & "' x " & y & "'"

                ' lRdng is written only by layouts 9, 12, 13 and 14. On a 25' x 41' plot it reads
                ' 6' x 7'.
                x = (CInt(cw.Text) * 6) / 25
                y = (CInt(ch.Text) * 7) / 41
                lRdng.Text = x & "' x " & y & "'"

                ' lKtn and lStr share the width 9/25. With cw = 30, 30 * 9 / 25 = 10.8 stores 11.
                x = (CInt(cw.Text) * 9) / 25
                y = (CInt(ch.Text) * 7) / 41
                lKtn.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 9) / 25
                y = (CInt(ch.Text) * 5) / 41
                lStr.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 11) / 25
                ' With ch = 41 the product gives exactly 14.5, which stores 14; ch = 45 gives
                ' 15.91, which stores 16.
                y = (CInt(ch.Text) * 14.5) / 41
                lBD2.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 7) / 25
                y = (CInt(ch.Text) * 8) / 41
                lTLT.Text = x & "' x " & y & "'"

            End If

            ' Layout 10 divides by 28 and 44 and writes nine labels.
            If imz = 10 Then
                Dim x As Integer
                Dim y As Integer

                ' lBD1, lBD2 and lDrng use the same 10/28 by 13/44 ratios, so all three labels
                ' match.
                x = (CInt(cw.Text) * 10) / 28
                y = (CInt(ch.Text) * 13) / 44
                lBD1.Text = x & "' x " & y & "'"

                ' lPryr and lStr below use the identical ratios 4/28 by 4/44.
                x = (CInt(cw.Text) * 4) / 28
                y = (CInt(ch.Text) * 4) / 44
                lPryr.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 4) / 28
                y = (CInt(ch.Text) * 4) / 44
                lStr.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 7) / 28
                y = (CInt(ch.Text) * 8) / 44
                lKtn.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 15) / 28
                y = (CInt(ch.Text) * 13) / 44
                lLBY.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 28
                y = (CInt(ch.Text) * 13) / 44
                lBD2.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 28
                ' With ch = 30, 30 * 3 / 44 = 2.05 stores 2.
                y = (CInt(ch.Text) * 3) / 44
                lTLT.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 28
                y = (CInt(ch.Text) * 13) / 44
                lDrng.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 28
                y = (CInt(ch.Text) * 5) / 44
                ltlt2.Text = x & "' x " & y & "'"

            End If

            ' Layout 11 divides by 14.5 and 48 and writes seven labels.
            If imz = 11 Then
                Dim x As Integer
                Dim y As Integer

                ' The width divisor of 14.5 also keeps the division in Double. With cw = 29, 29 *
                ' 3 / 14.5 = 6 exactly. With cw = 30, 30 * 10 / 14.5 = 20.69 stores 21.
                x = (CInt(cw.Text) * 3) / 14.5
                ' With ch = 48 the depth is exactly 2.5, which stores 2; ch = 50 gives 2.60, which
                ' stores 3.
                y = (CInt(ch.Text) * 2.5) / 48
                lPryr.Text = x & "' x " & y & "'"

                ' lKtn, lBD1 and lLvng share the width 10/14.5; a 29' wide plot gives 20 for each.
                x = (CInt(cw.Text) * 10) / 14.5
                y = (CInt(ch.Text) * 7) / 48
                lKtn.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 14.5
                y = (CInt(ch.Text) * 11) / 48
                lBD1.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 3) / 14.5
                y = (CInt(ch.Text) * 5) / 48
                lTLT.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 3) / 14.5
                y = (CInt(ch.Text) * 4) / 48
                ltlt2.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 14.5
                y = (CInt(ch.Text) * 15) / 48
                lLvng.Text = x & "' x " & y & "'"

                ' With cw = 29, 29 * 7.5 / 14.5 = 15 exactly; cw = 30 gives 15.52, which stores
                ' 16.
                x = (CInt(cw.Text) * 7.5) / 14.5
                y = (CInt(ch.Text) * 11) / 48
                lStOut.Text = x & "' x " & y & "'"

            End If

            ' lBD3 is written only by layouts 12, 13 and 14.
            If imz = 12 Then
                Dim x As Integer
                Dim y As Integer

                ' Layout 12 divides by 30 and 50 and writes eight labels; a 30' x 50' plot gives
                ' this label 7' x 6'.
                x = (CInt(cw.Text) * 7) / 30
                y = (CInt(ch.Text) * 6) / 50
                lPryr.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 11) / 30
                y = (CInt(ch.Text) * 6) / 50
                lRdng.Text = x & "' x " & y & "'"

                ' lKtn and lBD2 below use the identical ratios 10/30 by 11/50.
                x = (CInt(cw.Text) * 10) / 30
                y = (CInt(ch.Text) * 11) / 50
                lKtn.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 11) / 30
                y = (CInt(ch.Text) * 10) / 50
                lBD1.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 30
                y = (CInt(ch.Text) * 11) / 50
                lBD2.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 30
                y = (CInt(ch.Text) * 8) / 50
                lStr.Text = x & "' x " & y & "'"

                ' With cw = 30 the width is exactly 6.5, which stores 6; cw = 32 gives 6.93, which
                ' stores 7.
                x = (CInt(cw.Text) * 6.5) / 30
                y = (CInt(ch.Text) * 10) / 50
                lTLT.Text = x & "' x " & y & "'"

                ' With cw = 30 the width is 11.5, which stores 12; cw = 28 gives 10.73, which
                ' stores 11.
                x = (CInt(cw.Text) * 11.5) / 30
                y = (CInt(ch.Text) * 14) / 50
                lBD3.Text = x & "' x " & y & "'"

            End If

            ' Layout 13 writes fourteen labels, the most of any layout. lBd4, ltlt3, lDrsng and
            ' lDrsng2 are set only here and in layout 14.
            If imz = 13 Then
                Dim x As Integer
                Dim y As Integer

                ' With ch = 65 the depth is 5.5, which stores 6; ch = 60 gives 5.08, which stores
                ' 5.
                x = (CInt(cw.Text) * 9) / 35
                y = (CInt(ch.Text) * 5.5) / 65
                lPryr.Text = x & "' x " & y & "'"

                ' lKtn and lBD2 below use the identical ratios 10/35 by 12/65.
                x = (CInt(cw.Text) * 10) / 35
                y = (CInt(ch.Text) * 12) / 65
                lKtn.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 35
                y = (CInt(ch.Text) * 8) / 65
                lRdng.Text = x & "' x " & y & "'"

                ' With cw = 40, 40 * 15 / 35 = 17.14 stores 17.
                x = (CInt(cw.Text) * 15) / 35
                y = (CInt(ch.Text) * 12) / 65
                lBD1.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 35
                y = (CInt(ch.Text) * 12) / 65
                lBD2.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 9) / 35
                y = (CInt(ch.Text) * 6) / 65
                lTLT.Text = x & "' x " & y & "'"

                ' A half-foot numerator turns the product into a Double, so the rounding happens
                ' only at the assignment. With cw = 35, 35 * 4.5 / 35 = 4.5 stores 4.
                x = (CInt(cw.Text) * 4.5) / 35
                y = (CInt(ch.Text) * 6) / 65
                lDrsng.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 6) / 35
                y = (CInt(ch.Text) * 5) / 65
                ltlt2.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 8) / 35
                y = (CInt(ch.Text) * 8) / 65
                lStr.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 12) / 35
                y = (CInt(ch.Text) * 12) / 65
                lBD3.Text = x & "' x " & y & "'"

                ' Even on a 35' x 65' plot this label does not read 14.5' x 12.5'. Both halves
                ' round to even, giving 14' x 12'.
                x = (CInt(cw.Text) * 14.5) / 35
                y = (CInt(ch.Text) * 12.5) / 65
                lDrng.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 12) / 35
                y = (CInt(ch.Text) * 14) / 65
                lBd4.Text = x & "' x " & y & "'"

                ' ltlt3 shares the width 6/35 with ltlt2 and lDrsng2.
                x = (CInt(cw.Text) * 6) / 35
                y = (CInt(ch.Text) * 7) / 65
                ltlt3.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 6) / 35
                ' With ch = 65 the depth is exactly 4.5, which stores 4.
                y = (CInt(ch.Text) * 4.5) / 65
                lDrsng2.Text = x & "' x " & y & "'"

            End If

            ' The width divisor of 40.5 keeps the division in Double. lGst is written by this
            ' layout only.
            If imz = 14 Then
                Dim x As Integer
                Dim y As Integer

                ' lPryr, lStr and ltlt3 all use 7/40.5 by 7/68, so they read alike; an 81' wide
                ' plot gives 14.
                x = (CInt(cw.Text) * 7) / 40.5
                y = (CInt(ch.Text) * 7) / 68
                lPryr.Text = x & "' x " & y & "'"

                ' lGst and lKtn below use the identical ratios 12/40.5 by 10/68.
                x = (CInt(cw.Text) * 12) / 40.5
                y = (CInt(ch.Text) * 10) / 68
                lGst.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 12) / 40.5
                y = (CInt(ch.Text) * 10) / 68
                lKtn.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 14) / 40.5
                y = (CInt(ch.Text) * 8) / 68
                lRdng.Text = x & "' x " & y & "'"

                ' lBD1, lBD2 and lBD3 share 14/40.5 by 11/68. With cw = 40, 40 * 14 / 40.5 = 13.83
                ' stores 14.
                x = (CInt(cw.Text) * 14) / 40.5
                y = (CInt(ch.Text) * 11) / 68
                lBD1.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 14) / 40.5
                y = (CInt(ch.Text) * 11) / 68
                lBD2.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 5) / 40.5
                y = (CInt(ch.Text) * 6) / 68
                lDrsng.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 6) / 40.5
                y = (CInt(ch.Text) * 6) / 68
                lTLT.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 7) / 40.5
                y = (CInt(ch.Text) * 7) / 68
                lStr.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 14) / 40.5
                y = (CInt(ch.Text) * 11) / 68
                lBD3.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 6) / 40.5
                y = (CInt(ch.Text) * 10) / 68
                ltlt2.Text = x & "' x " & y & "'"

                ' With cw = 40, 40 * 15 / 40.5 = 14.81 stores 15; an 81' wide plot gives 30.
                x = (CInt(cw.Text) * 15) / 40.5
                y = (CInt(ch.Text) * 12) / 68
                lBd4.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 7) / 40.5
                y = (CInt(ch.Text) * 7) / 68
                ltlt3.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 5) / 40.5
                y = (CInt(ch.Text) * 7) / 68
                lDrsng2.Text = x & "' x " & y & "'"

            End If

            ' lEnt is written by this layout only. This layout sets no lStr, so that label keeps
            ' any earlier text.
            If imz = 15 Then
                Dim x As Integer
                Dim y As Integer

                ' Layout 15 divides by 22 and 41 and writes seven labels. lding is written only by
                ' layouts 15 to 18.
                x = (CInt(cw.Text) * 9) / 22
                y = (CInt(ch.Text) * 7) / 41
                lStOut.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 8) / 22
                y = (CInt(ch.Text) * 11) / 41
                lKtn.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 9) / 22
                y = (CInt(ch.Text) * 11) / 41
                lding.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 8) / 22
                y = (CInt(ch.Text) * 6) / 41
                lTLT.Text = x & "' x " & y & "'"

                ' lLvng and lBD1 below use the identical ratios 10/22 by 13/41.
                x = (CInt(cw.Text) * 10) / 22
                y = (CInt(ch.Text) * 13) / 41
                lLvng.Text = x & "' x " & y & "'"

                ' lEnt takes half the width: cw = 25 gives 12.5, which stores 12, while cw = 27
                ' gives 13.5, which stores 14.
                x = (CInt(cw.Text) * 11) / 22
                y = (CInt(ch.Text) * 7) / 41
                lEnt.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 22
                y = (CInt(ch.Text) * 13) / 41
                lBD1.Text = x & "' x " & y & "'"



            End If

            If imz = 16 Then
                Dim x As Integer
                Dim y As Integer

                ' Layout 16 divides by 26 and 46 and writes ten labels. lPryr and lStr below share
                ' 6/26 by 6/46.
                x = (CInt(cw.Text) * 6) / 26
                y = (CInt(ch.Text) * 6) / 46
                lPryr.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 6) / 26
                y = (CInt(ch.Text) * 6) / 46
                lStr.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 12) / 26
                y = (CInt(ch.Text) * 9) / 46
                lKtn.Text = x & "' x " & y & "'"

                ' lding and lLvng share 12/26 by 11.5/46. With ch = 50 the depth is exactly 12.5,
                ' which stores 12.
                x = (CInt(cw.Text) * 12) / 26
                y = (CInt(ch.Text) * 11.5) / 46
                lding.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 12) / 26
                y = (CInt(ch.Text) * 10) / 46
                lBD1.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 12) / 26
                y = (CInt(ch.Text) * 11.5) / 46
                lLvng.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 7) / 26
                y = (CInt(ch.Text) * 6) / 46
                lTLT.Text = x & "' x " & y & "'"

                ' lDrng and ltlt2 below use the identical ratios 6/26 by 8/46.
                x = (CInt(cw.Text) * 6) / 26
                y = (CInt(ch.Text) * 8) / 46
                lDrng.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 6) / 26
                y = (CInt(ch.Text) * 8) / 46
                ltlt2.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 12) / 26
                y = (CInt(ch.Text) * 12) / 46
                lBD2.Text = x & "' x " & y & "'"

            End If

            If imz = 17 Then
                Dim x As Integer
                Dim y As Integer

                ' Layout 17 divides by 26 and 49 and writes eleven labels. lPryr and lStr share
                ' 6/26 by 6/49.
                x = (CInt(cw.Text) * 6) / 26
                y = (CInt(ch.Text) * 6) / 49
                lPryr.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 6) / 26
                y = (CInt(ch.Text) * 6) / 49
                lStr.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 12) / 26
                y = (CInt(ch.Text) * 8) / 49
                lKtn.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 12) / 26
                y = (CInt(ch.Text) * 9) / 49
                lding.Text = x & "' x " & y & "'"

                ' lStr2 and lTLT use the identical ratios 8/26 by 5/49.
                x = (CInt(cw.Text) * 8) / 26
                y = (CInt(ch.Text) * 5) / 49
                lStr2.Text = x & "' x " & y & "'"

                ' On a 30' x 50' plot, 30 * 12 / 26 = 13.85 stores 14 and 50 * 15 / 49 = 15.31
                ' stores 15.
                x = (CInt(cw.Text) * 12) / 26
                y = (CInt(ch.Text) * 15) / 49
                lLvng.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 12) / 26
                y = (CInt(ch.Text) * 12) / 49
                lBD1.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 8) / 26
                y = (CInt(ch.Text) * 5) / 49
                lTLT.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 7) / 26
                y = (CInt(ch.Text) * 10) / 49
                lDrng.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 5) / 26
                y = (CInt(ch.Text) * 6) / 49
                ltlt2.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 12) / 26
                y = (CInt(ch.Text) * 10) / 49
                lBD2.Text = x & "' x " & y & "'"

            End If

            If imz = 18 Then
                Dim x As Integer
                Dim y As Integer

                ' Layout 18 divides by 24 and 41 and writes seven labels; a 24' x 41' plot gives
                ' this label 5' x 8'.
                x = (CInt(cw.Text) * 5) / 24
                y = (CInt(ch.Text) * 8) / 41
                lPryr.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 24
                y = (CInt(ch.Text) * 10) / 41
                lding.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 7) / 24
                y = (CInt(ch.Text) * 10) / 41
                lKtn.Text = x & "' x " & y & "'"

                ' With cw = 20, 20 * 15 / 24 = 12.5 stores 12. lLvng shares the depth 11/41 with
                ' lBD1.
                x = (CInt(cw.Text) * 15) / 24
                y = (CInt(ch.Text) * 11) / 41
                lLvng.Text = x & "' x " & y & "'"

                ' lStr, lTLT and lKtn share the width 7/24.
                x = (CInt(cw.Text) * 7) / 24
                y = (CInt(ch.Text) * 5) / 41
                lStr.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 7) / 24
                y = (CInt(ch.Text) * 6) / 41
                lTLT.Text = x & "' x " & y & "'"

                x = (CInt(cw.Text) * 10) / 24
                y = (CInt(ch.Text) * 11) / 41
                lBD1.Text = x & "' x " & y & "'"

            End If

            ' This runs for every imz. A value outside 1 to 18 still shows the client details and
            ' reveals the layout, with the size labels unchanged.
            lName.Text = "Name : " & MDIParent2.lCN.Text
            ' The address, like the name above, is read from the MDIParent2 labels at the time of
            ' the call.
            LAdd.Text = "Address : " & MDIParent2.lCA.Text
            ' The plot size shows cw.Text and ch.Text exactly as typed, while the room sizes use
            ' CInt of them. So an entry of 30.6 appears as 30.6 here but is scaled as 31.
            Label3.Text = "Plot Size = " & cw.Text & "' x " & ch.Text & "'  (Approx.)"

            ' These lines are reached only when every conversion above succeeded, because the
            ' Catch skips them. A panel already shown by an earlier call stays shown after a
            ' failed one.
            btnPrnt.Visible = True
            btnPPrvw.Visible = True
            ' Setting Visible again on a control that is already shown changes nothing. A repeat
            ' call for another layout therefore only rewrites labels.
            PictureBox2.Visible = True
            GroupBox1.Visible = True
            GroupBox2.Visible = True
            PictureBox3.Visible = True

        Catch ex As Exception
            ' CInt throws on empty or non-numeric text. In every block, cw and ch are both read
            ' before the first label is written. So such an entry fails at the first room, with
            ' every label left as it was. A whole-number numerator multiplies as Integer, so a
            ' very large width or depth can overflow at any room; that exception also ends here.
            ' The reveal lines above are skipped in both cases.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
