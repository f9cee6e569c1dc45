''' <summary>
''' Sizes and places this form inside MDIParent2 on load, then fills RichTextBox1 with the Intro
''' text of row 6 of AboutVaastu. When lbllng reads Hindi, it swaps in row 6 of AboutVaastuH.
''' </summary>
Public Class FengShuiTips

    Private Sub FengShuiTips_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The size follows the parent, so a 1000×700 parent gives a 960×620 form.
            Me.Height = My.Forms.MDIParent2.Size.Height - 80
            Me.Width = My.Forms.MDIParent2.Size.Width - 40
            Me.Location = New Point(My.Forms.MDIParent2.Location.X + 19, My.Forms.MDIParent2.Location.Y + 64)
            executereader("Select * from AboutVaastu where ID=6")
            If MyReader.Read Then
                RichTextBox1.Text = MyReader.Item("Intro")
            End If
            ' If the Hindi row is missing, the English text stays in its own font.
            If My.Forms.MDIParent2.lbllng.Text = "Hindi" Then
                executereader("Select * from AboutVaastuH where ID=6")
                If MyReader.Read Then
                    Me.RichTextBox1.Font = New Font("Shusha", 15.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    RichTextBox1.Text = MyReader.Item("Intro")
                End If
            Else
            End If
        Catch ex As Exception
            ' On any error, the message is shown and the form keeps whatever was already set.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
