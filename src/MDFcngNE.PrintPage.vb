' Prints one page from PrintDocument1, choosing a layout by the value of lblLoc and writing the
' current Text of a set of the form's controls at fixed page positions for that layout. Each
' matching branch first calls lyout with the same page arguments, then draws its texts on top.
' Texts are read when the page is printed, so the controls must already hold the wanted values
' when printing starts. A value of lblLoc with no branch here gets nothing drawn by this handler,
' not even the lyout call.
Partial Public Class MDFcngNE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once for the page being printed. HasMorePages is never set, so it stays at its default
    ''' of False and the job ends after this single page. Positions are in the Graphics' page
    ''' coordinates and are used as absolute points. No margin from e.MarginBounds is added, so
    ''' moving a field means editing its numbers directly.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Everything, including the lyout calls, is inside this Try, so a failure anywhere on the
        ' page goes to the handler at the end rather than to the print loop.
        Try
            ' The fonts below are built with GraphicsUnit.World, so this size is measured in the
            ' same units as the x and y positions. Text therefore scales together with its
            ' positions if the page unit or transform changes. Branch 12 shrinks two fields to
            ' font1 - 2, which is 10.1.
            Dim font1 As Single = 12.1 'Mentioned font size
            ' Every field on every layout uses this one family, regular style, in black. Only the
            ' size differs, and only for two fields in branch 12.
            Dim f1 As String = "Microsoft Sans Serif"
            ' Value 2000 gets lyout's output only, with no control texts drawn on the page.
            If lblLoc = 2000 Then
                Call lyout(e)
            End If
            ' The If blocks are separate rather than ElseIf, but they test distinct constants, so
            ' at most one of them can match a given value. lBD1, lTLT and lKtn are drawn in every
            ' numbered layout, and their positions change from layout to layout.
            If lblLoc = 1 Then 'Height, West
                Call lyout(e)
                ' lStr and lKtn share x=274 and stack vertically, with lKtn 388 - 277 = 111 units
                ' below lStr.
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 274, 277)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 274, 388)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 325)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 559)
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 481, 703)
            End If
            ' Layout 2 has six fields. Two of them, lBD1 at x=289 and lBD2 at x=487, sit on nearly
            ' the same row, at y=292 and y=307.
            If lblLoc = 2 Then 'S.W.
                Call lyout(e)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 289, 292)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 487, 307)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 469)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 247, 652)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 544, 595)
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 784)
            End If
            ' Layout 3 adds lRdng and lPryr to the five fields used by layout 1, at new positions.
            If lblLoc = 3 Then 'Low, West
                Call lyout(e)

                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 265, 265)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 269)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 415)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 544, 445)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 532)

                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 693)
                ' lRdng and lPryr share the row y=832. lRdng's text has 361 - 235 = 126 units
                ' before it reaches lPryr's start.
                e.Graphics.DrawString(lRdng.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 832)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 361, 832)
            End If
            ' Layout 4 is the first to use ltlt2, lDrsng and lGst. It is also the only layout that
            ' prints ltlt3.
            If lblLoc = 4 Then 'Pitra, West
                Call lyout(e)

                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 265)
                ' lTLT at (415,256) and lBD2 at (514,256) share a row, so lTLT has 99 units before
                ' lBD2 begins. lBD1 sits 9 units lower on the left, at y=265.
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 415, 256)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 256)
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 409)

                e.Graphics.DrawString(lDrsng.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 406, 382)

                e.Graphics.DrawString(lRdng.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 404)

                ' lKtn and lStr share the row y=504, starting at x=262 and x=526, which leaves 264
                ' units for lKtn's text.
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 504)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 526, 504)
                e.Graphics.DrawString(lGst.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 526, 613)

                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 226, 679)
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 769)
                e.Graphics.DrawString(ltlt3.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 454, 775)
            End If

            ' Layout 5 is the only one that prints lBD3. Along with layout 4, it is the only one
            ' that prints lGst.
            If lblLoc = 5 Then 'Vitta, West
                Call lyout(e)

                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 292, 244)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 247)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 526, 271)

                ' lBD3 and lDrsng share y=415. lBD3 starts at 271 and has 171 units before lDrsng
                ' at 442.
                e.Graphics.DrawString(lBD3.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 415)
                e.Graphics.DrawString(lDrsng.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 415)

                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 481)

                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 559)
                e.Graphics.DrawString(lStr.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 568)

                e.Graphics.DrawString(lGst.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 784)
                ' lPryr and lRdng share the row y=838. lPryr's text has only 523 - 445 = 78 units
                ' before lRdng starts.
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 445, 838)
                e.Graphics.DrawString(lRdng.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 838)

            End If
            ' Layouts 7, 8, 9, 13 and 14 print the same group of fields, made up of lBD1, lTLT,
            ' lKtn, lding, lLvng and lEnt. Layouts 7 and 8 also add lPryr, so the layouts differ
            ' mainly in where each field is placed.
            If lblLoc = 7 Then 'NE
                Call lyout(e)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 310)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 433, 310)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 510)
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 510)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 751)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 445, 811)
                ' lEnt is drawn last, after lPryr, but at y=778, which is above lPryr's y=811.
                ' Draw order has no effect on placement here because each call uses its own
                ' absolute point.
                e.Graphics.DrawString(lEnt.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 571, 778)
            End If
            ' Layout 8 places lEnt first at (230,265) and moves lBD1 to the lower right at
            ' (514,748), roughly the reverse of layout 7's placement.
            If lblLoc = 8 Then 'NE
                Call lyout(e)
                e.Graphics.DrawString(lEnt.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 230, 265)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 292)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 202, 382)
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 226, 526)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 580)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 730)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 748)
            End If

            ' Layout 9 is the only one in this group without lPryr. lEnt here starts furthest left
            ' of any layout, at x=175.
            If lblLoc = 9 Then 'NE
                Call lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 280)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 298)
                e.Graphics.DrawString(lEnt.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 175, 460)
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 364, 541)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 517, 487)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 760)
            End If
            ' Layouts 10, 11 and 12 share lFmly, which appears nowhere else. Layout 10 combines it
            ' with lDrng, ltlt2, lPryr and lEnt.
            If lblLoc = 10 Then 'SW
                Call lyout(e)
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 352)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 415, 310)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 346)
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 172, 607)
                e.Graphics.DrawString(lFmly.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 616)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 190, 712)
                ' lPryr at (343,742) and lEnt at (472,730) are 12 units apart vertically, so their
                ' text lines overlap in height. lPryr's text has 129 units across before it
                ' reaches lEnt.
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 343, 742)
                e.Graphics.DrawString(lEnt.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 472, 730)
            End If
            ' Layout 11 has the most fields, at eleven. It is the only layout using lLBY and lOTS,
            ' and one of two, with layout 12, using lStOut.
            If lblLoc = 11 Then 'SW
                Call lyout(e)
                e.Graphics.DrawString(lLBY.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 280)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 256)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 271)
                e.Graphics.DrawString(lEnt.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 454)
                ' lTLT at (490,481) and lOTS at (571,469) sit 12 units apart vertically, which
                ' leaves lTLT 81 units of width before lOTS.
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 481)
                e.Graphics.DrawString(lOTS.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 571, 469)
                e.Graphics.DrawString(lFmly.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 229, 598)
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 613)
                e.Graphics.DrawString(lStOut.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 211, 751)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 400, 760)
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 571, 784)
            End If
            ' Layout 12 is the only branch that changes the font size. Two fields get font1 - 2,
            ' which is 10.1 units instead of 12.1.
            If lblLoc = 12 Then 'SW
                Call lyout(e)
                e.Graphics.DrawString(lDrng.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 334)
                e.Graphics.DrawString(lStOut.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 409, 253)
                ' At 10.1 units, lTLT's text is narrower in the 57-unit gap before lDrsng, which
                ' starts at (607,226), only 2 units below.
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(f1, font1 - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 224)
                e.Graphics.DrawString(lDrsng.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 607, 226)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 409, 364)
                e.Graphics.DrawString(lBD2.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 559, 346)

                ' ltlt2 also uses the 10.1 size at (184,604). lKtn starts 96 units to its right
                ' and 18 units higher, at (280,586).
                e.Graphics.DrawString(ltlt2.Text, New System.Drawing.Font(f1, font1 - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 184, 604)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 586)
                e.Graphics.DrawString(lFmly.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 229, 784)
                e.Graphics.DrawString(lPryr.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 418, 793)
                e.Graphics.DrawString(lEnt.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 784)
            End If
            ' Layout 13 prints the same six fields as layouts 9 and 14, with lBD1, lTLT and lKtn
            ' stacked near x=271 to 289 down the left side.
            If lblLoc = 13 Then 'Center
                Call lyout(e)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 289, 301)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 433)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 553)
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 535)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 310, 748)
                e.Graphics.DrawString(lEnt.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 508, 742)
            End If
            ' Layout 14 is the last branch. Like layout 9, it prints lKtn first near the top left
            ' and lLvng last near the bottom.
            If lblLoc = 14 Then 'NW
                Call lyout(e)
                e.Graphics.DrawString(lKtn.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 274, 307)
                e.Graphics.DrawString(lBD1.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 325)
                e.Graphics.DrawString(lEnt.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 442)
                e.Graphics.DrawString(lding.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 514)
                e.Graphics.DrawString(lTLT.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 550)
                e.Graphics.DrawString(lLvng.Text, New System.Drawing.Font(f1, font1, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 307, 730)
            End If


        Catch ex As Exception
            ' Any exception is reported only as its message in a message box, after which the
            ' handler returns normally. The page is then finished with whatever was drawn before
            ' the failure, and no later fields are printed.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
