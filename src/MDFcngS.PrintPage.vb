' Draws one printed page for PrintDocument1, laying label texts from this form onto one of
' eighteen fixed page templates. The value lblLoc picks the template. Each template is its own If
' block that first calls lyout with the same PrintPageEventArgs, then draws the current Text of
' chosen labels with e.Graphics.DrawString at hard-coded coordinates. The value 2000 runs only
' lyout. The labels are read when the print job raises PrintPage, so their Text must already hold
' the wanted values by then. Font face and size are set once at the top and shared by every block,
' but each block keeps its own coordinates.
Partial Public Class MDFcngS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints the page for the selected template: lblLoc picks the block, and each block places
    ''' label texts at fixed page coordinates. HasMorePages is never set, so it stays False and the
    ''' document ends after this one page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The Try covers every template. An exception stops drawing partway, but whatever was
        ' already drawn stays on the page, and the handler still returns normally, so a partial
        ' page is printed.
        Try
            ' With GraphicsUnit.World the font size is in the same units as the x/y coordinates.
            ' Any page scaling therefore scales text and positions together, so the 12.1 size and
            ' the coordinates must be tuned as a pair.
            Dim tempFontSize As Single = 12.1
            ' Every Font built in this method uses this face and the shared size, so editing
            ' either variable here restyles all eighteen templates at once. Only three draws
            ' depart from the size, each by subtracting 2: lPryr in template 5 and lStr in
            ' templates 8 and 9.
            Dim tempFontface As String = "Microsoft Sans Serif"
            ' Value 2000 calls only lyout and writes no labels. Values outside 1–18 and 2000 match
            ' no block, so this method draws nothing for them.
            If lblLoc = 2000 Then
                ' lyout gets the same PrintPageEventArgs, so it draws on the same Graphics as the
                ' DrawString calls. Any page unit or transform it leaves set on that Graphics also
                ' applies to every label drawn after it in the matching block.
                lyout(e)
            End If
            ' The blocks are separate If statements, not an ElseIf chain, so every comparison is
            ' evaluated on each page and each one reads lblLoc again at that point. Template 1
            ' draws eight labels.
            If lblLoc = 1 Then
                ' lyout runs before the labels in every block. Later drawing paints over earlier
                ' drawing, so this order keeps the label text on top of whatever lyout draws.
                lyout(e)
                ' Each point is the upper-left corner of the text, so longer label text grows to
                ' the right and downward from it. Empty label text leaves that spot blank.
                ' Brushes.Black is a shared stock brush and must not be disposed.
                e.Graphics.DrawString(lTLT.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 193, 271)
                ' ltlt2 sits one row below lTLT: 298 − 271 = 27 units down and 244 − 193 = 51 to
                ' the right.
                e.Graphics.DrawString(ltlt2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 298)
                ' lBD1 keeps the same 27-unit step (271, 298, 325), so the first three labels form
                ' a staircase. Moving one y value without the others breaks that even spacing.
                e.Graphics.DrawString(lBD1.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 361, 325)


                ' ltlt3 breaks the step at 368 − 325 = 43 units below lBD1. It is drawn only in
                ' templates 1, 13, 15 and 16.
                e.Graphics.DrawString(ltlt3.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 229, 368)


                e.Graphics.DrawString(lBD2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 535, 391)
                ' lLBY is drawn in six templates: 1, 3, 4, 10, 11 and 15.
                e.Graphics.DrawString(lLBY.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 355, 544)


                ' lDrng at y 733 lies 12 units below lKtn at 721, so the two read as one row on
                ' the page even though lKtn is drawn last.
                e.Graphics.DrawString(lDrng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 289, 733)


                e.Graphics.DrawString(lKtn.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 553, 721)
            End If
            ' Every template repeats its own coordinates for the same labels. Moving a label in
            ' one template never moves it in another.
            If lblLoc = 2 Then
                ' Template 2 draws five labels. lBD1, lTLT, lStr and lDrng all use x 289, forming
                ' one left-aligned column at y 334, 508, 604 and 733.
                lyout(e)
                e.Graphics.DrawString(lBD1.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 289, 334)
                e.Graphics.DrawString(lTLT.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 289, 508)
                e.Graphics.DrawString(lStr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 289, 604)


                ' Same position as lDrng in template 1 (289, 733), but the two are separate
                ' literals.
                e.Graphics.DrawString(lDrng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 289, 733)
                ' lKtn shares lDrng's y exactly, 481 − 289 = 192 units to its right, so lDrng text
                ' wider than that runs into lKtn.
                e.Graphics.DrawString(lKtn.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 481, 733)
            End If
            ' Draw order in this block does not follow page order. lStr at y 334 is drawn after
            ' lBD1 at y 361 yet lands 27 units above it, because only the coordinates decide
            ' placement.
            If lblLoc = 3 Then
                lyout(e)
                e.Graphics.DrawString(lBD1.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 361)
                e.Graphics.DrawString(lStr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 415, 334)
                e.Graphics.DrawString(lPryr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 391, 400)


                ' lBD2, lKtn and lBD3 share x 517 at y 433, 571 and 721, making a right-hand
                ' column. Moving one without the others breaks the alignment.
                e.Graphics.DrawString(lBD2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 517, 433)


                e.Graphics.DrawString(lLBY.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 298, 514)
                e.Graphics.DrawString(lKtn.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 517, 571)


                ' lTLT sits lower here, at y 652, than in any other template, between lKtn (571)
                ' and lBD3 (721).
                e.Graphics.DrawString(lTLT.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 652)
                e.Graphics.DrawString(lBD3.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 517, 721)


                e.Graphics.DrawString(lDrng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 811)
            End If
            If lblLoc = 4 Then
                ' Template 4 prints both lDrng and lding, at different positions. Keep them
                ' distinct when editing.
                lyout(e)
                e.Graphics.DrawString(lDrng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 310, 415)
                e.Graphics.DrawString(lding.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 481, 382)
                e.Graphics.DrawString(lKtn.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 487, 496)
                ' lStr (271, 550) and lLBY (370, 550) share one row 99 units apart. lStr text
                ' wider than 99 units runs into lLBY.
                e.Graphics.DrawString(lStr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 550)
                e.Graphics.DrawString(lLBY.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 370, 550)
                e.Graphics.DrawString(lTLT.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 268, 595)
                e.Graphics.DrawString(lBD1.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 292, 730)
                ' lDrsng is placed 12 units below and 177 units right of lBD1 (292, 730). It is
                ' also drawn in templates 12, 13 and 16.
                e.Graphics.DrawString(lDrsng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 469, 742)


            End If
            ' Template 5 draws nine labels. lStr at y 343 is drawn after lBD1 but sits 39 units
            ' above it.
            If lblLoc = 5 Then
                lyout(e)
                e.Graphics.DrawString(lBD1.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 352, 382)
                e.Graphics.DrawString(lStr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 454, 343)
                ' This label uses 12.1 - 2 = 10.1 units, the only reduced size in this template.
                ' The rest stay at 12.1.
                e.Graphics.DrawString(lPryr.Text, New Font(tempFontface, tempFontSize - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 463, 409)


                ' lBD2 and lBD3 share x 319, at y 496 and 802.
                e.Graphics.DrawString(lBD2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 319, 496)
                ' lTLT (289, 625), ltlt2 (343, 604) and lLvng (463, 598) form a stepped band
                ' between y 598 and 625. ltlt2 is 21 units above lTLT and 54 to its right, so lTLT
                ' text passes beneath it after 54 units.
                e.Graphics.DrawString(lTLT.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 289, 625)
                e.Graphics.DrawString(ltlt2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 343, 604)
                e.Graphics.DrawString(lLvng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 463, 598)
                e.Graphics.DrawString(lBD3.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 319, 802)
                ' lKtn is the lowest label of template 5, at y 832.
                e.Graphics.DrawString(lKtn.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 424, 832)


            End If
            ' lBD1 (301, 301) and lBD2 (514, 301) share one row, 213 units apart.
            If lblLoc = 6 Then
                lyout(e)
                e.Graphics.DrawString(lBD1.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 301)
                e.Graphics.DrawString(lBD2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 301)
                e.Graphics.DrawString(lTLT.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 238, 472)
                e.Graphics.DrawString(lStr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 247, 553)


                ' lRdng (553, 562) is 9 units lower than lStr (247, 553), in the same band. lRdng
                ' is drawn in templates 6, 8, 12, 13 and 16.
                e.Graphics.DrawString(lRdng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 553, 562)


                e.Graphics.DrawString(lKtn.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 526, 751)
                e.Graphics.DrawString(lDrng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 298, 796)
            End If
            ' lPryr (415, 292) lands 24 units above lBD1 (316) although it is drawn after it.
            If lblLoc = 7 Then
                lyout(e)
                e.Graphics.DrawString(lBD1.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 292, 316)
                e.Graphics.DrawString(lPryr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 415, 292)
                e.Graphics.DrawString(lTLT.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 526, 343)
                ' lStr (247, 406) and ltlt2 (301, 418) start 54 units apart with only 12 units
                ' between their tops, about one 12.1-unit line. lStr text wider than 54 units
                ' overlaps ltlt2.
                e.Graphics.DrawString(lStr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 247, 406)
                e.Graphics.DrawString(ltlt2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 418)


                e.Graphics.DrawString(lBD2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 265, 523)
                e.Graphics.DrawString(lLvng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 465, 505)


                ' lKtn (499, 721) is drawn after lDrng but sits 54 units above it (775 − 721).
                e.Graphics.DrawString(lDrng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 283, 775)
                e.Graphics.DrawString(lKtn.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 499, 721)
            End If
            ' The top row climbs to the right: lBD1 at y 265, lRdng at 253 and lPryr at 244,
            ' rising 12 and then 9 units.
            If lblLoc = 8 Then
                lyout(e)
                e.Graphics.DrawString(lBD1.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 265)
                e.Graphics.DrawString(lRdng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 433, 253)
                e.Graphics.DrawString(lPryr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 553, 244)


                ' Reduced size again: 10.1 units for lStr in this template only.
                e.Graphics.DrawString(lStr.Text, New Font(tempFontface, tempFontSize - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 325)


                ' lBD2, lTLT and lBD3 nearly align at x 274, 280 and 280. The 6-unit offset of
                ' lBD2 comes only from the literal.
                e.Graphics.DrawString(lBD2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 274, 508)
                e.Graphics.DrawString(lTLT.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 616)
                e.Graphics.DrawString(lBD3.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 784)

                ' lKtn at (442, 823) is the lowest label of template 8, 39 units below lBD3.
                e.Graphics.DrawString(lKtn.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 823)
            End If
            ' Template 9 draws nine labels. lBD2 at y 310 lies 36 units below lBD1 at 274 and 261
            ' units to its right.
            If lblLoc = 9 Then
                lyout(e)
                e.Graphics.DrawString(lBD1.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 274)
                e.Graphics.DrawString(lBD2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 310)


                e.Graphics.DrawString(lLvng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 343, 481)
                ' lStr is drawn at 10.1 units here while its neighbours stay at 12.1.
                e.Graphics.DrawString(lStr.Text, New Font(tempFontface, tempFontSize - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 556, 424)
                e.Graphics.DrawString(lTLT.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 211, 589)
                ' lTLT (211, 589) and ltlt2 (262, 589) share a baseline 51 units apart.
                ' Lengthening the lTLT text can make it run into ltlt2.
                e.Graphics.DrawString(ltlt2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 589)
                ' lding at (553, 571) is 18 units above the lTLT/ltlt2 row at y 589. lding is
                ' drawn in templates 4, 9, 10 and 18.
                e.Graphics.DrawString(lding.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 553, 571)
                e.Graphics.DrawString(lKtn.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 688)
                e.Graphics.DrawString(lDrng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 739)
            End If
            ' Template 10 opens with a row of three near y 283: lBD1 at 283, lStr at 280 and lBD2
            ' at 289, with x values 253, 382 and 505.
            If lblLoc = 10 Then
                lyout(e)
                e.Graphics.DrawString(lBD1.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 283)
                e.Graphics.DrawString(lStr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 280)
                e.Graphics.DrawString(lBD2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 289)


                ' lPryr at (400, 352) shares x 400 with lLBY at (400, 475), 123 units below.
                e.Graphics.DrawString(lPryr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 400, 352)


                ' lStr2 appears only in this template.
                e.Graphics.DrawString(lStr2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 496)
                e.Graphics.DrawString(lLBY.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 400, 475)
                ' lding (550, 451), lLBY (400, 475) and lStr2 (235, 496) form a band from y 451 to
                ' 496. lStr2 is lowest even though it is drawn first.
                e.Graphics.DrawString(lding.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 451)


                e.Graphics.DrawString(lTLT.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 208, 607)
                e.Graphics.DrawString(lKtn.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 553, 643)
                ' lDrng at x 253 lines up with lBD1 at the top of this template.
                e.Graphics.DrawString(lDrng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 760)
            End If
            ' Template 11 draws six labels, all between x 343 and 418 and in rising y order, so
            ' here draw order and page order match.
            If lblLoc = 11 Then
                lyout(e)
                e.Graphics.DrawString(lTLT.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 343, 262)
                e.Graphics.DrawString(ltlt2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 370, 319)
                e.Graphics.DrawString(lBD1.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 352, 400)


                e.Graphics.DrawString(lLBY.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 541)
                e.Graphics.DrawString(lKtn.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 418, 697)
                ' lDrng at y 829 is 132 units below lKtn.
                e.Graphics.DrawString(lDrng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 370, 829)
            End If
            ' Template 12 draws eleven labels. The left ones lie between x 202 and 238. lPryr,
            ' lRdng and lDrng sit between 532 and 577, and the lower right-hand lDrsng and lKtn
            ' move in to 424 and 379.
            If lblLoc = 12 Then
                lyout(e)
                ' lGst is first used in this template. It appears again in templates 13 and 16.
                e.Graphics.DrawString(lGst.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 211, 235)
                ' lPryr at y 230 is 5 units above lGst at 235, making it the highest text in this
                ' template.
                e.Graphics.DrawString(lPryr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 577, 230)
                e.Graphics.DrawString(lTLT.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 202, 343)
                e.Graphics.DrawString(lRdng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 568, 316)
                e.Graphics.DrawString(lBD1.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 238, 478)
                ' lDrng is in the right column here at x 532, unlike templates 1 and 2, where it
                ' sits at x 289.
                e.Graphics.DrawString(lDrng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 460)
                e.Graphics.DrawString(lBD2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 238, 586)
                ' ltlt2 (229, 688) and lDrsng (424, 703) share a band 15 units apart in y.
                e.Graphics.DrawString(ltlt2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 229, 688)
                e.Graphics.DrawString(lDrsng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 424, 703)

                e.Graphics.DrawString(lBD3.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 788)
                e.Graphics.DrawString(lKtn.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 379, 823)
            End If
            ' Templates 13 and 16 are near copies. From lDrsng downward their coordinates are
            ' identical, for example lKtn at (541, 811) in both. An edit to one block does not
            ' carry over to the other.
            If lblLoc = 13 Then
                ' Template 13 draws thirteen labels, including lGst2, which only templates 13 and
                ' 16 use.
                lyout(e)
                e.Graphics.DrawString(lBD1.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 247)
                e.Graphics.DrawString(lRdng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 391, 242)
                e.Graphics.DrawString(lPryr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 568, 238)


                e.Graphics.DrawString(lStr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 337)
                e.Graphics.DrawString(lTLT.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 238, 427)
                e.Graphics.DrawString(lDrsng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 391, 442)


                ' lGst at (541, 409) sits 33 units above lDrsng (442) although it is drawn after
                ' it. It also shares x 541 with lKtn at the bottom.
                e.Graphics.DrawString(lGst.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 409)


                e.Graphics.DrawString(lBD2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 526)
                ' ltlt2 (532, 478) and lGst2 (535, 544) are stacked 66 units apart in the same
                ' column.
                e.Graphics.DrawString(ltlt2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 478)
                e.Graphics.DrawString(lGst2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 535, 544)
                ' ltlt3 at (229, 640) is the only label between y 544 and 811 in this template.
                e.Graphics.DrawString(ltlt3.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 229, 640)
                e.Graphics.DrawString(lBD3.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 811)
                ' lBD3 and lKtn share y 811, 541 − 271 = 270 units apart.
                e.Graphics.DrawString(lKtn.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 811)


            End If
            ' Template 14 draws eight labels. lBD1 and lBD2 share x 328, at y 271 and 517.
            If lblLoc = 14 Then
                lyout(e)
                e.Graphics.DrawString(lBD1.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 328, 271)
                ' lStr (468, 256) is 15 units above lBD1, and lPryr (496, 316) is 45 units below
                ' it, so the right side holds two rows beside lBD1's one.
                e.Graphics.DrawString(lStr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 468, 256)
                e.Graphics.DrawString(lPryr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 496, 316)


                e.Graphics.DrawString(lTLT.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 292, 391)
                e.Graphics.DrawString(lBD2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 328, 517)
                e.Graphics.DrawString(lLvng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 460, 487)
                e.Graphics.DrawString(lDrng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 325, 649)


                ' lKtn at (469, 688) is 39 units below lDrng (649) and 144 units to its right.
                e.Graphics.DrawString(lKtn.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 469, 688)
            End If
            ' Template 15 draws eight labels. lTLT and ltlt2 share x 289, 49 units apart at y 285
            ' and 334.
            If lblLoc = 15 Then
                lyout(e)
                e.Graphics.DrawString(lTLT.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 289, 285)
                e.Graphics.DrawString(ltlt2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 289, 334)
                ' lBD1 at (406, 325) is 9 units above ltlt2 and 117 to its right, so ltlt2 text
                ' wider than 117 units runs into it.
                e.Graphics.DrawString(lBD1.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 406, 325)


                e.Graphics.DrawString(ltlt3.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 352, 460)
                e.Graphics.DrawString(lLBY.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 469, 496)


                e.Graphics.DrawString(lBD2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 316, 568)
                ' lStOut is drawn only in this template.
                e.Graphics.DrawString(lStOut.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 694)
                ' lStOut and lKtn share y 694, 490 − 301 = 189 units apart.
                e.Graphics.DrawString(lKtn.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 694)
            End If
            ' Matches template 13 except for small shifts at the top: lBD1 is at (256, 253) here
            ' against (262, 247), and lStr is at (235, 339) against (235, 337). ltlt2 and lBD2 are
            ' drawn in the opposite order to template 13. That changes nothing unless their text
            ' overlaps.
            If lblLoc = 16 Then
                lyout(e)
                e.Graphics.DrawString(lBD1.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 256, 253)
                ' lRdng is 2 units lower than in template 13, at y 244 against 242.
                e.Graphics.DrawString(lRdng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 391, 244)


                ' lPryr moves 6 left and 6 down from template 13, to (562, 244) against (568,
                ' 238), and now shares lRdng's row at y 244.
                e.Graphics.DrawString(lPryr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 562, 244)


                e.Graphics.DrawString(lStr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 339)
                ' lTLT is 2 units further right than in template 13, at x 240 against 238.
                e.Graphics.DrawString(lTLT.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 240, 427)
                e.Graphics.DrawString(lDrsng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 391, 442)


                e.Graphics.DrawString(lGst.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 409)


                e.Graphics.DrawString(ltlt2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 478)
                e.Graphics.DrawString(lBD2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 526)
                e.Graphics.DrawString(lGst2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 535, 544)
                e.Graphics.DrawString(ltlt3.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 229, 640)
                e.Graphics.DrawString(lBD3.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 811)
                e.Graphics.DrawString(lKtn.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 811)
            End If
            ' This template puts lKtn at the top of the page and adds lFmly and lEnt, which no
            ' other template uses.
            If lblLoc = 17 Then
                ' lKtn (298, 253) and lBD1 (490, 265) open the page, 12 units apart in y. Template
                ' 17 draws six labels.
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 298, 253)
                e.Graphics.DrawString(lBD1.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 265)
                e.Graphics.DrawString(lTLT.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 550)
                ' lFmly (499, 526) is 24 units above lTLT (262, 550) in the middle row.
                e.Graphics.DrawString(lFmly.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 499, 526)

                e.Graphics.DrawString(lLvng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 753)
                ' lEnt at y 794 is the lowest label of this template, 41 units below lLvng.
                e.Graphics.DrawString(lEnt.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 433, 794)
            End If
            ' Template 18 draws eleven labels. Like template 17 it starts with lKtn at x 298, here
            ' at y 244, 9 units higher than in template 17.
            If lblLoc = 18 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 298, 244)
                ' lStr (442, 226) and lPryr (550, 220) continue the top row upward, 18 and 24
                ' units above lKtn.
                e.Graphics.DrawString(lStr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 226)
                e.Graphics.DrawString(lPryr.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 220)

                e.Graphics.DrawString(lBD1.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 310, 373)
                ' lding (510, 361) is 12 units above lBD1 (310, 373), on roughly the same row.
                e.Graphics.DrawString(lding.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 510, 361)
                e.Graphics.DrawString(lTLT.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 496)
                e.Graphics.DrawString(lBD2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 292, 613)
                ' lLvng (499, 586) is 27 units above lBD2 (292, 613) and 207 units to its right.
                e.Graphics.DrawString(lLvng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 499, 586)
                ' ltlt2 (253, 780) sits lower than lBD3 and lDrng (y = 748) in this template, so
                ' their vertical order differs from the other templates.
                e.Graphics.DrawString(ltlt2.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 780)
                e.Graphics.DrawString(lBD3.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 379, 748)
                ' lBD3 and lDrng share y 748, 545 − 379 = 166 units apart.
                e.Graphics.DrawString(lDrng.Text, New Font(tempFontface, tempFontSize, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 545, 748)
            End If
        Catch ex As Exception
            ' Shows the message to the user and swallows the exception, so the print job continues
            ' with whatever the page already holds.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
