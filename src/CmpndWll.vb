''' <summary>
''' Form that fits itself inside MDIParent2 and shows row 23's Intro text from AboutVaastu, or from
''' AboutVaastuH in the Shusha font when MDIParent2's language label reads Hindi.
''' </summary>
Public Class CmpndWll
    Dim vlu As Integer = 1
    Private Sub CmpndWll_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Size and offset come from MDIParent2's current bounds, so the form sits just inside
            ' it.
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)

            executereader("Select * from AboutVaastu where ID=23")
            If MyReader.Read Then
                txt1.Text = MyReader("Intro")
            End If

            ' The English text loads first and stays shown if the Hindi row is missing.
            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("Select * from AboutVaastuH where ID=23")
                If MyReader.Read Then
                    txt1.Font = New Font("Shusha", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                    txt1.Text = MyReader("Intro")
                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
