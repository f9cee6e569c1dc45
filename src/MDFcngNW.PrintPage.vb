' Prints one page that overlays the text of the form's label controls at fixed positions chosen by
' the value of lblLoc. Each recognised lblLoc value first calls lyout with the same event
' arguments, then draws its own set of labels at hard-coded X and Y positions. All text uses one
' font family and a base height held in locals, with a few strings drawn 2 units smaller. Any
' exception raised while drawing is caught and its message shown in a message box instead of being
' passed to the printing framework.
Imports System.Drawing.Printing
Partial Public Class MDFcngNW
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Raised by PrintDocument1 for each page it prints. HasMorePages is never set here, so it
    ''' keeps its default of False and the print job ends after this single page. Every branch reads
    ''' the current Text of label controls, so whatever the form shows when printing starts is what
    ''' goes on paper.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Try
            ' Base text height used by every DrawString below. With GraphicsUnit.World it is
            ' measured in the same units as the drawing coordinates, not in points, so it scales
            ' with any page unit or transform on e.Graphics.
            Dim lblheight As Single = 12.1
            ' One family name shared by all fonts below. If it is not installed, the Font
            ' constructor may substitute a default family rather than fail, which can change text
            ' widths and make strings at nearby positions overlap.
            Dim lblFont As String = "Microsoft Sans Serif"
            ' The value 2000 only runs lyout and draws no label text, so the page carries whatever
            ' lyout itself puts on it.
            If lblLoc = 2000 Then lyout(e)
            ' The branches use separate If blocks, not ElseIf, so each condition is tested in
            ' turn. A value with no branch (for example 10 or 12) skips lyout entirely and prints
            ' an empty page. Inside each branch, lyout runs before the labels are drawn. Anything
            ' lyout draws is therefore beneath the label text, and any change it makes to
            ' e.Graphics applies to every coordinate that follows.
            If lblLoc = 1 Then
                lyout(e)
                ' The X and Y arguments set the top-left corner of the string's layout box, not
                ' its baseline. Moving a label means editing both numbers here, and each branch
                ' keeps its own copy of the coordinates.
                e.Graphics.DrawString(lRdng.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 280)
                e.Graphics.DrawString(lKtn.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 289)
                e.Graphics.DrawString(lBD1.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 571)
                e.Graphics.DrawString(lTLT.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 766)
            End If
            ' Several label controls appear in more than one layout at different positions. For
            ' example, lKtn is at (523, 289) in layout 1 and at (262, 310) here, so changing one
            ' branch never moves text in another.
            If lblLoc = 2 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 310)
                e.Graphics.DrawString(lStr.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 298)
                e.Graphics.DrawString(lBD1.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 535)
                e.Graphics.DrawString(lTLT.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 739)
            End If
            ' This layout adds lBD2 to the labels used in layout 1 and reorders them. Drawing
            ' order only matters where two strings overlap, because the later one is painted over
            ' the earlier.
            If lblLoc = 3 Then
                lyout(e)
                e.Graphics.DrawString(lBD1.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 292)
                e.Graphics.DrawString(lKtn.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 253)
                e.Graphics.DrawString(lRdng.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 469)
                e.Graphics.DrawString(lBD2.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 487, 595)
                e.Graphics.DrawString(lTLT.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 787)
            End If
            ' Eight labels are drawn here. lStr at Y 820 is drawn before lBD3 at Y 775, so the
            ' statements are not sorted by page position. Nothing depends on their order unless
            ' two boxes overlap.
            If lblLoc = 4 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 352, 253)
                ' The text is drawn without a width limit or wrapping. A long value from the label
                ' simply extends right from X 514 and can run past the printable margin.
                e.Graphics.DrawString(lBD1.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 262)
                e.Graphics.DrawString(lRdng.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 460)
                e.Graphics.DrawString(lBD2.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 445)
                e.Graphics.DrawString(lPryr.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 532)
                e.Graphics.DrawString(lTLT.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 544, 643)
                e.Graphics.DrawString(lStr.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 409, 820)
                e.Graphics.DrawString(lBD3.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 775)
            End If
            ' This layout uses eleven labels, including ltlt2 and lBd4, which none of the layouts
            ' above print. Labels that a layout does not draw have no effect on the page, whatever
            ' their Text holds.
            If lblLoc = 5 Then
                lyout(e)
                e.Graphics.DrawString(lRdng.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 265)
                e.Graphics.DrawString(lKtn.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 391, 265)
                e.Graphics.DrawString(lBD1.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 253)
                e.Graphics.DrawString(lPryr.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 361)
                e.Graphics.DrawString(lTLT.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 364)
                e.Graphics.DrawString(lBD2.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 460)
                e.Graphics.DrawString(lBD3.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 586)
                e.Graphics.DrawString(lDrng.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 715)
                e.Graphics.DrawString(lStr.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 715)
                e.Graphics.DrawString(ltlt2.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 724)
                e.Graphics.DrawString(lBd4.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 811)
            End If
            ' Layouts 6 and 7 print the same fourteen labels with slightly shifted coordinates.
            ' lGst is at (253, 244) in both, while lKtn moves from Y 235 here to Y 244 in layout
            ' 7, so keep the two branches in step when editing either.
            If lblLoc = 6 Then
                lyout(e)
                e.Graphics.DrawString(lGst.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 244)
                e.Graphics.DrawString(lKtn.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 235)
                e.Graphics.DrawString(lBD1.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 238)
                e.Graphics.DrawString(lPryr.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 424)
                e.Graphics.DrawString(lBD2.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 391)
                e.Graphics.DrawString(lRdng.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 523)
                e.Graphics.DrawString(lDrsng.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 424, 505)
                e.Graphics.DrawString(lTLT.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 559, 490)
                e.Graphics.DrawString(lBD3.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 595)
                e.Graphics.DrawString(lStr.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 553, 712)
                e.Graphics.DrawString(lBd4.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 832)
                e.Graphics.DrawString(lDrsng2.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 775)
                e.Graphics.DrawString(ltlt2.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 397, 847)
                e.Graphics.DrawString(ltlt3.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 562, 793)
            End If
            ' This branch differs from layout 6 mainly in small coordinate offsets and in lDrsng2
            ' being drawn smaller at the end.
            If lblLoc = 7 Then
                lyout(e)
                e.Graphics.DrawString(lGst.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 244)
                e.Graphics.DrawString(lKtn.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 391, 244)
                e.Graphics.DrawString(lBD1.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 244)
                e.Graphics.DrawString(lPryr.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 229, 424)
                e.Graphics.DrawString(lBD2.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 391)
                e.Graphics.DrawString(lRdng.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 229, 523)
                e.Graphics.DrawString(lDrsng.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 423, 505)
                e.Graphics.DrawString(lTLT.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 562, 496)
                e.Graphics.DrawString(lBD3.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 598)
                e.Graphics.DrawString(lStr.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 694)
                e.Graphics.DrawString(ltlt2.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 334, 820)
                e.Graphics.DrawString(lBd4.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 436, 829)
                e.Graphics.DrawString(ltlt3.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 559, 784)
                ' lblheight - 2 gives 12.1 - 2 = 10.1 units, so this one string is drawn smaller
                ' than the rest of this layout. A new Font object is built for every string, so
                ' the size can vary per call.
                e.Graphics.DrawString(lDrsng2.Text, New Font(lblFont, lblheight - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 568, 838)
            End If
            ' Layouts 8, 9, 11 and 13 to 17 draw labels such as lLvng, lOTS, lEnt, lding, lFmly
            ' and lLBY, which layouts 1 to 7 do not use.
            If lblLoc = 8 Then
                lyout(e)
                e.Graphics.DrawString(lLvng.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 325)
                e.Graphics.DrawString(lOTS.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 580, 289)
                e.Graphics.DrawString(lEnt.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 211, 505)
                e.Graphics.DrawString(lding.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 325, 562)
                e.Graphics.DrawString(lKtn.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 562, 523)
                e.Graphics.DrawString(lTLT.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 352, 805)
                e.Graphics.DrawString(lBD1.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 751)
            End If
            ' Nine labels are drawn. ltlt2 is included here but lBD2 is not, so each layout prints
            ' only the controls it names.
            If lblLoc = 9 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 184, 352)
                e.Graphics.DrawString(lTLT.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 289, 316)
                e.Graphics.DrawString(lBD1.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 370)
                e.Graphics.DrawString(ltlt2.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 490)
                e.Graphics.DrawString(lding.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 535)
                e.Graphics.DrawString(lDrng.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 199, 613)
                e.Graphics.DrawString(lLBY.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 370, 670)
                e.Graphics.DrawString(lEnt.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 325, 760)
                e.Graphics.DrawString(lFmly.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 721)
            End If
            ' This is the only branch that prints l1. lStOut is used only here and in layout 15.
            If lblLoc = 11 Then
                lyout(e)
                e.Graphics.DrawString(lPryr.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 253)
                e.Graphics.DrawString(l1.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 343, 253)
                e.Graphics.DrawString(lDrng.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 319)
                e.Graphics.DrawString(lEnt.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 238, 337)
                e.Graphics.DrawString(lLBY.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 334, 364)

                ' The blank line only separates two groups of statements. Drawing continues with
                ' the same font settings and no change to the graphics state.
                e.Graphics.DrawString(lOTS.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 496)
                e.Graphics.DrawString(lding.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 370, 571)
                e.Graphics.DrawString(lTLT.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 211, 643)
                e.Graphics.DrawString(lKtn.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 562, 613)
                e.Graphics.DrawString(lBD1.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 229, 775)
                e.Graphics.DrawString(ltlt2.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 766)
                e.Graphics.DrawString(lStOut.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 802)
            End If
            ' This layout draws seven strings. Only lPryr uses the reduced 10.1 height.
            If lblLoc = 13 Then
                lyout(e)
                e.Graphics.DrawString(lOTS.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 253)
                e.Graphics.DrawString(lLvng.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 280)
                e.Graphics.DrawString(lKtn.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 397)
                e.Graphics.DrawString(lTLT.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 415)
                ' With the smaller height, the text box at (190, 625) is about 2 units shorter
                ' than its neighbours. Its top edge stays at the given Y because the position
                ' marks the top-left corner.
                e.Graphics.DrawString(lPryr.Text, New Font(lblFont, lblheight - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 190, 625)
                e.Graphics.DrawString(ltlt2.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 571, 589)
                e.Graphics.DrawString(lBD1.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 769)
            End If
            ' Nine labels are drawn. lTLT is drawn at the reduced height, while the same control
            ' is full size in every other layout.
            If lblLoc = 14 Then
                lyout(e)
                e.Graphics.DrawString(lLvng.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 400, 307)
                e.Graphics.DrawString(lEnt.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 490)
                e.Graphics.DrawString(lKtn.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 589, 523)
                e.Graphics.DrawString(lFmly.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 595)
                e.Graphics.DrawString(lOTS.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 580, 670)
                ' The reduced 10.1 height applies only to this call. The next DrawString builds a
                ' fresh full-size font from lblheight, which is unchanged.
                e.Graphics.DrawString(lTLT.Text, New Font(lblFont, lblheight - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 199, 685)
                e.Graphics.DrawString(lBD1.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 793)
                e.Graphics.DrawString(ltlt2.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 460, 814)
                e.Graphics.DrawString(lBD2.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 568, 784)
            End If
            ' Twelve labels are drawn here, the most besides layouts 6 and 7. Two of them, lOTS
            ' and ltlt2, use the reduced height.
            If lblLoc = 15 Then
                lyout(e)
                e.Graphics.DrawString(lLvng.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 280)
                e.Graphics.DrawString(lKtn.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 424, 280)
                e.Graphics.DrawString(lBD1.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 559, 265)
                e.Graphics.DrawString(lTLT.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 580, 361)
                e.Graphics.DrawString(lding.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 451, 424)
                e.Graphics.DrawString(lStOut.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 490)

                ' lOTS starts at X 595 in the smaller size. This is near the right side of the
                ' layout, where the smaller font leaves more room before the text reaches the page
                ' edge.
                e.Graphics.DrawString(lOTS.Text, New Font(lblFont, lblheight - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 595, 478)
                e.Graphics.DrawString(lEnt.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 190, 793)
                e.Graphics.DrawString(lGst.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 562, 730)
                e.Graphics.DrawString(lDrsng.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 838)
                ' ltlt2 is drawn at X 604, the largest X used in this method, again at the reduced
                ' 10.1 height.
                e.Graphics.DrawString(ltlt2.Text, New Font(lblFont, lblheight - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 604, 832)
            End If
            ' The shortest layout after layout 1 draws five labels. lEnt is drawn before lLvng
            ' even though lLvng sits higher on the page.
            If lblLoc = 16 Then
                lyout(e)
                e.Graphics.DrawString(lEnt.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 370)
                e.Graphics.DrawString(lLvng.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 373, 310)
                e.Graphics.DrawString(lKtn.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 481, 613)
                e.Graphics.DrawString(lBD1.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 760)
                e.Graphics.DrawString(lTLT.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 802)
            End If
            ' The last handled layout draws six labels. Any lblLoc above 17 finds no matching
            ' branch, so nothing is printed.
            If lblLoc = 17 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 280)
                e.Graphics.DrawString(lTLT.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 406)
                e.Graphics.DrawString(lding.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 289, 523)
                e.Graphics.DrawString(lBD1.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 568)
                e.Graphics.DrawString(lEnt.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 274, 760)
                e.Graphics.DrawString(lLvng.Text, New Font(lblFont, lblheight, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 463, 769)
            End If
        Catch exp As Exception
            ' Only the exception message is shown. The print job is not cancelled, so the page is
            ' still emitted with whatever was drawn before the failure. Because the handler
            ' returns normally, PrintDocument1 treats the page as complete.
            MsgBox(exp.Message)
        End Try
    End Sub
End Class
