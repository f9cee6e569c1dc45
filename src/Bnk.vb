''' <summary>
''' Sizes and places the form within MDIParent2's bounds, then shows the Intro text of AboutVaastu
''' row 9 in RichTextBox1, reporting any error in a message box.
''' </summary>
Public Class Bnk
    Private cnt As Integer = 1
    Private Sub Bnk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New System.Drawing.Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            executereader("Select * from AboutVaastu where ID=9")
            ' Only the first row is read; if none matches, the box keeps its existing text.
            If MyReader.Read() Then
                RichTextBox1.Text = MyReader.Item("Intro")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
