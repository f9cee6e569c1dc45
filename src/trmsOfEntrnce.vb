''' <summary>
''' Sizes and positions the form within MDIParent2 on load, then fills RichTextBox1 with the Intro
''' text of row 3 from AboutVaastu, or from AboutVaastuH in Hindi.
''' </summary>
Public Class trmsOfEntrnce
    Dim cnt As Integer = 1
    Private Sub trmsOfEntrnce_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' For example, a parent sized 1000 by 800 gives a form 720 high and 960 wide.
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40

            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            executereader("Select * from AboutVaastu where ID=3")
            If MyReader.Read Then
                RichTextBox1.Text = MyReader.Item("Intro")
            End If
            ' Hindi replaces the English text already loaded; if no Hindi row is read, the English
            ' text stays in its own font.
            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("Select * from AboutVaastuH where ID=3")
                If MyReader.Read Then
                    RichTextBox1.Font = New System.Drawing.Font("Shusha", 15.4F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    RichTextBox1.Text = MyReader.Item("Intro")
                End If
            Else

            End If
        Catch ex As Exception
            ' Any error in the queries or item reads is only shown in a message box.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
