' Lets the user enter a width, a height and a bedroom count, then picks a numbered layout whose
' fixed size ranges match them. Button1_Click checks the three inputs in order and tests them
' against a chain of range conditions. On the first match it passes that layout number to SImz and
' then clcltn, and stores it in lblLoc. If nothing matches, it resets the display, sets lblLoc to
' 0 and offers to reveal ComboBox1. Typing in cw or ch runs the same reset, so a shown result
' never outlives an edit, and the key handler discards characters that IsNumber rejects.
Partial Public Class MDFcngNW
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Width, height and bedroom count are validated in that order. An empty,
            ' whitespace-only or exactly "0" value stops at its own message further down.
            If cw.Text <> "" And cw.Text.Trim <> "" And cw.Text <> "0" Then
                If ch.Text <> "" And ch.Text.Trim <> "" And ch.Text <> "0" Then
                    If cbBdRm.Text <> "" And cbBdRm.Text.Trim <> "" Then
                        ' Bounds are exclusive and branches are tried top to bottom, so the first
                        ' match wins. For example, width 20, height 30 and "1" satisfies this
                        ' branch (12<20<24, 25<30<37) and also the next one, but layout 1 is
                        ' chosen. Text that CType cannot turn into an Integer throws, and the
                        ' Catch at the end shows the message.
                        If CType(cw.Text, Integer) > 12 And CType(cw.Text, Integer) < 24 And CType(ch.Text, Integer) > 25 And CType(ch.Text, Integer) < 37 And cbBdRm.Text = "1" Then
                            Call SImz(1)
                            Call clcltn(1)
                            lblLoc = 1
                        ElseIf CType(cw.Text, Integer) > 12 And CType(cw.Text, Integer) < 24 And CType(ch.Text, Integer) > 24 And CType(ch.Text, Integer) < 42 And cbBdRm.Text = "1" Then
                            Call SImz(2)
                            Call clcltn(2)
                            lblLoc = 2
                        ElseIf CType(cw.Text, Integer) > 20 And CType(cw.Text, Integer) < 32 And CType(ch.Text, Integer) > 34 And CType(ch.Text, Integer) < 46 And cbBdRm.Text = "2" Then
                            Call SImz(3)
                            Call clcltn(3)
                            lblLoc = 3
                        ElseIf CType(cw.Text, Integer) > 25 And CType(cw.Text, Integer) < 37 And CType(ch.Text, Integer) > 43 And CType(ch.Text, Integer) < 55 And cbBdRm.Text = "3" Then
                            Call SImz(4)
                            Call clcltn(4)
                            lblLoc = 4
                        ElseIf CType(cw.Text, Integer) > 29 And CType(cw.Text, Integer) < 41 And CType(ch.Text, Integer) > 58 And CType(ch.Text, Integer) < 70 And cbBdRm.Text = "4" Then
                            Call SImz(5)
                            Call clcltn(5)
                            lblLoc = 5
                        ElseIf CType(cw.Text, Integer) > 32 And CType(cw.Text, Integer) < 44 And CType(ch.Text, Integer) > 62 And CType(ch.Text, Integer) < 74 And cbBdRm.Text = "4" Then
                            Call SImz(6)
                            Call clcltn(6)
                            lblLoc = 6
                        ElseIf CType(cw.Text, Integer) > 34 And CType(cw.Text, Integer) < 49 And CType(ch.Text, Integer) > 58 And CType(ch.Text, Integer) < 76 And cbBdRm.Text = "4" Then
                            Call SImz(7)
                            Call clcltn(7)
                            lblLoc = 7
                        ElseIf CType(cw.Text, Integer) > 29 And CType(cw.Text, Integer) < 41 And CType(ch.Text, Integer) > 22 And CType(ch.Text, Integer) < 34 And cbBdRm.Text = "1" Then
                            Call SImz(8)
                            Call clcltn(8)
                            lblLoc = 8
                        ElseIf CType(cw.Text, Integer) > 26 And CType(cw.Text, Integer) < 44 And CType(ch.Text, Integer) > 26 And CType(ch.Text, Integer) < 44 And cbBdRm.Text = "1" Then
                            Call SImz(9)
                            Call clcltn(9)
                            lblLoc = 9
                        ElseIf CType(cw.Text, Integer) > 38 And CType(cw.Text, Integer) < 56 And CType(ch.Text, Integer) > 23 And CType(ch.Text, Integer) < 40 And cbBdRm.Text = "1" Then
                            ' Layout numbers are not contiguous: 10 and 12 are never chosen by
                            ' this chain.
                            Call SImz(11)
                            Call clcltn(11)
                            lblLoc = 11

                        ElseIf CType(cw.Text, Integer) > 25 And CType(cw.Text, Integer) < 37 And CType(ch.Text, Integer) > 40 And CType(ch.Text, Integer) < 52 And cbBdRm.Text = "1" Then
                            Call SImz(13)
                            Call clcltn(13)
                            lblLoc = 13
                        ElseIf CType(cw.Text, Integer) > 56 And CType(cw.Text, Integer) < 67 And CType(ch.Text, Integer) > 37 And CType(ch.Text, Integer) < 49 And cbBdRm.Text = "2" Then
                            Call SImz(14)
                            Call clcltn(14)
                            lblLoc = 14

                        ElseIf CType(cw.Text, Integer) > 37 And CType(cw.Text, Integer) < 49 And CType(ch.Text, Integer) > 54 And CType(ch.Text, Integer) < 66 And cbBdRm.Text = "1" Then
                            Call SImz(15)
                            Call clcltn(15)
                            lblLoc = 15

                        ElseIf CType(cw.Text, Integer) > 30 And CType(cw.Text, Integer) < 42 And CType(ch.Text, Integer) > 17 And CType(ch.Text, Integer) < 29 And cbBdRm.Text = "1" Then
                            Call SImz(16)
                            Call clcltn(16)
                            lblLoc = 16
                        ElseIf CType(cw.Text, Integer) > 16 And CType(cw.Text, Integer) < 28 And CType(ch.Text, Integer) > 30 And CType(ch.Text, Integer) < 42 And cbBdRm.Text = "1" Then
                            Call SImz(17)
                            Call clcltn(17)
                            lblLoc = 17

                        Else
                            ' No range matched, so the display is cleared to the background image
                            ' and lblLoc is set to 0 to mean no layout is chosen. This is the same
                            ' reset that typing in cw or ch performs.
                            PictureBox2.Image = My.Resources.Background_20Well_20House
                            lblLoc = 0
                            btnPrnt.Visible = False
                            btnPPrvw.Visible = False
                            lName.Text = ""
                            LAdd.Text = ""
                            Label3.Text = ""
                            GroupBox1.Visible = False
                            GroupBox2.Visible = False
                            PictureBox3.Visible = False

                            ' The count is compared as a Double only to choose between singular
                            ' and plural wording. It has already been checked as non-empty, but
                            ' non-numeric text throws here.
                            If CType(cbBdRm.Text, Double) = 1 Then
                                strng = "Sorry This Size Map Is Not Available...! Do You Want To See Other Maps According To " & cbBdRm.Text & " Bedroom?"
                            Else
                                strng = "Sorry This Size Map Is Not Available...! Do You Want To See Other Maps According To " & cbBdRm.Text & " Bedrooms?"
                            End If

                            ' Yes clears both sizes and reveals ComboBox1, so the next click stops
                            ' at the width check until new values are typed. No leaves the reset
                            ' display as it is.
                            If MsgBox(strng, (MsgBoxStyle.YesNo)) = MsgBoxResult.Yes Then
                                ComboBox1.Visible = True
                                cw.Text = ""
                                ch.Text = ""
                                ComboBox1.Focus()
                            Else
                                Exit Sub
                            End If
                        End If

                    Else
                        ' Each failed check shows its own message and moves focus to the control
                        ' that needs input.
                        MsgBox("Please Fill No. Of Bed Rooms !")
                        cbBdRm.Focus()
                        Exit Sub
                    End If

                Else
                    MsgBox("Please Enter Height !")
                    ch.Focus()
                    Exit Sub
                End If

            Else
                MsgBox("Please Enter Width !")
                cw.Focus()
                Exit Sub
            End If

        Catch ex As Exception
            ' Catches any error from the branches above, including failed text-to-number
            ' conversions, and shows only its message.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub txtMiddleName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            ' A typed apostrophe is replaced with the character held in BACKSPACE, so the
            ' apostrophe itself is never inserted.
            If CStr(e.KeyChar) = "'" Then
                e.KeyChar = BACKSPACE
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Shared by both size boxes. Every key press, even one that ends up discarded, first hides
    ''' earlier results and sets lblLoc to 0.
    ''' </summary>
    Private Sub cw_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ch.KeyPress, cw.KeyPress
        Try
            ComboBox1.Visible = False

            PictureBox2.Image = My.Resources.Background_20Well_20House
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
                ' Marking the event Handled stops the text box from inserting the character.
                ' Characters that IsNumber accepts pass through unchanged.
                If Not IsNumber(e.KeyChar) Then
                    e.Handled = True
                Else
                    Exit Sub
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
