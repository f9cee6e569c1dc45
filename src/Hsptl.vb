''' <summary>
''' On load, fits itself inside MDIParent2 and shows AboutVaastu row 11's Intro text.
''' </summary>
Public Class Hsptl
    Dim cnt As Integer = 1
    Private Sub Hsptl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)

            executereader("Select * from AboutVaastu where ID=11")
            If MyReader.Read Then
                RichTextBox1.Text = MyReader.Item("Intro")
            End If

        Catch ex As Exception
            ' Any error from sizing or the query is reported in a message box rather than raised.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
