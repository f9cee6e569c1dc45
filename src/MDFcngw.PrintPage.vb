' Prints the text of the form's labels onto a page in one of eighteen fixed arrangements, picked
' by the value of lblLoc, from the PrintPage event of PrintDocument1. For each arrangement the
' handler first passes the event arguments to lyout, then writes the current Text of a set of
' labels at hard-coded page coordinates. The printed page therefore shows whatever those labels
' hold at the moment the page is rendered. lblLoc must hold the wanted value before printing
' reaches this handler. The value 2000 prints only what lyout produces, and any value outside 1 to
' 18 and 2000 gets nothing drawn by this code. All text shares one font family and size, and any
' exception is shown in a message box instead of being thrown.
Partial Public Class MDFcngw
    Inherits System.Windows.Forms.Form
#Region "Layout"
    ''' <summary>
    ''' Runs for each page PrintDocument1 prints; this method itself never sets e.HasMorePages. Each
    ''' label is placed by the top-left origin of its text. Across all branches those origins range
    ''' from x 211 to 571 and from y 217 to 865. A point is passed instead of a layout rectangle, so
    ''' the text is neither wrapped nor clipped here: longer label text runs further to the right of
    ''' its origin, and only line breaks inside the text start a new line.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Everything, including the call to lyout, sits inside this Try. A failure in any branch
        ' stops the remaining drawing for that page, but the exception never reaches the printing
        ' code that raised the event.
        Try
            ' The size is later given with GraphicsUnit.World, so 12.1 is measured in the same
            ' units as the x and y coordinates. Text and positions therefore scale together under
            ' whatever page unit or transform the Graphics has. Branches 13 and 14 use ftsz - 1,
            ' which is 11.1, for one label.
            Dim ftsz As Single = 12.1
            ' Every string in this handler uses this family with FontStyle.Regular and the black
            ' system brush, so changing the font here changes all eighteen arrangements at once.
            Dim nme As String = "Microsoft Sans Serif"
            ' For 2000 only lyout draws; no label text is added. The arrangements below are
            ' separate If blocks rather than ElseIf, so every test is evaluated in turn; a single
            ' value of lblLoc matches at most one of them.
            If lblLoc = 2000 Then
                Call lyout(e)
            End If
            ' Arrangement 1 draws nine labels. lKtn, lBD1 and lTLT are drawn in every one of the
            ' eighteen arrangements, each time at a different spot, so a change to those labels
            ' affects all layouts.
            If lblLoc = 1 Then

                ' lyout is called before any label text in each branch. GDI+ paints later drawing
                ' over earlier drawing, so the label text lands on top of anything lyout puts on
                ' the page.
                Call lyout(e)
                'LHS
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 226, 262)
                ' lBD1 and lKtn share y 292 and start 156 units apart (334 and 490). lBD1 text
                ' wider than that at this font would run into lKtn.
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 334, 292)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 292)
                ' lPryr sits at x 220, left of the lStr line above it at x 226, and 24 units lower
                ' than the lBD1/lKtn row.
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 316)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 256, 505)
                'RHS
                e.Graphics.DrawString(lStr2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 442)
                ' lBD2 here is 162 units below lStr2 (442 to 604) and 42 units further left, so
                ' these two right-hand entries are not in one column.
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 481, 604)
                'SHABDA 2
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 238, 721)
                ' ltlt2 is drawn 12 units lower and 96 units right of lTLT (238,721 to 334,733),
                ' so the two values read as one staggered pair.
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 334, 733)
            End If
            ' Arrangement 2 draws ten labels and is the first to place lLBY, lDrng and lStOut. Its
            ' lStr appears at x 442, far right of its position in arrangement 1.
            If lblLoc = 2 Then
                Call lyout(e)
                'LHS
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 370)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 463, 355)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 526, 379)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 400)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 247, 496)
                ' lLBY sits 9 units below lBD2 (496 to 505) and 159 units to its right, forming
                ' one visual row.
                e.Graphics.DrawString(lLBY.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 406, 505)
                'RHS
                e.Graphics.DrawString(lStr2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 478)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 559, 546)
                'SHABDA 2
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 640)
                e.Graphics.DrawString(lStOut.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 643)
            End If
            ' Arrangement 3 draws eight labels and does not use lPryr or lStr2. Its right-hand
            ' group holds only lBD2.
            If lblLoc = 3 Then
                Call lyout(e)
                'LHS
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 247, 271)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 262)
                e.Graphics.DrawString(lLBY.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 247, 460)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 379)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 433)
                ' ltlt2 starts at x 553, 48 units right of lTLT at x 505 and 27 units lower,
                ' keeping the pair on neighbouring lines.
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 553, 460)
                'rHS
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 613)
                'SH2
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 247, 706)
            End If
            ' Arrangement 4 draws nine labels and groups them under left, right and a final pair
            ' at the bottom.
            If lblLoc = 4 Then
                Call lyout(e)
                'LHS
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 247, 289)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 343, 316)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 469, 316)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 346)
                'RHS
                e.Graphics.DrawString(lStr2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 451)
                e.Graphics.DrawString(lLBY.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 289, 532)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 472, 586)
                'TLT
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 265, 724)
                ' lTLT and ltlt2 share y 724 and start only 60 units apart (265 and 325), so lTLT
                ' text wider than 60 units would print over ltlt2.
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 325, 724)
            End If
            ' Arrangement 5 draws seven labels and has no lStr, lStr2 or lPryr entry.
            If lblLoc = 5 Then
                Call lyout(e)
                'LHs
                e.Graphics.DrawString(lLBY.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 289, 280)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 487, 262)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 487)
                'RHS
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 471, 550)
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 562)
                ' lBD2 and lDrng share y 694, 216 units apart (274 and 490), forming the lowest
                ' row of this arrangement.
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 274, 694)
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 694)
            End If
            ' Arrangement 6 draws ten labels and is the only one that prints lOTS.
            If lblLoc = 6 Then
                Call lyout(e)
                'LHS 
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 316, 253)
                ' lKtn at y 229 is the highest entry here, 24 units above lBD1. lOTS follows 18
                ' units lower at x 505.
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 229)
                e.Graphics.DrawString(lOTS.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 247)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 343)
                e.Graphics.DrawString(lLBY.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 310, 418)
                'RHS 
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 292, 559)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 472, 550)
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 283, 613)
                ' lStOut and lDrng sit 6 units apart vertically (694 and 688), so they print side
                ' by side with lDrng at x 469.
                e.Graphics.DrawString(lStOut.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 289, 694)
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 469, 688)
            End If
            ' Arrangement 7 draws ten labels and is the only one that prints lStr3.
            If lblLoc = 7 Then
                Call lyout(e)
                'LHS
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 310)
                ' lStr at (480,292) is 18 units above lBD1 at (280,310), so the later-drawn value
                ' sits higher on the page.
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 480, 292)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 238, 407)
                e.Graphics.DrawString(lStr2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 289, 442)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 482)
                e.Graphics.DrawString(lLBY.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 550)
                'RHS
                e.Graphics.DrawString(lStr3.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 589)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 676)
                'SH2
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 739)
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 478, 739)
            End If
            ' Arrangement 8 draws six labels, the fewest of any arrangement along with 9, and has
            ' no lStr.
            If lblLoc = 8 Then
                Call lyout(e)
                'lHS 
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 316, 361)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 508, 361)
                'RHS 
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 481)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 472, 523)
                ' lDrng at y 715 and lTLT at y 757 are the two lowest entries, placed 42 units
                ' apart and offset left by 90 units.
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 310, 715)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 757)
            End If
            ' Arrangement 9 draws six labels and is the first to place lRdng. Its lTLT at y 814
            ' sits far below every other entry in this branch.
            If lblLoc = 9 Then
                Call lyout(e)
                'LHS
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 238, 301)
                ' lRdng is placed between lBD1 and lKtn on the same band: x 238, 361 and 505 at y
                ' 301, 289 and 274.
                e.Graphics.DrawString(lRdng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 361, 289)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 274)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 460, 451)
                'RHS
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 595)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 814)
            End If
            ' Arrangement 10 draws nine labels. Eight appear before the one subheading comment, so
            ' the left-hand group here holds most of the page.
            If lblLoc = 10 Then
                Call lyout(e)
                'LHS
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 247, 307)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 451, 253)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 437, 292)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 262)
                e.Graphics.DrawString(lLBY.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 442)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 568)
                ' lTLT and lDrng are 6 units apart vertically (676 and 670), so they form one row
                ' with lDrng at x 514.
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 211, 676)
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 670)
                'Shabda2
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 751)
            End If
            ' Arrangement 11 draws seven labels. Its lPryr at y 217 is the highest text origin in
            ' the whole handler.
            If lblLoc = 11 Then
                Call lyout(e)
                'LHS
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 307, 217)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 400, 253)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 388, 406)
                'RHS
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 307, 553)
                ' ltlt2 shares x 307 with lTLT and sits 56 units below it. lLvng at (407,595)
                ' falls between them vertically.
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 307, 609)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 407, 595)
                'SH2 
                e.Graphics.DrawString(lStOut.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 325, 757)
            End If
            ' Arrangement 12 draws eight labels and is the first to place lBD3.
            If lblLoc = 12 Then
                Call lyout(e)
                'LHS
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 226, 220)
                e.Graphics.DrawString(lRdng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 346, 240)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 244)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 424)
                'RHS
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 406)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 640)
                ' lTLT at y 829 is drawn after lBD3's position at y 769 is passed over in code
                ' order but lies 60 units below it, so drawing order here does not follow page
                ' order.
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 829)
                'center
                e.Graphics.DrawString(lBD3.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 769)
            End If
            ' Arrangement 13 draws fourteen labels, tied with arrangement 14 as the largest. It is
            ' one of only two that place lBd4, ltlt3, lDrsng and lDrsng2.
            If lblLoc = 13 Then
                Call lyout(e)
                'LHS
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 220)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 253)
                e.Graphics.DrawString(lRdng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 301)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 406)
                'RHS
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 391)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 503)
                e.Graphics.DrawString(lDrsng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 397, 478)
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 487)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 571)
                e.Graphics.DrawString(lBD3.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 496, 580)
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 672)
                e.Graphics.DrawString(lBd4.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 703)
                e.Graphics.DrawString(ltlt3.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 472, 832)
                ' lDrsng2 uses ftsz - 1, which is 12.1 - 1 = 11.1 units. It starts 69 units right
                ' of ltlt3 and 9 units lower (472,832 to 541,841).
                e.Graphics.DrawString(lDrsng2.Text, New System.Drawing.Font(nme, ftsz - 1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 841)
            End If
            ' Arrangement 14 draws fourteen labels and is the only one that prints lGst, placed on
            ' the same y 230 as lPryr.
            If lblLoc = 14 Then
                Call lyout(e)
                'lHS
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 230)
                e.Graphics.DrawString(lGst.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 391, 230)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 235)
                e.Graphics.DrawString(lRdng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 454)
                ' lBD1 at x 544 is placed far right, while lRdng at (244,454) sits 27 units above
                ' it on the left.
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 544, 481)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 571)
                e.Graphics.DrawString(lDrsng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 415, 589)
                'RHs
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 559, 577)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 211, 643)
                e.Graphics.DrawString(lBD3.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 685)
                'SH2
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 328, 838)
                e.Graphics.DrawString(lBd4.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 841)
                e.Graphics.DrawString(ltlt3.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 553, 796)
                ' lDrsng2 again uses the 11.1 size. Its origin at (571,865) is the lowest and
                ' furthest-right text origin in the handler.
                e.Graphics.DrawString(lDrsng2.Text, New System.Drawing.Font(nme, ftsz - 1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 571, 865)
            End If
            ' Arrangement 15 draws seven labels and is the only one that prints lEnt. It is also
            ' the first to place lding, which arrangements 16 to 18 reuse.
            If lblLoc = 15 Then
                Call lyout(e)
                'Lhs
                e.Graphics.DrawString(lStOut.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 244)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 433, 274)
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 283, 406)
                'RHs
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 508, 454)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 622)
                ' lEnt at y 787 and lBD1 at y 769 form the bottom pair, with lBD1 drawn last at x
                ' 472.
                e.Graphics.DrawString(lEnt.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 325, 787)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 472, 769)
            End If
            ' Arrangement 16 draws ten labels. lPryr and lStr share y 235, starting 108 units
            ' apart.
            If lblLoc = 16 Then
                Call lyout(e)
                'LHS
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 235)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 343, 235)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 271)
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 361)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 433)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 580)
                'rhs
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 559)
                ' lDrng at (226,721) and ltlt2 at (334,751) are staggered 30 units vertically.
                ' lBD2 on the right sits above both at y 697.
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 226, 721)
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 334, 751)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 496, 697)
            End If
            ' Arrangement 17 draws eleven labels and places lding at (280,361), the same origin
            ' used in arrangement 16.
            If lblLoc = 17 Then
                Call lyout(e)
                'lhs
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 238)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 346, 240)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 481, 256)
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 361)
                e.Graphics.DrawString(lStr2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 355)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 265, 505)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 481, 482)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 604)
                'rhs
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 712)
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 337, 712)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 487, 730)
            End If
            ' Arrangement 18 draws seven labels and is the last value tested. Any lblLoc above 18
            ' other than 2000 falls through every test, and this handler then draws nothing.
            If lblLoc = 18 Then
                Call lyout(e)
                'lhs 
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 238, 249)
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 370, 292)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 256)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 343, 454)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 431)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 526, 496)
                ' lBD1 at y 670 is the lowest entry of arrangement 18, 174 units below lTLT.
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(nme, ftsz, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 670)
            End If
        Catch ex As Exception
            ' Shows only the message text. The handler then returns normally, so the print job
            ' carries on and text already drawn on this page stays there.
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
End Class
