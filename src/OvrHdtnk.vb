''' <summary>
''' Sizes and positions the form relative to MDIParent2 on load, then shows the Intro text of the
''' AboutVaastu row with ID 24 in the rich text box.
''' </summary>
Public Class OvrHdTnk
    Dim cnt As Integer = 1
    Private Sub OvrHdTnk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            executereader("Select * from AboutVaastu where ID=24")
            If MyReader.Read Then
                RichTextBox1.Text = MyReader.Item("Intro")
            End If
            ' The Hindi query runs after the English one, so a Hindi row overwrites the English
            ' text; if no Hindi row is found, the English text stays.
            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("Select * from AboutVaastuH where ID=24")
                If MyReader.Read Then
                    RichTextBox1.Font = New Font("Shusha", 15.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    RichTextBox1.Text = MyReader.Item("Intro")
                End If
            Else

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
