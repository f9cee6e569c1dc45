''' <summary>
''' A form that shows three passages, taken from the Intro column of AboutVaastu rows 34, 71 and 72,
''' in three rich text boxes, with one box visible at a time. On load it sizes and places itself
''' against MDIParent2, fills the boxes and shows the first one. Button1, Button2 and Button3 each
''' show their own box and hide the other two. A timer flashes Button5's text colour, and Button5
''' closes the form.
''' </summary>
Public Class StudyRoom

    Private Sub StudyRoom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            ' For a parent at (100, 50) the form lands at (119, 114).
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            ' MyReader is read right after each executereader call, so this code relies on it
            ' holding that query's result; only the first row is used, and no row leaves the box
            ' unchanged.
            executereader("Select * from AboutVaastu where ID=34")
            If MyReader.Read Then RichTextBox1.Text = MyReader("Intro")
            executereader("Select * from AboutVaastu where ID=71")
            If MyReader.Read Then RichTextBox2.Text = MyReader("Intro")
            executereader("Select * from AboutVaastu where ID=72")
            If MyReader.Read Then RichTextBox3.Text = MyReader("Intro")
            ' Hindi rows are read after the English ones and overwrite them, so a missing Hindi
            ' row leaves that box in English, in its own font.
            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("Select * from AboutVaastuH where ID=34")
                ' The colon keeps both statements inside the single-line If, so the font only
                ' changes when a Hindi row is found.
                If MyReader.Read Then RichTextBox1.Font = New Font("Shusha", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0) : RichTextBox1.Text = MyReader("Intro")
                executereader("Select * from AboutVaastuH where ID=71")
                If MyReader.Read Then RichTextBox2.Font = New Font("Fs Hindi", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0) : RichTextBox2.Text = MyReader("Intro")
                executereader("Select * from AboutVaastuH where ID=72")
                If MyReader.Read Then RichTextBox3.Font = New Font("Fs Hindi", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0) : RichTextBox3.Text = MyReader("Intro")
            End If
            RichTextBox2.Hide()
            RichTextBox3.Hide()
            RichTextBox1.Show()
        Catch ex As Exception
            ' Any failure skips the remaining loads and also the hide and show steps after it.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        RichTextBox2.Hide()
        RichTextBox3.Hide()
        RichTextBox1.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        RichTextBox3.Hide()
        RichTextBox1.Hide()
        RichTextBox2.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        RichTextBox2.Hide()
        RichTextBox1.Hide()
        RichTextBox3.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The colour follows the clock second rather than counting ticks, so second 14 gives lime
        ' and second 15 gives white.
        If Date.Now.Second Mod 2 = 0 Then
            Button5.ForeColor = Color.Lime
        Else
            Button5.ForeColor = Color.White
        End If
    End Sub
End Class
