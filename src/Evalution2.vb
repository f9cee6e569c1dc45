''' <summary>
''' Lists every row of OtrRmdy in ID order as numbered paragraphs in RichTextBox1. When
''' MDIParent2.lbllng reads "Hindi", it shows the HData column in a Mangal font; otherwise it shows
''' the EData column. Button2 closes the form, and Timer1 makes Button2 flash.
''' </summary>
Public Class Evalution2

    Private Sub Evalution2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            ' The other remedies are the ones that Evalution's CheckBox1 adds to the print.
            Dim c As String = "EData"
            If MDIParent2.lbllng.Text = "Hindi" Then
                c = "HData"
                RichTextBox1.Font = New Font("Mangal", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            End If
            executereader("Select * from OtrRmdy order by ID")
            While MyReader.Read
                RichTextBox1.AppendText(MyReader("ID") & ". " & MyReader(c) & vbCrLf & vbCrLf)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Even clock seconds turn Button2 lime and odd ones white, so its text flashes for as long
        ' as Timer1 keeps ticking.
        If Date.Now.Second Mod 2 = 0 Then
            Button2.ForeColor = Color.Lime
        Else
            Button2.ForeColor = Color.White
        End If
    End Sub
End Class
