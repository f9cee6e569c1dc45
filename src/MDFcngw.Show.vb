' Checks a typed width, height and bedroom count against a fixed table of size windows. On the
' first window that fits, it passes that window's index to SImz and clcltn and stores it in
' lblLoc. The width and height boxes share one key handler. It rejects keys that IsNumber does not
' accept, and on every key it resets the display to the background picture, hidden print buttons
' and empty labels. When no window fits, the same reset runs and the user may switch to ComboBox1
' to browse by bedroom count. lblLoc holds the chosen index, or 0 after any reset.
Partial Public Class MDFcngw
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the inputs in the order width, height, bedrooms, and stops at the first blank one
    ''' with a prompt and focus on that box. A value of exactly "0" counts as blank, but "00" passes
    ''' and then matches no window. Any exception, such as CInt overflowing on a very long digit
    ''' string, is shown in a message box instead of propagating.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If cw.Text <> "" And cw.Text.Trim <> "" And cw.Text <> "0" Then
                If ch.Text <> "" And ch.Text.Trim <> "" And ch.Text <> "0" Then
                    If cbBdRm.Text <> "" And cbBdRm.Text.Trim <> "" Then


                        ' Each window is an open interval, tested from top to bottom, and the
                        ' first match wins. Width 30 and height 45 with 2 bedrooms fit both this
                        ' window (23-33 by 41-51) and window 5 (23-33 by 45-55), and get 1. VB And
                        ' does not short-circuit, so every CInt in a condition is evaluated.
                        If CInt(cw.Text) > 22 And CInt(cw.Text) < 34 And (CInt(ch.Text) > 40 And CInt(ch.Text) < 52) And cbBdRm.Text = "2" Then
                            ' SImz and clcltn get the same index, and lblLoc is set only after
                            ' both return, so if either throws, lblLoc keeps its earlier value.
                            SImz(1)
                            clcltn(1)
                            lblLoc = 1
                        ElseIf CInt(cw.Text) > 36 And CInt(cw.Text) < 48 And (CInt(ch.Text) > 67 And CInt(ch.Text) < 79) And cbBdRm.Text = "2" Then

                            SImz(2)
                            clcltn(2)
                            lblLoc = 2

                        ElseIf CInt(cw.Text) > 26 And CInt(cw.Text) < 38 And (CInt(ch.Text) > 47 And CInt(ch.Text) < 59) And cbBdRm.Text = "2" Then

                            SImz(3)
                            clcltn(3)
                            lblLoc = 3

                        ElseIf CInt(cw.Text) > 22 And CInt(cw.Text) < 34 And (CInt(ch.Text) > 54 And CInt(ch.Text) < 66) And cbBdRm.Text = "2" Then

                            SImz(4)
                            clcltn(4)
                            lblLoc = 4

                        ElseIf CInt(cw.Text) > 22 And CInt(cw.Text) < 34 And (CInt(ch.Text) > 44 And CInt(ch.Text) < 56) And cbBdRm.Text = "2" Then

                            SImz(5)
                            clcltn(5)
                            lblLoc = 5

                        ElseIf CInt(cw.Text) > 20 And CInt(cw.Text) < 32 And (CInt(ch.Text) > 48 And CInt(ch.Text) < 60) And cbBdRm.Text = "2" Then

                            SImz(6)
                            clcltn(6)
                            lblLoc = 6

                        ElseIf CInt(cw.Text) > 22 And CInt(cw.Text) < 34 And (CInt(ch.Text) > 54 And CInt(ch.Text) < 66) And cbBdRm.Text = "1" Then

                            ' Uses the same width and height window as 4 but needs 1 bedroom.
                            ' Bedrooms are compared as text, so "01" matches neither.
                            SImz(7)
                            clcltn(7)
                            lblLoc = 7

                        ElseIf CInt(cw.Text) > 23 And CInt(cw.Text) < 35 And (CInt(ch.Text) > 50 And CInt(ch.Text) < 62) And cbBdRm.Text = "2" Then

                            SImz(8)
                            clcltn(8)
                            lblLoc = 8

                        ElseIf CInt(cw.Text) > 19 And CInt(cw.Text) < 31 And (CInt(ch.Text) > 35 And CInt(ch.Text) < 47) And cbBdRm.Text = "2" Then

                            SImz(9)
                            clcltn(9)
                            lblLoc = 9

                        ElseIf CInt(cw.Text) > 22 And CInt(cw.Text) < 34 And (CInt(ch.Text) > 38 And CInt(ch.Text) < 50) And cbBdRm.Text = "2" Then

                            SImz(10)
                            clcltn(10)
                            lblLoc = 10

                        ElseIf CInt(cw.Text) > 8.5 And CInt(cw.Text) < 20.5 And (CInt(ch.Text) > 42 And CInt(ch.Text) < 54) And cbBdRm.Text = "1" Then

                            ' CInt yields whole numbers, so these fractional bounds admit widths 9
                            ' through 20.
                            SImz(11)
                            clcltn(11)
                            lblLoc = 11

                        ElseIf CInt(cw.Text) > 24 And CInt(cw.Text) < 36 And (CInt(ch.Text) > 44 And CInt(ch.Text) < 56) And cbBdRm.Text = "3" Then

                            SImz(12)
                            clcltn(12)
                            lblLoc = 12

                        ElseIf CInt(cw.Text) > 29 And CInt(cw.Text) < 41 And (CInt(ch.Text) > 59 And CInt(ch.Text) < 71) And cbBdRm.Text = "4" Then

                            SImz(13)
                            clcltn(13)
                            lblLoc = 13

                        ElseIf CInt(cw.Text) > 34.5 And CInt(cw.Text) < 46.5 And (CInt(ch.Text) > 62 And CInt(ch.Text) < 74) And cbBdRm.Text = "4" Then

                            ' The fractional bounds admit widths 35 through 46.
                            SImz(14)
                            clcltn(14)
                            lblLoc = 14

                        ElseIf CInt(cw.Text) > 15 And CInt(cw.Text) < 29 And (CInt(ch.Text) > 37 And CInt(ch.Text) < 51) And cbBdRm.Text = "1" Then

                            ' A 1-bedroom entry of width 20 and height 40 lands here, because
                            ' window 7 needs width 23-33 and window 11 needs height 43-53.
                            SImz(15)
                            clcltn(15)
                            lblLoc = 15

                        ElseIf CInt(cw.Text) > 20 And CInt(cw.Text) < 32 And (CInt(ch.Text) > 40 And CInt(ch.Text) < 52) And cbBdRm.Text = "2" Then

                            SImz(16)
                            clcltn(16)
                            lblLoc = 16

                        ElseIf CInt(cw.Text) > 20 And CInt(cw.Text) < 32 And (CInt(ch.Text) > 43 And CInt(ch.Text) < 55) And cbBdRm.Text = "2" Then

                            SImz(17)
                            clcltn(17)
                            lblLoc = 17

                        ElseIf CInt(cw.Text) > 19 And CInt(cw.Text) < 33 And (CInt(ch.Text) > 33 And CInt(ch.Text) < 49) And cbBdRm.Text = "1" Then

                            SImz(18)
                            clcltn(18)
                            lblLoc = 18

                        Else
                            ' No window matched. The display is reset as in the key handler, but
                            ' ComboBox1 is left alone until the user answers.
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
                            ' Only a count of 1 gets the singular "Bedroom"; 3, for example, gives
                            ' "3 Bedrooms".
                            If cbBdRm.Text = 1 Then
                                strng = "Sorry This Size Map Is Not Available...! Do You Want To See Other Maps According To " + cbBdRm.Text + " Bedroom?"
                            Else
                                strng = "Sorry This Size Map Is Not Available...! Do You Want To See Other Maps According To " + cbBdRm.Text + " Bedrooms?"
                            End If
                            If MsgBox(strng, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                                ' Accepting switches to browsing by bedroom count. The size boxes
                                ' are cleared, so the next click asks for width again instead of
                                ' repeating the failed search.
                                ComboBox1.Visible = True
                                cw.Text = ""
                                ch.Text = ""
                                ComboBox1.Focus()
                                Exit Sub
                            Else
                                Exit Sub
                            End If
                        End If
                    Else
                        MsgBox("Please Fill No. Of Bed Rooms !")
                        Me.cbBdRm.Focus()
                    End If
                Else
                    MsgBox("Please Enter Height !")
                    Me.ch.Focus()
                End If
            Else
                MsgBox("Please Enter Width !")
                Me.cw.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Replaces a typed apostrophe with CChar(BACKSPACE), so the apostrophe itself never reaches
    ''' the box; all other keys pass through unchanged.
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
    ''' The reset runs before the key is checked, so even a rejected key clears the shown map,
    ''' lblLoc and the labels. Any edit makes the last result stale until Button1 is clicked again.
    ''' </summary>
    Private Sub cw_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ch.KeyPress, cw.KeyPress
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
                If IsNumber(e.KeyChar) Then

                Else
                    ' Marking the key handled stops it from being inserted, so letters typed into
                    ' these boxes never reach the CInt calls in Button1_Click.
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
