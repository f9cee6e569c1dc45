Public Class StairCase

    Private Sub StairCase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Sized and offset from the main window so this borderless page sits inside it.
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            executereader("Select * from AboutVaastu where ID=32")
            If MyReader.Read Then
                RichTextBox1.Text = MyReader.Item("Intro")
            End If
            If MDIParent2.lbllng.Text = "Hindi" Then
                RichTextBox1.Font = New Font("Shusha", 15.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                ' The Hindi row replaces the English text; without it the English text stays.
                executereader("Select * from AboutVaastuH where ID=32")
                If MyReader.Read Then
                    RichTextBox1.Text = MyReader.Item("Intro")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The back button is hidden until Evalution opens this page from its "Know More" link.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Even and odd clock seconds alternate the colour, so the back button flashes.
        If Date.Now.Second Mod 2 = 0 Then
            Button1.ForeColor = Color.Lime
        Else
            Button1.ForeColor = Color.White
        End If
    End Sub
End Class
