' Turns an entered plot width and depth into approximate room sizes for one of several fixed
' floor-plan layouts, then fills the header labels and reveals the print controls. clcltn reads
' the text of cw and ch, scales it by ratios hard-coded for each layout number, and writes "W' x
' D'" strings into that layout's room labels on this form. It also copies the name and address
' from labels on MDIParent2, so those should hold their values before it runs. Callers must put
' numeric text in cw and ch first. Otherwise a message box appears and this call reveals none of
' the print controls.
Partial Public Class MDFcngNW
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the size labels for plan layout imz from the plot width in cw and the depth in ch.
    ''' Each branch scales its rooms by fixed ratios. Within a branch, every width shares one
    ''' divisor and every depth shares another, so each numerator is that room's share of the
    ''' entered plot. Only the labels named in the matching branch are written. Labels for rooms
    ''' outside that layout keep whatever text they already had. Branches exist for 1 to 9, 11 and
    ''' 13 to 17. Any other imz skips them all but still fills the header and shows the print
    ''' controls below.
    ''' </summary>
    Private Sub clcltn(ByVal imz As Integer)
        Try


            ' These are separate If blocks, not ElseIf. At most one runs only because imz never
            ' changes inside the method.
            If imz = 1 Then
                ' lb holds the computed width and bd the depth for the room being filled. Each
                ' pair is overwritten before the next label is set, so no value carries over from
                ' one room to the next.
                Dim lb, bd As Integer
                ' CInt on the text rounds a decimal entry first, so "30.6" is used as 31. Empty,
                ' non-numeric or out-of-range text throws, and the Catch below handles it. Zero
                ' gives 0' sizes and a negative entry gives negative sizes, because no range is
                ' checked. The "/" yields a Double, which CInt rounds to the nearest whole foot,
                ' with halves going to the even number. Example: width 30 gives 30 * 6 / 18 = 10,
                ' and depth 40 gives 40 * 5 / 31 = 6.45, so the label reads "10' x 6'".
                lb = CInt((CInt(cw.Text) * 6) / 18)
                bd = CInt((CInt(ch.Text) * 5) / 31)
                ' Width comes first and depth second, each with a foot mark. This matches the
                ' order used for the plot size in Label3.
                lRdng.Text = lb & "' x " & bd & "'"

                ' lKtn uses the same 6/18 width share as lRdng, so the two always show the same
                ' width. Depth 40 gives 40 * 7 / 31 = 9.03, so with width 30 the label reads "10'
                ' x 9'".
                lb = CInt((CInt(cw.Text) * 6) / 18)
                bd = CInt((CInt(ch.Text) * 7) / 31)
                lKtn.Text = lb & "' x " & bd & "'"

                ' The 12/18 share is two thirds of the width. Width 30 gives 20, and depth 40
                ' gives 40 * 9 / 31 = 11.61, so the label shows "20' x 12'".
                lb = CInt((CInt(cw.Text) * 12) / 18)
                bd = CInt((CInt(ch.Text) * 9) / 31)
                lBD1.Text = lb & "' x " & bd & "'"

                ' Width 30 gives 30 * 5 / 18 = 8.33 and depth 40 gives 320 / 31 = 10.32, so the
                ' label reads "8' x 10'".
                lb = CInt((CInt(cw.Text) * 5) / 18)
                bd = CInt((CInt(ch.Text) * 8) / 31)
                lTLT.Text = lb & "' x " & bd & "'"

            End If

            ' This layout keeps 18 as the width divisor but divides depth by 30. A 30' x 30' plot
            ' therefore shows the depth numerators directly: 7, 5, 10 and 5.
            If imz = 2 Then
                Dim lb, bd As Integer
                lb = CInt((CInt(cw.Text) * 6) / 18)
                bd = CInt((CInt(ch.Text) * 7) / 30)
                lKtn.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 6) / 18)
                bd = CInt((CInt(ch.Text) * 5) / 30)
                lStr.Text = lb & "' x " & bd & "'"

                ' Width 18 returns the numerator 11 exactly. Width 30 gives 18.33, shown as 18',
                ' so the same plot gives "18' x 10'" here.
                lb = CInt((CInt(cw.Text) * 11) / 18)
                bd = CInt((CInt(ch.Text) * 10) / 30)
                lBD1.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 8) / 18)
                bd = CInt((CInt(ch.Text) * 5) / 30)
                lTLT.Text = lb & "' x " & bd & "'"
            End If

            ' Widths are divided by 26 and depths by 40, so a 26' x 40' plot reproduces the
            ' numerators. lBD1 then reads "14' x 10'", lKtn "10' x 7'" and lRdng "7' x 8'".
            If (imz = 3) Then
                Dim lb, bd As Integer
                lb = CInt((CInt(cw.Text) * 14) / 26)
                bd = CInt((CInt(ch.Text) * 10) / 40)
                lBD1.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 10) / 26)
                bd = CInt((CInt(ch.Text) * 7) / 40)
                lKtn.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 7) / 26)
                bd = CInt((CInt(ch.Text) * 8) / 40)
                lRdng.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 11) / 26)
                ' A fractional ratio still goes through the same rounding. Depth 40 gives 40 *
                ' 14.5 / 40 = 14.5, which CInt rounds to the even 14, not 15.
                bd = CInt((CInt(ch.Text) * 14.5) / 40)
                lBD2.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 7) / 26)
                bd = CInt((CInt(ch.Text) * 9) / 40)
                lTLT.Text = lb & "' x " & bd & "'"
            End If
            ' This layout divides by 31 and 49. A 31' x 49' plot returns each numerator unchanged,
            ' apart from the half-foot ratios, which go through the rounding noted below.
            If (imz = 4) Then
                Dim lb, bd As Integer
                lb = CInt((CInt(cw.Text) * 8) / 31)
                bd = CInt((CInt(ch.Text) * 10) / 49)
                lKtn.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 14) / 31)
                bd = CInt((CInt(ch.Text) * 13) / 49)
                lBD1.Text = lb & "' x " & bd & "'"
                ' lRdng and lPryr in this layout share the ratios 6/31 and 6/49, so they always
                ' display the same size.
                lb = CInt((CInt(cw.Text) * 6) / 31)
                bd = CInt((CInt(ch.Text) * 6) / 49)
                lRdng.Text = lb & "' x " & bd & "'"
                ' The 11.5 share makes the product a Double. Width 31 gives exactly 11.5, which
                ' CInt rounds to the even 12.
                lb = CInt((CInt(cw.Text) * 11.5) / 31)
                bd = CInt((CInt(ch.Text) * 14) / 49)
                lBD2.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 6) / 31)
                bd = CInt((CInt(ch.Text) * 6) / 49)
                lPryr.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 10) / 31)
                ' Depth 49 gives exactly 6.5 here, which rounds down to the even 6. The 11.5 width
                ' above rounds up, so half-foot ratios do not all round the same way.
                bd = CInt((CInt(ch.Text) * 6.5) / 49)
                lTLT.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 8) / 31)
                bd = CInt((CInt(ch.Text) * 8) / 49)
                lStr.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 10) / 31)
                bd = CInt((CInt(ch.Text) * 13) / 49)
                lBD3.Text = lb & "' x " & bd & "'"
            End If
            ' Widths are divided by 35 and depths by 64. This is the first layout with a label for
            ' lBd4, ltlt2 and lDrng together.
            If (imz = 5) Then
                Dim lb, bd As Integer
                lb = CInt((CInt(cw.Text) * 13) / 35)
                bd = CInt((CInt(ch.Text) * 12) / 64)
                lRdng.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 12) / 35)
                bd = CInt((CInt(ch.Text) * 10) / 64)
                lKtn.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 10) / 35)
                bd = CInt((CInt(ch.Text) * 12) / 64)
                lBD1.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 8) / 35)
                ' Depth 64 gives exactly 5.5, which rounds to the even 6.
                bd = CInt((CInt(ch.Text) * 5.5) / 64)
                lPryr.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 6) / 35)
                bd = CInt((CInt(ch.Text) * 5) / 64)
                lTLT.Text = lb & "' x " & bd & "'"
                ' lBD2 and lBD3 share the 12/35 width share but differ in depth, 12/64 against
                ' 14/64. Depth 64 gives "12' x 12'" for lBD2 and "12' x 14'" for lBD3.
                lb = CInt((CInt(cw.Text) * 12) / 35)
                bd = CInt((CInt(ch.Text) * 12) / 64)
                lBD2.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 12) / 35)
                bd = CInt((CInt(ch.Text) * 14) / 64)
                lBD3.Text = lb & "' x " & bd & "'"
                ' Width 35 gives 12.5, shown as 12', and depth 64 gives 14.5, shown as 14'. Both
                ' halves round toward the even number.
                lb = CInt((CInt(cw.Text) * 12.5) / 35)
                bd = CInt((CInt(ch.Text) * 14.5) / 64)
                lDrng.Text = lb & "' x " & bd & "'"
                ' With width 35, the 4.3 share gives exactly 4.3, shown as 4'. Widths below about
                ' 9 round this room's width to 0'.
                lb = CInt((CInt(cw.Text) * 4.3) / 35)
                bd = CInt((CInt(ch.Text) * 7) / 64)
                lStr.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 7) / 35)
                bd = CInt((CInt(ch.Text) * 6) / 64)
                ltlt2.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 14) / 35)
                bd = CInt((CInt(ch.Text) * 11) / 64)
                lBd4.Text = lb & "' x " & bd & "'"
            End If

            ' Widths are divided by 38 and depths by 68. This layout writes the most labels of any
            ' branch, including lDrsng2 and ltlt3.
            If (imz = 6) Then
                Dim lb, bd As Integer
                lb = CInt((CInt(cw.Text) * 12) / 38)
                bd = CInt((CInt(ch.Text) * 10) / 68)
                ' Guest room and kitchen use identical ratios here, so they always show the same
                ' size. The same holds for lBD2 and lBD3 in this layout.
                lGst.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 12) / 38)
                bd = CInt((CInt(ch.Text) * 10) / 68)
                lKtn.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 14) / 38)
                bd = CInt((CInt(ch.Text) * 14) / 68)
                lBD1.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 8) / 38)
                bd = CInt((CInt(ch.Text) * 8) / 68)
                lPryr.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 14) / 38)
                bd = CInt((CInt(ch.Text) * 11) / 68)
                lBD2.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 8) / 38)
                bd = CInt((CInt(ch.Text) * 9) / 68)
                lRdng.Text = lb & "' x " & bd & "'"
                ' Width 38 gives 5 and depth 68 gives 6, so a 38' x 68' plot shows "5' x 6'" here.
                lb = CInt((CInt(cw.Text) * 5) / 38)
                bd = CInt((CInt(ch.Text) * 6) / 68)
                lDrsng.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 6) / 38)
                bd = CInt((CInt(ch.Text) * 6) / 68)
                lTLT.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 14) / 38)
                bd = CInt((CInt(ch.Text) * 11) / 68)
                lBD3.Text = lb & "' x " & bd & "'"
                ' lStr and ltlt3 use the same 7/38 and 7/68 shares, so the two always match.
                lb = CInt((CInt(cw.Text) * 7) / 38)
                bd = CInt((CInt(ch.Text) * 7) / 68)
                lStr.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 15) / 38)
                bd = CInt((CInt(ch.Text) * 12) / 68)
                lBd4.Text = lb & "' x " & bd & "'"

                ' lDrsng2 and ltlt2 share 8/38 and 6/68 in this layout, so their labels are always
                ' equal.
                lb = CInt((CInt(cw.Text) * 8) / 38)
                bd = CInt((CInt(ch.Text) * 6) / 68)
                lDrsng2.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 8) / 38)
                bd = CInt((CInt(ch.Text) * 6) / 68)
                ltlt2.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 7) / 38)
                bd = CInt((CInt(ch.Text) * 7) / 68)
                ltlt3.Text = lb & "' x " & bd & "'"
            End If

            ' The numerators largely match the previous layout, but widths are divided by 40 and
            ' depths by 67. ltlt2 and lDrsng2 also get different shares, so equal entries give
            ' slightly smaller widths here. A 40' x 67' plot gives lGst "12' x 10'".
            If (imz = 7) Then
                Dim lb, bd As Integer
                lb = CInt((CInt(cw.Text) * 12) / 40)
                bd = CInt((CInt(ch.Text) * 10) / 67)
                lGst.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 12) / 40)
                bd = CInt((CInt(ch.Text) * 10) / 67)
                lKtn.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 14) / 40)
                bd = CInt((CInt(ch.Text) * 14) / 67)
                lBD1.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 8) / 40)
                bd = CInt((CInt(ch.Text) * 8) / 67)
                lPryr.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 14) / 40)
                bd = CInt((CInt(ch.Text) * 11) / 67)
                lBD2.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 8) / 40)
                bd = CInt((CInt(ch.Text) * 9) / 67)
                lRdng.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 5) / 40)
                bd = CInt((CInt(ch.Text) * 6) / 67)
                lDrsng.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 6) / 40)
                bd = CInt((CInt(ch.Text) * 6) / 67)
                lTLT.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 14) / 40)
                bd = CInt((CInt(ch.Text) * 11) / 67)
                lBD3.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 7) / 40)
                bd = CInt((CInt(ch.Text) * 7) / 67)
                lStr.Text = lb & "' x " & bd & "'"
                ' Here ltlt2 uses 6/40 and 10/67. In the previous layout it used 8/38 and 6/68, so
                ' the two layouts do not share this room's proportions.
                lb = CInt((CInt(cw.Text) * 6) / 40)
                bd = CInt((CInt(ch.Text) * 10) / 67)
                ltlt2.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 15) / 40)
                bd = CInt((CInt(ch.Text) * 12) / 67)
                lBd4.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 7) / 40)
                bd = CInt((CInt(ch.Text) * 7) / 67)
                ltlt3.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 5) / 40)
                bd = CInt((CInt(ch.Text) * 7) / 67)
                lDrsng2.Text = lb & "' x " & bd & "'"
            End If
            ' Widths are divided by 35 and depths by 28. The 19/28 depth share for lLvng is over
            ' two thirds of the plot depth. A 35' x 28' plot gives "12' x 19'", and depth 40 gives
            ' 27.14, shown as 27'.
            If imz = 8 Then
                Dim lb, bd As Integer
                lb = CInt((CInt(cw.Text) * 12) / 35)
                bd = CInt((CInt(ch.Text) * 19) / 28)
                lLvng.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 10) / 35)
                bd = CInt((CInt(ch.Text) * 7) / 28)
                lOTS.Text = lb & "' x " & bd & "'"
                ' lEnt and lTLT share 8/35 and 5/28, so they always show the same size.
                lb = CInt((CInt(cw.Text) * 8) / 35)
                bd = CInt((CInt(ch.Text) * 5) / 28)
                lEnt.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 9) / 35)
                bd = CInt((CInt(ch.Text) * 11) / 28)
                lding.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 11) / 35)
                bd = CInt((CInt(ch.Text) * 10) / 28)
                lKtn.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 8) / 35)
                bd = CInt((CInt(ch.Text) * 5) / 28)
                lTLT.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 12) / 35)
                bd = CInt((CInt(ch.Text) * 13) / 28)
                lBD1.Text = lb & "' x " & bd & "'"
            End If
            ' Both divisors are 35, so a 35' x 35' plot reproduces every numerator. lDrng then
            ' reads "11' x 21'", and depth 50 gives 50 * 21 / 35 = 30 for its depth.
            If imz = 9 Then
                Dim lb, bd As Integer
                lb = CInt((CInt(cw.Text) * 9) / 35)
                bd = CInt((CInt(ch.Text) * 12) / 35)
                lKtn.Text = lb & "' x " & bd & "'"
                ' The 4/35 width share is small. Width 4 gives 0.457, shown as 0'.
                lb = CInt((CInt(cw.Text) * 4) / 35)
                bd = CInt((CInt(ch.Text) * 8) / 35)
                lTLT.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 12) / 35)
                bd = CInt((CInt(ch.Text) * 12) / 35)
                lBD1.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 7) / 35)
                bd = CInt((CInt(ch.Text) * 5) / 35)
                ltlt2.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 10) / 35)
                bd = CInt((CInt(ch.Text) * 15) / 35)
                lding.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 11) / 35)
                bd = CInt((CInt(ch.Text) * 21) / 35)
                lDrng.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 10) / 35)
                bd = CInt((CInt(ch.Text) * 6) / 35)
                lLBY.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 10) / 35)
                bd = CInt((CInt(ch.Text) * 4) / 35)
                lEnt.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 10) / 35)
                bd = CInt((CInt(ch.Text) * 10) / 35)

                ' lFmly uses 10/35 for both sides, so its label is square whenever the width and
                ' depth entries are equal.
                lFmly.Text = lb & "' x " & bd & "'"
            End If

            ' Widths are divided by 47 and depths by 31. No branch exists for 10 or 12, so those
            ' values fall through to the header code with no room label written.
            If imz = 11 Then
                Dim lb, bd As Integer
                lb = CInt((CInt(cw.Text) * 7) / 47)
                bd = CInt((CInt(ch.Text) * 7) / 31)
                lPryr.Text = lb & "' x " & bd & "'"

                ' l1 repeats the lPryr ratios exactly, so both labels always show the same size.
                lb = CInt((CInt(cw.Text) * 7) / 47)
                bd = CInt((CInt(ch.Text) * 7) / 31)
                l1.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 16) / 47)
                bd = CInt((CInt(ch.Text) * 15) / 31)
                lDrng.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 8) / 47)
                bd = CInt((CInt(ch.Text) * 7) / 31)
                lEnt.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 9) / 47)
                bd = CInt((CInt(ch.Text) * 7) / 31)
                lLBY.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 6) / 47)
                bd = CInt((CInt(ch.Text) * 9) / 31)
                lOTS.Text = lb & "' x " & bd & "'"
                ' lding takes 19/47 of the width and 13/31 of the depth. A 47' x 31' plot gives
                ' "19' x 13'".
                lb = CInt((CInt(cw.Text) * 19) / 47)
                bd = CInt((CInt(ch.Text) * 13) / 31)
                lding.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 5) / 47)
                bd = CInt((CInt(ch.Text) * 7) / 31)
                lTLT.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 13) / 47)
                bd = CInt((CInt(ch.Text) * 9) / 31)
                lKtn.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 12) / 47)
                bd = CInt((CInt(ch.Text) * 11) / 31)
                lBD1.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 9) / 47)
                bd = CInt((CInt(ch.Text) * 5) / 31)
                ltlt2.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 9) / 47)
                bd = CInt((CInt(ch.Text) * 13) / 31)
                lStOut.Text = lb & "' x " & bd & "'"
            End If

            ' Widths are divided by 31 and depths by 46. lLvng and lKtn swap proportions, 19/31 by
            ' 11/46 against 13/31 by 19/46.
            If imz = 13 Then
                Dim lb, bd As Integer
                lb = CInt((CInt(cw.Text) * 10) / 31)
                bd = CInt((CInt(ch.Text) * 7) / 46)
                lOTS.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 19) / 31)
                bd = CInt((CInt(ch.Text) * 11) / 46)
                lLvng.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 13) / 31)
                bd = CInt((CInt(ch.Text) * 19) / 46)
                lKtn.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 7) / 31)
                bd = CInt((CInt(ch.Text) * 11) / 46)
                lTLT.Text = lb & "' x " & bd & "'"
                ' The 3/31 width share makes a narrow room. Width 31 gives 3, and width 20 gives
                ' 1.94, shown as 2'.
                lb = CInt((CInt(cw.Text) * 3) / 31)
                bd = CInt((CInt(ch.Text) * 8) / 46)
                lPryr.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 7) / 31)
                bd = CInt((CInt(ch.Text) * 8) / 46)
                ltlt2.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 11) / 31)
                bd = CInt((CInt(ch.Text) * 13) / 46)
                lBD1.Text = lb & "' x " & bd & "'"
            End If
            ' Widths are divided by 61 and depths by 43. Width 30 gives lLvng 30 * 21 / 61 =
            ' 10.33, shown as 10', and depth 30 gives 600 / 43 = 13.95, shown as 14'.
            If imz = 14 Then
                Dim lb, bd As Integer
                lb = CInt((CInt(cw.Text) * 21) / 61)
                bd = CInt((CInt(ch.Text) * 20) / 43)
                lLvng.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 8) / 61)
                bd = CInt((CInt(ch.Text) * 7) / 43)
                lEnt.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 17) / 61)
                bd = CInt((CInt(ch.Text) * 9) / 43)
                lKtn.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 11) / 61)
                bd = CInt((CInt(ch.Text) * 8) / 43)
                lFmly.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 9) / 61)
                bd = CInt((CInt(ch.Text) * 10) / 43)
                lOTS.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 6) / 61)
                bd = CInt((CInt(ch.Text) * 8) / 43)
                lTLT.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 12) / 61)
                bd = CInt((CInt(ch.Text) * 14) / 43)
                lBD1.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 8) / 61)
                bd = CInt((CInt(ch.Text) * 5) / 43)
                ltlt2.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 14) / 61)
                bd = CInt((CInt(ch.Text) * 13) / 43)
                lBD2.Text = lb & "' x " & bd & "'"
            End If

            ' Widths are divided by 43 and depths by 60. lLvng and lding share the 18/43 width
            ' share, and lDrsng and ltlt2 share both ratios.
            If imz = 15 Then
                Dim lb, bd As Integer
                lb = CInt((CInt(cw.Text) * 18) / 43)
                bd = CInt((CInt(ch.Text) * 16) / 60)
                lLvng.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 11) / 43)
                bd = CInt((CInt(ch.Text) * 12) / 60)
                lKtn.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 12) / 43)
                bd = CInt((CInt(ch.Text) * 12) / 60)
                lBD1.Text = lb & "' x " & bd & "'"

                ' The 4/60 depth share rounds to 0' for depths up to 7, since 7 gives 0.467. Depth
                ' 8 gives 0.533 and shows 1'.
                lb = CInt((CInt(cw.Text) * 8) / 43)
                bd = CInt((CInt(ch.Text) * 4) / 60)
                lTLT.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 18) / 43)
                bd = CInt((CInt(ch.Text) * 17) / 60)
                lding.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 11) / 43)
                bd = CInt((CInt(ch.Text) * 9) / 60)
                lStOut.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 5) / 43)
                bd = CInt((CInt(ch.Text) * 13) / 60)
                lOTS.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 8) / 43)
                bd = CInt((CInt(ch.Text) * 12) / 60)
                lEnt.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 12) / 43)
                bd = CInt((CInt(ch.Text) * 15) / 60)
                lGst.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 6) / 43)
                bd = CInt((CInt(ch.Text) * 6) / 60)
                lDrsng.Text = lb & "' x " & bd & "'"

                lb = CInt((CInt(cw.Text) * 6) / 43)
                bd = CInt((CInt(ch.Text) * 6) / 60)
                ltlt2.Text = lb & "' x " & bd & "'"
            End If

            ' Widths are divided by 36 and depths by 23. lEnt and lLvng share the 15/36 width
            ' share, so a 36' x 23' plot shows "15' x 4'" and "15' x 17'".
            If imz = 16 Then
                Dim lb, bd As Integer
                lb = CInt((CInt(cw.Text) * 15) / 36)
                bd = CInt((CInt(ch.Text) * 4) / 23)
                lEnt.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 15) / 36)
                bd = CInt((CInt(ch.Text) * 17) / 23)
                lLvng.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 13) / 36)
                bd = CInt((CInt(ch.Text) * 9) / 23)
                lKtn.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 12) / 36)
                bd = CInt((CInt(ch.Text) * 12) / 23)
                lBD1.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 6) / 36)
                bd = CInt((CInt(ch.Text) * 9) / 23)
                lTLT.Text = lb & "' x " & bd & "'"
            End If
            If imz = 17 Then
                Dim lb, bd As Integer
                ' This share is exactly half the width, so odd widths hit the halfway tie. Width
                ' 25 gives 12.5, shown as 12', while width 27 gives 13.5, shown as 14'.
                lb = CInt((CInt(cw.Text) * 11) / 22)
                bd = CInt((CInt(ch.Text) * 8) / 36)
                lKtn.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 8) / 22)
                bd = CInt((CInt(ch.Text) * 4) / 36)
                lTLT.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 9) / 22)
                bd = CInt((CInt(ch.Text) * 14) / 36)
                lding.Text = lb & "' x " & bd & "'"
                ' lBD1 uses the same 11/22 half-width as lKtn, so it hits the same halfway tie on
                ' odd widths.
                lb = CInt((CInt(cw.Text) * 11) / 22)
                bd = CInt((CInt(ch.Text) * 10) / 36)
                lBD1.Text = lb & "' x " & bd & "'"
                lb = CInt((CInt(cw.Text) * 6) / 22)
                bd = CInt((CInt(ch.Text) * 7) / 36)
                lEnt.Text = lb & "' x " & bd & "'"
                ' Width 22 gives 14, and width 30 gives 19.09, shown as 19'. Depth 36 gives 11 for
                ' this label.
                lb = CInt((CInt(cw.Text) * 14) / 22)
                bd = CInt((CInt(ch.Text) * 11) / 36)
                lLvng.Text = lb & "' x " & bd & "'"


            End If

            ' Name and address are copied from the labels on MDIParent2 when this runs. Later
            ' edits there appear only after the method runs again.
            lName.Text = "Name : " & MDIParent2.lCN.Text
            ' Each header line is rebuilt on every call, so a changed name or address on
            ' MDIParent2 replaces the old text here.
            LAdd.Text = "Address : " & MDIParent2.lCA.Text
            ' The plot size echoes the raw text of cw and ch, not the converted numbers. An entry
            ' like "30.6" shows as typed here, even though the room sizes were computed from 31.
            Label3.Text = "Plot Size = " & cw.Text & "' x " & ch.Text & "'  (Approx.)"
            ' Reached only when every conversion in the chosen branch succeeded. An exception
            ' jumps straight to the Catch, so the print, preview, picture and group controls keep
            ' their previous visibility.
            btnPrnt.Visible = True
            ' Nothing in this method sets these controls back to hidden. Once a call has
            ' succeeded, they stay visible even after later failed calls.
            btnPPrvw.Visible = True
            PictureBox2.Visible = True

            ' Both group boxes and PictureBox3 are shown only after the header labels are written,
            ' so they never appear with header text left over from an earlier call.
            GroupBox1.Visible = True
            GroupBox2.Visible = True
            PictureBox3.Visible = True
        Catch ex As Exception
            ' Every conversion failure ends here, and the user sees only the exception message. In
            ' each room, both conversions happen before its label is assigned, and cw and ch are
            ' the same in every room. So a bad cw or ch fails on the first room of the branch,
            ' before any label is written. The header labels are also left unchanged.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
