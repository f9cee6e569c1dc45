' Prints one sheet for the form. The PrintPage handler reads lblLoc to pick one of 29 numbered
' layouts, calls lyout(e) to paint that sheet's base content, then writes the current Text of a
' set of form labels at fixed x and y points. A lblLoc of 2000 runs lyout(e) and draws no labels.
' lblLoc and every label's Text are read at the moment the page is drawn, so they must hold the
' wanted values before the print job reaches this handler. All text is black, uses one font
' family, and takes its size from FtSiz.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Partial Public Class MDFcngN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This handler never sets e.HasMorePages, which stays False, so every print job ends after
    ''' this one page. At most one layout block draws, because lblLoc can match only one of the
    ''' values tested. For any value other than 2000 or 1 to 29, nothing is drawn and a blank page
    ''' is still printed.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' An exception from lyout or from any DrawString call stops the drawing at that point. The
        ' catch shows the message and returns normally, so the page still prints with whatever was
        ' drawn before the failure.
        Try
            ' The size is given in GraphicsUnit.World, so it is measured in the same units as the
            ' x and y points passed to DrawString. Any page unit or transform that e.Graphics has
            ' when the text is drawn scales the glyphs and the positions together. The reduced
            ' sizes used below are 12.1 - 1 = 11.1 and 12.1 - 2 = 10.1.
            Dim FtSiz As Single = 12.1
            ' Every label in every layout uses this one family. Changing it changes text widths
            ' everywhere, and some labels on the same line start as little as 39 units apart, so
            ' wider glyphs can make neighbours run together.
            Dim FonTyp As String = "Microsoft Sans Serif"
            ' Value 2000 calls lyout(e) but prints none of the room labels. The sheet carries only
            ' what lyout itself puts on the page.
            If lblLoc = 2000 Then
                ' The tests that follow check only 1 through 29, so none of them can also match
                ' 2000, and lyout runs once for this value.
                lyout(e)
            End If

            ' Layout 1 prints four labels: lKtn, lBD1, lTLT and lDrng. lBD1 and lTLT share x 474
            ' and sit 205 units apart down the page (336 to 541).
            If lblLoc = 1 Then

                ' In every numbered block lyout(e) runs before the labels, so anything it paints
                ' lies under the text. Moving it after the labels would let it cover them. Each
                ' DrawString point is the upper-left corner of the text, so a label grows right
                ' and down from its point. Across all layouts, x runs from 163 to 616 and y from
                ' 220 to 856.
                lyout(e)
                ' lKtn, lTLT and lBD1 are the only labels that every layout from 1 to 29 prints. A
                ' change to their Text therefore shows on every numbered sheet, each time at that
                ' layout's own point.
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 274, 316)
                ' Each call builds its own Font from FonTyp and FtSiz, so resizing one label means
                ' editing only that call. lBD1 starts 200 units right of lKtn (274 to 474) and 20
                ' units lower (316 to 336).
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 474, 336)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 474, 541)
                ' lDrng starts 20 units left of the lTLT column (454 and 474) and 162 units below
                ' lTLT (541 to 703).
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 454, 703)

            End If

            ' Layout 2 adds lLBY, lBD2 and ltlt2 to the labels of layout 1. Here lBD1 at y 253
            ' sits 9 units above lKtn at y 262, so the two texts lie on almost the same band, with
            ' 207 units between their starts (271 to 478).
            If lblLoc = 2 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 262)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 478, 253)
                ' lLBY and lDrng start within 6 units of each other across (454 and 460) and 285
                ' units apart down the page (427 to 712).
                e.Graphics.DrawString(lLBY.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 454, 427)
                ' lBD2 at x 265 is the leftmost start in this layout, 6 units left of lKtn.
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 265, 604)
                ' lTLT starts at x 451 and ltlt2 at x 514, only 9 units lower. That leaves 63
                ' units for the lTLT text before it reaches ltlt2.
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 451, 571)
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 580)
                ' lDrng is the lowest label in this layout, 132 units below ltlt2 (580 to 712).
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 460, 712)

            End If

            ' Layout 3 prints five labels. Unlike layouts 1 and 2, it moves lDrng to the lower
            ' left (262, 802), in line with lKtn, which also starts at x 262.
            If lblLoc = 3 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 280)
                ' lBD1 starts 210 units right of lKtn (262 to 472) and 40 units lower (280 to
                ' 320).
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 472, 320)
                ' lStr starts 9 units left of lTLT (505 and 514) and sits 99 units above it (499
                ' to 598).
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 499)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 598)
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 802)
            End If

            ' Layout 4 prints eight labels. It is the first layout to include lRdng and lPryr.
            If lblLoc = 4 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 238, 262)
                ' lKtn at x 238 and lStr at x 370 sit at nearly the same height (262 and 247),
                ' leaving 132 units for the lKtn text.
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 370, 247)
                ' lBD1, lTLT and lBD2 all start between x 517 and 544 and run down the right side
                ' from y 280 to 562.
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 280)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 544, 460)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 517, 562)
                ' lRdng and lPryr share x 226 and sit 90 units apart down the page (595 and 685).
                e.Graphics.DrawString(lRdng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 226, 595)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 226, 685)
                ' lDrng at y 805 sits 120 units below lPryr (685) and starts 75 units further
                ' right (226 to 301).
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 805)

            End If

            ' Layout 5 prints seven labels and no lDrng. Its lowest label is ltlt2 at y 850, which
            ' is lower than any point in any other layout except lGst2's 856 in layout 16.
            If lblLoc = 5 Then
                lyout(e)
                ' lStr at x 301 and lKtn at x 406 are only 6 units apart in height (238 and 244),
                ' so the lStr text has 105 units before it reaches lKtn.
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 238)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 406, 244)
                ' Only this layout uses 11.1 instead of 12.1. lTLT sits 42 units below lStr (238
                ' to 280) and starts 15 units right of it.
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz - 1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 316, 280)
                ' From lBD1 downward, each label starts further right and lower than the one
                ' before it: lBD1 (337, 388), lLBY (343, 550), lBD2 (424, 715) and ltlt2 (472,
                ' 850).
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 337, 388)
                e.Graphics.DrawString(lLBY.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 343, 550)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 424, 715)
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 472, 850)

            End If

            ' Layout 6 prints twelve labels. lKtn, lTLT and lBD1 form a top row within 18 units of
            ' height (244 to 262), starting at x 271, 373 and 490.
            If lblLoc = 6 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 262)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 373, 244)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 253)
                ' lDrsng at x 361 and ltlt2 at x 508 share y 370.
                e.Graphics.DrawString(lDrsng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 361, 370)
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 508, 370)
                e.Graphics.DrawString(lRdng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 247, 505)
                ' lBD2 (y 460) is drawn after lRdng (y 505) but sits higher on the page. Draw
                ' order matters only where texts overlap, since later text paints over earlier
                ' text.
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 496, 460)
                ' lGst is printed only by layouts 6, 12 and 16. Here it starts 90 units left of
                ' ltlt3 (451 to 541), 9 units lower.
                e.Graphics.DrawString(lGst.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 451, 589)
                e.Graphics.DrawString(ltlt3.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 580)
                ' lPryr shares x 247 with lRdng and sits 147 units below it (505 to 652).
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 247, 652)
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 370, 820)
                ' lStr at (523, 838) sits 18 units below lDrng (820) and starts 153 units right of
                ' it (370 to 523).
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 838)

            End If

            ' Layout 7 prints six labels and no lDrng. ltlt2 at y 694 is its lowest text.
            If lblLoc = 7 Then
                lyout(e)
                ' lKtn starts 120 units left of lStr (361 and 481) and 27 units lower (244 to
                ' 271).
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 361, 271)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 481, 244)
                ' lTLT starts 9 units left of lStr (472 and 481) and 57 units below it (244 to
                ' 301). lKtn's y of 271 falls between those two heights.
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 472, 301)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 424)
                ' lBD1, lBD2 and ltlt2 step left as they go down the page: x 442, 433 and 409 at y
                ' 424, 595 and 694.
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 433, 595)
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 409, 694)
            End If

            ' Layout 8 prints nine labels and is the first layout to use lding. Its lStr at y 220
            ' ties with lTLT in layout 16 as the highest point used by any layout.
            If lblLoc = 8 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 226, 274)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 397, 220)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 544, 280)
                ' lding and lKtn share x 226 and sit 153 units apart down the page (274 to 427).
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 226, 427)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 548, 487)
                ' lStr2 at x 193 and lPryr at x 247 share y 517, leaving 54 units for the lStr2
                ' text. lStr2 is printed by this layout only.
                e.Graphics.DrawString(lStr2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 193, 517)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 247, 517)
                ' lDrng starts 12 units left of lPryr (235 and 247) and 144 units below it (517 to
                ' 661).
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 661)
                ' lTLT at x 607 is 9 units short of the rightmost point any layout uses (616). It
                ' is drawn last, yet it sits above lDrng (616 against 661).
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 607, 616)

            End If

            ' Layout 9 prints ten labels. It is one of three layouts, with 12 and 16, that print
            ' lBD3.
            If lblLoc = 9 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 262)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 379, 226)
                ' lTLT and lStr share x 379 and sit 72 units apart (226 to 298). lKtn at y 262
                ' lies between them in height, on the left.
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 379, 298)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 496, 316)
                e.Graphics.DrawString(lLBY.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 289, 463)
                ' lLBY and lBD2 are 42 units apart in height (463 and 505), and lBD2 starts 201
                ' units further right (289 to 490).
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 505)
                ' lBD3 at x 262 and lDrng at x 406 share y 676, leaving 144 units for the lBD3
                ' text.
                e.Graphics.DrawString(lBD3.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 676)
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 406, 676)
                ' ltlt2 and ltlt3 start 9 units apart across (541 and 550) and 69 units apart down
                ' the page (652 to 721). Both sit to the right of lDrng.
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 652)
                e.Graphics.DrawString(ltlt3.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 721)
            End If

            ' Layout 10 prints seven labels. lKtn, lBD1 and lBD2 line up within 6 units of each
            ' other (x 274 to 280) down the left side, at y 244, 361 and 490.
            If lblLoc = 10 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 244)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 235)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 274, 361)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 490)
                ' lLBY is drawn after lBD2 but sits 48 units higher (442 against 490) and starts
                ' 171 units right of it (280 to 451).
                e.Graphics.DrawString(lLBY.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 451, 442)
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 379, 703)
                ' lTLT starts 129 units right of lDrng (379 to 508) and 12 units lower (703 to
                ' 715), which is close to one em at the 12.1 size.
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 508, 715)

            End If

            ' Layout 11 prints ten labels. lKtn, lding and lBD1 form its top row within 3 units of
            ' height (271 to 274), starting at x 211, 361 and 532. That leaves 150 and 171 units
            ' between the starts.
            If lblLoc = 11 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 211, 274)
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 361, 271)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 271)
                ' lStr at x 208 is drawn 33 units below lTLT (373 to 406) and starts 63 units left
                ' of it (271).
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 208, 406)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 373)
                ' ltlt2 and ltlt3 move down and right together, from (523, 388) to (595, 424): 72
                ' units across and 36 units down.
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 388)
                e.Graphics.DrawString(ltlt3.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 595, 424)
                ' lDrng at x 211 and lLvng at x 400 share y 559, and lBD2 starts at x 553 only 9
                ' units lower. Long texts in either of the first two run toward the next one.
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 211, 559)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 400, 559)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 553, 568)

            End If

            ' Layout 12 prints eleven labels. lKtn and lTLT share y 235, with 117 units between
            ' their starts (253 to 370).
            If lblLoc = 12 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 235)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 370, 235)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 274)
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 481, 406)
                ' At 10.1 instead of 12.1, lDrsng starts 72 units right of ltlt2 (481 to 553) on
                ' the same y of 406.
                e.Graphics.DrawString(lDrsng.Text, New System.Drawing.Font(FonTyp, FtSiz - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 553, 406)
                ' lDrng and lBD2 form a row only 6 units apart in height (490 and 496). lBD2
                ' starts 246 units to the right (262 to 508).
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 490)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 508, 496)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 230, 694)
                ' lPryr (230, 694) and lBD3 (508, 676) form the next row, 18 units apart in
                ' height. lBD3 shares x 508 with lBD2 above it.
                e.Graphics.DrawString(lBD3.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 508, 676)
                e.Graphics.DrawString(lGst.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 460, 838)
                ' lGst at x 460 and lStr at x 541 sit at nearly the same height (838 and 835),
                ' leaving 81 units for the lGst text.
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 835)

            End If

            ' Layout 13 prints eight labels, and two of them, ltlt2 and ltlt3, use the 10.1 size.
            If lblLoc = 13 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 238)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 424, 256)
                e.Graphics.DrawString(lLBY.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 292, 445)
                ' lBD2 is drawn after lLBY but sits 54 units higher (391 against 445) and starts
                ' 162 units further right (292 to 454).
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 454, 391)
                ' lTLT at (442, 550) starts 63 units left of ltlt3 (505) and sits 9 units below it
                ' (541). A lTLT text wider than 63 units reaches ltlt3 on an overlapping band.
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 550)
                ' ltlt2 and ltlt3 are both drawn at 10.1. Their starting points are only 7 units
                ' apart across (512 and 505) and 36 units apart down (505 to 541).
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(FonTyp, FtSiz - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 512, 505)
                e.Graphics.DrawString(ltlt3.Text, New System.Drawing.Font(FonTyp, FtSiz - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 541)
                ' lDrng at (409, 658) is the lowest label in this layout, 108 units below lTLT.
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 409, 658)
            End If

            ' Layout 14 prints six labels in three rows: lKtn and lBD1 between y 253 and 274,
            ' lLvng and lBD2 at y 451, and lDrng and lTLT at y 694 and 751.
            If lblLoc = 14 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 307, 253)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 469, 274)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 292, 451)
                ' lLvng and lBD2 share y 451, leaving 186 units for the lLvng text (292 to 478).
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 478, 451)
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 310, 694)
                ' lTLT sits 57 units below lDrng (694 to 751) and starts 225 units right of it
                ' (310 to 535).
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 535, 751)

            End If

            ' Layout 15 prints seven labels and keeps a column at x 316. lKtn, lding, lBD2 and
            ' lDrng all start there, at y 271, 406, 505 and 661.
            If lblLoc = 15 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 316, 271)
                ' lBD1 starts 147 units right of lKtn (316 to 463) and only 9 units lower (271 to
                ' 280), so the two texts share almost the same band.
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 463, 280)
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 316, 406)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 316, 505)
                ' lLvng at (472, 523) sits 18 units below lBD2 and starts 156 units right of it.
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 472, 523)
                ' lDrng at x 316 and lTLT at x 490 share y 661.
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 316, 661)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 661)
            End If

            ' Layout 16 prints twelve labels. Its top five labels are lKtn, lTLT, lBD1, ltlt2 and
            ' lDrsng, drawn in the same order as in layout 12.
            If lblLoc = 16 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 235)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 373, 220)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 247)
                ' ltlt2 shares x 490 with lBD1 and sits 159 units below it (247 to 406).
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 406)
                ' As in layout 12, lDrsng is drawn at 10.1. It starts 73 units right of ltlt2 (490
                ' to 563) on the same y of 406.
                e.Graphics.DrawString(lDrsng.Text, New System.Drawing.Font(FonTyp, FtSiz - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 563, 406)
                ' lGst here is at (271, 481) on the left, while layout 12 places it near the
                ' bottom at (460, 838).
                e.Graphics.DrawString(lGst.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 481)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 496)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 238, 703)
                ' lBD3 at (505, 676) shares x 505 with lBD2 and sits 180 units below it (496 to
                ' 676).
                e.Graphics.DrawString(lBD3.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 676)
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 814)
                ' lStr at (550, 769) sits 87 units above lGst2 (856) and starts 3 units left of it
                ' (553).
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 769)
                ' lGst2 is printed by this layout only. Its y of 856 is the lowest point any
                ' layout uses, so the page must reach at least that far for it to appear.
                e.Graphics.DrawString(lGst2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 553, 856)
            End If

            ' Layout 17 prints seven labels. lPryr sits at the top left (190, 274), and lKtn, lTLT
            ' and lBD1 sit at the bottom between y 739 and 805.
            If lblLoc = 17 Then
                lyout(e)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 190, 274)
                ' lEnt is printed only by layouts 17 to 24, so edits to its Text affect those
                ' sheets alone.
                e.Graphics.DrawString(lEnt.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 226, 337)
                ' lLvng is drawn after lEnt but sits 45 units higher (292 against 337) and starts
                ' 264 units to the right (226 to 490).
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 292)
                ' lding at (244, 544) sits 207 units below lEnt, and no other label of this layout
                ' falls between those two heights.
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 544)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 760)
                ' lTLT at y 805 is the lowest label in this layout, 45 units below lKtn (760).
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 370, 805)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 739)
            End If

            ' Layout 18 prints six labels. lLvng (310, 334) and lKtn (553, 343) form its top row,
            ' 9 units apart in height.
            If lblLoc = 18 Then
                lyout(e)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 310, 334)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 553, 343)
                ' lEnt at x 190 is this layout's leftmost label. lding starts 162 units right of
                ' it (352) and 27 units lower (514 to 541).
                e.Graphics.DrawString(lEnt.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 190, 514)
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 352, 541)
                ' lTLT at x 586 is the rightmost start in this layout, 36 units below lding.
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 586, 577)
                ' lBD1 at (505, 757) is the lowest label in this layout, 180 units below lTLT.
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 757)

            End If

            ' Layout 19 prints eight labels. lKtn (193, 379) and lBD1 (541, 373) form a row 6
            ' units apart in height, with 348 units between their starts.
            If lblLoc = 19 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 193, 379)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 373)
                ' lTLT at x 616 is the rightmost point any layout uses. ltlt2 starts 8 units left
                ' of it and 63 units lower (496 to 559).
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 616, 496)
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 608, 559)
                ' lFmly is printed only by layouts 19, 20, 22, 23 and 24.
                e.Graphics.DrawString(lFmly.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 163, 604)
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 685)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 238, 733)
                ' lPryr (238, 733) and lEnt (325, 742) are 9 units apart in height, leaving 87
                ' units for the lPryr text before lEnt starts.
                e.Graphics.DrawString(lEnt.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 325, 742)

            End If

            ' Layout 20 prints eleven labels. Its top row holds lKtn, lTLT and lBD1, all between y
            ' 364 and 385.
            If lblLoc = 20 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 202, 370)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 445, 385)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 559, 364)
                e.Graphics.DrawString(lFmly.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 211, 544)
                ' lding is drawn after lFmly but sits 36 units higher (508 against 544). ltlt2 at
                ' y 532 lies between the two in height, on the right.
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 364, 508)
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 562, 532)
                ' lStOut is printed only by layouts 20 to 23.
                e.Graphics.DrawString(lStOut.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 181, 721)
                ' lPryr starts 63 units right of lStOut (181 to 244) and 30 units lower (721 to
                ' 751).
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 751)
                e.Graphics.DrawString(lLBY.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 688)
                ' lLBY at y 688 and lLvng at y 676 are 12 units apart in height, and lLvng starts
                ' 153 units further right (382 to 535).
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 535, 676)
                ' lEnt at (370, 757) is the lowest label in this layout, 6 units below lPryr and
                ' starting 126 units right of it.
                e.Graphics.DrawString(lEnt.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 370, 757)
            End If

            ' Layout 21 prints ten labels and puts lStOut at the top (247, 244). Layouts 20 and 22
            ' draw lStOut lower down, near the left margin.
            If lblLoc = 21 Then
                lyout(e)
                e.Graphics.DrawString(lStOut.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 247, 244)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 472, 301)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 208, 325)
                ' lPryr and lEnt both start near the left (x 208 and 217) and sit 84 units apart
                ' down the page (325 to 409).
                e.Graphics.DrawString(lEnt.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 217, 409)
                ' lOTS is printed only by layouts 21 and 23.
                e.Graphics.DrawString(lOTS.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 499)
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 370, 586)
                ' lding at (370, 586) and lTLT at (580, 595) are 9 units apart in height, leaving
                ' 210 units for the lding text.
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 580, 595)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 766)
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 379, 820)
                ' lBD1 at (505, 775) is drawn last but sits 45 units above ltlt2 (820).
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 775)
            End If

            ' Layout 22 draws sixteen labels, more than any other layout, and it is the only
            ' layout that prints l1 and l2.
            If lblLoc = 22 Then
                lyout(e)
                ' lKtn at (181, 244) sits 3 units above the lStr and lTLT row at y 247, so all
                ' three texts share one band across the top.
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 181, 244)
                ' At 10.1 instead of 12.1, lStr starts only 39 units left of lTLT (334 to 373) on
                ' the same y of 247. A longer lStr text runs into lTLT.
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(FonTyp, FtSiz - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 334, 247)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 373, 247)
                ' ltlt2 at (436, 235) starts 63 units right of lTLT and sits 12 units higher.
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 436, 235)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 280)
                ' lbrk is printed by this layout only. Its x of 163 is the leftmost point used,
                ' shared with lStOut and lFmly nearby in this layout.
                e.Graphics.DrawString(lbrk.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 163, 409)
                ' lBD2 at (562, 451) is on the right side, 171 units below lBD1 (280).
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 562, 451)
                e.Graphics.DrawString(lStOut.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 163, 519)
                ' lStOut and lFmly both start near the left margin (163 and 172) and sit 85 units
                ' apart down the page (519 to 604).
                e.Graphics.DrawString(lFmly.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 172, 604)
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 361, 667)
                ' ltlt3 is drawn after lding but sits 77 units higher (590 against 667) and starts
                ' 183 units to the right (361 to 544).
                e.Graphics.DrawString(ltlt3.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 544, 590)
                ' l1 at (202, 685) is drawn left of lDrng (550, 730) and 45 units above it.
                e.Graphics.DrawString(l1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 202, 685)
                ' lDrng at (550, 730) sits 72 units above the lEnt and lPryr row at y 802.
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 730)
                ' lEnt at x 181 and lPryr at x 280 share y 802, so the lEnt text has 99 units
                ' before it meets lPryr.
                e.Graphics.DrawString(lEnt.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 181, 802)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 802)
                ' l2 at (406, 793) sits 9 units above the lEnt and lPryr row at y 802 and starts
                ' 126 units right of lPryr (280).
                e.Graphics.DrawString(l2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 406, 793)

            End If

            ' Layout 23 prints fifteen labels, the second most after layout 22. It ends with one
            ' row of three labels at y 787.
            If lblLoc = 23 Then
                lyout(e)
                e.Graphics.DrawString(lStOut.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 163, 244)
                ' At 10.1 instead of 12.1, lRdng starts 108 units right of lStOut (163 to 271) at
                ' nearly the same height (244 and 247).
                e.Graphics.DrawString(lRdng.Text, New System.Drawing.Font(FonTyp, FtSiz - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 247)
                ' lTLT at (400, 301) sits 54 units below lRdng and starts 129 units right of it.
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 400, 301)
                ' lDrng at (536, 271) is drawn after lTLT but sits 30 units higher (271 against
                ' 301).
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 536, 271)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 163, 334)
                ' lPryr at (163, 334) shares the leftmost x with lStOut. lEnt at x 190 sits 126
                ' units lower (334 to 460).
                e.Graphics.DrawString(lEnt.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 190, 460)
                e.Graphics.DrawString(lOTS.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 490)
                ' lOTS and lding share y 490 and start 180 units apart (382 to 562).
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 562, 490)
                ' lFmly at (190, 580) shares x 190 with lEnt above it and with lKtn on the bottom
                ' row.
                e.Graphics.DrawString(lFmly.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 190, 580)
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 604, 604)
                e.Graphics.DrawString(ltlt3.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 166, 676)
                ' ltlt2 (604, 604) and lDrsng (604, 670) share x 604 and sit 66 units apart. ltlt3
                ' at (166, 676) lies across the page from lDrsng, 6 units lower.
                e.Graphics.DrawString(lDrsng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 604, 670)
                ' lKtn, lBD1 and lBD2 share y 787 at x 190, 442 and 580. A long lBD1 text has 138
                ' units before it reaches lBD2.
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 190, 787)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 787)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 580, 787)

            End If

            ' Layout 24 prints seven labels and is the last layout to use lEnt and lFmly.
            If lblLoc = 24 Then
                lyout(e)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 244)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 472, 280)
                ' lPryr (244, 244) sits 36 units above lLvng (472, 280), and lEnt at (235, 334)
                ' sits 90 units below lPryr.
                e.Graphics.DrawString(lEnt.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 334)
                e.Graphics.DrawString(lFmly.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 550)
                ' lTLT at (235, 670) shares x 235 with lEnt and sits 336 units below it.
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 670)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 802)
                ' lBD1 at (487, 733) is drawn after lKtn but sits 69 units above it (802).
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 487, 733)
            End If

            ' Layout 25 prints eleven labels. lStr, lDrsng and lPryr share y 256 at x 244, 442 and
            ' 532, leaving 198 and 90 units between their starts.
            If lblLoc = 25 Then
                lyout(e)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 256)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 343, 310)
                e.Graphics.DrawString(lDrsng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 256)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 256)
                ' lTLT at (244, 334) shares x 244 with lStr and sits 24 units below lKtn's y of
                ' 310.
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 334)
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 496, 394)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 292, 481)
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 307, 595)
                ' ltlt2 (307, 595) and lLvng (499, 589) form a row 6 units apart in height, with
                ' 192 units between their starts.
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 499, 589)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 739)
                ' lDrng at (505, 751) sits 12 units below lBD2 (739) and starts 204 units right of
                ' it.
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 751)
            End If

            ' Layout 26 prints nine labels. lStr (436, 283) and lTLT (526, 280) form a row 3 units
            ' apart in height, leaving 90 units for the lStr text.
            If lblLoc = 26 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 262)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 436, 283)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 526, 280)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 424)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 550)
                ' lLvng at (271, 550) and ltlt2 at (541, 589) are 39 units apart in height, on
                ' opposite sides of the page.
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 589)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 751)
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 320, 766)
                ' lBD2 at (472, 721) is drawn last in the bottom group but sits highest in it: 30
                ' units above lPryr (751) and 45 units above lDrng (766).
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 472, 721)

            End If

            ' Layout 27 prints eleven labels. In its top group, lDrsng at (397, 229) sits above
            ' both lKtn (289, 271) and lTLT (505, 244).
            If lblLoc = 27 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 289, 271)
                e.Graphics.DrawString(lDrsng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 397, 229)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 244)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 397)
                ' lding at (469, 352) is drawn after lStr yet sits 45 units higher (352 against
                ' 397).
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 469, 352)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 499)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 640)
                ' lLvng at (301, 640) and ltlt2 at (496, 631) are 9 units apart in height, leaving
                ' 195 units for the lLvng text.
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 496, 631)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 265, 757)
                ' lPryr and lDrng share y 757, leaving 108 units for the lPryr text (265 to 373).
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 373, 757)
                ' lBD2 at (490, 730) starts 9 units left of lBD1 (499) and sits 231 units below
                ' it.
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 730)
            End If

            ' Layout 28 prints seven labels and no lDrng. lStr (229, 253) and lTLT (337, 244) form
            ' its top row, 108 units apart across.
            If lblLoc = 28 Then
                lyout(e)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 229, 253)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 337, 244)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 307)
                ' lKtn at (292, 352) is drawn fourth and sits 45 units below lBD1 (307).
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 292, 352)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 256, 559)
                ' lding at (523, 553) and lPryr at (256, 559) are 6 units apart in height and 267
                ' units apart across.
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 553)
                ' lLvng at (505, 703) is the lowest label in this layout, 150 units below lding.
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 703)
            End If

            ' Layout 29, the highest numbered layout, prints seven labels and no lDrng. lKtn and
            ' lding share y 280, leaving 138 units for the lKtn text (253 to 391).
            If lblLoc = 29 Then
                lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 280)
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 391, 280)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 346)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 472)
                ' lLvng at (442, 451) is drawn after lStr but sits 21 units higher (451 against
                ' 472).
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 451)
                ' lTLT at (235, 559) starts 9 units left of lStr (244) and sits 87 units below it.
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 559)
                ' lBD1 at (262, 694) is the last label drawn on any numbered sheet and the lowest
                ' on this one, 135 units below lTLT (559).
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(FonTyp, FtSiz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 694)

            End If

        Catch ex As Exception
            ' MsgBox is modal, so the print run waits inside this handler until the user closes
            ' the message.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
