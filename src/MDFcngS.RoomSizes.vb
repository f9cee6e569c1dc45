' Turns a plot width and depth typed into cw and ch into room-size captions for one of eighteen
' numbered layouts, then fills the header labels and shows the print and preview controls. clcltn
' does all of it: its argument picks a layout, each room's width and depth are fixed fractions of
' the two plot dimensions, and the results are rounded to whole feet and written as text such as
' 12' x 10'. The room labels are shared across layouts, and this method writes only the labels the
' chosen layout lists and never clears the rest. cw and ch must hold whole numbers before the
' call, because both are converted again for every room.
Partial Public Class MDFcngS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Room width is the parsed cw times a numerator divided by a denominator that is fixed for the
    ''' layout, and depth is the same with ch, so a plot exactly as large as the two denominators
    ''' gets the numerators themselves. For example, layout 1 on a 36 by 51 plot gives lTLT the text
    ''' 5' x 5'. An imz outside 1 to 18 matches no block, so no room label changes, but the header
    ''' labels are still filled and the controls are still shown.
    ''' </summary>
    Private Sub clcltn(ByVal imz As Integer)
        ' The Try wraps everything. Empty or non-numeric text in cw or ch makes the first CType of
        ' the chosen block throw. That happens before any label in that block is written, so the
        ' header and visibility steps are skipped and the message box shows instead.
        Try
            ' Each layout has its own If rather than ElseIf, but imz holds one value, so at most
            ' one block runs. l and b are declared inside each block, so no value carries over
            ' from one layout to another.
            If imz = 1 Then
                Dim l As Integer
                Dim b As Integer
                ' Integer times Integer stays Integer, and / then gives a Double. Assigning it to
                ' the Integer l rounds to the nearest whole foot, with halves going to the even
                ' number. With cw = 36 this gives exactly 5. With cw = 40 it gives 200 / 36 =
                ' 5.56, which becomes 6.
                l = (CType(cw.Text, Integer) * 5 / 36)
                b = (CType(ch.Text, Integer) * 5 / 51)
                ' The caption puts width first and depth second, each followed by a foot mark, so
                ' a 36 by 51 plot shows 5' x 5'.
                lTLT.Text = l & "' x " & b & "'"


                ' ltlt2 uses the same fractions as lTLT and always shows the same text, and so do
                ' lBD1 and lBD2 further down. lDrng and lKtn also match each other at 12/36 by
                ' 10/51.
                l = (CType(cw.Text, Integer) * 5 / 36)
                b = (CType(ch.Text, Integer) * 5 / 51)
                ltlt2.Text = l & "' x " & b & "'"


                l = (CType(cw.Text, Integer) * 12 / 36)
                b = (CType(ch.Text, Integer) * 13 / 51)
                lBD1.Text = l & "' x " & b & "'"


                l = (CType(cw.Text, Integer) * 7 / 36)
                b = (CType(ch.Text, Integer) * 8 / 51)
                ltlt3.Text = l & "' x " & b & "'"


                l = (CType(cw.Text, Integer) * 12 / 36)
                b = (CType(ch.Text, Integer) * 13 / 51)
                lBD2.Text = l & "' x " & b & "'"


                l = (CType(cw.Text, Integer) * 12 / 36)
                b = (CType(ch.Text, Integer) * 14 / 51)
                lLBY.Text = l & "' x " & b & "'"


                l = (CType(cw.Text, Integer) * 12 / 36)
                b = (CType(ch.Text, Integer) * 10 / 51)
                lDrng.Text = l & "' x " & b & "'"


                l = (CType(cw.Text, Integer) * 12 / 36)
                b = (CType(ch.Text, Integer) * 10 / 51)
                lKtn.Text = l & "' x " & b & "'"

            End If


            ' Layout 2 writes only five labels. Every other room label keeps whatever an earlier
            ' call left in it.
            If imz = 2 Then
                Dim l As Integer
                Dim b As Integer
                ' Multiplying by 9/18 halves the width, which shows the rounding rule. cw = 25
                ' gives 12.5, which becomes 12. cw = 27 gives 13.5, which becomes 14.
                l = (CType(cw.Text, Integer) * 9 / 18)
                b = (CType(ch.Text, Integer) * 11 / 32)
                lBD1.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 9 / 18)
                b = (CType(ch.Text, Integer) * 5 / 32)
                lTLT.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 6 / 18)
                ' The 3.5 numerator makes the product a Double before dividing. ch = 32 gives 3.5,
                ' which rounds to 4, and ch = 64 gives 7.
                b = (CType(ch.Text, Integer) * 3.5 / 32)
                lStr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 9 / 18)
                b = (CType(ch.Text, Integer) * 10 / 32)
                lDrng.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 7 / 18)
                b = (CType(ch.Text, Integer) * 6.5 / 32)
                lKtn.Text = l & "' x " & b & "'"



            End If


            ' Layout 3 divides widths by 35 and depths by 64 and fills nine labels, including
            ' lPryr and lBD3.
            If imz = 3 Then
                Dim l As Integer
                Dim b As Integer
                l = (CType(cw.Text, Integer) * 15 / 35)
                b = (CType(ch.Text, Integer) * 10 / 64)
                lBD1.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 8 / 35)
                b = (CType(ch.Text, Integer) * 6 / 64)
                lStr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 5 / 35)
                b = (CType(ch.Text, Integer) * 4 / 64)
                lPryr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 10 / 35)
                b = (CType(ch.Text, Integer) * 12 / 64)
                lBD2.Text = l & "' x " & b & "'"

                ' For a 40 by 70 plot, the width is 920 / 35 = 26.29, giving 26. The depth is 1190
                ' / 64 = 18.59, giving 19. The caption is 26' x 19'.
                l = (CType(cw.Text, Integer) * 23 / 35)
                b = (CType(ch.Text, Integer) * 17 / 64)
                lLBY.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 10 / 35)
                b = (CType(ch.Text, Integer) * 10 / 64)
                lKtn.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 12 / 35)
                b = (CType(ch.Text, Integer) * 5 / 64)
                lTLT.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 13 / 35)
                b = (CType(ch.Text, Integer) * 15 / 64)
                lBD3.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 16 / 35)
                b = (CType(ch.Text, Integer) * 12 / 64)
                lDrng.Text = l & "' x " & b & "'"


            End If


            ' Layout 4 writes both lDrng and lding. lding and lKtn share one pair of fractions,
            ' and lBD1 and lDrsng share another, so each pair always shows the same caption.
            If imz = 4 Then
                Dim l As Integer
                Dim b As Integer
                l = (CType(cw.Text, Integer) * 16 / 28)
                b = (CType(ch.Text, Integer) * 17 / 64)
                lDrng.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 10 / 28)
                b = (CType(ch.Text, Integer) * 10 / 64)
                lding.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 10 / 28)
                b = (CType(ch.Text, Integer) * 10 / 64)
                lKtn.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 6 / 28)
                b = (CType(ch.Text, Integer) * 6 / 64)
                lStr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 12 / 28)
                ' ch = 64 gives 29. ch = 32 gives 14.5, which rounds to the even 14, not 15.
                b = (CType(ch.Text, Integer) * 29 / 64)
                lLBY.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 6 / 28)
                b = (CType(ch.Text, Integer) * 6 / 64)
                lTLT.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 12 / 28)
                b = (CType(ch.Text, Integer) * 12 / 64)
                lBD1.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 12 / 28)
                b = (CType(ch.Text, Integer) * 12 / 64)
                lDrsng.Text = l & "' x " & b & "'"


            End If


            ' Layout 5 uses lLvng for its largest room and fills nine labels in all, with divisors
            ' 37 and 62.
            If imz = 5 Then
                Dim l As Integer
                Dim b As Integer
                l = (CType(cw.Text, Integer) * 15 / 37)
                b = (CType(ch.Text, Integer) * 12 / 62)
                lBD1.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 5 / 37)
                b = (CType(ch.Text, Integer) * 7 / 62)
                lStr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 5 / 37)
                b = (CType(ch.Text, Integer) * 5 / 62)
                lPryr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 11 / 37)
                b = (CType(ch.Text, Integer) * 12 / 62)
                lBD2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 5 / 37)
                b = (CType(ch.Text, Integer) * 7 / 62)
                lTLT.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 6 / 37)
                b = (CType(ch.Text, Integer) * 7 / 62)
                ltlt2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 14 / 37)
                ' A 37 by 62 plot gives 14' x 30'. Halving the depth to 31 gives exactly 15.
                b = (CType(ch.Text, Integer) * 30 / 62)
                lLvng.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 11 / 37)
                b = (CType(ch.Text, Integer) * 14 / 62)
                lBD3.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 8 / 37)
                b = (CType(ch.Text, Integer) * 10 / 62)
                lKtn.Text = l & "' x " & b & "'"


            End If

            ' Layout 6 fills seven labels with divisors 26 and 41. lTLT and lStr share the same
            ' fractions.
            If imz = 6 Then
                Dim l As Integer
                Dim b As Integer
                l = (CType(cw.Text, Integer) * 14 / 26)
                b = (CType(ch.Text, Integer) * 10 / 41)
                lBD1.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 10 / 26)
                b = (CType(ch.Text, Integer) * 10 / 41)
                lBD2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 9 / 26)
                b = (CType(ch.Text, Integer) * 7 / 41)
                lTLT.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 9 / 26)
                b = (CType(ch.Text, Integer) * 7 / 41)
                lStr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 7 / 26)
                b = (CType(ch.Text, Integer) * 8 / 41)
                lRdng.Text = l & "' x " & b & "'"

                ' At the exact plot width of 26 the kitchen width is 10.5, and half-to-even
                ' rounding turns it into 10.
                l = (CType(cw.Text, Integer) * 10.5 / 26)
                b = (CType(ch.Text, Integer) * 7.5 / 41)
                lKtn.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 11 / 26)
                ' At ch = 41 the depth is 13.5, which rounds up to the even 14.
                b = (CType(ch.Text, Integer) * 13.5 / 41)
                lDrng.Text = l & "' x " & b & "'"

            End If

            ' Layout 7 uses divisors 32 and 67. lPryr and lTLT always match, and so do lStr and
            ' ltlt2.
            If imz = 7 Then
                Dim l As Integer
                Dim b As Integer
                l = (CType(cw.Text, Integer) * 14 / 32)
                b = (CType(ch.Text, Integer) * 10 / 67)
                lBD1.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 8 / 32)
                b = (CType(ch.Text, Integer) * 10 / 67)
                lPryr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 8 / 32)
                b = (CType(ch.Text, Integer) * 10 / 67)
                lTLT.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 5 / 32)
                b = (CType(ch.Text, Integer) * 6 / 67)
                lStr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 5 / 32)
                b = (CType(ch.Text, Integer) * 6 / 67)
                ltlt2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 10 / 32)
                b = (CType(ch.Text, Integer) * 12 / 67)
                lBD2.Text = l & "' x " & b & "'"

                ' A 40 by 67 plot gives a width of 800 / 32 = 25 and a depth of 24, so 25' x 24'.
                l = (CType(cw.Text, Integer) * 20 / 32)
                b = (CType(ch.Text, Integer) * 24 / 67)
                lLvng.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 15 / 32)
                b = (CType(ch.Text, Integer) * 15 / 67)
                lDrng.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 10 / 32)
                b = (CType(ch.Text, Integer) * 10 / 67)
                lKtn.Text = l & "' x " & b & "'"

            End If


            ' Layout 8 fills eight labels with divisors 29 and 50, including lRdng and lBD3.
            If imz = 8 Then
                Dim l As Integer
                Dim b As Integer
                l = (CType(cw.Text, Integer) * 13 / 29)
                b = (CType(ch.Text, Integer) * 9 / 50)
                lBD1.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 8 / 29)
                b = (CType(ch.Text, Integer) * 7 / 50)
                lRdng.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 6 / 29)
                b = (CType(ch.Text, Integer) * 7 / 50)
                lPryr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 7 / 29)
                b = (CType(ch.Text, Integer) * 5 / 50)
                lStr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 13 / 29)
                b = (CType(ch.Text, Integer) * 10 / 50)
                lBD2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 13 / 29)
                ' At ch = 50 the depth is 6.5, which rounds to 6.
                b = (CType(ch.Text, Integer) * 6.5 / 50)
                lTLT.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 13 / 29)
                b = (CType(ch.Text, Integer) * 14 / 50)
                lBD3.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 7 / 29)
                b = (CType(ch.Text, Integer) * 10 / 50)
                lKtn.Text = l & "' x " & b & "'"

            End If

            ' Layout 9 uses divisors 32 and 52. lTLT and ltlt2 share the same fractions, and lding
            ' appears here without lLBY.
            If imz = 9 Then
                Dim l As Integer
                Dim b As Integer
                l = (CType(cw.Text, Integer) * 11 / 32)
                b = (CType(ch.Text, Integer) * 13 / 52)
                lBD1.Text = l & "' x " & b & "'"


                l = (CType(cw.Text, Integer) * 12 / 32)
                b = (CType(ch.Text, Integer) * 10 / 52)
                lBD2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 12 / 32)
                ' ch = 60 gives 1020 / 52 = 19.6, which becomes 20. cw = 40 gives 15, so the
                ' caption is 15' x 20'.
                b = (CType(ch.Text, Integer) * 17 / 52)
                lLvng.Text = l & "' x " & b & "'"


                l = (CType(cw.Text, Integer) * 8 / 32)
                b = (CType(ch.Text, Integer) * 7 / 52)
                lStr.Text = l & "' x " & b & "'"


                l = (CType(cw.Text, Integer) * 4 / 32)
                b = (CType(ch.Text, Integer) * 7 / 52)
                lTLT.Text = l & "' x " & b & "'"


                l = (CType(cw.Text, Integer) * 4 / 32)
                b = (CType(ch.Text, Integer) * 7 / 52)
                ltlt2.Text = l & "' x " & b & "'"


                l = (CType(cw.Text, Integer) * 8 / 32)
                b = (CType(ch.Text, Integer) * 10 / 52)
                lding.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 11 / 32)
                b = (CType(ch.Text, Integer) * 9 / 52)
                lKtn.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 11 / 32)
                b = (CType(ch.Text, Integer) * 18 / 52)
                lDrng.Text = l & "' x " & b & "'"


            End If


            ' Layout 10 fills ten labels with divisors 30 and 44. It is the only layout that
            ' writes lStr2.
            If imz = 10 Then
                Dim l As Integer
                Dim b As Integer
                l = (CType(cw.Text, Integer) * 11 / 30)
                b = (CType(ch.Text, Integer) * 11 / 44)
                lBD1.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 4 / 30)
                b = (CType(ch.Text, Integer) * 8 / 44)
                lStr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 13 / 30)
                b = (CType(ch.Text, Integer) * 11 / 44)
                lBD2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 4 / 30)
                b = (CType(ch.Text, Integer) * 8 / 44)
                lPryr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 8 / 30)
                b = (CType(ch.Text, Integer) * 10 / 44)
                ' cw = 30 gives 8. ch = 44 gives 10, and ch = 50 gives 11.36, which becomes 11.
                lStr2.Text = l & "' x " & b & "'"


                l = (CType(cw.Text, Integer) * 11 / 30)
                b = (CType(ch.Text, Integer) * 14 / 44)
                lLBY.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 9 / 30)
                b = (CType(ch.Text, Integer) * 11 / 44)
                lding.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 5 / 30)
                b = (CType(ch.Text, Integer) * 5 / 44)
                lTLT.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 9 / 30)
                b = (CType(ch.Text, Integer) * 9 / 44)
                lKtn.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 11 / 30)
                b = (CType(ch.Text, Integer) * 12 / 44)
                lDrng.Text = l & "' x " & b & "'"

            End If


            ' Layout 11 divides widths by 15, the smallest width divisor, with numerators up to
            ' 13. lBD1, lKtn and lDrng all share the same fractions.
            If imz = 11 Then
                Dim l As Integer
                Dim b As Integer
                l = (CType(cw.Text, Integer) * 8 / 15)
                b = (CType(ch.Text, Integer) * 6 / 50)
                lTLT.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 8 / 15)
                b = (CType(ch.Text, Integer) * 4 / 50)
                ltlt2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 10 / 15)
                b = (CType(ch.Text, Integer) * 8 / 50)
                lBD1.Text = l & "' x " & b & "'"

                ' cw = 30 gives 26 and ch = 50 gives 12, so the caption is 26' x 12'.
                l = (CType(cw.Text, Integer) * 13 / 15)
                b = (CType(ch.Text, Integer) * 12 / 50)
                lLBY.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 10 / 15)
                b = (CType(ch.Text, Integer) * 8 / 50)
                lKtn.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 10 / 15)
                b = (CType(ch.Text, Integer) * 8 / 50)
                lDrng.Text = l & "' x " & b & "'"

            End If


            ' Layout 12 fills eleven labels with divisors 38 and 64. lGst first appears here.
            If imz = 12 Then
                Dim l As Integer
                Dim b As Integer
                l = (CType(cw.Text, Integer) * 8 / 38)
                b = (CType(ch.Text, Integer) * 8 / 64)
                lGst.Text = l & "' x " & b & "'"

                ' A 38 by 64 plot gives 5.5 for both sides, so the caption is 6' x 6'.
                l = (CType(cw.Text, Integer) * 5.5 / 38)
                b = (CType(ch.Text, Integer) * 5.5 / 64)
                lPryr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 6 / 38)
                b = (CType(ch.Text, Integer) * 7.5 / 64)
                lTLT.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 8 / 38)
                b = (CType(ch.Text, Integer) * 10 / 64)
                lRdng.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 11 / 38)
                b = (CType(ch.Text, Integer) * 14 / 64)
                lBD1.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 14 / 38)
                b = (CType(ch.Text, Integer) * 12.5 / 64)
                lDrng.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 14 / 38)
                b = (CType(ch.Text, Integer) * 11 / 64)
                lBD2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 9 / 38)
                b = (CType(ch.Text, Integer) * 6 / 64)
                ltlt2.Text = l & "' x " & b & "'"

                ' At cw = 38 the width is 4.5, which rounds down to the even 4.
                l = (CType(cw.Text, Integer) * 4.5 / 38)
                b = (CType(ch.Text, Integer) * 6 / 64)
                lDrsng.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 12 / 38)
                b = (CType(ch.Text, Integer) * 14 / 64)
                lBD3.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 10 / 38)
                b = (CType(ch.Text, Integer) * 12 / 64)
                lKtn.Text = l & "' x " & b & "'"

            End If


            ' Layout 13 fills thirteen labels, the most of any layout along with layout 16, and
            ' adds lGst2 and ltlt3 to the usual set.
            If imz = 13 Then
                Dim l As Integer
                Dim b As Integer
                l = (CType(cw.Text, Integer) * 14 / 40)
                b = (CType(ch.Text, Integer) * 11 / 73)
                lBD1.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 8 / 40)
                b = (CType(ch.Text, Integer) * 9 / 73)
                lRdng.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 7 / 40)
                b = (CType(ch.Text, Integer) * 7 / 73)
                lPryr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 9 / 40)
                b = (CType(ch.Text, Integer) * 5 / 73)
                lStr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 8.5 / 40)
                b = (CType(ch.Text, Integer) * 9 / 73)
                lTLT.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 5 / 40)
                b = (CType(ch.Text, Integer) * 9 / 73)
                lDrsng.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 12 / 40)
                b = (CType(ch.Text, Integer) * 10 / 73)
                lGst.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 14 / 40)
                b = (CType(ch.Text, Integer) * 15 / 73)
                lBD2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 12 / 40)
                ' At ch = 73 the depth is 4.5, which rounds to 4.
                b = (CType(ch.Text, Integer) * 4.5 / 73)
                ltlt2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 12 / 40)
                b = (CType(ch.Text, Integer) * 10 / 73)
                lGst2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 7 / 40)
                b = (CType(ch.Text, Integer) * 7 / 73)
                ltlt3.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 12 / 40)
                b = (CType(ch.Text, Integer) * 15 / 73)
                lBD3.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 12 / 40)
                b = (CType(ch.Text, Integer) * 10 / 73)
                lKtn.Text = l & "' x " & b & "'"

            End If


            ' Layout 14 fills eight labels with divisors 25 and 62.
            If imz = 14 Then
                Dim l As Integer
                Dim b As Integer
                l = (CType(cw.Text, Integer) * 14 / 25)
                b = (CType(ch.Text, Integer) * 13 / 62)
                lBD1.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 9 / 25)
                b = (CType(ch.Text, Integer) * 13 / 62)
                lStr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 4 / 25)
                b = (CType(ch.Text, Integer) * 6 / 62)
                lPryr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 6 / 25)
                b = (CType(ch.Text, Integer) * 8 / 62)
                lTLT.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 13 / 25)
                b = (CType(ch.Text, Integer) * 12 / 62)
                lBD2.Text = l & "' x " & b & "'"

                ' A 25 by 62 plot gives the living room 10' x 24'.
                l = (CType(cw.Text, Integer) * 10 / 25)
                b = (CType(ch.Text, Integer) * 24 / 62)
                lLvng.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 13 / 25)
                b = (CType(ch.Text, Integer) * 13 / 62)
                lDrng.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 10 / 25)
                b = (CType(ch.Text, Integer) * 9 / 62)
                lKtn.Text = l & "' x " & b & "'"


            End If


            ' Layout 15 uses divisors 25 and 57. It is the only layout that writes lStOut.
            If imz = 15 Then
                Dim l As Integer
                Dim b As Integer
                l = (CType(cw.Text, Integer) * 6 / 25)
                b = (CType(ch.Text, Integer) * 4 / 57)
                lTLT.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 6 / 25)
                b = (CType(ch.Text, Integer) * 6 / 57)
                ltlt2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 14 / 25)
                b = (CType(ch.Text, Integer) * 10 / 57)
                lBD1.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 5 / 25)
                b = (CType(ch.Text, Integer) * 4 / 57)
                ltlt3.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 12 / 25)
                b = (CType(ch.Text, Integer) * 19 / 57)
                lLBY.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 11 / 25)
                b = (CType(ch.Text, Integer) * 11 / 57)
                lBD2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 8 / 25)
                ' A 25 by 57 plot gives lStOut 8' x 12'.
                b = (CType(ch.Text, Integer) * 12 / 57)
                lStOut.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 8 / 25)
                b = (CType(ch.Text, Integer) * 10 / 57)
                lKtn.Text = l & "' x " & b & "'"

            End If


            ' Layout 16 writes the same thirteen labels with the same numerators as layout 13, but
            ' divides depths by 65 instead of 73, so one ch yields deeper rooms. With ch = 65,
            ' lBD1 is 11 deep here, while in layout 13 it is 65 * 11 / 73 = 9.79, which becomes
            ' 10.
            If imz = 16 Then
                Dim l As Integer
                Dim b As Integer
                l = (CType(cw.Text, Integer) * 14 / 40)
                b = (CType(ch.Text, Integer) * 11 / 65)
                lBD1.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 8 / 40)
                b = (CType(ch.Text, Integer) * 9 / 65)
                lRdng.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 7 / 40)
                b = (CType(ch.Text, Integer) * 7 / 65)
                lPryr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 9 / 40)
                b = (CType(ch.Text, Integer) * 5 / 65)
                lStr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 8.5 / 40)
                b = (CType(ch.Text, Integer) * 9 / 65)
                lTLT.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 5 / 40)
                b = (CType(ch.Text, Integer) * 9 / 65)
                lDrsng.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 12 / 40)
                b = (CType(ch.Text, Integer) * 10 / 65)
                lGst.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 12 / 40)
                b = (CType(ch.Text, Integer) * 4.5 / 65)
                ltlt2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 14 / 40)
                b = (CType(ch.Text, Integer) * 15 / 65)
                lBD2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 12 / 40)
                b = (CType(ch.Text, Integer) * 10 / 65)
                lGst2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 7 / 40)
                b = (CType(ch.Text, Integer) * 7 / 65)
                ltlt3.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 12 / 40)
                b = (CType(ch.Text, Integer) * 15 / 65)
                lBD3.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 12 / 40)
                b = (CType(ch.Text, Integer) * 10 / 65)
                lKtn.Text = l & "' x " & b & "'"


            End If

            ' Layout 17 fills only six labels. lFmly and lEnt are written by no other layout.
            If imz = 17 Then
                Dim l As Integer
                Dim b As Integer
                l = (CType(cw.Text, Integer) * 10 / 22)
                b = (CType(ch.Text, Integer) * 9 / 41)
                lKtn.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 10 / 22)
                b = (CType(ch.Text, Integer) * 13 / 41)
                lBD1.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 5 / 22)
                b = (CType(ch.Text, Integer) * 8 / 41)
                lTLT.Text = l & "' x " & b & "'"

                ' cw = 22 gives 15. cw = 30 gives 450 / 22 = 20.45, which becomes 20.
                l = (CType(cw.Text, Integer) * 15 / 22)
                b = (CType(ch.Text, Integer) * 10 / 41)
                lFmly.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 10 / 22)
                b = (CType(ch.Text, Integer) * 15 / 41)
                lLvng.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 10 / 22)
                b = (CType(ch.Text, Integer) * 6 / 41)
                lEnt.Text = l & "' x " & b & "'"


            End If


            ' Layout 18 fills eleven labels with divisors 30 and 54.
            If imz = 18 Then
                Dim l As Integer
                Dim b As Integer
                l = (CType(cw.Text, Integer) * 14 / 30)
                b = (CType(ch.Text, Integer) * 8 / 54)
                lKtn.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 7 / 30)
                b = (CType(ch.Text, Integer) * 5 / 54)
                lStr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 7 / 30)
                b = (CType(ch.Text, Integer) * 5 / 54)
                lPryr.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 14 / 30)
                b = (CType(ch.Text, Integer) * 12 / 54)
                lBD1.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 14 / 30)
                b = (CType(ch.Text, Integer) * 14 / 54)
                lding.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 9 / 30)
                b = (CType(ch.Text, Integer) * 5 / 54)
                lTLT.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 14 / 30)
                b = (CType(ch.Text, Integer) * 11 / 54)
                lBD2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 14 / 30)
                b = (CType(ch.Text, Integer) * 17 / 54)
                lLvng.Text = l & "' x " & b & "'"

                ' cw = 30 gives 7.5, which rounds to the even 8. lDrng below uses the same
                ' fractions and gets the same caption.
                l = (CType(cw.Text, Integer) * 7.5 / 30)
                b = (CType(ch.Text, Integer) * 10 / 54)
                ltlt2.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 13 / 30)
                b = (CType(ch.Text, Integer) * 10 / 54)
                lBD3.Text = l & "' x " & b & "'"

                l = (CType(cw.Text, Integer) * 7.5 / 30)
                b = (CType(ch.Text, Integer) * 10 / 54)
                lDrng.Text = l & "' x " & b & "'"

            End If

            ' This line runs only when the chosen block converted cw and ch without error. The
            ' name and address are copied from MDIParent2's labels at this moment, so later
            ' changes there show only after another call.
            lName.Text = "Name : " & MDIParent2.lCN.Text
            LAdd.Text = "Address : " & MDIParent2.lCA.Text
            ' This line shows the raw text of cw and ch, not the parsed numbers. When imz matches
            ' no layout, nothing was converted, so non-numeric text can reach this caption without
            ' error.
            Label3.Text = "Plot Size = " & cw.Text & "' x " & ch.Text & "'  (Approx.)"

            ' These controls are made visible only after all the captions above are set. Nothing
            ' in this method hides them again, so once shown they stay visible even if a later
            ' call fails.
            btnPrnt.Visible = True
            btnPPrvw.Visible = True
            PictureBox2.Visible = True
            GroupBox1.Visible = True
            GroupBox2.Visible = True
            PictureBox3.Visible = True


        Catch ex As System.Exception
            ' Only the exception message is shown. No label is reset, so captions from earlier
            ' successful calls stay on the form.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
