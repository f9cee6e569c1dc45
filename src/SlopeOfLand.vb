''' <summary>
''' A paged viewer that walks the user through eight pages about land slope, each page pairing a
''' database record (IDs 59 to 66) with an image. Load picks the table from the parent window's
''' language label and shows page 1. Button1 steps forward and Button2 steps back, both sharing the
''' page counter vlu. Every query builds its SQL from tblNme, so Load must have set it before either
''' button is clicked. Records are read through the shared executereader call and MyReader.
''' </summary>
Public Class SlopeOfLand
    ''' <summary>
    ''' Current page number, from 1 to 8; page n shows record 58+n, so page 5 shows record 63.
    ''' </summary>
    Dim vlu As Integer = 1
    Dim g As Integer = 1
    Dim tblNme As String
    Private Sub SlopeOfLand_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            SplitContainer4.BringToFront()

            ' Hindi selects the Hindi table and a Hindi font for the three text boxes; any other
            ' language keeps the default font and uses AboutVaastu.
            If MDIParent2.lbllng.Text = "Hindi" Then
                RichTextBox1.Font = New Font("Shusha", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                RichTextBox2.Font = New Font("Shusha", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                RichTextBox5.Font = New Font("Shusha", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                tblNme = "AboutVaastuH"

            Else
                tblNme = "AboutVaastu"

            End If
            executereader("Select * from " & tblNme & " where ID=59")
            If MyReader.Read = True Then
                RichTextBox1.Text = MyReader("Intro")
                RichTextBox5.Text = MyReader("Abt")
            End If
            PictureBox2.Image = My.Resources.Slope1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' The counter advances before the page is chosen, and page 8 disables Button1, so the
            ' counter cannot pass 8.
            vlu += 1

            If vlu = 2 Then
                Button2.Enabled = True
                Me.qry(60)
                SplitContainer4.Visible = True
                PictureBox2.Image = My.Resources.Slope2
            ElseIf vlu = 3 Then

                Me.qry(61)
                SplitContainer4.Visible = True
                PictureBox2.Image = My.Resources.Slope3
            ElseIf vlu = 4 Then

                Me.qry(62)
                SplitContainer4.Visible = True
                PictureBox2.Image = My.Resources.Slope4
            ElseIf vlu = 5 Then
                ' Page 5 does not go through qry: its intro goes to RichTextBox2, SplitContainer4
                ' is hidden, and the previous image is left in place.
                executereader("Select * from " & tblNme & " where ID=63")
                If MyReader.Read = True Then
                    RichTextBox2.Text = MyReader("Intro")
                    RichTextBox5.Text = MyReader("Abt")
                End If
                SplitContainer4.Visible = False
            ElseIf vlu = 6 Then

                Me.qry(64)
                SplitContainer4.Visible = True
                PictureBox2.Image = My.Resources.Slope5
            ElseIf vlu = 7 Then

                Me.qry(65)
                SplitContainer4.Visible = True
                PictureBox2.Image = My.Resources.Slope6
            ElseIf vlu = 8 Then

                Me.qry(66)
                SplitContainer4.Visible = True
                PictureBox2.Image = My.Resources.Slope7
                Button1.Enabled = False
            End If
        Catch ex As Exception
            ' Undoes the increment so the next click tries the same page again; Button2 stays
            ' enabled only when the counter is past page 1.
            vlu -= 1
            Button2.Enabled = vlu > 1
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Mirrors Button1 in reverse, and reaching page 1 disables Button2.
            vlu -= 1

            If vlu = 7 Then
                Button1.Enabled = True
                Me.qry(65)
                SplitContainer4.Visible = True
                PictureBox2.Image = My.Resources.Slope6
            ElseIf vlu = 6 Then

                Me.qry(64)
                SplitContainer4.Visible = True
                PictureBox2.Image = My.Resources.Slope5
            ElseIf vlu = 5 Then
                executereader("Select * from " & tblNme & " where ID=63")
                If MyReader.Read = True Then
                    RichTextBox2.Text = MyReader("Intro")
                    RichTextBox5.Text = MyReader("Abt")
                End If
                SplitContainer4.Visible = False
            ElseIf vlu = 4 Then

                Me.qry(62)
                SplitContainer4.Visible = True
                PictureBox2.Image = My.Resources.Slope4
            ElseIf vlu = 3 Then

                Me.qry(61)
                SplitContainer4.Visible = True
                PictureBox2.Image = My.Resources.Slope3
            ElseIf vlu = 2 Then

                Me.qry(60)
                SplitContainer4.Visible = True
                PictureBox2.Image = My.Resources.Slope2
            ElseIf vlu = 1 Then

                Me.qry(59)
                SplitContainer4.Visible = True
                PictureBox2.Image = My.Resources.Slope1
                Button2.Enabled = False
            End If
        Catch ex As Exception
            ' Undoes the decrement; Button1 is enabled only while the counter is below page 8.
            vlu += 1
            Button1.Enabled = vlu < 8
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads record k into the text boxes, so qry(62) queries "where ID=62"; if no row matches,
    ''' both boxes keep their previous text.
    ''' </summary>
    Sub qry(ByVal k As Integer)
        executereader("Select * from " & tblNme & " where ID=" & k & "")
        If MyReader.Read = True Then
            RichTextBox1.Text = MyReader("Intro")
            RichTextBox5.Text = MyReader("Abt")
        End If
    End Sub

End Class
