' Form that, on load, copies footer text from MDIParent2, sizes and places itself relative to that
' parent, uses narrower labels and smaller fonts when its height is under 600, and fills the color
' labels from the matching Clr row.
Partial Public Class MDFcngNW
    Inherits System.Windows.Forms.Form

    Private Sub MDFcngNW_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lAbtUs.Text = AbtVstu
            LFtr.Text = MDIParent2.lblby.Text
            lftr2.Text = MDIParent2.lblby2.Text
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            ' Example: a parent 660 high gives a height of 580, so the compact layout is used,
            ' while 680 gives exactly 600 and the wider layout.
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
            ' The position is taken from the parent once, at load, and does not follow the parent
            ' if it moves later.
            Me.Location = New System.Drawing.Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            cw.Focus()
            ' CInt throws when lblDtVlu holds non-numeric text, and that exception is shown by the
            ' Catch below.
            executereader("Select * from Clr where Vlu=" & CInt(MDIParent2.lblDtVlu.Text) & "")
            ' Only the first matching row is read, and with no match both color labels are left
            ' unchanged.
            If MyReader.Read Then

                lClr.Text = "Favorable Colors For Wall, Furnishing, Tiles etc : " & MyReader("Fb")
                lUnClr.Text = "Un-Favorable Colors : " & MyReader("Unfb")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub btnPrnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrnt.Click
        Try
            ' Prints with PrintDocument1's current settings and shows no dialog. Any exception is
            ' caught and its message is shown.
            PrintDocument1.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
