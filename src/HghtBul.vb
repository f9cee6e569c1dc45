''' <summary>
''' Sizes and positions itself within MDIParent2 on load, then shows the Intro text of AboutVaastu
''' row 15 in RichTextBox1, swapping in the AboutVaastuH row when Hindi is selected.
''' </summary>
Public Class HghtBul
    Dim cnt As Integer = 1
    Private Sub HghtBul_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)

            executereader("Select * from AboutVaastu where ID=15")
            If MyReader.Read Then
                RichTextBox1.Text = MyReader.Item("Intro")
            End If

            If MDIParent2.lbllng.Text = "Hindi" Then

                executereader("Select * from AboutVaastuH where ID=15")
                If MyReader.Read Then
                    ' The font changes only when the Hindi row is found; otherwise the English
                    ' text and default font stay.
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
