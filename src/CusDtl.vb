''' <summary>
''' Collects a customer's name and date of birth from three combo boxes that start on placeholder
''' text. btnOk_Click checks the name and each date part in turn and rejects impossible day counts.
''' It then writes the results into labels on MDIParent2 and opens one of eight forms, chosen by
''' MDIParent2.Label3. Picking a day stores its repeated digit sum in Label4, and that value is
''' passed on as lblDtVlu. btnRst restores the same placeholders that Load sets.
''' </summary>
Public Class CusDtl
    Private Sub CusDtl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Setting the maximum and minimum sizes to the current size stops the user from
            ' resizing the form.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size

            ' Clearing first keeps the year list from growing on a repeated load; the placeholder
            ' is followed by every year from 1900 to the current one.
            cy.Items.Clear()
            cy.Items.Add("(YYYY)")

            For i As Integer = 1900 To Date.Now.Year
                cy.Items.Add(i)
            Next

            ' btnOk_Click looks for these exact placeholder strings, so any change here must be
            ' made there and in btnRst_Click too.
            cm.Text = "(MM)"
            cd.Text = "(DD)"
            cy.Text = "(YYYY)"

            txtName.Text = ""
            txtAdd.Text = ""
            txtName.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' Trim makes a name of only spaces count as empty.
            If txtName.Text <> "" And txtName.Text.Trim <> "" Then

                ' Day, month and year are checked in that order, and the first placeholder found
                ' stops with a message and focus on that box.
                If cd.Text = "(DD)" Then
                    MsgBox("Please Fill Your Date Of Birth !")
                    cd.Focus()
                    Exit Sub
                End If

                If cm.Text = "(MM)" Then
                    MsgBox("Please Fill Your Month Of Birth !")
                    cm.Focus()
                    Exit Sub
                End If

                If cy.Text = "(YYYY)" Then
                    MsgBox("Please Fill Your Year Of Birth !")
                    cy.Focus()
                    Exit Sub
                End If

                ' Each placeholder is rejected above, so CInt here only ever sees numbers.
                ' February allows 29 days in a leap year, otherwise 28.
                If Date.IsLeapYear(CInt(cy.Text)) And CInt(cm.Text) = 2 Then
                    If CInt(cd.Text) > 29 Then
                        MsgBox("Please Enter Valid Date First !")
                        cd.Focus()
                        Exit Sub
                    End If
                ElseIf CInt(cm.Text) = 2 Then
                    If CInt(cd.Text) > 28 Then
                        MsgBox("Please Enter Valid Date First !")
                        cd.Focus()
                        Exit Sub
                    End If
                End If

                ' These are the 30-day months, so for example day 31 with month 4 is rejected.
                If (CInt(cm.Text) = 4 Or CInt(cm.Text) = 6 Or CInt(cm.Text) = 9 Or CInt(cm.Text) = 11) Then
                    If CInt(cd.Text) > 30 Then
                        MsgBox("Please Enter Valid Date First !")
                        cd.Focus()
                        Exit Sub
                    End If
                End If

                ' Name, a fixed label text, the digit sum from Label4 and a "1" flag are written
                ' to MDIParent2 before any form is opened.
                MDIParent2.lCN.Text = txtName.Text
                MDIParent2.lCA.Text = "Demo Map"
                MDIParent2.lblDtVlu.Text = Label4.Text
                MDIParent2.lCnfrm.Text = "1"

                ' Values "1" to "8" each clear MDIParent2, show a form owned by it and close this
                ' one; any other value leaves this form open with the labels already written.
                If MDIParent2.Label3.Text = "1" Then
                    MDIParent2.cls()
                    MDFcngE.Show(MDIParent2)
                    MDFcngE.BringToFront()
                    Me.Close()
                ElseIf MDIParent2.Label3.Text = "2" Then
                    MDIParent2.cls()
                    MDFcngSE.Show(MDIParent2)
                    MDFcngSE.BringToFront()
                    Me.Close()
                ElseIf MDIParent2.Label3.Text = "3" Then
                    MDIParent2.cls()
                    MDFcngSW.Show(MDIParent2)
                    MDFcngSW.BringToFront()
                    Me.Close()
                ElseIf MDIParent2.Label3.Text = "4" Then
                    MDIParent2.cls()
                    MDFcngw.Show(MDIParent2)
                    MDFcngw.BringToFront()
                    Me.Close()
                ElseIf MDIParent2.Label3.Text = "5" Then
                    MDIParent2.cls()
                    MDFcngS.Show(MDIParent2)
                    MDFcngS.BringToFront()
                    Me.Close()
                ElseIf MDIParent2.Label3.Text = "6" Then
                    MDIParent2.cls()
                    MDFcngNW.Show(MDIParent2)
                    MDFcngNW.BringToFront()
                    Me.Close()
                ElseIf MDIParent2.Label3.Text = "7" Then
                    MDIParent2.cls()
                    MDFcngNE.Show(MDIParent2)
                    MDFcngNE.BringToFront()
                    Me.Close()
                ElseIf MDIParent2.Label3.Text = "8" Then
                    MDIParent2.cls()
                    MDFcngN.Show(MDIParent2)
                    MDFcngN.BringToFront()
                    Me.Close()
                End If

            Else
                MsgBox("Name Must Be Required !")
                txtName.Focus()

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnRst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRst.Click
        Try
            ' Label4 is not reset here, so it keeps the last digit sum until a new day is picked.
            txtName.Text = ""
            txtAdd.Text = ""

            cm.Text = "(MM)"
            cd.Text = "(DD)"
            cy.Text = "(YYYY)"

            txtName.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub txtName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        Try
            ' Subtracting 32 from a lowercase ASCII letter gives its uppercase form, so 'a' (97)
            ' becomes 'A' (65); all other keys pass unchanged.
            If (e.KeyChar >= "a" And e.KeyChar <= "z") Then
                e.KeyChar = ChrW(AscW(e.KeyChar) - 32)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub cd_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cd.SelectedIndexChanged
        Try
            If cd.Text <> "(DD)" Then
                ' d is the ones digit and b the tens digit; a two-digit sum has its digits added
                ' again. For 29, d=9 and b=2 give 11, then r=1 and a=CInt(1.1)=1, so Label4 shows
                ' 2.
                Dim d As Integer = CInt(cd.Text) Mod 10
                Dim b As Integer = CInt((CInt(cd.Text) - d) / 10)
                Dim r As Integer
                Dim a As Integer
                If (d + b) > 9 Then
                    r = (d + b) Mod 10
                    a = CInt((d + b) / 10)
                    Label4.Text = CStr(a + r)
                Else
                    Label4.Text = CStr(d + b)
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
