''' <summary>
''' Sizes and places the form inside MDIParent2's bounds, then fills RichTextBox1 with the Intro
''' text of record 29. When the parent's language label reads "Hindi", it swaps in the Hindi table's
''' text and font. A timer flashes the close button's text color.
''' </summary>
Public Class Toilets
    Private Sub Toilets_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Height = (MDIParent2.Size.Height) - 80
            Me.Width = (MDIParent2.Size.Width) - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            executereader("Select * from AboutVaastu where ID=29")
            ' With no matching row, the box keeps whatever text it already had.
            If MyReader.Read Then
                RichTextBox1.Text = MyReader.Item("Intro")
            End If
            ' The English text is loaded first, so it stays in place if the Hindi row is missing.
            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("Select * from AboutVaastuH where ID=29")
                If MyReader.Read Then
                    RichTextBox1.Font = New Font("Shusha", 15.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    RichTextBox1.Text = MyReader.Item("Intro")
                End If
            Else
            End If
        Catch ex As Exception
            ' Any error only shows its message, and the form still opens.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Even seconds give lime and odd seconds white, so the color flips once per second however
        ' often the timer ticks.
        If Date.Now.Second Mod 2 = 0 Then
            Button1.ForeColor = Color.Lime
        Else
            Button1.ForeColor = Color.White
        End If
    End Sub
End Class
