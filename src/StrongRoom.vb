''' <summary>
''' Sizes and places the form inside MDIParent2, then fills RichTextBox1 with the Intro text of row
''' 36 read through MyReader after executereader. When MDIParent2's language label reads Hindi, the
''' AboutVaastuH row and the Shusha font are used instead. Button1 closes the form, and Timer1
''' blinks its text color.
''' </summary>
Public Class StrongRoom

    Private Sub StrongRoom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The form is 80 pixels shorter and 40 narrower than the parent, offset 19 right and
            ' 64 down from it.
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            executereader("Select * from AboutVaastu where ID=36")
            If MyReader.Read Then
                RichTextBox1.Text = MyReader.Item("Intro")
            End If
            If MDIParent2.lbllng.Text = "Hindi" Then
                ' The Hindi row replaces the English text read above. Without a Hindi row, the
                ' English text stays in its own font.
                executereader("Select * from AboutVaastuH where ID=36")
                If MyReader.Read Then
                    RichTextBox1.Font = New System.Drawing.Font("Shusha", 15.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    RichTextBox1.Text = MyReader.Item("Intro")
                End If
            Else

            End If

        Catch ex As Exception
            ' A failed query or read only shows its message; the form still opens with whatever
            ' text was already set.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The color follows the clock second, not the tick count, so at 14s it is lime and at 15s
        ' white.
        If DateTime.Now.Second Mod 2 = 0 Then
            Button1.ForeColor = Color.Lime
        Else
            Button1.ForeColor = Color.White
        End If
    End Sub
End Class
