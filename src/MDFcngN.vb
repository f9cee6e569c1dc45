' Shows a colour-advice form that is sized and placed relative to MDIParent2, filling its labels
' from that form and from the Clr table. On load it copies text, picks a compact or normal layout
' by height, then queries by the value in MDIParent2.lblDtVlu. Load errors and print errors appear
' only as message boxes.
Partial Public Class MDFcngN
    Inherits System.Windows.Forms.Form

    Private Sub MDFcngN_Load(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) _
                         Handles MyBase.Load

        Try

            lAbtUs.Text = AbtVstu
            LFtr.Text = MDIParent2.lblby.Text
            lftr2.Text = MDIParent2.lblby2.Text

            ' The size follows the parent's current size, so the 600 test below depends on the
            ' parent: a 650-high parent gives 570 and the compact layout.
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            If Me.Height < 600 Then
                lAbtUs.Width = 292
                lClr.Width = 292

                lClr.Height = 34

                lAbtUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                lClr.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                lUnClr.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Else
                lClr.Width = 382
                lClr.Height = 13
                lAbtUs.Width = 369

            End If

            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)

            cw.Focus()

            ' CInt makes the filter numeric, and a non-numeric label throws and lands in the
            ' Catch, leaving the colour labels unset.
            executereader("Select * from Clr where Vlu=" & CInt(MDIParent2.lblDtVlu.Text) & "")

            ' Only the first matching row is used, and with no match the colour labels keep their
            ' previous text.
            If MyReader.Read Then


                lClr.Text = "Favorable Colors For Wall, Furnishing, Tiles etc : " & MyReader.Item("Fb")
                lUnClr.Text = "Un-Favorable Colors : " & MyReader.Item("Unfb")

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnPrnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrnt.Click
        Try
            ' This prints straight to the default printer without a dialog. Any printing error is
            ' shown to the user in a message.
            PrintDocument1.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
