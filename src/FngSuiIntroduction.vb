''' <summary>
''' Sizes and places the form inside MDIParent2's bounds, then shows the Intro text of row ID 4 from
''' AboutVaastu in RichTextBox1, replacing it with the AboutVaastuH row and a Shusha font when
''' MDIParent2's language label reads Hindi.
''' </summary>
Public Class FngSuiIntroduction
    Dim cnt As Integer = 1

    Private Sub FngSuiIntroduction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' For a 1024 by 768 parent, this gives a form 984 wide and 688 high.
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40

            Me.Location = New System.Drawing.Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            executereader("Select * from AboutVaastu where ID=4")
            If MyReader.Read Then
                Me.RichTextBox1.Text = MyReader.Item("Intro")

            End If
            ' English text is read first, so if no Hindi row with ID 4 exists, the English text
            ' stays in its own font.
            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("Select * from AboutVaastuH where ID=4")
                If MyReader.Read Then
                    ' The Shusha font is set only when a Hindi row was found.
                    Me.RichTextBox1.Font = New Font("Shusha", 15.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    Me.RichTextBox1.Text = MyReader.Item("Intro")

                End If

            End If
        Catch ex As Exception
            ' Any failure shows its message, and any text already loaded stays in the box.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
