' Checks the typed width, depth and bedroom count against a fixed, ordered list of plan ranges. On
' a match it draws the plan through SImz, passes the same number to clcltn and stores it in
' lblLoc. When nothing fits, the display is reset and the user may switch to ComboBox1, whose
' sizes cbBdRm_SelectedIndexChanged loads. Picking one of those sizes shows a plan through
' ComboBox1_SelectedIndexChanged, which sets lblLoc to 2000 instead of a plan number. Keystrokes
' in cw and ch undo either route by resetting the display.
Partial Public Class MDFcngN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates width, depth and bedroom count, then shows the first catalogue plan whose ranges
    ''' contain the entered sizes. If no plan fits, it clears the display and offers the other plans
    ''' for that bedroom count.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A width or depth of 2147483648 or more no longer fits an Integer, so CInt throws and the
        ' Catch at the end shows the message. All CInt calls sit in branch tests, so this happens
        ' before any control is changed.
        Try
            ' A literal "0" is rejected here, but other zero forms such as "00" pass and then
            ' match no range.
            If cw.Text <> "" And cw.Text.Trim <> "" And cw.Text <> "0" Then
                ' The same checks as for the width, applied to the depth field ch, which the
                ' messages call height.
                If ch.Text <> "" And ch.Text.Trim <> "" And ch.Text <> "0" Then
                    ' The bedroom text has no zero test, and the branches only test "1", "2" and
                    ' "3". A count such as "0" or "4" therefore falls through to the not-available
                    ' prompt.
                    If cbBdRm.Text <> "" And cbBdRm.Text.Trim <> "" Then
                        ' The branches are tested in order and the first match wins, so reordering
                        ' them changes which plan is shown where ranges overlap. For example,
                        ' width 30, depth 40 and 1 bedroom fit plan 3 (21–31 by 37–47) and also
                        ' plan 28 (21–31 by 36–46), and plan 3 is chosen. Bounds are exclusive, so
                        ' "> 12 And < 24" accepts 13 through 23.
                        If CInt(cw.Text) > 12 And CInt(cw.Text) < 24 And (CInt(ch.Text) > 25 And CInt(ch.Text) < 37) And cbBdRm.Text = "1" Then
                            ' SImz, clcltn and lblLoc all receive the same plan number.
                            Call SImz(1)
                            ' Width 15, depth 30 and 1 bedroom land here, since 15 lies in 13–23
                            ' and 30 in 26–36. The conditions use And rather than AndAlso, so
                            ' every CInt call in a test runs even after an earlier part is false.
                            Call clcltn(1)
                            ' lblLoc holds the number of the plan drawn by this click; a plan
                            ' picked through ComboBox1 stores 2000 instead.
                            lblLoc = 1
                        ElseIf CInt(cw.Text) > 25 And CInt(cw.Text) < 37 And (CInt(ch.Text) > 55 And CInt(ch.Text) < 67) And cbBdRm.Text = "2" Then
                            ' Width 30, depth 60 and 2 bedrooms also fit plans 6 and 10, but this
                            ' earlier branch takes them.
                            Call SImz(2)
                            Call clcltn(2)
                            lblLoc = 2
                        ElseIf CInt(cw.Text) > 20 And CInt(cw.Text) < 32 And (CInt(ch.Text) > 36 And CInt(ch.Text) < 48) And cbBdRm.Text = "1" Then
                            Call SImz(3)
                            Call clcltn(3)
                            lblLoc = 3
                        ElseIf CInt(cw.Text) > 24 And CInt(cw.Text) < 36 And (CInt(ch.Text) > 44 And CInt(ch.Text) < 56) And cbBdRm.Text = "2" Then
                            Call SImz(4)
                            Call clcltn(4)
                            lblLoc = 4
                        ElseIf CInt(cw.Text) > 9 And CInt(cw.Text) < 21 And (CInt(ch.Text) > 36 And CInt(ch.Text) < 48) And cbBdRm.Text = "2" Then
                            Call SImz(5)
                            Call clcltn(5)
                            lblLoc = 5
                        ElseIf CInt(cw.Text) > 27 And CInt(cw.Text) < 39 And (CInt(ch.Text) > 58 And CInt(ch.Text) < 70) And cbBdRm.Text = "2" Then
                            Call SImz(6)
                            Call clcltn(6)
                            lblLoc = 6
                        ElseIf CInt(cw.Text) > 7 And CInt(cw.Text) < 19 And (CInt(ch.Text) > 34 And CInt(ch.Text) < 46) And cbBdRm.Text = "2" Then
                            ' Width 15, depth 40 and 2 bedrooms fit this range as well, but plan 5
                            ' comes first and is the one shown.
                            Call SImz(7)
                            Call clcltn(7)
                            lblLoc = 7
                        ElseIf CInt(cw.Text) > 26 And CInt(cw.Text) < 38 And (CInt(ch.Text) > 42 And CInt(ch.Text) < 54) And cbBdRm.Text = "2" Then
                            Call SImz(8)
                            Call clcltn(8)
                            lblLoc = 8
                        ElseIf CInt(cw.Text) > 23 And CInt(cw.Text) < 35 And (CInt(ch.Text) > 32 And CInt(ch.Text) < 44) And cbBdRm.Text = "3" Then
                            Call SImz(9)
                            Call clcltn(9)
                            lblLoc = 9
                        ElseIf CInt(cw.Text) > 24 And CInt(cw.Text) < 36 And (CInt(ch.Text) > 54 And CInt(ch.Text) < 66) And cbBdRm.Text = "2" Then
                            ' Plan 2 covers widths 26 to 35 at these depths and plan 4 covers
                            ' depth 55. That leaves this branch only width 25 with depths 56 to
                            ' 65.
                            Call SImz(10)
                            Call clcltn(10)
                            lblLoc = 10
                        ElseIf CInt(cw.Text) > 30 And CInt(cw.Text) < 42 And (CInt(ch.Text) > 41 And CInt(ch.Text) < 53) And cbBdRm.Text = "2" Then
                            Call SImz(11)
                            Call clcltn(11)
                            lblLoc = 11
                        ElseIf CInt(cw.Text) > 34 And CInt(cw.Text) < 46 And (CInt(ch.Text) > 64 And CInt(ch.Text) < 76) And cbBdRm.Text = "3" Then
                            Call SImz(12)
                            Call clcltn(12)
                            lblLoc = 12
                        ElseIf CInt(cw.Text) > 18 And CInt(cw.Text) < 30 And (CInt(ch.Text) > 47 And CInt(ch.Text) < 59) And cbBdRm.Text = "2" Then
                            Call SImz(13)
                            Call clcltn(13)
                            lblLoc = 13
                        ElseIf CInt(cw.Text) > 19 And CInt(cw.Text) < 31 And (CInt(ch.Text) > 44 And CInt(ch.Text) < 56) And cbBdRm.Text = "2" Then
                            Call SImz(14)
                            Call clcltn(14)
                            lblLoc = 14
                        ElseIf CInt(cw.Text) > 15 And CInt(cw.Text) < 27 And (CInt(ch.Text) > 44 And CInt(ch.Text) < 56) And cbBdRm.Text = "2" Then
                            Call SImz(15)
                            Call clcltn(15)
                            lblLoc = 15
                        ElseIf CInt(cw.Text) > 34 And CInt(cw.Text) < 46 And (CInt(ch.Text) > 68 And CInt(ch.Text) < 80) And cbBdRm.Text = "3" Then
                            ' Plan 12 takes depths 69 to 75 at the same widths, leaving this
                            ' branch only depths 76 to 79.
                            Call SImz(16)
                            Call clcltn(16)
                            lblLoc = 16
                        ElseIf CInt(cw.Text) > 26 And CInt(cw.Text) < 38 And (CInt(ch.Text) > 18 And CInt(ch.Text) < 30) And cbBdRm.Text = "1" Then
                            Call SImz(17)
                            Call clcltn(17)
                            lblLoc = 17
                        ElseIf CInt(cw.Text) > 24 And CInt(cw.Text) < 36 And (CInt(ch.Text) > 18 And CInt(ch.Text) < 30) And cbBdRm.Text = "1" Then
                            ' Plan 17 has the same depths and widths 27 to 37, so this plan is
                            ' shown only for widths 25 and 26.
                            Call SImz(18)
                            Call clcltn(18)
                            lblLoc = 18
                        ElseIf CInt(cw.Text) > 32 And CInt(cw.Text) < 44 And (CInt(ch.Text) > 29 And CInt(ch.Text) < 41) And cbBdRm.Text = "1" Then
                            Call SImz(19)
                            Call clcltn(19)
                            lblLoc = 19
                        ElseIf CInt(cw.Text) > 28 And CInt(cw.Text) < 40 And (CInt(ch.Text) > 29 And CInt(ch.Text) < 41) And cbBdRm.Text = "1" Then
                            ' Plan 19 takes widths 33 and above, and plan 3 takes widths 29 to 31
                            ' at depths 37 to 40. This plan therefore gets width 32 at depths 30
                            ' to 40, and widths 29 to 31 only at depths 30 to 36.
                            Call SImz(20)
                            Call clcltn(20)
                            lblLoc = 20
                        ElseIf CInt(cw.Text) > 39 And CInt(cw.Text) < 51 And (CInt(ch.Text) > 24 And CInt(ch.Text) < 36) And cbBdRm.Text = "1" Then
                            Call SImz(21)
                            Call clcltn(21)
                            lblLoc = 21
                        ElseIf CInt(cw.Text) > 38 And CInt(cw.Text) < 50 And (CInt(ch.Text) > 50 And CInt(ch.Text) < 62) And cbBdRm.Text = "3" Then
                            Call SImz(22)
                            Call clcltn(22)
                            lblLoc = 22
                        ElseIf CInt(cw.Text) > 51 And CInt(cw.Text) < 63 And (CInt(ch.Text) > 37 And CInt(ch.Text) < 49) And cbBdRm.Text = "2" Then
                            Call SImz(23)
                            Call clcltn(23)
                            lblLoc = 23
                        ElseIf CInt(cw.Text) > 34 And CInt(cw.Text) < 46 And (CInt(ch.Text) > 17 And CInt(ch.Text) < 29) And cbBdRm.Text = "1" Then
                            Call SImz(24)
                            Call clcltn(24)
                            lblLoc = 24
                        ElseIf CInt(cw.Text) > 21 And CInt(cw.Text) < 33 And (CInt(ch.Text) > 40 And CInt(ch.Text) < 56) And cbBdRm.Text = "2" Then
                            ' These depth bounds admit 41 to 55, fifteen values, while every other
                            ' width or depth range in this list admits eleven.
                            Call SImz(25)
                            Call clcltn(25)
                            lblLoc = 25
                        ElseIf CInt(cw.Text) > 20 And CInt(cw.Text) < 32 And (CInt(ch.Text) > 37 And CInt(ch.Text) < 49) And cbBdRm.Text = "2" Then
                            Call SImz(26)
                            Call clcltn(26)
                            lblLoc = 26
                        ElseIf CInt(cw.Text) > 20 And CInt(cw.Text) < 32 And (CInt(ch.Text) > 45 And CInt(ch.Text) < 57) And cbBdRm.Text = "2" Then
                            Call SImz(27)
                            Call clcltn(27)
                            lblLoc = 27
                        ElseIf CInt(cw.Text) > 20 And CInt(cw.Text) < 32 And (CInt(ch.Text) > 35 And CInt(ch.Text) < 47) And cbBdRm.Text = "1" Then
                            ' Plan 3 covers depths 37 to 46, plan 1 covers widths 21 to 23 at
                            ' depth 36, and plan 20 covers widths 29 to 31 there. This plan is
                            ' reached only at depth 36 with widths 24 to 28.
                            Call SImz(28)
                            Call clcltn(28)
                            lblLoc = 28
                        ElseIf CInt(cw.Text) > 18 And CInt(cw.Text) < 30 And (CInt(ch.Text) > 36 And CInt(ch.Text) < 48) And cbBdRm.Text = "1" Then
                            ' Plan 3 covers widths 21 to 29 at the same depths, so this plan is
                            ' shown only for widths 19 and 20.
                            Call SImz(29)
                            Call clcltn(29)
                            lblLoc = 29
                        Else
                            ' This reset must match the one in cw_KeyPress, so that no
                            ' plan, labels or print buttons remain from an earlier match.
                            PictureBox2.Image = My.Resources.Background_20Well_20House
                            ' A lblLoc of 0 marks that no plan is shown.
                            lblLoc = 0
                            btnPrnt.Visible = False
                            btnPPrvw.Visible = False
                            lName.Text = ""
                            LAdd.Text = ""
                            Label3.Text = ""
                            GroupBox1.Visible = False
                            GroupBox2.Visible = False
                            PictureBox3.Visible = False
                            ' A count of 1 selects the singular "Bedroom" in the prompt.
                            If cbBdRm.Text = 1 Then
                                strng = "Sorry This Size Map Is Not Available...! Do You Want To See Other Maps According To " & cbBdRm.Text & " Bedroom?"
                            Else
                                strng = "Sorry This Size Map Is Not Available...! Do You Want To See Other Maps According To " & cbBdRm.Text & " Bedrooms?"
                            End If
                            ' Answering No leaves the display cleared and keeps the typed sizes.
                            ' Answering Yes switches to choosing a size from ComboBox1, whose
                            ' entries match the chosen bedroom count.
                            If MsgBox(strng, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                                ComboBox1.Visible = True
                                ' Clearing the sizes means another click on Button1 asks for the
                                ' width again, until new sizes are typed.
                                cw.Text = ""
                                ch.Text = ""
                                ' The next step is choosing a listed size, and ComboBox1's
                                ' SelectedIndexChanged handler then draws the plan and fills the
                                ' client labels.
                                ComboBox1.Focus()
                            Else
                                Exit Sub
                            End If
                        End If
                    Else
                        ' No Exit Sub is needed here because nothing follows the outer If.
                        MsgBox("Please Fill No. Of Bed Rooms !")
                        cbBdRm.Focus()
                    End If
                Else
                    ' The depth is checked only after the width passes, so when both are empty the
                    ' width message comes first.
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
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Replaces a typed single quote with BACKSPACE before the control handles the key. With no
    ''' Handles clause, it runs only for controls it is attached to with AddHandler.
    ''' </summary>
    Private Sub txtMiddleName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            If e.KeyChar = "'" Then
                e.KeyChar = BACKSPACE
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Any keystroke in the size fields, including one that is then rejected, clears the shown plan
    ''' and hides ComboBox1. This keeps a displayed plan from disagreeing with edited sizes.
    ''' </summary>
    Private Sub cw_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ch.KeyPress, cw.KeyPress
        Try
            ' Hiding ComboBox1 closes the pick-from-list route that Button1_Click opens on Yes, so
            ' editing the sizes returns to range matching.
            ComboBox1.Visible = False
            PictureBox2.Image = My.Resources.Background_20Well_20House
            ' This also drops the 2000 left by a plan picked from ComboBox1.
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
                ' Setting Handled drops the key, so only characters that IsNumber accepts reach
                ' the box.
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
End Class
