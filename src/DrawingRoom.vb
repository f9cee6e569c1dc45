''' <summary>
''' Form that fits itself inside MDIParent2 and shows the intro text from row 37 of AboutVaastu in
''' RichTextBox1, reading MyReader after each executereader call. When the parent's language label
''' says "Hindi" it loads the Hindi table's row and font instead; a timer flashes the close button.
''' </summary>
Public Class DrawingRoom

    Private Sub DrawingRoom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            Call executereader("Select * from AboutVaastu where ID=37")
            If MyReader.Read Then
                RichTextBox1.Text = MyReader("Intro")
            End If
            ' The English text is loaded first, so it stays shown if the Hindi row is missing.
            If MDIParent2.lbllng.Text = "Hindi" Then
                Call executereader("Select * from AboutVaastuH where ID=37")
                If MyReader.Read Then
                    RichTextBox1.Font = New Font("Shusha", 15.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    RichTextBox1.Text = MyReader("Intro")
                End If
            Else

            End If

        Catch ex As Exception
            ' Any failure, including a database error, only shows its message, and the form stays
            ' open.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Even seconds give lime and odd seconds white, so the colour flips once a second if the
        ' timer ticks at least that often.
        If Date.Now.Second Mod 2 = 0 Then
            Button2.ForeColor = Color.Lime
        Else
            Button2.ForeColor = Color.White
        End If
    End Sub
End Class
