''' <summary>
''' Sizes and positions the form inside the MDIParent2 window, then fills RichTextBox1 with record
''' 8's Intro from AboutVaastu, or from AboutVaastuH in the Shusha font when lbllng reads Hindi.
''' </summary>
Public Class SoilSlctn
    Dim cnt As Integer = 1
    Private Sub SoilSlctn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            executereader("Select * from AboutVaastu where ID=8")
            If MyReader.Read() Then
                RichTextBox1.Text = MyReader.Item("Intro")
            End If
            If MDIParent2.lbllng.Text = "Hindi" Then
                ' The English text is loaded first, so it stays if no Hindi row is found.
                executereader("Select * from AboutVaastuH where ID=8")
                If MyReader.Read() Then
                    RichTextBox1.Font = New Font("Shusha", 15.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    RichTextBox1.Text = MyReader.Item("Intro")
                End If
            End If

        Catch ex As Exception
            ' Any load error is only shown, and the form still opens.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
