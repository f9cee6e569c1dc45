''' <summary>
''' Turns a plot's width, height and bedroom count into one of seven south-east plan images and
''' prints it with a size for each room. Button1_Click checks the input against fixed ranges, calls
''' SImz for the image and clcltn for the room-size labels, and stores the layout in lblLoc.
''' PrintDocument1_PrintPage reads lblLoc to choose which labels to place over what lyout draws.
''' When no range fits, ComboBox1 offers stored W_H sizes for the bedroom count, and picking one
''' shows its image with lblLoc 2000. Typing in width or height resets the display to its blank
''' state.
''' </summary>
Public Class MDFcngSE
    ''' <summary>
    ''' Holds the not-available prompt built in Button1_Click, worded with Bedroom or Bedrooms by
    ''' count.
    ''' </summary>
    Dim strng As String
    ''' <summary>
    ''' 0 means nothing is shown, 1 to 4 and 6 to 8 mean a layout chosen by Show, and 2000 means a
    ''' size picked from ComboBox1. There is no layout 5.
    ''' </summary>
    Dim lblLoc As Integer

    ''' <summary>
    ''' The About text and both footer lines are copied only here, at load. A footer changed later
    ''' through ChngFtr reaches MDIParent2's labels but not LFtr and lftr2, so prints keep the older
    ''' lines until this form loads again.
    ''' </summary>
    Private Sub MDFcngSE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            lAbtUs.Text = AbtVstu
            LFtr.Text = MDIParent2.lblby.Text
            lftr2.Text = MDIParent2.lblby2.Text

            ' The form is 80 shorter and 40 narrower than the main window and sits 19 right and 64
            ' down from its corner. For example, a 1024 by 768 main window gives a 984 by 688
            ' form, which takes the wider branch below.
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40

            ' Below 600 pixels of form height, lAbtUs and lClr are narrowed and all three text
            ' labels drop to 6.4 point, and lClr grows to 34 high to give its narrower text room
            ' for more lines. At 600 or more only widths and lClr's height change, and the fonts
            ' stay as they were.
            If Me.Height < 600 Then
                lAbtUs.Width = 292
                lClr.Width = 292
                lClr.Height = 34

                lAbtUs.Font = New Font("Microsoft Sans Serif", 6.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lClr.Font = New Font("Microsoft Sans Serif", 6.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lUnClr.Font = New Font("Microsoft Sans Serif", 6.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Else
                lClr.Width = 382
                lClr.Height = 13
                lAbtUs.Width = 369
            End If

            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)


            ' Puts the caret in the width box. This runs before the colour lookup, so a failed
            ' lookup still leaves it focused.
            cw.Focus()

            ' lblDtVlu's text must convert to Integer, or CType throws and the Catch shows the
            ' message with both colour labels untouched. Only the first matching Clr row is read.
            executereader("Select * from Clr where Vlu=" & CType(MDIParent2.lblDtVlu.Text, Integer) & "")

            If MyReader.Read = True Then
                ' lyout prints lClr's text near the foot of the page. lUnClr is shown on screen
                ' only, since lyout never draws it.
                lClr.Text = "Favorable Colors For Wall, Furnishing, Tiles etc : " & MyReader.Item("Fb")

                lUnClr.Text = "Un-Favorable Colors : " & MyReader.Item("Unfb")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Sends PrintDocument1 to the printer, and PrintDocument1_PrintPage decides what lands on the
    ''' page from lblLoc. The button is made visible only by clcltn and
    ''' ComboBox1_SelectedIndexChanged, and each reset hides it again.
    ''' </summary>
    Private Sub btnPrnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrnt.Click
        Try

            ' Any exception while printing is shown in a message.
            PrintDocument1.Print()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Draws one page: lyout lays down the plan image, header and footer, and then the chosen
    ''' layout's room sizes are written over the rooms. Each If tests a different lblLoc value, so
    ''' at most one block runs, and with lblLoc 0 nothing is drawn and the page is blank.
    ''' HasMorePages is never set, so each print is a single page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Try
            ' Room labels use 12.1 World units, the same as lyout's regular font. Some small
            ' rooms, such as dressing rooms and most toilets, use flt - 2, that is 10.1.
            Dim flt As Single = 12.1
            Dim myFont As String = "Microsoft Sans Serif"
            ' A stored size from ComboBox1 never went through clcltn, so it has no room sizes and
            ' only the plan, header and footer are drawn.
            If lblLoc = 2000 Then lyout(e)

            If lblLoc = 1 Then
                lyout(e)
                ' Positions are page coordinates matched to where each room sits on the image
                ' lyout draws at the origin, so they must change together with that image. Sizes
                ' in GraphicsUnit.World follow the page transform.
                ' For Puja
                e.Graphics.DrawString(lPryr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 247)
                ' For Toilet
                e.Graphics.DrawString(lTLT.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 247)
                ' For Store
                e.Graphics.DrawString(lStr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 400)
                ' For Drawing
                e.Graphics.DrawString(lDrng.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 433, 430)
                ' For Bed Room
                e.Graphics.DrawString(lBD1.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 280, 700)
                ' For Kitchen
                e.Graphics.DrawString(lKtn.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 720)
            End If

            ' Layout 2 draws nine labels, the same nine rooms that clcltn(2) fills. A room added
            ' in one place must be added in the other, or its label prints stale or empty text.
            If lblLoc = 2 Then
                lyout(e)
                ' For Puja
                e.Graphics.DrawString(lPryr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 238)
                ' For Bed Room 2
                e.Graphics.DrawString(lBD2.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 265)
                ' For Toilet 2
                e.Graphics.DrawString(ltlt2.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 400)
                ' For Drawing
                e.Graphics.DrawString(lDrng.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 451, 370)
                ' For Store
                e.Graphics.DrawString(lStr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 520)
                ' For Dining
                e.Graphics.DrawString(lding.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 433, 560)
                ' For Bed Room
                e.Graphics.DrawString(lBD1.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 740)
                ' For Toilet
                e.Graphics.DrawString(lTLT.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 400, 790)
                ' For Kitchen
                e.Graphics.DrawString(lKtn.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 740)
            End If

            ' Layout 3 adds Dressing, at the smaller font, to layout 2's rooms. Its positions
            ' differ from layout 2's because the image differs.
            If lblLoc = 3 Then
                lyout(e)
                ' For Puja
                e.Graphics.DrawString(lPryr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 235)
                ' For Bed Room 2
                e.Graphics.DrawString(lBD2.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 262)
                ' For Toilet 2
                e.Graphics.DrawString(ltlt2.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 385)
                ' For Drawing
                e.Graphics.DrawString(lDrng.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 340)
                ' For Store
                e.Graphics.DrawString(lStr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 490)
                ' For Dining
                e.Graphics.DrawString(lding.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 451, 520)
                ' For Dressing
                e.Graphics.DrawString(lDrsng.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 610)
                ' For Bed Room
                e.Graphics.DrawString(lBD1.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 730)
                ' For Toilet
                e.Graphics.DrawString(lTLT.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 391, 805)
                ' For Kitchen
                e.Graphics.DrawString(lKtn.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 730)
            End If

            ' Layout 4 draws twelve labels, matching the twelve that clcltn(4) fills, including
            ' Bed Room 3 and Toilet 3.
            If lblLoc = 4 Then
                lyout(e)
                ' For Puja
                e.Graphics.DrawString(lPryr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 232)
                ' For Bed Room 3
                e.Graphics.DrawString(lBD3.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 250)
                ' For Toilet 3
                e.Graphics.DrawString(ltlt3.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 391, 240)
                ' For Drawing
                e.Graphics.DrawString(lDrng.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 460, 330)
                ' For Bed Room 2
                e.Graphics.DrawString(lBD2.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 380)
                ' For Toilet 2
                e.Graphics.DrawString(ltlt2.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 480)
                ' For Store
                e.Graphics.DrawString(lStr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 400, 470)
                ' For Dining
                e.Graphics.DrawString(lding.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 460, 560)
                ' For Dressing
                e.Graphics.DrawString(lDrsng.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 600)
                ' For Bed Room
                e.Graphics.DrawString(lBD1.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 720)
                ' For Toilet
                e.Graphics.DrawString(lTLT.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 391, 810)
                ' For Kitchen
                e.Graphics.DrawString(lKtn.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 740)
            End If

            ' Layout 6 draws twelve labels, including Bed Room 4 and no Dressing, the same set
            ' that clcltn(6) fills.
            If lblLoc = 6 Then
                lyout(e)
                ' For Puja
                e.Graphics.DrawString(lPryr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 229)
                ' For Bed Room 4
                e.Graphics.DrawString(lBd4.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 247)
                ' For Toilet 3
                e.Graphics.DrawString(ltlt3.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 238)
                ' For Bed Room 3
                e.Graphics.DrawString(lBD3.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 460, 310)
                ' For Bed Room 2
                e.Graphics.DrawString(lBD2.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 370)
                ' For Toilet 2
                e.Graphics.DrawString(ltlt2.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 480)
                ' For Drawing
                e.Graphics.DrawString(lDrng.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 433, 430)
                ' For Store
                e.Graphics.DrawString(lStr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 560)
                ' For Dining
                e.Graphics.DrawString(lding.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 451, 590)
                ' For Bed Room
                e.Graphics.DrawString(lBD1.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 720)
                ' For Toilet
                e.Graphics.DrawString(lTLT.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 391, 810)
                ' For Kitchen
                e.Graphics.DrawString(lKtn.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 750)
            End If

            ' Layout 7 has seven rooms, all at the full 12.1 size, and its Toilet is drawn before
            ' Drawing and Puja.
            If lblLoc = 7 Then
                lyout(e)
                ' For Toilet
                e.Graphics.DrawString(lTLT.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 262)
                ' For Drawing
                e.Graphics.DrawString(lDrng.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 400, 300)
                ' For Puja
                e.Graphics.DrawString(lPryr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 247)
                ' For Store
                e.Graphics.DrawString(lStr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 440)
                ' For Dining
                e.Graphics.DrawString(lding.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 433, 500)
                ' For Bed Room
                e.Graphics.DrawString(lBD1.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 640)
                ' For Kitchen
                e.Graphics.DrawString(lKtn.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 650)
            End If

            ' Layout 8 is the only layout that prints lGst. Its eleven labels match those that
            ' clcltn(8) fills.
            If lblLoc = 8 Then
                lyout(e)
                ' For Puja
                e.Graphics.DrawString(lPryr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 232)
                ' For Guest Room
                e.Graphics.DrawString(lGst.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 256)
                ' For Toilet 2
                e.Graphics.DrawString(ltlt2.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 380)
                ' For Drawing
                e.Graphics.DrawString(lDrng.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 433, 320)
                ' For Store
                e.Graphics.DrawString(lStr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 480)
                ' For Dining
                e.Graphics.DrawString(lding.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 520)
                ' For Bed Room 2
                e.Graphics.DrawString(lBD2.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 600)
                ' For Dressing
                e.Graphics.DrawString(lDrsng.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 391, 640)
                ' For Bed Room
                e.Graphics.DrawString(lBD1.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 262, 760)
                ' For Toilet
                e.Graphics.DrawString(lTLT.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 400, 820)
                ' For Kitchen
                e.Graphics.DrawString(lKtn.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 740)
            End If

        Catch ex As Exception
            ' An exception stops the drawing for this page but does not leave the handler, so the
            ' page keeps whatever was drawn before it.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Checks width, then height, then bedroom count, each with its own message and focus, and then
    ''' takes the first layout whose width, height and count all fit.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            ' Text of only spaces, or exactly "0", is refused. Other non-empty text, such as "00",
            ' passes here and is left to the ranges below.
            If cw.Text <> "" And cw.Text.Trim <> "" And cw.Text <> "0" Then
                If ch.Text <> "" And ch.Text.Trim <> "" And ch.Text <> "0" Then
                    ' The count is compared as a string below, so it must be exactly "1" to "4" to
                    ' reach a layout. Any other text falls to the not-available branch, where text
                    ' that is not a number throws at the Double conversion.
                    If cbBdRm.Text <> "" And cbBdRm.Text.Trim <> "" Then


                        ' Bounds are strict: each layout takes a width and a height within 5 feet of
                        ' the plot size in its image name, and the bedroom count it is drawn for.
                        ' Layouts 2 and 3 overlap for width 24 to 30 by height 44 or 45 with 2
                        ' bedrooms, and layout 2 wins. Layouts 4 and 6 are of like size and differ
                        ' by 3 or 4 bedrooms. And evaluates every operand, so text that won't
                        ' convert to Integer throws and is shown by the Catch.
                        If CType(cw.Text, Integer) > 12 And CType(cw.Text, Integer) < 24 And (CType(ch.Text, Integer) > 25 And CType(ch.Text, Integer) < 37) And cbBdRm.Text = "1" Then
                            ' Example: width 20, height 30 and 1 bedroom give 12 < 20 < 24 and 25
                            ' < 30 < 37, so layout 1 is shown.
                            SImz(1)
                            clcltn(1)
                            lblLoc = 1

                        ElseIf CType(cw.Text, Integer) > 19 And CType(cw.Text, Integer) < 31 And (CType(ch.Text, Integer) > 34 And CType(ch.Text, Integer) < 46) And cbBdRm.Text = "2" Then
                            ' Example: width 22, height 40 and 2 bedrooms fit layout 2's ranges of
                            ' 20 to 30 by 35 to 45.
                            SImz(2)
                            clcltn(2)
                            lblLoc = 2

                        ElseIf CType(cw.Text, Integer) > 23 And CType(cw.Text, Integer) < 35 And (CType(ch.Text, Integer) > 43 And CType(ch.Text, Integer) < 55) And cbBdRm.Text = "2" Then
                            ' Layout 3 is reached only when layout 2's ranges fail. For example,
                            ' width 32 and height 50 with 2 bedrooms miss layout 2's width limit
                            ' of 30 and fit 24 to 34 by 44 to 54.
                            SImz(3)
                            clcltn(3)
                            lblLoc = 3

                        ElseIf CType(cw.Text, Integer) > 34 And CType(cw.Text, Integer) < 46 And (CType(ch.Text, Integer) > 60 And CType(ch.Text, Integer) < 72) And cbBdRm.Text = "3" Then
                            ' Example: width 40 and height 65 fit both layout 4 (35 to 45 by 61 to
                            ' 71) and layout 6 (34 to 44 by 63 to 73), so the count decides: "3"
                            ' gives layout 4 and "4" gives layout 6.
                            SImz(4)
                            clcltn(4)
                            lblLoc = 4

                        ElseIf CType(cw.Text, Integer) > 33 And CType(cw.Text, Integer) < 45 And (CType(ch.Text, Integer) > 62 And CType(ch.Text, Integer) < 74) And cbBdRm.Text = "4" Then
                            SImz(6)
                            clcltn(6)
                            lblLoc = 6

                        ElseIf CType(cw.Text, Integer) > 30 And CType(cw.Text, Integer) < 42 And (CType(ch.Text, Integer) > 28 And CType(ch.Text, Integer) < 40) And cbBdRm.Text = "1" Then
                            ' Layout 7 is the other one-bedroom plan. Its width range of 31 to 41
                            ' lies wholly above layout 1's range of 13 to 23, so for 1 bedroom the
                            ' width alone chooses between them.
                            SImz(7)
                            clcltn(7)
                            lblLoc = 7

                        ElseIf CType(cw.Text, Integer) > 37 And CType(cw.Text, Integer) < 49 And (CType(ch.Text, Integer) > 54 And CType(ch.Text, Integer) < 66) And cbBdRm.Text = "2" Then
                            ' Layout 8's width range of 38 to 48 touches no other two-bedroom
                            ' range. For example, 40 by 60 with 2 bedrooms lands here.
                            SImz(8)
                            clcltn(8)
                            lblLoc = 8

                        Else

                            ' This reset matches cw_KeyPress except for ComboBox1. lblLoc 0 makes
                            ' any later printed page blank, and the print buttons are hidden with
                            ' it.
                            PictureBox2.Image = My.Resources.Resources.Background_20Well_20House
                            lblLoc = 0

                            btnPrnt.Visible = False
                            btnPPrvw.Visible = False
                            lName.Text = ""
                            LAdd.Text = ""
                            Label3.Text = ""

                            GroupBox1.Visible = False

                            GroupBox2.Visible = False

                            PictureBox3.Visible = False

                            ' Singular wording is used only for a count of exactly 1, so "2" gives
                            ' "2 Bedrooms?". The display has already been reset before this
                            ' conversion can throw.
                            If CType(cbBdRm.Text, Double) = 1 Then
                                strng = "Sorry This Size Map Is Not Available...! Do You Want To See Other Maps According To " & cbBdRm.Text & " Bedroom?"
                            Else
                                strng = "Sorry This Size Map Is Not Available...! Do You Want To See Other Maps According To " & cbBdRm.Text & " Bedrooms?"
                            End If
                            If MsgBox(strng, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                                ' Yes shows ComboBox1, holding the stored SE sizes for this
                                ' bedroom count filled by cbBdRm_SelectedIndexChanged, and clears
                                ' width and height.
                                ComboBox1.Visible = True
                                cw.Text = ""
                                ch.Text = ""

                                ComboBox1.Focus()
                            Else
                                ' No ends the handler and leaves the display blank.
                                Exit Sub
                            End If

                        End If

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

    Private Sub txtMiddleName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        Try
            If e.KeyChar = "'" Then

                e.KeyChar = CChar(BACKSPACE)

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Serves both width and height boxes. Every key, even one rejected below, first hides
    ''' ComboBox1 and resets the display, so a plan shown earlier can't be printed with sizes that
    ''' no longer match the boxes.
    ''' </summary>
    Private Sub cw_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ch.KeyPress, cw.KeyPress
        Try
            ComboBox1.Visible = False

            PictureBox2.Image = My.Resources.Resources.Background_20Well_20House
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

                ' Setting Handled drops the key before it reaches the box. Which keys are accepted
                ' depends on IsNumber.
                If Not (IsNumber(e.KeyChar)) Then e.Handled = True
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fills each room label of layout imz with sizes scaled from the plot's width and height, then
    ''' writes the header labels and shows the plan and print buttons. It rereads cw and ch, so it
    ''' relies on Button1_Click's checks having run first. Labels that imz does not use keep
    ''' whatever an earlier layout left, and the print handler does not draw them for this layout.
    ''' </summary>
    Private Sub clcltn(ByVal imz As Integer)
        Try

            Dim width As Integer
            Dim height As Integer

            If imz = 1 Then
                ' Each size is the plot size times a fixed ratio. Widths are over 18 and heights
                ' over 31, the numbers in this layout's image name. Storing the Double in an
                ' Integer rounds to nearest, half to even.
                ' For Puja
                width = CType(cw.Text, Integer) * 5 / 18
                ' Example: width 20 and height 30 give Puja 20*5/18 = 5.56, stored as 6, by
                ' 30*5/31 = 4.84, stored as 5, shown as 6' x 5'.
                height = CType(ch.Text, Integer) * 5 / 31
                lPryr.Text = width & "' x " & height & "'"
                ' For Toilet
                width = CType(cw.Text, Integer) * 6 / 18
                height = CType(ch.Text, Integer) * 6 / 31
                ' For the same plot, Toilet gives 20*6/18 = 6.67, stored as 7, by 30*6/31 = 5.81,
                ' stored as 6, shown as 7' x 6'.
                lTLT.Text = width & "' x " & height & "'"
                ' For Store
                width = CType(cw.Text, Integer) * 6 / 18
                height = CType(ch.Text, Integer) * 4 / 31
                lStr.Text = width & "' x " & height & "'"
                ' For Drawing
                width = CType(cw.Text, Integer) * 11 / 18
                height = CType(ch.Text, Integer) * 12 / 31
                lDrng.Text = width & "' x " & height & "'"
                ' For Bed Room
                width = CType(cw.Text, Integer) * 11 / 18
                height = CType(ch.Text, Integer) * 10 / 31
                lBD1.Text = width & "' x " & height & "'"
                ' For Kitchen
                width = CType(cw.Text, Integer) * 7 / 18
                height = CType(ch.Text, Integer) * 8 / 31
                lKtn.Text = width & "' x " & height & "'"
            End If

            If imz = 2 Then
                ' Layout 2 ratios are over 25 for width and 40 for height.
                ' For Puja
                width = CType(cw.Text, Integer) * 5 / 25
                ' Halves round to even. Height 36 gives 36*5/40 = 4.5, stored as 4, while height
                ' 44 gives 5.5, stored as 6.
                height = CType(ch.Text, Integer) * 5 / 40
                lPryr.Text = width & "' x " & height & "'"
                ' For Bed Room 2
                width = CType(cw.Text, Integer) * 11 / 25
                height = CType(ch.Text, Integer) * 11 / 40
                lBD2.Text = width & "' x " & height & "'"
                ' For Toilet 2
                width = CType(cw.Text, Integer) * 5 / 25
                height = CType(ch.Text, Integer) * 6 / 40
                ltlt2.Text = width & "' x " & height & "'"
                ' For Drawing
                width = CType(cw.Text, Integer) * 13 / 25
                height = CType(ch.Text, Integer) * 14 / 40
                lDrng.Text = width & "' x " & height & "'"
                ' For Store
                width = CType(cw.Text, Integer) * 7 / 25
                height = CType(ch.Text, Integer) * 5 / 40
                lStr.Text = width & "' x " & height & "'"
                ' For Dining
                width = CType(cw.Text, Integer) * 9 / 25
                height = CType(ch.Text, Integer) * 9 / 40
                lding.Text = width & "' x " & height & "'"
                ' For Bed Room
                width = CType(cw.Text, Integer) * 11 / 25
                height = CType(ch.Text, Integer) * 12 / 40
                lBD1.Text = width & "' x " & height & "'"
                ' For Toilet
                width = CType(cw.Text, Integer) * 5 / 25
                height = CType(ch.Text, Integer) * 6 / 40
                lTLT.Text = width & "' x " & height & "'"
                ' For Kitchen
                width = CType(cw.Text, Integer) * 8 / 25
                height = CType(ch.Text, Integer) * 10 / 40
                lKtn.Text = width & "' x " & height & "'"
            End If

            If imz = 3 Then
                ' Layout 3 ratios are over 29 for width and 49 for height.
                ' For Puja
                width = CType(cw.Text, Integer) * 6 / 29
                ' When the plot is exactly the image's size, 29 by 49, each room gets its
                ' numerators unchanged; for example, Drawing comes out 15' x 14'.
                height = CType(ch.Text, Integer) * 6 / 49
                lPryr.Text = width & "' x " & height & "'"
                ' For Bed Room 2
                width = CType(cw.Text, Integer) * 12 / 29
                height = CType(ch.Text, Integer) * 12 / 49
                lBD2.Text = width & "' x " & height & "'"
                ' For Toilet 2
                width = CType(cw.Text, Integer) * 6 / 29
                height = CType(ch.Text, Integer) * 6 / 49
                ltlt2.Text = width & "' x " & height & "'"
                ' For Drawing
                width = CType(cw.Text, Integer) * 15 / 29
                height = CType(ch.Text, Integer) * 14 / 49
                lDrng.Text = width & "' x " & height & "'"
                ' For Store
                width = CType(cw.Text, Integer) * 8 / 29
                height = CType(ch.Text, Integer) * 6 / 49
                lStr.Text = width & "' x " & height & "'"
                ' For Dining
                width = CType(cw.Text, Integer) * 10 / 29
                height = CType(ch.Text, Integer) * 10 / 49
                lding.Text = width & "' x " & height & "'"
                ' For Dressing
                width = CType(cw.Text, Integer) * 5 / 29
                height = CType(ch.Text, Integer) * 6 / 49
                lDrsng.Text = width & "' x " & height & "'"
                ' For Bed Room
                width = CType(cw.Text, Integer) * 13 / 29
                height = CType(ch.Text, Integer) * 12 / 49
                lBD1.Text = width & "' x " & height & "'"
                ' For Toilet
                width = CType(cw.Text, Integer) * 6 / 29
                height = CType(ch.Text, Integer) * 6 / 49
                lTLT.Text = width & "' x " & height & "'"
                ' For Kitchen
                width = CType(cw.Text, Integer) * 9 / 29
                height = CType(ch.Text, Integer) * 11 / 49
                lKtn.Text = width & "' x " & height & "'"
            End If

            If imz = 4 Then
                ' Layout 4 ratios are over 40 for width and 66 for height.
                ' For Puja
                width = CType(cw.Text, Integer) * 7 / 40
                ' Example: width 36 and height 64 give Puja 36*7/40 = 6.3, stored as 6, by 64*7/66
                ' = 6.79, stored as 7.
                height = CType(ch.Text, Integer) * 7 / 66
                lPryr.Text = width & "' x " & height & "'"
                ' For Bed Room 3
                width = CType(cw.Text, Integer) * 13 / 40
                height = CType(ch.Text, Integer) * 12 / 66
                lBD3.Text = width & "' x " & height & "'"
                ' For Toilet 3
                width = CType(cw.Text, Integer) * 6 / 40
                height = CType(ch.Text, Integer) * 7 / 66
                ltlt3.Text = width & "' x " & height & "'"
                ' For Drawing
                width = CType(cw.Text, Integer) * 16 / 40
                height = CType(ch.Text, Integer) * 15 / 66
                lDrng.Text = width & "' x " & height & "'"
                ' For Bed Room 2
                width = CType(cw.Text, Integer) * 14 / 40
                height = CType(ch.Text, Integer) * 13 / 66
                lBD2.Text = width & "' x " & height & "'"
                ' For Toilet 2
                width = CType(cw.Text, Integer) * 7 / 40
                height = CType(ch.Text, Integer) * 6 / 66
                ltlt2.Text = width & "' x " & height & "'"
                ' For Store
                width = CType(cw.Text, Integer) * 8 / 40
                height = CType(ch.Text, Integer) * 6 / 66
                lStr.Text = width & "' x " & height & "'"
                ' For Dining
                width = CType(cw.Text, Integer) * 12 / 40
                height = CType(ch.Text, Integer) * 10 / 66
                lding.Text = width & "' x " & height & "'"
                ' For Dressing
                width = CType(cw.Text, Integer) * 6 / 40
                height = CType(ch.Text, Integer) * 6 / 66
                lDrsng.Text = width & "' x " & height & "'"
                ' For Bed Room
                width = CType(cw.Text, Integer) * 15 / 40
                height = CType(ch.Text, Integer) * 14 / 66
                lBD1.Text = width & "' x " & height & "'"
                ' For Toilet
                width = CType(cw.Text, Integer) * 8 / 40
                height = CType(ch.Text, Integer) * 6 / 66
                lTLT.Text = width & "' x " & height & "'"
                ' For Kitchen
                width = CType(cw.Text, Integer) * 12 / 40
                height = CType(ch.Text, Integer) * 11 / 66
                lKtn.Text = width & "' x " & height & "'"
            End If

            If imz = 6 Then
                ' Layout 6 ratios are over 39 for width and 68 for height.
                ' For Puja
                width = CType(cw.Text, Integer) * 6 / 39
                height = CType(ch.Text, Integer) * 6 / 68
                lPryr.Text = width & "' x " & height & "'"
                ' For Bed Room 4
                width = CType(cw.Text, Integer) * 12 / 39
                height = CType(ch.Text, Integer) * 12 / 68
                lBd4.Text = width & "' x " & height & "'"
                ' For Toilet 3
                width = CType(cw.Text, Integer) * 6 / 39
                height = CType(ch.Text, Integer) * 6 / 68
                ltlt3.Text = width & "' x " & height & "'"
                ' For Bed Room 3
                width = CType(cw.Text, Integer) * 13 / 39
                ' Bed Room 3 and Bed Room 2 share the 13/39 width fraction, so their widths always
                ' match for any plot.
                height = CType(ch.Text, Integer) * 12 / 68
                lBD3.Text = width & "' x " & height & "'"
                ' For Bed Room 2
                width = CType(cw.Text, Integer) * 13 / 39
                height = CType(ch.Text, Integer) * 13 / 68
                lBD2.Text = width & "' x " & height & "'"
                ' For Toilet 2
                width = CType(cw.Text, Integer) * 6 / 39
                height = CType(ch.Text, Integer) * 6 / 68
                ltlt2.Text = width & "' x " & height & "'"
                ' For Drawing
                width = CType(cw.Text, Integer) * 15 / 39
                height = CType(ch.Text, Integer) * 14 / 68
                lDrng.Text = width & "' x " & height & "'"
                ' For Store
                width = CType(cw.Text, Integer) * 7 / 39
                height = CType(ch.Text, Integer) * 6 / 68
                lStr.Text = width & "' x " & height & "'"
                ' For Dining
                width = CType(cw.Text, Integer) * 11 / 39
                height = CType(ch.Text, Integer) * 10 / 68
                lding.Text = width & "' x " & height & "'"
                ' For Bed Room
                width = CType(cw.Text, Integer) * 15 / 39
                height = CType(ch.Text, Integer) * 14 / 68
                lBD1.Text = width & "' x " & height & "'"
                ' For Toilet
                width = CType(cw.Text, Integer) * 7 / 39
                height = CType(ch.Text, Integer) * 6 / 68
                lTLT.Text = width & "' x " & height & "'"
                ' For Kitchen
                width = CType(cw.Text, Integer) * 11 / 39
                height = CType(ch.Text, Integer) * 10 / 68
                lKtn.Text = width & "' x " & height & "'"
            End If

            If imz = 7 Then
                ' Layout 7 ratios are over 36 for width and 34 for height.
                ' For Toilet
                width = CType(cw.Text, Integer) * 7 / 36
                ' Store and Puja share 6/36 by 5/34, and Dining and Kitchen share 10/36 by 9/34,
                ' so each pair always shows the same size.
                height = CType(ch.Text, Integer) * 6 / 34
                lTLT.Text = width & "' x " & height & "'"
                ' For Drawing
                width = CType(cw.Text, Integer) * 16 / 36
                height = CType(ch.Text, Integer) * 13 / 34
                lDrng.Text = width & "' x " & height & "'"
                ' For Puja
                width = CType(cw.Text, Integer) * 6 / 36
                height = CType(ch.Text, Integer) * 5 / 34
                lPryr.Text = width & "' x " & height & "'"
                ' For Store
                width = CType(cw.Text, Integer) * 6 / 36
                height = CType(ch.Text, Integer) * 5 / 34
                lStr.Text = width & "' x " & height & "'"
                ' For Dining
                width = CType(cw.Text, Integer) * 10 / 36
                height = CType(ch.Text, Integer) * 9 / 34
                lding.Text = width & "' x " & height & "'"
                ' For Bed Room
                width = CType(cw.Text, Integer) * 14 / 36
                height = CType(ch.Text, Integer) * 12 / 34
                lBD1.Text = width & "' x " & height & "'"
                ' For Kitchen
                width = CType(cw.Text, Integer) * 10 / 36
                height = CType(ch.Text, Integer) * 9 / 34
                lKtn.Text = width & "' x " & height & "'"
            End If

            If imz = 8 Then
                ' Layout 8 ratios are over 43 for width and 60 for height.
                ' For Puja
                width = CType(cw.Text, Integer) * 7 / 43
                ' Example: width 40 and height 60 give Puja 40*7/43 = 6.51, stored as 7, by
                ' 60*7/60 = 7, shown as 7' x 7'.
                height = CType(ch.Text, Integer) * 7 / 60
                lPryr.Text = width & "' x " & height & "'"
                ' For Guest Room
                width = CType(cw.Text, Integer) * 12 / 43
                height = CType(ch.Text, Integer) * 12 / 60
                lGst.Text = width & "' x " & height & "'"
                ' For Toilet 2
                width = CType(cw.Text, Integer) * 7 / 43
                height = CType(ch.Text, Integer) * 6 / 60
                ltlt2.Text = width & "' x " & height & "'"
                ' For Drawing
                width = CType(cw.Text, Integer) * 18 / 43
                height = CType(ch.Text, Integer) * 15 / 60
                lDrng.Text = width & "' x " & height & "'"
                ' For Store
                width = CType(cw.Text, Integer) * 8 / 43
                height = CType(ch.Text, Integer) * 6 / 60
                lStr.Text = width & "' x " & height & "'"
                ' For Dining
                width = CType(cw.Text, Integer) * 12 / 43
                height = CType(ch.Text, Integer) * 10 / 60
                lding.Text = width & "' x " & height & "'"
                ' For Bed Room 2
                width = CType(cw.Text, Integer) * 14 / 43
                height = CType(ch.Text, Integer) * 13 / 60
                lBD2.Text = width & "' x " & height & "'"
                ' For Dressing
                width = CType(cw.Text, Integer) * 6 / 43
                height = CType(ch.Text, Integer) * 6 / 60
                lDrsng.Text = width & "' x " & height & "'"
                ' For Bed Room
                width = CType(cw.Text, Integer) * 16 / 43
                height = CType(ch.Text, Integer) * 14 / 60
                lBD1.Text = width & "' x " & height & "'"
                ' For Toilet
                width = CType(cw.Text, Integer) * 8 / 43
                height = CType(ch.Text, Integer) * 6 / 60
                lTLT.Text = width & "' x " & height & "'"
                ' For Kitchen
                width = CType(cw.Text, Integer) * 12 / 43
                height = CType(ch.Text, Integer) * 11 / 60
                lKtn.Text = width & "' x " & height & "'"
            End If

            ' Name and address are read from MDIParent2's lCN and lCA at calculation time, so
            ' prints show them as they were then. The plot size quotes the typed text, for example
            ' "Plot Size = 20' x 30'  (Approx.)".
            lName.Text = "Name : " & MDIParent2.lCN.Text
            LAdd.Text = "Address : " & MDIParent2.lCA.Text
            Label3.Text = "Plot Size = " & cw.Text & "' x " & ch.Text & "'  (Approx.)"

            ' Revealing the print buttons here is what makes printing reachable for a computed
            ' layout.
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

    ''' <summary>
    ''' Previews through the document that PrintPreviewDialog1 holds. The printer settings are
    ''' copied into PrintDocument1 only after the dialog closes, so they apply to later prints from
    ''' btnPrnt, not to this preview.
    ''' </summary>
    Private Sub btnPPrvw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPPrvw.Click
        Try

            PrintPreviewDialog1.ShowDialog()
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Maps a layout number to its plan image. The numbers in each resource name match the divisors
    ''' clcltn uses for that layout. There is no image for 5; it and any other n leave the current
    ''' image.
    ''' </summary>
    Private Sub SImz(ByVal n As Integer)
        Try
            If n = 1 Then
                PictureBox2.Image = My.Resources.SE_1__18_X_31
            ElseIf n = 2 Then
                PictureBox2.Image = My.Resources.SE_2__25_X_40
            ElseIf n = 3 Then
                PictureBox2.Image = My.Resources.SE_3__29_X_49
            ElseIf n = 4 Then
                PictureBox2.Image = My.Resources.SE_4__40_X_66
            ElseIf n = 6 Then
                PictureBox2.Image = My.Resources.SE_6__39_X_68
            ElseIf n = 7 Then
                PictureBox2.Image = My.Resources.SE_7__36_X_34
            ElseIf n = 8 Then
                PictureBox2.Image = My.Resources.SE_8__43_X_60
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clearing first means ComboBox1 then lists only the W_H sizes for the new count. CInt throws
    ''' on text that is not numeric, and the Catch shows the message with the list left empty.
    ''' </summary>
    Private Sub cbBdRm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBdRm.SelectedIndexChanged
        Try
            ComboBox1.Items.Clear()

            ' The count enters the SQL as a converted number, and the WH column orders the list.
            entry_combo("Select WH from W_H where BR=" & CInt(cbBdRm.Text) & " and Drcn='SE' order by WH", ComboBox1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Quotes in the chosen size are doubled so they stay inside the SQL literal. The BR
            ' and Drcn filters match the ones that built the list, and if two rows share the size
            ' only the first row read is used.
            executereader("Select * from W_H where WH='" & ComboBox1.Text.Replace("'", "''") & "' and BR=" & CInt(cbBdRm.Text) & " and Drcn='SE'")


            If MyReader.Read = True Then

                ' Nmbr is converted to Integer for SImz. A number that SImz doesn't map, 5 among
                ' them, leaves the previous image. Setting lblLoc to 2000 makes printing draw only
                ' lyout.
                SImz(MyReader.Item("Nmbr"))
                lblLoc = 2000

                lName.Text = "Name : " & MDIParent2.lCN.Text
                LAdd.Text = "Address : " & MDIParent2.lCA.Text
                Label3.Text = "Plot Size = " & ComboBox1.Text & "  (Approx.)"


                btnPrnt.Visible = True
                btnPPrvw.Visible = True
                PictureBox2.Visible = True
                GroupBox1.Visible = True
                GroupBox2.Visible = True
                PictureBox3.Visible = True
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Draws the parts that every print shares: the plan image at the page origin, then name,
    ''' address and plot size at x 46 near the top, then colours, About text, a dashed rule and two
    ''' centred footer lines from y 964 down. The caller draws room labels after this returns, so
    ''' they sit over the image.
    ''' </summary>
    Private Sub lyout(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Try
            Dim lftrlen As Integer : Dim spac As Integer
            Dim flt As Single = 12.1
            Dim myFont As String = "Microsoft Sans Serif"
            Dim ftrPad As String = "" : Dim ftrPad2 As String = ""
            lftrlen = 0 : spac = 0

            ' fntBig is 3 units larger than the regular 12.1. fntAnsi matches fntReg but passes
            ' GDI character set 0. The Using block disposes all three fonts when drawing ends.
            Using fntBig As New Font(myFont, flt + 3, FontStyle.Regular, GraphicsUnit.World), fntReg As New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), fntAnsi As New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World, 0)
            ' DrawImage at a Point draws the image at its own physical size, so the coordinates in
            ' PrintDocument1_PrintPage assume that size.
            e.Graphics.DrawImage(PictureBox2.Image, New Point(0, 0))


            ' Only the name uses fntBig. The three header lines sit at y 22, 55 and 82.
            e.Graphics.DrawString(lName.Text, fntBig, Brushes.Black, 46, 22)

            e.Graphics.DrawString(LAdd.Text, fntReg, Brushes.Black, 46, 55)

            e.Graphics.DrawString(Label3.Text, fntReg, Brushes.Black, 46, 82)

            e.Graphics.DrawString(lClr.Text, fntReg, Brushes.Black, 46, 964)

            ' lAbtUs carries the AbtVstu text set at load.
            e.Graphics.DrawString(lAbtUs.Text, fntAnsi, Brushes.Black, 46, 1000)
            ' lline is reassigned on every print, so any earlier text in the label is replaced
            ' with this dash rule.
            lline.Text = "---------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------"
            ' Each footer is centred by padding it with non-breaking spaces, about half of 190
            ' minus its length. Example: a 40-character footer gives 150.
            lftrlen = 190 - LFtr.Text.Length
            ' Making the count even keeps lftrlen / 2 a whole number, so the loop's Double bound
            ' needs no rounding. A 41-character line gives 149, raised to 150, and so gets the
            ' same padding as a 40-character line.
            If lftrlen Mod 2 = 0 Then
            Else
                lftrlen = lftrlen + 1
            End If


            ' The loop runs lftrlen / 2 + 1 times, so 150 adds 76 spaces. A footer of 192
            ' characters or more gives a negative bound and no padding, and 191 characters gives a
            ' single space.
            For spac = 0 To lftrlen / 2
                ftrPad = ChrW(160) & ftrPad
            Next spac
            ' The second footer is padded the same way on its own, so each line centres by its own
            ' length.
            lftrlen = 190 - lftr2.Text.Length
            If lftrlen Mod 2 = 0 Then
            Else
                lftrlen = lftrlen + 1
            End If
            For spac = 0 To lftrlen / 2
                ftrPad2 = ChrW(160) & ftrPad2
            Next spac

            ' The rule and the two footers stack at y 1012, 1036 and 1053, below lAbtUs at 1000.
            e.Graphics.DrawString(lline.Text, fntAnsi, Brushes.Black, 46, 1012)
            e.Graphics.DrawString(ftrPad & LFtr.Text, fntAnsi, Brushes.Black, 46, 1036)
            e.Graphics.DrawString(ftrPad2 & lftr2.Text, fntAnsi, Brushes.Black, 46, 1053)
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
