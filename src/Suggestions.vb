''' <summary>
''' When loaded, sizes and places the form inside the MDIParent2 window, then fills RichTextBox1
''' with the Intro text of row 5 from AboutVaastu, replacing it with the AboutVaastuH row in the
''' Shusha font when the parent's language label reads Hindi.
''' </summary>
Public Class Suggestions

    Dim cnt As Integer = 1
    Private Sub Suggestions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' The form is kept 80 pixels shorter and 40 narrower than the parent, offset 19 right
            ' and 64 down.
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)

            executereader("Select * from AboutVaastu where ID=5")

            If MyReader.Read Then

                RichTextBox1.Text = MyReader.Item("Intro")

            End If

            If MDIParent2.lbllng.Text = "Hindi" Then


                ' If the Hindi table has no row 5, the English text loaded above stays in its own font.
                executereader("Select * from AboutVaastuH where ID=5")

                If MyReader.Read Then
                    RichTextBox1.Font = New Font("Shusha", 15.4!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

                    RichTextBox1.Text = MyReader.Item("Intro")

                End If

            End If

        Catch ex As Exception
            ' Any exception is only reported in a message box, so the form still opens, possibly
            ' with an empty text box.
            MsgBox(ex.Message)

        End Try

    End Sub

End Class
