''' <summary>
''' Form that turns a plot width, height and bedroom count into one of five fixed floor-plan
''' layouts, shows the matching plan image with each room's scaled dimensions, and prints the result
''' as a single page. Button1_Click validates the inputs and picks a layout by size range and
''' bedroom count, then calls SImz for the image and clcltn for the room labels, and records the
''' layout number in lblLoc. PrintDocument1_PrintPage reads lblLoc to decide which labels to draw
''' over the page that lyout lays out: 1 to 5 for a computed layout, 2000 for a plan picked from
''' ComboBox1, which gets only the image, header and footer, and 0 for nothing. Any key typed into
''' the size boxes resets lblLoc to 0 and hides the print buttons, so an earlier result cannot be
''' printed until a new one is produced. Colour advice and footer text come from MDIParent2 and the
''' Clr table when the form loads.
''' </summary>
Public Class MDFcngSW
    ''' <summary>
    ''' Holds the prompt built in the no-match branch of Button1_Click, with singular or plural
    ''' wording for the bedroom count.
    ''' </summary>
    Dim strng As String
    ''' <summary>
    ''' Layout selector shared by the click handlers and PrintDocument1_PrintPage. It starts at 0,
    ''' so printing before any layout is chosen draws nothing from the If blocks.
    ''' </summary>
    Dim lblLoc As Integer

    ''' <summary>
    ''' Sizes and places the form from MDIParent2, fills the footer and about text, then loads the
    ''' colour advice row. Sizing runs before the database lookup, so a failed lookup still leaves a
    ''' correctly sized form.
    ''' </summary>
    Private Sub MDFcngSW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            lAbtUs.Text = AbtVstu
            LFtr.Text = MDIParent2.lblby.Text
            lftr2.Text = MDIParent2.lblby2.Text

            ' The form is kept 80 units shorter and 40 narrower than MDIParent2, so its size
            ' follows the parent's size when the form loads.
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40

            ' The compact branch is chosen from the form's new height. For example, a parent 650
            ' high gives a form 570 high, below 600, so the labels are narrowed and switched to
            ' 6.4 point text.
            If Me.Height < 600 Then
                lAbtUs.Width = 292
                lClr.Width = 292
                lClr.Height = 34

                lAbtUs.Font = New Font("Microsoft Sans Serif", 6.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lClr.Font = New Font("Microsoft Sans Serif", 6.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lUnClr.Font = New Font("Microsoft Sans Serif", 6.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Else
                ' On taller forms the labels get wider, single-line sizes, and their fonts stay as
                ' set in the designer.
                lClr.Width = 382
                lClr.Height = 13
                lAbtUs.Width = 369
            End If

            ' Offsets the form from the parent's top-left corner, placing it below the parent's
            ' top area instead of over it.
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)


            ' Starts the user in the width box, the first field Button1_Click checks.
            cw.Focus()

            ' The key is MDIParent2.lblDtVlu.Text converted to Integer. Text that is not a whole
            ' number throws here, the catch shows the message, and the colour labels keep their
            ' designer text.
            executereader("Select * from Clr where Vlu=" & CType(MDIParent2.lblDtVlu.Text, Integer) & "")

            ' Only the first returned row is used. With no row, lClr and lUnClr stay unchanged.
            If MyReader.Read = True Then
                lClr.Text = "Favorable Colors For Wall, Furnishing, Tiles etc : " & MyReader.Item("Fb")

                lUnClr.Text = "Un-Favorable Colors : " & MyReader.Item("Unfb")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Print raises PrintPage on PrintDocument1, so what comes out depends on lblLoc at the moment
    ''' of the click.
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
    ''' Draws one page. HasMorePages is never set, so the document always ends after this page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Try
            ' Label size in GraphicsUnit.World, so the text scales with the page's Graphics units
            ' rather than with points.
            Dim flt As Single = 12.1
            Dim myFont As String = "Microsoft Sans Serif"
            ' For a ComboBox1 pick there are no computed room sizes, so only the plan image,
            ' header and footer are printed.
            If lblLoc = 2000 Then lyout(e)

            ' Each layout block is a separate If, but lblLoc holds one value, so at most one block
            ' runs. The coordinates are tied to that layout's plan image.
            If lblLoc = 1 Then
                ' lyout must run first. It draws the plan image at the page origin, and the labels
                ' drawn afterwards land on top of it rather than under it.
                lyout(e)


                e.Graphics.DrawString(lStr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 316)

                e.Graphics.DrawString(lBD1.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 433, 301)

                e.Graphics.DrawString(lKtn.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 604)

                e.Graphics.DrawString(lDrng.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 310, 730)

                e.Graphics.DrawString(lTLT.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 742)

            End If

            ' Layout 2 prints nine labels, including lBD3 and ltlt2, which layout 1 never fills.
            If lblLoc = 2 Then
                lyout(e)
                e.Graphics.DrawString(lBD1.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 280)
                'For Power Room
                e.Graphics.DrawString(lPryr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 373, 244)
                'For Reading
                e.Graphics.DrawString(lRdng.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 247)
                'For Store
                e.Graphics.DrawString(lStr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 391)
                'For Washiing
                e.Graphics.DrawString(lBD2.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 352)
                ' For tlt
                e.Graphics.DrawString(lTLT.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 512)
                ' For Kitchen
                e.Graphics.DrawString(lKtn.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 604)
                ' For tlt2
                e.Graphics.DrawString(ltlt2.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 382, 832)
                ' lBD3
                e.Graphics.DrawString(lBD3.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 760)
            End If


            ' Layout 3 prints twelve labels. Only ltlt3 uses the smaller flt - 2 size.
            If lblLoc = 3 Then
                lyout(e)
                'FOR bd1
                e.Graphics.DrawString(lBD1.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 256)
                'For Power Room
                e.Graphics.DrawString(lPryr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 400, 229)
                'For Reading
                e.Graphics.DrawString(lRdng.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 247)
                ' For tlt
                e.Graphics.DrawString(lTLT.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 370)
                'For Drssing
                e.Graphics.DrawString(lDrsng.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 460, 352)
                'For Store
                e.Graphics.DrawString(lStr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 253, 442)
                ' For Drng
                e.Graphics.DrawString(lDrng.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 586)
                ' For Kitchen
                e.Graphics.DrawString(lKtn.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 523, 541)
                ' For tlt2
                e.Graphics.DrawString(ltlt2.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 541, 694)
                ' For drssing 2
                e.Graphics.DrawString(lDrsng2.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 271, 793)
                ' For tlt3
                e.Graphics.DrawString(ltlt3.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 391, 787)
                ' For BD2
                e.Graphics.DrawString(lBD2.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 505, 802)
            End If

            ' Layout 4 adds the guest label lGst and prints thirteen labels.
            If lblLoc = 4 Then
                lyout(e)
                e.Graphics.DrawString(lRdng.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 247)

                e.Graphics.DrawString(lPryr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 442, 235)

                e.Graphics.DrawString(lGst.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 247)

                e.Graphics.DrawString(lBD1.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 337)

                e.Graphics.DrawString(lTLT.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 226, 415)

                e.Graphics.DrawString(lDrsng.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 400, 415)

                e.Graphics.DrawString(lBD2.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 514)

                e.Graphics.DrawString(lKtn.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 589)

                e.Graphics.DrawString(lStr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 649)

                ' The last four labels of layout 4 are drawn at flt - 2, that is 10.1 world units,
                ' two less than the rest.
                e.Graphics.DrawString(ltlt2.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 334, 820)

                e.Graphics.DrawString(lBD3.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 451, 823)

                e.Graphics.DrawString(ltlt3.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 793)

                e.Graphics.DrawString(lDrsng2.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 568, 847)
            End If

            ' Layout 5 repeats layout 4's labels at slightly shifted positions and adds lBd4.
            If lblLoc = 5 Then
                lyout(e)
                e.Graphics.DrawString(lRdng.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 247)

                e.Graphics.DrawString(lPryr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 451, 220)

                e.Graphics.DrawString(lGst.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 247)

                e.Graphics.DrawString(lBD1.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 337)

                e.Graphics.DrawString(lTLT.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 226, 415)

                e.Graphics.DrawString(lDrsng.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 400, 415)

                e.Graphics.DrawString(lBD2.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 244, 514)

                e.Graphics.DrawString(lKtn.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 589)

                e.Graphics.DrawString(lStr.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 220, 649)

                e.Graphics.DrawString(ltlt2.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 325, 829)

                e.Graphics.DrawString(lBD3.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 451, 829)

                e.Graphics.DrawString(ltlt3.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 550, 802)

                e.Graphics.DrawString(lDrsng2.Text, New Font(myFont, flt - 2, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 568, 856)
                ' lBd4 is filled only by clcltn(5), so only layout 5 prints it.
                e.Graphics.DrawString(lBd4.Text, New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), Brushes.Black, 532, 370)
            End If
        Catch ex As Exception
            ' A drawing error is reported and the handler returns normally, so the page still ends
            ' with whatever was drawn before the failure.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Validates the three inputs in nested order: width, then height, then bedrooms. The first
    ''' failing input gets the message and the focus. Valid input is then matched against the fixed
    ''' layouts.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            ' Width must be non-blank and not exactly "0". Text such as "00" passes this check and
            ' is then rejected by the range tests below.
            If cw.Text <> "" And cw.Text.Trim <> "" And cw.Text <> "0" Then
                If ch.Text <> "" And ch.Text.Trim <> "" And ch.Text <> "0" Then
                    If cbBdRm.Text <> "" And cbBdRm.Text.Trim <> "" Then


                        ' Range tests are strict, so layout 1 takes widths 13 to 23, heights 26 to
                        ' 36 and exactly "1" bedroom. For example, 18 x 31 with 1 bedroom matches,
                        ' but 24 x 31 does not. VB's And evaluates every comparison, so a number
                        ' too large for Integer throws here and goes to the catch.
                        If CType(cw.Text, Integer) > 12 And CType(cw.Text, Integer) < 24 And (CType(ch.Text, Integer) > 25 And CType(ch.Text, Integer) < 37) And cbBdRm.Text = "1" Then
                            SImz(1)
                            clcltn(1)
                            lblLoc = 1


                        ElseIf CType(cw.Text, Integer) > 24 And CType(cw.Text, Integer) < 36 And (CType(ch.Text, Integer) > 43 And CType(ch.Text, Integer) < 55) And cbBdRm.Text = "3" Then
                            ' Widths 25 to 35, heights 44 to 54, with cbBdRm.Text "3".
                            SImz(2)
                            clcltn(2)
                            lblLoc = 2


                        ElseIf CType(cw.Text, Integer) > 29 And CType(cw.Text, Integer) < 41 And (CType(ch.Text, Integer) > 56 And CType(ch.Text, Integer) < 68) And cbBdRm.Text = "2" Then
                            ' Widths 30 to 40, heights 57 to 67, with cbBdRm.Text "2".
                            SImz(3)
                            clcltn(3)
                            lblLoc = 3

                        ElseIf CType(cw.Text, Integer) > 35 And CType(cw.Text, Integer) < 47 And (CType(ch.Text, Integer) > 62 And CType(ch.Text, Integer) < 74) And cbBdRm.Text = "3" Then
                            ' Widths 36 to 46, heights 63 to 73, with cbBdRm.Text "3". Its width
                            ' range does not overlap the earlier "3" branch, so order does not
                            ' matter between them.
                            SImz(4)
                            clcltn(4)
                            lblLoc = 4


                        ElseIf CType(cw.Text, Integer) > 35 And CType(cw.Text, Integer) < 47 And (CType(ch.Text, Integer) > 62 And CType(ch.Text, Integer) < 74) And cbBdRm.Text = "4" Then

                            ' Same size ranges as layout 4, told apart only by cbBdRm.Text "4".
                            SImz(5)
                            clcltn(5)
                            lblLoc = 5
                        Else

                            ' No layout fits, so the form returns to its blank state, with the
                            ' same resets as cw_KeyPress, before offering the predefined sizes.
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

                            ' The bedroom text is converted to Double only to choose singular or
                            ' plural wording. Non-numeric text throws here and is reported by the
                            ' catch.
                            If CType(cbBdRm.Text, Double) = 1 Then
                                strng = "Sorry This Size Map Is Not Available...! Do You Want To See Other Maps According To " & cbBdRm.Text & " Bedroom?"
                            Else
                                strng = "Sorry This Size Map Is Not Available...! Do You Want To See Other Maps According To " & cbBdRm.Text & " Bedrooms?"
                            End If
                            ' Yes reveals ComboBox1, which cbBdRm_SelectedIndexChanged has already
                            ' filled for this bedroom count. It also clears the typed size so the
                            ' two entry paths are not mixed.
                            If MsgBox(strng, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                                ComboBox1.Visible = True
                                cw.Text = ""
                                ch.Text = ""

                                ComboBox1.Focus()
                            Else
                                Exit Sub
                            End If

                        End If

                    Else
                        ' Reached when the bedroom box is blank or only whitespace, after width
                        ' and height have passed.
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
    ''' Changes an apostrophe keystroke by rewriting KeyChar instead of setting Handled, so the
    ''' control processes the substitute key in the apostrophe's place.
    ''' </summary>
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
    ''' Shared by both size boxes. Every key press, accepted or not, first clears the current
    ''' result. Only then are non-numeric keys rejected.
    ''' </summary>
    Private Sub cw_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ch.KeyPress, cw.KeyPress
        Try
            ' The reset happens before the digit check, so even a rejected key hides the print
            ' buttons and sets lblLoc to 0.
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

                ' Setting Handled stops the control from inserting the character. Keys for which
                ' IsNumber is false never reach the text.
                If Not (IsNumber(e.KeyChar)) Then e.Handled = True
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Scales each room on the chosen plan by room size × typed plot size ÷ reference plot size,
    ''' and writes it into the room's label. It then fills the header and shows the result panels.
    ''' Only labels belonging to layout imz are updated; the others keep older text, which PrintPage
    ''' ignores for this layout.
    ''' </summary>
    Private Sub clcltn(ByVal imz As Integer)
        Try

            Dim width As Integer
            Dim height As Integer

            '====1BHK===========
            If imz = 1 Then
                ' The divisors 18 and 31 match the 18 x 31 plan that SImz(1) loads. The Double
                ' result is narrowed to Integer with round-half-to-even. For example, a 20 x 35
                ' plot gives 20 × 4.5 ÷ 18 = 5 and 35 × 6.5 ÷ 31 ≈ 7.34, which becomes 7, so lStr
                ' shows 5' x 7'.
                width = CType(cw.Text, Integer) * 4.5 / 18
                height = CType(ch.Text, Integer) * 6.5 / 31
                lStr.Text = width & "' x " & height & "'"

                width = CType(cw.Text, Integer) * 12 / 18
                height = CType(ch.Text, Integer) * 10 / 31
                lBD1.Text = width & "' x " & height & "'"


                width = CType(cw.Text, Integer) * 7 / 18
                height = CType(ch.Text, Integer) * 6 / 31
                lKtn.Text = width & "' x " & height & "'"

                width = CType(cw.Text, Integer) * 11 / 18
                height = CType(ch.Text, Integer) * 8.5 / 31
                lDrng.Text = width & "' x " & height & "'"

                width = CType(cw.Text, Integer) * 5 / 18
                height = CType(ch.Text, Integer) * 8.5 / 31
                lTLT.Text = width & "' x " & height & "'"

            End If
            'Work End for 1BHK-----------------------------------

            '-------2BHK Start-----------------------------
            If imz = 2 Then

                ' For bd1
                width = CType(cw.Text, Integer) * 10 / 30
                ' Layout 2 scales against a 30 x 49 reference, matching the SW_2__30_X_49 image.
                height = CType(ch.Text, Integer) * 11 / 49
                lBD1.Text = width & "' x " & height & "'"

                'For Pryr
                width = CType(cw.Text, Integer) * 7 / 30
                height = CType(ch.Text, Integer) * 6 / 49
                lPryr.Text = width & "' x " & height & "'"

                ' For Readng
                width = CType(cw.Text, Integer) * 11 / 30
                height = CType(ch.Text, Integer) * 6 / 49
                lRdng.Text = width & "' x " & height & "'"

                ' For Store
                width = CType(cw.Text, Integer) * 10 / 30
                height = CType(ch.Text, Integer) * 6 / 49
                lStr.Text = width & "' x " & height & "'"

                '' For Washing
                width = CType(cw.Text, Integer) * 9 / 30
                height = CType(ch.Text, Integer) * 11 / 49
                lBD2.Text = width & "' x " & height & "'"
                'For table
                width = CType(cw.Text, Integer) * 10 / 30
                height = CType(ch.Text, Integer) * 7 / 49
                lTLT.Text = width & "' x " & height & "'"

                ' For Kitchen
                width = CType(cw.Text, Integer) * 9 / 30
                height = CType(ch.Text, Integer) * 9 / 49
                lKtn.Text = width & "' x " & height & "'"

                'For table2
                width = CType(cw.Text, Integer) * 6.5 / 30
                height = CType(ch.Text, Integer) * 10 / 49
                ltlt2.Text = width & "' x " & height & "'"

                ' For bd3
                width = CType(cw.Text, Integer) * 11.5 / 30
                height = CType(ch.Text, Integer) * 14 / 49
                lBD3.Text = width & "' x " & height & "'"
            End If
            'Work End for 2BHK-----------------------

            '-------------3BHK

            '--=========START------========
            If imz = 3 Then



                'FOR bd1
                width = CType(cw.Text, Integer) * 14 / 35
                ' Layout 3 scales against a 35 x 62 reference, matching the SW_3__35_X_62 image.
                height = CType(ch.Text, Integer) * 11 / 62
                lBD1.Text = width & "' x " & height & "'"

                'For Pryr
                width = CType(cw.Text, Integer) * 9 / 35
                height = CType(ch.Text, Integer) * 5.5 / 62
                lPryr.Text = width & "' x " & height & "'"

                ' For Readng
                width = CType(cw.Text, Integer) * 10 / 35
                height = CType(ch.Text, Integer) * 8 / 62
                lRdng.Text = width & "' x " & height & "'"

                'For table
                width = CType(cw.Text, Integer) * 9 / 35
                height = CType(ch.Text, Integer) * 6 / 62
                lTLT.Text = width & "' x " & height & "'"

                ''For Drssing
                width = CType(cw.Text, Integer) * 4.5 / 35
                height = CType(ch.Text, Integer) * 6 / 62
                lDrsng.Text = width & "' x " & height & "'"

                'For Store
                width = CType(cw.Text, Integer) * 8 / 35
                height = CType(ch.Text, Integer) * 8 / 62
                lStr.Text = width & "' x " & height & "'"

                ''For Drng
                width = CType(cw.Text, Integer) * 14 / 35
                height = CType(ch.Text, Integer) * 12.5 / 62
                lDrng.Text = width & "' x " & height & "'"


                ''For Kitchen
                width = CType(cw.Text, Integer) * 10 / 35
                height = CType(ch.Text, Integer) * 12 / 62
                lKtn.Text = width & "' x " & height & "'"


                'For Table2
                width = CType(cw.Text, Integer) * 6 / 35
                height = CType(ch.Text, Integer) * 7.5 / 62
                ltlt2.Text = width & "' x " & height & "'"

                'For drssing2
                width = CType(cw.Text, Integer) * 6 / 35
                height = CType(ch.Text, Integer) * 4.5 / 62
                lDrsng2.Text = width & "' x " & height & "'"

                'For tlt3
                width = CType(cw.Text, Integer) * 6 / 35
                height = CType(ch.Text, Integer) * 7 / 62
                ltlt3.Text = width & "' x " & height & "'"

                'for BD2
                width = CType(cw.Text, Integer) * 14 / 35
                height = CType(ch.Text, Integer) * 12 / 62
                lBD2.Text = width & "' x " & height & "'"
            End If

            ''--=========up On 3 Layout========-------

            ''==========4 Layout-===========

            If imz = 4 Then
                'For Reading
                width = CType(cw.Text, Integer) * 14 / 41
                ' Layout 4 scales against a 41 x 68 reference, matching the SW_4__41_X_68 image.
                height = CType(ch.Text, Integer) * 9 / 68
                lRdng.Text = width & "' x " & height & "'"

                'For Power Room
                width = CType(cw.Text, Integer) * 7 / 41
                height = CType(ch.Text, Integer) * 7 / 68
                lPryr.Text = width & "' x " & height & "'"

                'for Gust 
                width = CType(cw.Text, Integer) * 10 / 41
                height = CType(ch.Text, Integer) * 12 / 68
                lGst.Text = width & "' x " & height & "'"

                'FOR bd1
                width = CType(cw.Text, Integer) * 14 / 41
                height = CType(ch.Text, Integer) * 11 / 68
                lBD1.Text = width & "' x " & height & "'"
                ' For tlt
                width = CType(cw.Text, Integer) * 8 / 41
                height = CType(ch.Text, Integer) * 6 / 68
                lTLT.Text = width & "' x " & height & "'"

                'For Drssing
                width = CType(cw.Text, Integer) * 5 / 41
                height = CType(ch.Text, Integer) * 6 / 68
                lDrsng.Text = width & "' x " & height & "'"


                ''For bd2
                width = CType(cw.Text, Integer) * 14 / 41
                height = CType(ch.Text, Integer) * 15 / 68
                lBD2.Text = width & "' x " & height & "'"

                ' For Kitchen
                width = CType(cw.Text, Integer) * 12 / 41
                height = CType(ch.Text, Integer) * 10 / 68
                lKtn.Text = width & "' x " & height & "'"

                'For Store
                width = CType(cw.Text, Integer) * 7 / 41
                height = CType(ch.Text, Integer) * 7 / 68
                lStr.Text = width & "' x " & height & "'"

                '' tlt2
                width = CType(cw.Text, Integer) * 6 / 41
                height = CType(ch.Text, Integer) * 10 / 68
                ltlt2.Text = width & "' x " & height & "'"


                'For bd3
                width = CType(cw.Text, Integer) * 15 / 41
                height = CType(ch.Text, Integer) * 12 / 68
                lBD3.Text = width & "' x " & height & "'"
                ' For tlt3
                width = CType(cw.Text, Integer) * 7 / 41
                height = CType(ch.Text, Integer) * 7 / 68
                ltlt3.Text = width & "' x " & height & "'"

                'For Drssing2 
                width = CType(cw.Text, Integer) * 7 / 41
                height = CType(ch.Text, Integer) * 5 / 68
                lDrsng2.Text = width & "' x " & height & "'"


            End If

            ' Layout 5 uses the same 41 x 68 reference and mostly the same ratios as layout 4. It
            ' differs in the power room share and adds lBd4.
            If imz = 5 Then
                'For Reading
                width = CType(cw.Text, Integer) * 14 / 41
                height = CType(ch.Text, Integer) * 9 / 68
                lRdng.Text = width & "' x " & height & "'"

                'For Power Room
                width = CType(cw.Text, Integer) * 6 / 41
                height = CType(ch.Text, Integer) * 6 / 68
                ' Power room uses 6/41 and 6/68 here, against 7/41 and 7/68 in layout 4.
                lPryr.Text = width & "' x " & height & "'"

                'for Gust 
                width = CType(cw.Text, Integer) * 10 / 41
                height = CType(ch.Text, Integer) * 12 / 68
                lGst.Text = width & "' x " & height & "'"

                'FOR bd1
                width = CType(cw.Text, Integer) * 14 / 41
                height = CType(ch.Text, Integer) * 11 / 68
                lBD1.Text = width & "' x " & height & "'"
                ' For tlt
                width = CType(cw.Text, Integer) * 8 / 41
                height = CType(ch.Text, Integer) * 6 / 68
                lTLT.Text = width & "' x " & height & "'"

                'For Drssing
                width = CType(cw.Text, Integer) * 5 / 41
                height = CType(ch.Text, Integer) * 6 / 68
                lDrsng.Text = width & "' x " & height & "'"


                ''For bd2
                width = CType(cw.Text, Integer) * 14 / 41
                height = CType(ch.Text, Integer) * 15 / 68
                lBD2.Text = width & "' x " & height & "'"

                ' For Kitchen
                width = CType(cw.Text, Integer) * 12 / 41
                height = CType(ch.Text, Integer) * 10 / 68
                lKtn.Text = width & "' x " & height & "'"

                'For Store
                width = CType(cw.Text, Integer) * 7 / 41
                height = CType(ch.Text, Integer) * 7 / 68
                lStr.Text = width & "' x " & height & "'"

                '' tlt2
                width = CType(cw.Text, Integer) * 6 / 41
                height = CType(ch.Text, Integer) * 10 / 68
                ltlt2.Text = width & "' x " & height & "'"


                'For bd3
                width = CType(cw.Text, Integer) * 15 / 41
                height = CType(ch.Text, Integer) * 12 / 68
                lBD3.Text = width & "' x " & height & "'"
                ' For tlt3
                width = CType(cw.Text, Integer) * 7 / 41
                height = CType(ch.Text, Integer) * 7 / 68
                ltlt3.Text = width & "' x " & height & "'"

                'For Drssing2 
                width = CType(cw.Text, Integer) * 7 / 41
                height = CType(ch.Text, Integer) * 5 / 68
                lDrsng2.Text = width & "' x " & height & "'"

                'For bd4 
                width = CType(cw.Text, Integer) * 10 / 41
                height = CType(ch.Text, Integer) * 12 / 68
                ' lBd4 is set only in this branch, and only layout 5 prints it.
                lBd4.Text = width & "' x " & height & "'"


            End If

            ' The header is filled for any imz value. Label3 repeats the typed size, since the
            ' room figures are rounded estimates of it.
            lName.Text = "Name : " & MDIParent2.lCN.Text
            LAdd.Text = "Address : " & MDIParent2.lCA.Text
            Label3.Text = "Plot Size = " & cw.Text & "' x " & ch.Text & "'  (Approx.)"

            ' Shows the printing controls and panels only after the labels are filled, so they
            ' appear together with a complete result.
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
    ''' Shows the preview, which renders the page through PrintPage.
    ''' </summary>
    Private Sub btnPPrvw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPPrvw.Click
        Try

            PrintPreviewDialog1.ShowDialog()
            ' Settings from PrintDialog1 are copied only after the preview closes, so they apply
            ' to the next print or preview.
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the plan image for layouts 1 to 5. Any other number leaves PictureBox2's current image
    ''' in place.
    ''' </summary>
    Private Sub SImz(ByVal n As Integer)
        Try
            If n = 1 Then
                PictureBox2.Image = My.Resources.SW_1__18_X_31
            ElseIf n = 2 Then
                PictureBox2.Image = My.Resources.SW_2__30_X_49
            ElseIf n = 3 Then
                PictureBox2.Image = My.Resources.SW_3__35_X_62
            ElseIf n = 4 Then
                PictureBox2.Image = My.Resources.SW_4__41_X_68
            ElseIf n = 5 Then
                ' Layouts 4 and 5 share the 41 x 68 size but have separate images.
                PictureBox2.Image = My.Resources.SW_5__41_X_68
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the predefined-size list whenever the bedroom count changes, so ComboBox1 only
    ''' offers sizes stored for that count.
    ''' </summary>
    Private Sub cbBdRm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBdRm.SelectedIndexChanged
        Try
            ComboBox1.Items.Clear()

            ' Options are the WH values for this bedroom count with Drcn 'SW', sorted by WH. CInt
            ' throws on non-numeric bedroom text, and the catch reports it.
            entry_combo("Select WH from W_H where BR=" & CInt(cbBdRm.Text) & " and Drcn='SW' order by WH", ComboBox1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Apostrophes in the selected text are doubled so the value stays inside the SQL
            ' string literal. The row is matched on size, bedroom count and Drcn together.
            executereader("Select * from W_H where WH='" & ComboBox1.Text.Replace("'", "''") & "' and BR=" & CInt(cbBdRm.Text) & " and Drcn='SW'")


            If MyReader.Read = True Then

                ' The stored Nmbr value chooses the plan image. A value outside 1 to 5 leaves the
                ' previous image.
                SImz(MyReader.Item("Nmbr"))
                ' 2000 makes PrintPage draw only lyout's image, header and footer. No room sizes
                ' are computed for a predefined size.
                lblLoc = 2000

                lName.Text = "Name : " & MDIParent2.lCN.Text
                LAdd.Text = "Address : " & MDIParent2.lCA.Text
                ' The plot size shown is the selected WH text as stored, not typed width and
                ' height.
                Label3.Text = "Plot Size = " & ComboBox1.Text & "  (Approx.)"


                btnPrnt.Visible = True
                btnPPrvw.Visible = True
                PictureBox2.Visible = True
                GroupBox1.Visible = True
                GroupBox2.Visible = True
                PictureBox3.Visible = True
            Else
                ' No matching row leaves the form as it was.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Draws the parts common to every printed plan: the image, customer header, colour advice,
    ''' about text, a rule line and two centred footers.
    ''' </summary>
    Private Sub lyout(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Try
            Dim lftrlen As Integer : Dim spac As Integer
            Dim flt As Single = 12.1
            Dim myFont As String = "Microsoft Sans Serif"
            Dim ftrPad As String = "" : Dim ftrPad2 As String = ""
            lftrlen = 0 : spac = 0

            ' The Using block disposes the three fonts once the page parts are drawn. fntBig is
            ' three units larger for the customer name.
            Using fntBig As New Font(myFont, flt + 3, FontStyle.Regular, GraphicsUnit.World), fntReg As New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World), fntAnsi As New Font(myFont, flt, FontStyle.Regular, GraphicsUnit.World, 0)
            ' The image is drawn unscaled at the page origin. The fixed label coordinates in
            ' PrintPage assume this placement.
            e.Graphics.DrawImage(PictureBox2.Image, New Point(0, 0))


            ' Name, address and plot size are stacked at the top-left at fixed positions.
            e.Graphics.DrawString(lName.Text, fntBig, Brushes.Black, 46, 22)

            e.Graphics.DrawString(LAdd.Text, fntReg, Brushes.Black, 46, 55)

            e.Graphics.DrawString(Label3.Text, fntReg, Brushes.Black, 46, 82)

            ' Colour advice and about text sit near the bottom, above the rule line at 1012.
            e.Graphics.DrawString(lClr.Text, fntReg, Brushes.Black, 46, 964)

            e.Graphics.DrawString(lAbtUs.Text, fntAnsi, Brushes.Black, 46, 1000)
            lline.Text = "---------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------"
            ' Footers are centred by character count against a 190-character line. For example, a
            ' 40-character footer gives 150, and the inclusive loop adds 76 non-breaking spaces.
            ' An odd difference such as 149 is first raised to 150. A footer longer than 190 gives
            ' a negative count, and the loop adds nothing.
            lftrlen = 190 - LFtr.Text.Length
            If lftrlen Mod 2 = 0 Then
            Else
                lftrlen = lftrlen + 1
            End If


            ' The loop runs from 0 to the half inclusive, so it adds one space more than half the
            ' difference.
            For spac = 0 To lftrlen / 2
                ftrPad = ChrW(160) & ftrPad
            Next spac
            ' The second footer is padded the same way from its own length.
            lftrlen = 190 - lftr2.Text.Length
            If lftrlen Mod 2 = 0 Then
            Else
                lftrlen = lftrlen + 1
            End If
            For spac = 0 To lftrlen / 2
                ftrPad2 = ChrW(160) & ftrPad2
            Next spac

            ' The rule and both footers are drawn at fixed positions. Centring is by character
            ' count, not measured width, so with this proportional font it is approximate.
            e.Graphics.DrawString(lline.Text, fntAnsi, Brushes.Black, 46, 1012)
            e.Graphics.DrawString(ftrPad & LFtr.Text, fntAnsi, Brushes.Black, 46, 1036)
            e.Graphics.DrawString(ftrPad2 & lftr2.Text, fntAnsi, Brushes.Black, 46, 1053)
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
