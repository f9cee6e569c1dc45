''' <summary>
''' On load, sizes the form inside MDIParent2 and shows the ID 1 introduction from AboutVaastu,
''' replacing it with the AboutVaastuH row in the FS HINDI font when MDIParent2's language label
''' reads Hindi.
''' </summary>
Public Class Introduction
    Dim cnt As Integer = 1
    Private Sub Introduction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Size and position follow the parent's size only when the form loads; later parent
            ' resizes don't change them.
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            executereader("Select * from AboutVaastu where ID=1")
            If (MyReader.Read() = True) Then
                RichTextBox1.Text = MyReader.Item("Intro")
            End If
            ' The English text is already loaded, so with no Hindi row for ID 1 it stays in its
            ' own font.
            If (MDIParent2.lbllng.Text = "Hindi") Then
                executereader("Select * from AboutVaastuH where ID=1")
                If (MyReader.Read() = True) Then
                    RichTextBox1.Font = New System.Drawing.Font("FS HINDI", 15.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    RichTextBox1.Text = MyReader.Item("Intro")
                End If
            End If
        Catch ex As Exception
            ' Any query or read error stops loading and shows as a message, leaving whatever text
            ' was already set.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
