''' <summary>
''' Displays ready-made house plans for a plot and prints the chosen plan with a client header, room
''' sizes and a footer. On load the form sizes itself from MDIParent2 and fills the colour and about
''' texts. Choosing a bedroom count fills ComboBox1 from the W_H table, and picking an entry there
''' shows the matching plan image; Button1 instead shows plan 1 and works out its room sizes through
''' clcltn. Typing in the width or height box returns the form to a blank background and hides the
''' print controls. The field lblLoc records which of these paths ran last, and
''' PrintDocument1_PrintPage reads it to decide what goes on the page, with each drawn layout
''' starting from lyout, which paints the plan image, header and footer shared by all layouts.
''' </summary>
Public Class MDFcngE
    Dim strng As String
    ''' <summary>
    ''' Chooses what PrintDocument1_PrintPage draws. It starts at 0 and is set to 0 by any key typed
    ''' in cw or ch, to 1 by Button1 after plan 1's room sizes are computed, and to 2000 when a
    ''' ComboBox1 entry finds its W_H row. At 0 no block of the print handler matches, so a printed
    ''' page stays blank; at 2000 only the shared lyout content is drawn; values 1 to 30 add that
    ''' plan's room-size labels on top.
    ''' </summary>
    Dim lblLoc As Integer
    ''' <summary>
    ''' Runs once when the form loads: copies shared texts from MDIParent2, sizes and places the
    ''' form relative to it, picks compact or normal label sizes, and may set the colour text from
    ''' the Clr table. Any failure, such as a non-numeric lblDtVlu, stops the remaining steps and
    ''' shows the message, leaving the later labels at their designer values.
    ''' </summary>
    Private Sub MDFcngE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lAbtUs.Text = AbtVstu
            ' The two footer lines are copied here only once; lyout later centres and prints these
            ' copies, so changes to MDIParent2's labels after load do not reach the printout.
            LFtr.Text = MDIParent2.lblby.Text
            lftr2.Text = MDIParent2.lblby2.Text

            ' The form is made 80 units shorter and 40 narrower than MDIParent2; for example a
            ' parent 768 high and 1024 wide gives a form 688 by 984, which takes the normal branch
            ' below.
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40

            ' A parent shorter than 680 yields a form under 600 tall, so the labels are narrowed
            ' to 292 and their font cut to 6.4 point, and lClr is made 34 high instead of 13 to
            ' hold its text at the narrower width.
            If (Me.Height < 600) Then
                lAbtUs.Width = 292
                lClr.Width = 292
                lClr.Height = 34
                ' CType(0, Byte) is the GDI character-set argument, 0 being the ANSI set; lAbtUs,
                ' lClr and lUnClr all get the same font settings.
                lAbtUs.Font = New Drawing.Font("Microsoft Sans Serif", 6.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lClr.Font = New Drawing.Font("Microsoft Sans Serif", 6.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lUnClr.Font = New Drawing.Font("Microsoft Sans Serif", 6.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Else
                ' Only sizes are set in this branch; lAbtUs, lClr and lUnClr keep their designer
                ' fonts, and lUnClr's width is left as designed.
                lClr.Width = 382
                lClr.Height = 13
                lAbtUs.Width = 369
            End If
            ' The form is offset by 19 across and 64 down from MDIParent2's Location.
            Me.Location = New Drawing.Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            ' Focus goes to the width box, whose KeyPress handler resets the form on the first key
            ' typed.
            cw.Focus()

            ' The value passes through CInt before being joined into the SQL text, so only an
            ' integer reaches the query; a blank or non-numeric lblDtVlu throws here and the
            ' colour text is skipped.
            executereader("Select * from Clr where Vlu=" & CInt(MDIParent2.lblDtVlu.Text) & "")
            ' The result is read through MyReader, and only the presence of a first row matters;
            ' none of its columns is read, and with no row lClr keeps its designer text.
            If (MyReader.Read() = True) Then
                lClr.Text = "Favorable Colors For Wall, Furnishing, Tiles etc :  No Suggestion In Demo Version"
            End If
        Catch ex As Exception
            ' Every handler in this form catches all exceptions and shows only the message, so a
            ' failure leaves whatever state the earlier steps had already set.
            MsgBox(ex.Message)
        End Try

    End Sub
   
#Region "Buttons"
    ''' <summary>
    ''' Sends PrintDocument1 to the printer without a dialog, using whatever PrinterSettings it
    ''' holds, which btnPPrvw_Click replaces after a preview.
    ''' </summary>
    Private Sub btnPrnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrnt.Click
        Try
            ' Print raises PrintPage; since the handler never sets HasMorePages, each call
            ' produces a single page.
            PrintDocument1.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the printed page from lblLoc. Each If block is independent, and because lblLoc holds
    ''' one value at a time at most one block runs. Every block first calls lyout so the plan image
    ''' is painted before the text; drawing the image afterwards would cover the labels. Coordinates
    ''' and font sizes are in the page's world units, which for printing default to hundredths of an
    ''' inch, so x 292 is about 2.9 inches from the page origin.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Try
            ' 12.1 world units gives text about an eighth of an inch high; several blocks draw
            ' some labels at Fnt - 1 (11.1) or Fnt - 2 (10.1), so changing Fnt scales those with
            ' it.
            Dim Fnt As Single = 12.1
            Dim ftPle As String = "Microsoft Sans Serif"

            ' A ComboBox1 pick sets 2000; clcltn is not called on that path, so the page carries
            ' only what lyout draws.
            If (lblLoc = 2000) Then
                lyout(e)
            End If

            ' Block 1 pairs with Button1: it prints lBD1, lBD2, lTLT, lLBY, lBD3, lKtn and lDrng,
            ' the seven labels clcltn(1) fills, over plan image 1 drawn by lyout.
            If (lblLoc = 1) Then

                lyout(e)

                ' Each DrawString reads the label's text at print time; the two numbers are the
                ' top-left x and y of the text on the page.
                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 292, 270)

                ' lBD2 sits on the same line as lBD1 (y 270), 189 units further right.
                e.Graphics.DrawString(lBD2.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 481, 270)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 360)

                e.Graphics.DrawString(lLBY.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 292, 450)

                e.Graphics.DrawString(lBD3.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 471)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 642)

                e.Graphics.DrawString(lDrng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 460, 642)

            End If

            ' Block 2 prints six labels; clcltn does not set lDrsng or lStr, so those print
            ' whatever text the labels hold when printing.
            If (lblLoc = 2) Then

                lyout(e)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 460, 342)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 310)

                e.Graphics.DrawString(lDrsng.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 424)

                e.Graphics.DrawString(lStr.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 517)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 730)

                ' lDrng is drawn 27 units above lKtn (703 against 730), so the two do not share a
                ' baseline in this layout.
                e.Graphics.DrawString(lDrng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 703)

            End If

            ' Block 3 mixes sizes: lTLT is drawn at a fixed 13.2 and lRdng and lPryr at a fixed
            ' 12, while the rest use Fnt, so changing Fnt does not resize those three.
            If (lblLoc = 3) Then

                lyout(e)


                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 267, 301)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, 13.2, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 400, 271)

                e.Graphics.DrawString(lBD2.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 508, 310)

                e.Graphics.DrawString(lBD3.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 490)

                e.Graphics.DrawString(lStr.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 325, 562)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 712)

                e.Graphics.DrawString(lRdng.Text, New Drawing.Font(ftPle, 12, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 730)

                e.Graphics.DrawString(lPryr.Text, New Drawing.Font(ftPle, 12, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 796)

            End If

            ' Block 4 uses three sizes: lBD1, lDrsng, lBD2, lDrng, lKtn and lGst at Fnt, ltlt2 at
            ' Fnt - 1, and lTLT, ltlt3, lStr, lRdng and lPryr at Fnt - 2.
            If (lblLoc = 4) Then

                lyout(e)


                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 226, 244)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt - 2, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 571, 244)

                e.Graphics.DrawString(ltlt2.Text, New Drawing.Font(ftPle, Fnt - 1, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 211, 343)

                e.Graphics.DrawString(lDrsng.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 379, 372)

                e.Graphics.DrawString(lBD2.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 451)

                e.Graphics.DrawString(lDrng.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 430)

                e.Graphics.DrawString(ltlt3.Text, New Drawing.Font(ftPle, Fnt - 2, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 260, 559)

                e.Graphics.DrawString(lStr.Text, New Drawing.Font(ftPle, Fnt - 2, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 202, 604)

                e.Graphics.DrawString(lRdng.Text, New Drawing.Font(ftPle, Fnt - 2, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 559, 613)

                 ' lPryr shares x 571 with lTLT, 451 units lower.
                 e.Graphics.DrawString(lPryr.Text, New Drawing.Font(ftPle, Fnt - 2, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 571, 695)


                 e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 224, 802)

                e.Graphics.DrawString(lGst.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 775)

            End If

            ' In block 5 only lStr is drawn at Fnt - 1; lRdng and lPryr share y 820 with 84 units
            ' between their starts, so their texts must fit that gap.
            If (lblLoc = 5) Then

                lyout(e)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 256)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 413, 249)

                e.Graphics.DrawString(lBD2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 280)

                e.Graphics.DrawString(ltlt2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 217, 400)

                e.Graphics.DrawString(lDrsng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 397, 388)

                e.Graphics.DrawString(lStr.Text, New Drawing.Font(ftPle, Fnt - 1, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 553, 404)

                e.Graphics.DrawString(lBD3.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 500)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 631)

                e.Graphics.DrawString(lGst.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 334, 793)


                 e.Graphics.DrawString(lRdng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 460, 820)

                 e.Graphics.DrawString(lPryr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 544, 820)
            End If

            ' Block 6 draws ltlt2 at Fnt - 2 and ltlt3 at Fnt - 1; it is the first block to print
            ' lding.
            If (lblLoc = 6) Then

                lyout(e)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 310, 282)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 433, 249)

                e.Graphics.DrawString(ltlt2.Text, New Drawing.Font(ftPle, Fnt - 2, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 235)

                e.Graphics.DrawString(lBD2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 460, 337)

                e.Graphics.DrawString(ltlt3.Text, New Drawing.Font(ftPle, Fnt - 1, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 305, 420)

                e.Graphics.DrawString(lBD3.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 460, 480)

                e.Graphics.DrawString(lding.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 522)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 325, 672)
            End If

            ' Block 7 draws most labels at Fnt - 1; only lBD1, lBD2 and lKtn keep the full Fnt.
            If (lblLoc = 7) Then

                lyout(e)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 310, 316)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt - 1, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 440, 253)

                e.Graphics.DrawString(ltlt2.Text, New Drawing.Font(ftPle, Fnt - 1, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 253)

                e.Graphics.DrawString(ltlt3.Text, New Drawing.Font(ftPle, Fnt - 1, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 440)

                e.Graphics.DrawString(lBD2.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 451, 391)

                e.Graphics.DrawString(lding.Text, New Drawing.Font(ftPle, Fnt - 1, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 560)

                e.Graphics.DrawString(lLvng.Text, New Drawing.Font(ftPle, Fnt - 1, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 481, 551)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 720)

                e.Graphics.DrawString(lPryr.Text, New Drawing.Font(ftPle, Fnt - 1, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 437, 730)

                e.Graphics.DrawString(lDrng.Text, New Drawing.Font(ftPle, Fnt - 1, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 715)

            End If

            ' Block 8 places lTLT and lStr on one line at y 253, 75 units apart.
            If (lblLoc = 8) Then

                lyout(e)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 307, 292)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 253)

                e.Graphics.DrawString(lStr.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 517, 253)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 469, 364)

                e.Graphics.DrawString(ltlt2.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 260, 427)

                e.Graphics.DrawString(lBD2.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 616)

                e.Graphics.DrawString(lDrng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 270, 746)

            End If

            ' Blocks 9 and 10 print five labels each; block 9 adds lding and lBD3 to lBD1, lBD2
            ' and lTLT.
            If (lblLoc = 9) Then

                lyout(e)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 316)

                e.Graphics.DrawString(lBD2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 462, 343)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 466)

                e.Graphics.DrawString(lding.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 590)

                e.Graphics.DrawString(lBD3.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 230, 703)

            End If

            ' lKtn is drawn near the top here, almost level with lBD1 (y 325 against 334).
            If (lblLoc = 10) Then

                lyout(e)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 334)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 325)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 487)

                e.Graphics.DrawString(lding.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 472, 505)

                e.Graphics.DrawString(lLvng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 680)

            End If

            ' Block 11 draws lTLT and lBD1 on one line at y 271, 135 units apart, and places lStr,
            ' lPryr and lLBY between y 550 and 575.
            If (lblLoc = 11) Then

                lyout(e)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 370, 271)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 271)

                e.Graphics.DrawString(lBD2.Text, New Drawing.Font(ftPle, Fnt, _
                            FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 415)

                e.Graphics.DrawString(lBD3.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 433)

                e.Graphics.DrawString(lLBY.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 575)

                e.Graphics.DrawString(lPryr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 474, 568)

                e.Graphics.DrawString(lStr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 550)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 760)

                e.Graphics.DrawString(lDrng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 748)

            End If


            ' Block 12 lines ltlt2 and lLBY up at y 442, and lKtn and lDrng at y 667.
            If (lblLoc = 12) Then

                lyout(e)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 262)

                e.Graphics.DrawString(lBD2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 391, 244)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 202, 373)

                e.Graphics.DrawString(ltlt2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 211, 442)

                e.Graphics.DrawString(lLBY.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 388, 442)

                e.Graphics.DrawString(lStr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 211, 526)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 667)

                e.Graphics.DrawString(lDrng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 334, 667)

            End If

            ' Block 13 draws lKtn and lDrng side by side at y 652, 162 units apart.
            If (lblLoc = 13) Then

                lyout(e)


                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 253)

                e.Graphics.DrawString(lBD2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 472, 235)

                e.Graphics.DrawString(lLvng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 463)

                e.Graphics.DrawString(lStr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 481)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 514)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 652)

                e.Graphics.DrawString(lDrng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 652)

            End If

            ' Block 14 is the only one that prints ltlt4 and lStr2, so text in those labels
            ' reaches paper only for this layout.
            If (lblLoc = 14) Then

                lyout(e)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 256)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 370, 256)

                e.Graphics.DrawString(ltlt2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 445)

                e.Graphics.DrawString(ltlt3.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 298, 508)

                e.Graphics.DrawString(lLvng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 398, 487)

                e.Graphics.DrawString(lBD2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 325, 598)

                e.Graphics.DrawString(lPryr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 420, 562)

                e.Graphics.DrawString(lStr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 420, 604)

                e.Graphics.DrawString(ltlt4.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 694)

                e.Graphics.DrawString(lStr2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 733)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 721)

            End If

            ' Block 15 keeps every label at Fnt and runs from y 292 down to y 832.
            If (lblLoc = 15) Then

                lyout(e)


                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 307)

                e.Graphics.DrawString(lBD2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 292)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 202, 553)

                e.Graphics.DrawString(lStr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 211, 685)

                e.Graphics.DrawString(lDrng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 472, 703)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 211, 832)

            End If


            ' Block 16 draws ltlt3 above ltlt2 (526 against 559) even though ltlt3 is drawn later;
            ' the order of DrawString calls matters only where texts overlap.
            If (lblLoc = 16) Then

                lyout(e)


                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 460, 301)

                e.Graphics.DrawString(lLBY.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 292, 400)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 472, 415)

                e.Graphics.DrawString(ltlt2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 424, 559)

                e.Graphics.DrawString(ltlt3.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 526)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 721)

                e.Graphics.DrawString(lDrng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 451, 685)

            End If

            ' Block 17 draws lBD1 and lBD2 side by side at y 370, with ltlt3 the leftmost label of
            ' the block at x 145.
            If (lblLoc = 17) Then

                lyout(e)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 181, 370)

                e.Graphics.DrawString(lBD2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 352, 370)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 481, 319)

                e.Graphics.DrawString(ltlt2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 307)

                e.Graphics.DrawString(ltlt3.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 145, 496)

                e.Graphics.DrawString(lLvng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 514, 490)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 181, 649)

                e.Graphics.DrawString(lDrng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 352, 721)


            End If

            ' Block 18 is the first block to print lOTS, which blocks 19, 25 and 28 also print.
            If (lblLoc = 18) Then


                lyout(e)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 292)

                e.Graphics.DrawString(lBD2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 292)

                e.Graphics.DrawString(lOTS.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 217, 424)


                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 190, 505)


                e.Graphics.DrawString(lStr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 190, 565)

                e.Graphics.DrawString(lLvng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 390, 478)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 202, 685)

                e.Graphics.DrawString(lDrng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 391, 685)


                e.Graphics.DrawString(lPryr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 643)


            End If


            ' Block 19 puts ltlt3 and lOTS on one line at y 508, only 60 units apart.
            If (lblLoc = 19) Then

                lyout(e)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 361, 301)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 510, 226)

                e.Graphics.DrawString(ltlt2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 510, 307)

                e.Graphics.DrawString(ltlt3.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 445, 508)

                e.Graphics.DrawString(lOTS.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 508)

                e.Graphics.DrawString(lLBY.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 559)

                e.Graphics.DrawString(lDrng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 460, 631)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 301, 775)
            End If

            ' Block 20 is the first to print lEnt; every block from 20 to 29 prints it, and none
            ' before.
            If (lblLoc = 20) Then


                lyout(e)


                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 190, 343)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 334, 292)

                e.Graphics.DrawString(lLvng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 361)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 202, 591)

                e.Graphics.DrawString(lding.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 580)

                e.Graphics.DrawString(lEnt.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 508, 604)

                e.Graphics.DrawString(lPryr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 613, 631)
            End If


            ' Block 21 is the only one printing lPlnt.
            If (lblLoc = 21) Then


                lyout(e)


                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 289)

                e.Graphics.DrawString(lLvng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 292)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 190, 406)

                e.Graphics.DrawString(ltlt2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 179, 472)

                e.Graphics.DrawString(lding.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 415, 460)

                e.Graphics.DrawString(lPlnt.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 598, 418)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 604)

                e.Graphics.DrawString(lPryr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 496, 625)

                e.Graphics.DrawString(lEnt.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 582, 607)
            End If


            ' Block 22 draws lTLT, ltlt2, ltlt3 and lLvng near the top between y 244 and 316, and
            ' lStr, lEnt and lPryr along the bottom between y 703 and 715.
            If (lblLoc = 22) Then

                lyout(e)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 298)


                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 244)

                e.Graphics.DrawString(ltlt2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 373, 301)

                e.Graphics.DrawString(ltlt3.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 451, 316)

                e.Graphics.DrawString(lLvng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 573, 301)

                e.Graphics.DrawString(lding.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 451, 505)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 202, 679)

                e.Graphics.DrawString(lStr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 302, 703)

                e.Graphics.DrawString(lEnt.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 463, 715)

                e.Graphics.DrawString(lPryr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 604, 703)

            End If

            ' Block 23 alone prints lGA, and is the first to print lStOut, which blocks 24, 25 and
            ' 27 also use.
            If (lblLoc = 23) Then

                lyout(e)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 154, 325)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 355, 280)

                e.Graphics.DrawString(lGA.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 319)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 602, 334)

                e.Graphics.DrawString(lStr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 400)

                e.Graphics.DrawString(ltlt2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 112, 470)

                e.Graphics.DrawString(lding.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 256, 541)

                e.Graphics.DrawString(lDrng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 595, 541)

                e.Graphics.DrawString(lStOut.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 127, 604)

                e.Graphics.DrawString(lEnt.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 598)

            End If

            ' Block 24 draws lLvng at y 775, below lLBY and lPryr (703 and 724), with lEnt lowest
            ' at 829.
            If (lblLoc = 24) Then

                lyout(e)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 301)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 400, 243)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 280)

                e.Graphics.DrawString(lDrng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 226, 451)

                e.Graphics.DrawString(ltlt2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 556, 418)

                e.Graphics.DrawString(lStOut.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 604)

                e.Graphics.DrawString(lding.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 595)

                e.Graphics.DrawString(lLvng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 292, 775)

                e.Graphics.DrawString(lLBY.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 490, 703)

                e.Graphics.DrawString(lPryr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 580, 724)

                e.Graphics.DrawString(lEnt.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 469, 829)

            End If

            ' Block 25 spreads its labels from x 103 for ltlt2 to x 670 for lOTS, the widest
            ' spread of any block.
            If (lblLoc = 25) Then


                lyout(e)


                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 145, 271)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 244)

                e.Graphics.DrawString(lStOut.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 343, 271)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 483, 271)

                e.Graphics.DrawString(lStr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 652, 247)

                e.Graphics.DrawString(ltlt2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 103, 420)

                e.Graphics.DrawString(lding.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 316, 450)

                e.Graphics.DrawString(lLvng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 604, 440)

                e.Graphics.DrawString(lDrng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 130, 571)

                e.Graphics.DrawString(lEnt.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 460, 571)
                ' lPryr and lOTS share y 616, their starts 71 units apart.
                e.Graphics.DrawString(lPryr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 599, 616)
                e.Graphics.DrawString(lOTS.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 670, 616)

            End If

            ' Block 26 is the first to print lding2 and lFmly; block 27 prints both again and
            ' block 28 prints lFmly.
            If (lblLoc = 26) Then


                lyout(e)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 271)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 373, 289)

                e.Graphics.DrawString(lDrng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 533, 283)

                e.Graphics.DrawString(lBD2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 445)

                e.Graphics.DrawString(ltlt2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 604, 382)

                e.Graphics.DrawString(lding.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 562, 490)

                e.Graphics.DrawString(ltlt3.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 202, 562)

                e.Graphics.DrawString(lding2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 202, 649)

                e.Graphics.DrawString(lPryr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 602, 640)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 799)

                e.Graphics.DrawString(lFmly.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 564, 751)


                e.Graphics.DrawString(lEnt.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 334, 829)

            End If

            ' Block 27 starts with lDrng at the upper left and runs down to ltlt2 at y 860.
            If (lblLoc = 27) Then

                lyout(e)


                e.Graphics.DrawString(lDrng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 211, 271)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 391, 211)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 271)

                e.Graphics.DrawString(lding.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 370, 310)

                e.Graphics.DrawString(lEnt.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 175, 586)

                e.Graphics.DrawString(lStOut.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 334, 586)

                e.Graphics.DrawString(lGst.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 546)

                e.Graphics.DrawString(lStr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 526, 646)

                e.Graphics.DrawString(lFmly.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 202, 730)

                e.Graphics.DrawString(lding2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 370, 832)

                e.Graphics.DrawString(ltlt2.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 467, 860)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 567, 820)

            End If


            ' Block 28 begins with lKtn at the top (280, 251) and draws lding and lTLT on one line
            ' at y 433.
            If (lblLoc = 28) Then


                lyout(e)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 251)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 481, 280)

                e.Graphics.DrawString(lding.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 433)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 433)

                e.Graphics.DrawString(lOTS.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 542, 463)

                e.Graphics.DrawString(lFmly.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 580)

                e.Graphics.DrawString(lPryr.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 679)

                e.Graphics.DrawString(lLvng.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 451, 751)

                e.Graphics.DrawString(lEnt.Text, New Drawing.Font(ftPle, Fnt, _
                           FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 770)

            End If

            ' Block 29 draws its labels in two bands: lBD1, lTLT and lLvng between y 310 and 325,
            ' and lKtn, lding, lPryr and lEnt between y 562 and 595.
            If (lblLoc = 29) Then


                lyout(e)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 208, 316)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 400, 310)

                e.Graphics.DrawString(lLvng.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 568, 325)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 190, 571)

                e.Graphics.DrawString(lding.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 379, 562)

                e.Graphics.DrawString(lPryr.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 535, 595)

                e.Graphics.DrawString(lEnt.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 622, 562)


            End If

            ' Block 30 places lKtn, lRdng and lPryr between y 853 and 868; lPryr at 868 is the
            ' lowest room label drawn by any block, still above lClr at y 964.
            If (lblLoc = 30) Then


                lyout(e)

                e.Graphics.DrawString(lBD1.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 276)

                e.Graphics.DrawString(lTLT.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 433, 253)

                e.Graphics.DrawString(lBD2.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 276)

                e.Graphics.DrawString(ltlt2.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 211, 415)

                e.Graphics.DrawString(lDrsng.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 424, 415)

                e.Graphics.DrawString(lStr.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 424)

                e.Graphics.DrawString(lBD3.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 523)

                e.Graphics.DrawString(lGst.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 535, 532)

                e.Graphics.DrawString(lKtn.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 235, 853)

                e.Graphics.DrawString(lRdng.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 475, 853)

                e.Graphics.DrawString(lPryr.Text, New Drawing.Font(ftPle, Fnt, _
                          FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 868)

            End If

            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows plan 1 with its computed room sizes after checking that width, height and bedroom
    ''' count were given. The checks run outermost first, so only the first missing value is
    ''' reported and focus moves to that control.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' VB's And evaluates both sides; a blank, whitespace-only or exactly "0" entry fails,
            ' while text such as "00" passes.
            If cw.Text <> "" And cw.Text.Trim <> "" And cw.Text <> "0" Then
                If ch.Text <> "" And ch.Text.Trim <> "" And ch.Text <> "0" Then
                    If cbBdRm.Text <> "" And cbBdRm.Text.Trim <> "" Then
                        ' SImz(1) sets the plan image before clcltn(1) fills the labels and shows
                        ' the panels; both trap their own exceptions, so lblLoc becomes 1 even if
                        ' either fails.
                        SImz(1)
                        clcltn(1)
                        lblLoc = 1
                    Else
                        MsgBox("Please Fill No. Of Bed Rooms !")
                        cbBdRm.Focus()
                    End If
                Else
                    MsgBox("Please Enter Height !")
                    ch.Focus()
                End If
            Else
                MsgBox("Please Enter Width !")
                cw.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Swaps a typed single quote for the character held in BACKSPACE before the control processes
    ''' it; it has no Handles clause, so nothing in this class wires it to a control.
    ''' </summary>
    Private Sub txtMiddleName_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            If e.KeyChar = "'" Then
                e.KeyChar = CChar(BACKSPACE)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles keys in both the width (cw) and height (ch) boxes. Any key, accepted or not, first
    ''' wipes the displayed result: ComboBox1 is hidden, the plain background image returns, the
    ''' header labels are cleared, and the print buttons and result panels are hidden, so printing
    ''' stays unavailable until Button1 or a ComboBox1 pick runs again.
    ''' </summary>
    Private Sub cw_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cw.KeyPress, ch.KeyPress

        Try
            ComboBox1.Visible = False


            PictureBox2.Image = My.Resources.Background_20Well_20House
            ' With 0, PrintDocument1_PrintPage draws nothing; clcltn assigning cw.Text and ch.Text
            ' in code does not raise KeyPress, so this reset follows only real keystrokes.
            lblLoc = 0
            btnPrnt.Visible = False
            btnPPrvw.Visible = False
            lName.Text = ""
            LAdd.Text = ""
            Label3.Text = ""
            GroupBox1.Visible = False
            GroupBox2.Visible = False
            PictureBox3.Visible = False
            Try
                ' Keys that IsNumber rejects are marked handled so the text box drops them; this
                ' inner Try reports only a failure of that check, after the reset above has
                ' already happened.
                If Not IsNumber(e.KeyChar) Then
                    e.Handled = True
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the room-size labels for a plan and then shows the header and result panels. Only imz
    ''' = 1 has sizes; any other value skips straight to the header and visibility steps.
    ''' </summary>
    Private Sub clcltn(ByVal imz As Integer)
        Try
            Dim wid, hei As Integer
            If (imz = 1) Then
                ' The plot is fixed here at 31.5 by 59 with 3 bedrooms, replacing what the user
                ' typed, so every call with imz = 1 yields the same sizes and the same Plot Size
                ' line.
                cw.Text = "31.5"
                ch.Text = "59"
                cbBdRm.Text = "3"

                ' Each room scales a base size by width over 31.5 and height over 59. CInt("31.5")
                ' rounds to even, giving 32, so wid = 32 * 14 / 31.5 = 14.22, stored as 14 in the
                ' Integer; hei = 59 * 12 / 59 = 12, so lBD1 reads 14' x 12'.
                wid = ((CInt(cw.Text) * 14) / 31.5)
                hei = ((CInt(ch.Text) * 12) / 59)
                lBD1.Text = wid & "' x " & hei & "'"

                ' 512 / 31.5 = 16.25 becomes 16, so lBD2 reads 16' x 12'.
                wid = ((CInt(cw.Text) * 16) / 31.5)
                hei = ((CInt(ch.Text) * 12) / 59)
                lBD2.Text = wid & "' x " & hei & "'"

                ' 576 / 31.5 = 18.29 becomes 18 and 59 * 18 / 59 = 18, giving 18' x 18' for lLBY.
                wid = ((CInt(cw.Text) * 18) / 31.5)
                hei = ((CInt(ch.Text) * 18) / 59)
                lLBY.Text = wid & "' x " & hei & "'"

                ' 384 / 31.5 = 12.19 becomes 12 and 236 / 59 = 4, giving 12' x 4' for lTLT.
                wid = ((CInt(cw.Text) * 12) / 31.5)
                hei = ((CInt(ch.Text) * 4) / 59)
                lTLT.Text = wid & "' x " & hei & "'"

                ' 12 wide as above and 826 / 59 = 14 high, giving 12' x 14' for lBD3.
                wid = ((CInt(cw.Text) * 12) / 31.5)
                hei = ((CInt(ch.Text) * 14) / 59)
                lBD3.Text = wid & "' x " & hei & "'"

                ' 320 / 31.5 = 10.16 becomes 10, giving 10' x 14' for lKtn.
                wid = ((CInt(cw.Text) * 10) / 31.5)
                hei = ((CInt(ch.Text) * 14) / 59)
                lKtn.Text = wid & "' x " & hei & "'"

                ' The same factors as lBD2's width and lBD3's height, so lDrng reads 16' x 14'.
                wid = ((CInt(cw.Text) * 16) / 31.5)
                hei = ((CInt(ch.Text) * 14) / 59)
                lDrng.Text = wid & "' x " & hei & "'"


            End If

            ' These three header labels are what lyout prints at the top of the page; the Plot
            ' Size line uses the overwritten values, so it reads Plot Size = 31.5' x 59'
            ' (Approx.).
            lName.Text = "Name : " + MDIParent2.lCN.Text
            LAdd.Text = "Address : " + MDIParent2.lCA.Text
            Label3.Text = "Plot Size = " + cw.Text + "' x " + ch.Text + "'  (Approx.)"
            ' The print buttons become visible only here or after a ComboBox1 pick, and
            ' cw_KeyPress hides them again.
            btnPrnt.Visible = True
            btnPPrvw.Visible = True

            PictureBox2.Visible = True
            GroupBox1.Visible = True
            GroupBox2.Visible = True
            PictureBox3.Visible = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnPPrvw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPPrvw.Click
        Try
            PrintPreviewDialog1.ShowDialog()
            ' The printer settings are copied only after the modal preview closes, so they apply
            ' to the next btnPrnt print, not to the preview just shown.
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Maps a plan number from 1 to 30 to its embedded image and shows it in PictureBox2; lyout
    ''' later prints that same image. Any other number leaves the current image in place, for
    ''' instance the background set by cw_KeyPress.
    ''' </summary>
    Private Sub SImz(ByVal n As Integer)
        Try
            If (n = 1) Then
                PictureBox2.Image = My.Resources._1__31_5x59
            ElseIf (n = 2) Then
                PictureBox2.Image = My.Resources._2__17_5_x_30
            ElseIf (n = 3) Then
                PictureBox2.Image = My.Resources._3__29_x_50
            ElseIf (n = 4) Then
                PictureBox2.Image = My.Resources._4__40_x_63
            ElseIf (n = 5) Then
                PictureBox2.Image = My.Resources._5__41_x_67
            ElseIf (n = 6) Then
                PictureBox2.Image = My.Resources._6__26_x_53
            ElseIf (n = 7) Then
                PictureBox2.Image = My.Resources._7__24_x_45
            ElseIf (n = 8) Then
                PictureBox2.Image = My.Resources._8__26_x_48_5
            ElseIf (n = 9) Then
                PictureBox2.Image = My.Resources._9__29_5_x_44
            ElseIf (n = 10) Then
                PictureBox2.Image = My.Resources._10__23_5_x_42
            ElseIf (n = 11) Then
                PictureBox2.Image = My.Resources._11__32_x_63
            ElseIf (n = 12) Then
                PictureBox2.Image = My.Resources._12__36_x_54
            ElseIf (n = 13) Then
                PictureBox2.Image = My.Resources._13__25_5_x_55
            ElseIf (n = 14) Then
                PictureBox2.Image = My.Resources._14__13_5_x_50
            ElseIf (n = 15) Then
                PictureBox2.Image = My.Resources._15__25_5_x_39_5
            ElseIf (n = 16) Then
                PictureBox2.Image = My.Resources._16__24_5_x_52_5
            ElseIf (n = 17) Then
                PictureBox2.Image = My.Resources._17__33_5_x_37
            ElseIf (n = 18) Then
                PictureBox2.Image = My.Resources._18__36_x_67
            ElseIf (n = 19) Then
                PictureBox2.Image = My.Resources._19__23_5_x_41
            ElseIf (n = 20) Then
                PictureBox2.Image = My.Resources._20__31_5_x_22_5
            ElseIf (n = 21) Then
                PictureBox2.Image = My.Resources._21__35_5_x_33_5
            ElseIf (n = 22) Then
                PictureBox2.Image = My.Resources._22__34_5_x_35
            ElseIf (n = 23) Then
                PictureBox2.Image = My.Resources._23__44_x_31
            ElseIf (n = 24) Then
                PictureBox2.Image = My.Resources._24__30_x_45_5
            ElseIf (n = 25) Then
                PictureBox2.Image = My.Resources._25__46_x_31
            ElseIf (n = 26) Then
                PictureBox2.Image = My.Resources._26__43_x_59
            ElseIf (n = 27) Then
                PictureBox2.Image = My.Resources._27__63_x_44
            ElseIf (n = 28) Then
                PictureBox2.Image = My.Resources._28__40_5_x_22_5
            ElseIf (n = 29) Then
                PictureBox2.Image = My.Resources._29__32_x_23_5
            ElseIf (n = 30) Then
                PictureBox2.Image = My.Resources._30__40_x_67

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refills ComboBox1 with the W_H entries for the chosen bedroom count and direction 'E',
    ''' sorted by WH. Clearing first keeps entries from an earlier bedroom count out of the list; a
    ''' non-numeric cbBdRm text makes CInt throw, and the list then stays empty.
    ''' </summary>
    Private Sub cbBdRm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBdRm.SelectedIndexChanged
        Try
            ComboBox1.Items.Clear()
            entry_combo("Select WH from W_H where BR=" & CInt(cbBdRm.Text) & _
            " and Drcn='E' order by WH", ComboBox1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the W_H row matching the chosen entry, the bedroom count and direction 'E', and on
    ''' a match shows that row's plan image with the header and print buttons. Single quotes in the
    ''' entry are doubled so the text stays inside the SQL string literal; the bedroom count goes
    ''' through CInt and needs no quoting.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            executereader("Select * from W_H where WH='" + Replace(ComboBox1.Text, "'", "''") + "' and BR=" & _
           CInt(cbBdRm.Text) & " and Drcn='E'")
            If (MyReader.Read() = True) Then

                ' The row's Nmbr column picks the image through SImz, so a value outside 1 to 30
                ' keeps the previous image; CInt throws on a non-numeric or null Nmbr and the
                ' message box appears.
                SImz(CInt(MyReader("Nmbr")))
                ' No room sizes are computed on this path, so 2000 tells PrintDocument1_PrintPage
                ' to print only lyout's content.
                lblLoc = 2000

                lName.Text = "Name : " + MDIParent2.lCN.Text
                LAdd.Text = "Address : " + MDIParent2.lCA.Text
                ' Unlike Button1's path, the Plot Size line shows the ComboBox1 entry text itself.
                Label3.Text = "Plot Size = " + ComboBox1.Text + "  (Approx.)"
                btnPrnt.Visible = True
                btnPPrvw.Visible = True

                PictureBox2.Visible = True
                GroupBox1.Visible = True
                GroupBox2.Visible = True
                PictureBox3.Visible = True


            Else
                ' With no matching row nothing changes: the previous image, lblLoc and visibility
                ' stay as they were.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' Draws the content common to every printed layout: the plan image from PictureBox2 at the
    ''' page origin, the client header at the top, lClr and lAbtUs near the bottom, a dashed rule
    ''' and the two centred footer lines. Each PrintPage block calls it first, so its image lies
    ''' beneath the room labels drawn afterwards.
    ''' </summary>
    Private Sub lyout(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Try
            Dim ft As Integer = 0
            Dim sp2 As Integer = 0
            Dim Fnt As Single = 12.1
            Dim ftPle As String = "Microsoft Sans Serif"
            Dim lftr21 As String = ""
            Dim lftr22 As String = ""
            ' The three fonts live only for this call and are disposed when the Using block ends;
            ' fntReg and fntAnsi differ only in the explicit character set 0 argument.
            Using fntBig As New Drawing.Font(ftPle, Fnt + 3, FontStyle.Regular, GraphicsUnit.World), fntReg As New Drawing.Font(ftPle, Fnt, FontStyle.Regular, GraphicsUnit.World), fntAnsi As New Drawing.Font(ftPle, Fnt, FontStyle.Regular, GraphicsUnit.World, CType(0, Byte))
            ' An Image drawn at a Point takes its physical size from its own resolution, so the
            ' fixed room-label coordinates in PrintDocument1_PrintPage line up only with images of
            ' the expected size and resolution.
            e.Graphics.DrawImage(PictureBox2.Image, New Point(0, 0))
            ' The name uses the larger 15.1 font; address and plot size follow at y 55 and 82 in
            ' the regular size.
            e.Graphics.DrawString(lName.Text, fntBig, Brushes.Black, 46, 22)
            e.Graphics.DrawString(LAdd.Text, fntReg, Brushes.Black, 46, 55)
            e.Graphics.DrawString(Label3.Text, fntReg, Brushes.Black, 46, 82)
            ' The colour text and the about text sit at y 964 and 1000, below every room label
            ' drawn by the PrintPage blocks.
            e.Graphics.DrawString(lClr.Text, fntReg, Brushes.Black, 46, 964)
            e.Graphics.DrawString(lAbtUs.Text, fntAnsi, Brushes.Black, 46, 1000)

            ' The dashed rule is stored in lline.Text and printed from there, so the on-screen
            ' lline label also takes this text.
            lline.Text = "---------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------"

            ' Centres the first footer by prefixing non-breaking spaces (ChrW(160)) on an assumed
            ' 190-character line: ft is the unused width, rounded up to even. For a 41-character
            ' footer, ft = 149, becomes 150, and the loop adds 76 spaces.
            ft = 190 - LFtr.Text.Length
            If ft Mod 2 = 0 Then
            Else
                ft = ft + 1
            End If
            ' The loop runs from 0 to ft / 2 inclusive, one more than half; ft is even, so the
            ' division is exact. A footer over 190 characters makes ft negative and the loop
            ' usually runs zero times, but a 191-character footer gives -1, which Mod leaves odd,
            ' becomes 0, and still adds one space.
            For sp2 = 0 To (ft / 2)
                lftr21 = ChrW(160) + lftr21
            Next

            ' The same padding is computed separately for the second footer from its own length.
            ft = 190 - lftr2.Text.Length
            If ft Mod 2 = 0 Then
            Else
                ft = ft + 1
            End If
            For sp2 = 0 To (ft / 2)
                lftr22 = ChrW(160) + lftr22
            Next

            ' The rule and footer lines sit at y 1012, 1036 and 1053, the lowest text on the page;
            ' the padding counts characters, not measured text width, so centring is only
            ' approximate in this proportional font.
            e.Graphics.DrawString(lline.Text, fntAnsi, Brushes.Black, 46, 1012)

            e.Graphics.DrawString(lftr21 & LFtr.Text, fntAnsi, Brushes.Black, 46, 1036)

            e.Graphics.DrawString(lftr22 & lftr2.Text, fntAnsi, Brushes.Black, 46, 1053)
            End Using


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
   
End Class
