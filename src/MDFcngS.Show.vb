' Matches a typed width, height and bedroom count against eighteen fixed size cases and shows the
' plan for the first case that fits. When a case matches, its number goes to SImz and clcltn and
' is kept in lblLoc. When none matches, the result area is reset and the user may switch to
' ComboBox1. Any key typed into the width or height box clears the same result state, so a shown
' result never outlives an edit. Every exception is reported in a message box rather than stopping
' the form.
Partial Public Class MDFcngS
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Checks the inputs in a fixed order: width, then height, then bedrooms. The first failure
    ''' shows its own prompt and puts focus back on that box, so only one problem is reported per
    ''' click.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' A box holding only spaces fails the Trim test, and a literal "0" is refused. Later,
            ' non-numeric text makes CInt throw, which the Catch at the end shows as a message.
            If cw.Text <> "" And cw.Text.Trim <> "" And cw.Text <> "0" Then
                If ch.Text <> "" And ch.Text.Trim <> "" And ch.Text <> "0" Then
                    If cbBdRm.Text <> "" And cbBdRm.Text.Trim <> "" Then


                        ' All bounds are strict, so width 30 or 42 fails this case. The cases are
                        ' tried top to bottom and the first match wins, which matters where ranges
                        ' overlap. For example, width 33, height 60 and "3" bedrooms fits case 3
                        ' (29–41, 58–70), case 5 (31–43, 56–68) and case 12 (32–44, 58–70), but
                        ' only case 3 runs. Reordering the branches changes which plan is shown.
                        If CInt(cw.Text) > 30 And CInt(cw.Text) < 42 And (CInt(ch.Text) > 45 And CInt(ch.Text) < 57) And cbBdRm.Text = "2" Then
                            ' Every branch follows the same pattern: SImz, then clcltn, then
                            ' lblLoc, all with that branch's case number.
                            SImz(1)
                            clcltn(1)
                            lblLoc = 1
                        ElseIf (CInt(cw.Text) > 12 And CInt(cw.Text) < 24 And (CInt(ch.Text) > 26 And CInt(ch.Text) < 38) And cbBdRm.Text = "1") Then
                            SImz(2)
                            clcltn(2)
                            lblLoc = 2
                        ElseIf CInt(cw.Text) > 29 And CInt(cw.Text) < 41 And (CInt(ch.Text) > 58 And CInt(ch.Text) < 70) And cbBdRm.Text = "3" Then
                            SImz(3)
                            clcltn(3)
                            lblLoc = 3
                        ElseIf (CInt(cw.Text) > 22 And CInt(cw.Text) < 34 And (CInt(ch.Text) > 58 And CInt(ch.Text) < 70) And cbBdRm.Text = "1") Then
                            SImz(4)
                            clcltn(4)
                            lblLoc = 4
                        ElseIf CInt(cw.Text) > 31 And CInt(cw.Text) < 43 And (CInt(ch.Text) > 56 And CInt(ch.Text) < 68) And cbBdRm.Text = "3" Then
                            SImz(5)
                            clcltn(5)
                            lblLoc = 5
                        ElseIf (CInt(cw.Text) > 20 And CInt(cw.Text) < 32 And (CInt(ch.Text) > 35 And CInt(ch.Text) < 47) And cbBdRm.Text = "2") Then
                            SImz(6)
                            clcltn(6)
                            lblLoc = 6
                        ElseIf (CInt(cw.Text) > 26 And CInt(cw.Text) < 38 And (CInt(ch.Text) > 61 And CInt(ch.Text) < 73) And cbBdRm.Text = "2") Then
                            SImz(7)
                            clcltn(7)
                            lblLoc = 7
                        ElseIf CInt(cw.Text) > 23 And CInt(cw.Text) < 35 And (CInt(ch.Text) > 44 And CInt(ch.Text) < 56) And cbBdRm.Text = "3" Then
                            SImz(8)
                            clcltn(8)
                            lblLoc = 8
                        ElseIf CInt(cw.Text) > 26 And CInt(cw.Text) < 38 And (CInt(ch.Text) > 46 And CInt(ch.Text) < 58) And cbBdRm.Text = "2" Then
                            SImz(9)
                            clcltn(9)
                            lblLoc = 9
                        ElseIf CInt(cw.Text) > 24 And CInt(cw.Text) < 36 And (CInt(ch.Text) > 38 And CInt(ch.Text) < 50) And cbBdRm.Text = "2" Then
                            SImz(10)
                            clcltn(10)
                            lblLoc = 10
                        ElseIf CInt(cw.Text) > 9 And CInt(cw.Text) < 21 And (CInt(ch.Text) > 44 And CInt(ch.Text) < 56) And cbBdRm.Text = "1" Then
                            SImz(11)
                            clcltn(11)
                            lblLoc = 11
                        ElseIf CInt(cw.Text) > 32 And CInt(cw.Text) < 44 And (CInt(ch.Text) > 58 And CInt(ch.Text) < 70) And cbBdRm.Text = "3" Then
                            SImz(12)
                            clcltn(12)
                            lblLoc = 12
                        ElseIf CInt(cw.Text) > 34 And CInt(cw.Text) < 46 And (CInt(ch.Text) > 67 And CInt(ch.Text) < 79) And cbBdRm.Text = "3" Then
                            SImz(13)
                            clcltn(13)
                            lblLoc = 13
                        ElseIf CInt(cw.Text) > 19 And CInt(cw.Text) < 31 And (CInt(ch.Text) > 56 And CInt(ch.Text) < 68) And cbBdRm.Text = "2" Then
                            SImz(14)
                            clcltn(14)
                            lblLoc = 14
                        ElseIf CInt(cw.Text) > 19 And CInt(cw.Text) < 31 And (CInt(ch.Text) > 51 And CInt(ch.Text) < 63) And cbBdRm.Text = "2" Then
                            SImz(15)
                            clcltn(15)
                            lblLoc = 15
                        ElseIf CInt(cw.Text) > 34 And CInt(cw.Text) < 46 And (CInt(ch.Text) > 59 And CInt(ch.Text) < 71) And cbBdRm.Text = "3" Then
                            SImz(16)
                            clcltn(16)
                            lblLoc = 16
                        ElseIf CInt(cw.Text) > 16 And CInt(cw.Text) < 28 And (CInt(ch.Text) > 35 And CInt(ch.Text) < 47) And cbBdRm.Text = "1" Then
                            SImz(17)
                            clcltn(17)
                            lblLoc = 17
                        ElseIf CInt(cw.Text) > 24 And CInt(cw.Text) < 36 And (CInt(ch.Text) > 48 And CInt(ch.Text) < 60) And cbBdRm.Text = "3" Then
                            SImz(18)
                            clcltn(18)
                            lblLoc = 18
                        Else
                            ' Nothing matched. This puts back the same blank state that
                            ' cw_KeyPress sets, with lblLoc at 0 and the print, preview, label,
                            ' group and picture controls hidden or emptied.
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
                            ' The prompt uses singular wording only when the bedroom count is
                            ' exactly 1; any other count gets the plural.
                            If cbBdRm.Text = 1 Then
                                strng = "Sorry This Size Map Is Not Available...! Do You Want To See Other Maps According To " & cbBdRm.Text & " Bedroom?"
                            Else
                                strng = "Sorry This Size Map Is Not Available...! Do You Want To See Other Maps According To " & cbBdRm.Text & " Bedrooms?"
                            End If


                            ' Yes reveals ComboBox1, empties width and height and moves focus
                            ' there. No leaves the form in the reset state.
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
    ''' A typed apostrophe is replaced by the BACKSPACE character, so it never reaches the text. Any
    ''' other key passes through unchanged.
    ''' </summary>
    Private Sub txtMiddleName_KeyPress(sender As Object, e As KeyPressEventArgs)
        Try
            If e.KeyChar = "'" Then
                e.KeyChar = CChar(BACKSPACE)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves both the width and height boxes. The reset runs on every keystroke, even
    ''' one that is rejected below, so the result from the last button click is always cleared once
    ''' the user starts typing.
    ''' </summary>
    Private Sub cw_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ch.KeyPress, cw.KeyPress
        Try
            ' ComboBox1 is hidden again so the alternative list offered after a failed match
            ' disappears as soon as the size is edited.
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
                If Not IsNumber(e.KeyChar) Then

                    ' Marking the event handled discards any key that IsNumber does not accept, so
                    ' it never appears in the box.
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
