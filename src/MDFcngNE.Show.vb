' Handles a form that matches an entered width, height and bedroom count to a numbered map, and
' controls what the result area shows. The button handler checks the three inputs in order. It
' then tries a fixed sequence of size bands and passes the first matching index to SImz and
' clcltn, also storing it in lblLoc. When no band matches, it clears the display to its empty
' state and offers other maps. Typing in either dimension box clears any shown result first, so
' the display always needs a fresh button click after an edit.
Partial Public Class MDFcngNE
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try

            ' Each field is rejected when empty, all whitespace or exactly "0", though a value
            ' such as "00" passes. VB's And does not short-circuit, so every comparison in a line
            ' is evaluated.
            If cw.Text <> "" And cw.Text.Trim <> "" And cw.Text <> "0" Then
                If ch.Text <> "" And ch.Text.Trim <> "" And ch.Text <> "0" Then
                    If cbBdRm.Text <> "" And cbBdRm.Text.Trim <> "" Then
                        ' Bounds are exclusive, so this first band accepts widths 13 to 23 and
                        ' heights 26 to 36. Bands overlap, so the first match in this order wins.
                        ' For example, width 30, height 35 and one bedroom fails the bands before
                        ' index 7 and stops at 7, even though index 10's band would also match.
                        ' CInt throws on non-numeric text, and that error is reported by the outer
                        ' Catch.
                        If CInt(cw.Text) > 12 And CInt(cw.Text) < 24 And (CInt(ch.Text) > 25 And CInt(ch.Text) < 37) And cbBdRm.Text = "1" Then
                            SImz(1)
                            clcltn(1)
                            lblLoc = 1
                        ElseIf CInt(cw.Text) > 19 And CInt(cw.Text) < 31 And (CInt(ch.Text) > 35 And CInt(ch.Text) < 47) And cbBdRm.Text = "2" Then
                            SImz(2)
                            clcltn(2)
                            lblLoc = 2
                        ElseIf CInt(cw.Text) > 24 And CInt(cw.Text) < 36 And (CInt(ch.Text) > 45 And CInt(ch.Text) < 57) And cbBdRm.Text = "2" Then
                            SImz(3)
                            clcltn(3)
                            lblLoc = 3
                        ElseIf CInt(cw.Text) > 29 And CInt(cw.Text) < 41 And (CInt(ch.Text) > 55 And CInt(ch.Text) < 67) And cbBdRm.Text = "2" Then
                            SImz(4)
                            clcltn(4)
                            lblLoc = 4
                        ElseIf CInt(cw.Text) > 34 And CInt(cw.Text) < 46 And (CInt(ch.Text) > 59 And CInt(ch.Text) < 71) And cbBdRm.Text = "3" Then
                            SImz(5)
                            clcltn(5)
                            lblLoc = 5
                        ElseIf CInt(cw.Text) > 21 And CInt(cw.Text) < 33 And (CInt(ch.Text) > 29 And CInt(ch.Text) < 41) And cbBdRm.Text = "1" Then
                            SImz(7)
                            clcltn(7)
                            lblLoc = 7
                        ElseIf CInt(cw.Text) > 32 And CInt(cw.Text) < 44 And (CInt(ch.Text) > 21 And CInt(ch.Text) < 33) And cbBdRm.Text = "1" Then
                            SImz(8)
                            clcltn(8)
                            lblLoc = 8
                        ElseIf CInt(cw.Text) > 29 And CInt(cw.Text) < 41 And (CInt(ch.Text) > 21 And CInt(ch.Text) < 33) And cbBdRm.Text = "1" Then
                            SImz(9)
                            clcltn(9)
                            lblLoc = 9
                        ElseIf CInt(cw.Text) > 29 And CInt(cw.Text) < 41 And (CInt(ch.Text) > 30 And CInt(ch.Text) < 42) And cbBdRm.Text = "1" Then
                            SImz(10)
                            clcltn(10)
                            lblLoc = 10
                        ElseIf CInt(cw.Text) > 41 And CInt(cw.Text) < 52 And (CInt(ch.Text) > 25 And CInt(ch.Text) < 37) And cbBdRm.Text = "1" Then
                            SImz(11)
                            clcltn(11)
                            lblLoc = 11
                        ElseIf CInt(cw.Text) > 36 And CInt(cw.Text) < 48 And (CInt(ch.Text) > 51 And CInt(ch.Text) < 63) And cbBdRm.Text = "2" Then
                            SImz(12)
                            clcltn(12)
                            lblLoc = 12
                        ElseIf CInt(cw.Text) > 16 And CInt(cw.Text) < 28 And (CInt(ch.Text) > 30 And CInt(ch.Text) < 42) And cbBdRm.Text = "1" Then
                            SImz(13)
                            clcltn(13)
                            lblLoc = 13
                        ElseIf CInt(cw.Text) > 29 And CInt(cw.Text) < 41 And (CInt(ch.Text) > 16 And CInt(ch.Text) < 28) And cbBdRm.Text = "1" Then
                            SImz(14)
                            clcltn(14)
                            lblLoc = 14
                        Else
                            ' Puts the form into the same cleared state that a key press in either
                            ' dimension box produces, with lblLoc set to 0.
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
                            ' The combo text is compared with the integer 1, so it is converted to
                            ' a number. This picks the singular "Bedroom" only for a count of one.
                            If cbBdRm.Text = 1 Then
                                strng = "Sorry This Size Map Is Not Available...! Do You Want To See Other Maps According To " & cbBdRm.Text & " Bedroom?"
                            Else
                                strng = "Sorry This Size Map Is Not Available...! Do You Want To See Other Maps According To " & cbBdRm.Text & " Bedrooms?"
                            End If

                            Dim result1 As MsgBoxResult = MsgBox(strng, MsgBoxStyle.YesNo)
                            ' Yes shows ComboBox1 and empties both dimensions so the user picks
                            ' from it instead. No leaves the cleared display as it is.
                            If result1 = MsgBoxResult.Yes Then
                                ComboBox1.Visible = True
                                cw.Text = ""
                                ch.Text = ""
                                ComboBox1.Focus()
                            Else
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
    Private Sub txtMiddleName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        Try
            ' An apostrophe keystroke is replaced by the BACKSPACE character rather than being
            ' inserted.
            If e.KeyChar = "'" Then
                e.KeyChar = CChar(BACKSPACE)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Serves both the width and height boxes.
    ''' </summary>
    Private Sub cw_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ch.KeyPress, cw.KeyPress

        Try
            ' Runs on every key press, including ones rejected below, so any earlier map, buttons
            ' and labels disappear as soon as a dimension is edited.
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
                ' Setting Handled stops the character from reaching the text box, so only keys
                ' IsNumber accepts are typed.
                If IsNumber(e.KeyChar) = False Then
                    e.Handled = True
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
