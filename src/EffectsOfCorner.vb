''' <summary>
''' Steps through four corner descriptions, each shown with a matching image. Load picks the table
''' for the chosen language, fills the heading from row 44 and shows step one from row 45. Button1
''' moves forward and Button2 moves back, sharing the step counter vlu and the table name, so Load
''' must run first.
''' </summary>
Public Class EffectsOfCorner
    ''' <summary>
    ''' vlu is the current step, from 1 to 4. The row shown is always ID 44 plus vlu.
    ''' </summary>
    Dim vlu As Integer = 1, tblNme As String
    Private Sub EffectsOfCorner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Makes the form 80 pixels shorter and 40 pixels narrower than MDIParent2, then places
            ' it 19 and 64 pixels in from the parent's corner.
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            SplitContainer4.BringToFront()

            ' Hindi switches both text controls to the Shusha font and reads from the AboutVaastuH
            ' table.
            If MDIParent2.lbllng.Text = "Hindi" Then
                RichTextBox1.Font = New Font("Shusha", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                Label1.Font = New Font("Shusha", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                tblNme = "AboutVaastuH"
            Else
                tblNme = "AboutVaastu"
            End If

            executereader("Select * from " & tblNme & " where ID=44")
            ' Text changes only if the query returns a row. Otherwise the old text stays.
            If MyReader.Read Then Label1.Text = MyReader("Intro")
            executereader("Select * from " & tblNme & " where ID=45")
            If MyReader.Read Then RichTextBox1.Text = MyReader("Intro")
            PictureBox2.Image = My.Resources.N_E_Corner

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' For example, from step 1 vlu becomes 2, which shows row 46 and the north-west image
            ' and enables Back.
            vlu += 1
            If vlu = 2 Then
                Button2.Enabled = True
                executereader("Select * from " & tblNme & " where ID=46")
                If MyReader.Read Then RichTextBox1.Text = MyReader("Intro")
                PictureBox2.Image = My.Resources.N_W_Corner
            ElseIf vlu = 3 Then
                executereader("Select * from " & tblNme & " where ID=47")
                If MyReader.Read Then RichTextBox1.Text = MyReader("Intro")
                PictureBox2.Image = My.Resources.S_W_Corner
            ElseIf vlu = 4 Then
                executereader("Select * from " & tblNme & " where ID=48")
                If MyReader.Read Then RichTextBox1.Text = MyReader("Intro")
                ' Step 4 is the last, so Forward is disabled.
                Button1.Enabled = False
                PictureBox2.Image = My.Resources.S_E_Corner
            End If
        Catch ex As Exception
            ' A failed lookup rolls the step back so vlu matches the screen.
            vlu -= 1
            Button2.Enabled = vlu > 1
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            vlu = vlu - 1
            ' Reaching step 3 from step 4 re-enables Forward.
            If vlu = 3 Then
                Button1.Enabled = True
                executereader("Select * from " & tblNme & " where ID=47")
                If MyReader.Read Then RichTextBox1.Text = MyReader("Intro")
                PictureBox2.Image = My.Resources.S_W_Corner
            ElseIf vlu = 2 Then
                executereader("Select * from " & tblNme & " where ID=46")
                If MyReader.Read Then RichTextBox1.Text = MyReader("Intro")
                PictureBox2.Image = My.Resources.N_W_Corner
            ElseIf vlu = 1 Then
                executereader("Select * from " & tblNme & " where ID=45")
                If MyReader.Read Then RichTextBox1.Text = MyReader("Intro")
                PictureBox2.Image = My.Resources.N_E_Corner
                ' At step 1 there is nothing before, so Back is disabled.
                Button2.Enabled = False
            End If
        Catch ex As Exception
            vlu += 1
            Button1.Enabled = vlu < 4
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
