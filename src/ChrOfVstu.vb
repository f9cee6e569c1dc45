''' <summary>
''' Sizes and places the form just inside MDIParent2's bounds when it loads, then fills RichTextBox1
''' with the Intro text of row 22 from AboutVaastu. When the parent's language label reads Hindi,
''' the AboutVaastuH version replaces that text in the FS HINDI font.
''' </summary>
Public Class ChrOfVstu
    Dim cnt As Integer = 1
    Private Sub ChrOfVstu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)


            executereader("Select * from AboutVaastu where ID=22")
            ' With no matching row, RichTextBox1 keeps its current text.
            If MyReader.Read Then
                RichTextBox1.Text = CType(MyReader.Item("Intro"), String)
            End If
            ' If the Hindi query finds no row, the English text loaded above stays in its own font.
            If MDIParent2.lbllng.Text = "Hindi" Then

                executereader("Select * from AboutVaastuH where ID=22")
                If MyReader.Read Then
                    RichTextBox1.Font = New Font("FS HINDI", 15.4!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    RichTextBox1.Text = CType(MyReader.Item("Intro"), String)
                End If

            Else

            End If
        Catch ex As Exception
            ' A failure at any step shows its message and leaves the steps already done in place.
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
