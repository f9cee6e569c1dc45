''' <summary>
''' Sizes and places the form inside MDIParent2's window on load, then fills RichTextBox1 and Label1
''' from the Intro and Abt fields of AboutVaastu row 41, and swaps in row 41 of AboutVaastuH, in the
''' Shusha font, when lbllng reads Hindi. Any exception ends the load and shows its message in a
''' box.
''' </summary>
Public Class LandPlotSlctn

    Private Sub LandPlotSlctn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A 1000 by 700 parent gives a 620-high, 960-wide form.
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            executereader("Select * from AboutVaastu where ID=41")
            ' Only the first row is read; with no row, both controls keep their designer text.
            If MyReader.Read Then
                RichTextBox1.Text = MyReader.Item("Intro")
                Label1.Text = MyReader.Item("Abt")
            End If
            If MDIParent2.lbllng.Text = "Hindi" Then
                ' The English text loaded above stays, in its own font, if AboutVaastuH has no row 41.
                executereader("Select * from AboutVaastuH where ID=41")
                If MyReader.Read Then
                    RichTextBox1.Font = New System.Drawing.Font("Shusha", 15.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    Label1.Font = New System.Drawing.Font("Shusha", 15.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    RichTextBox1.Text = MyReader.Item("Intro")
                    Label1.Text = MyReader.Item("Abt")
                End If
            Else
            End If
        Catch ex As Exception
            ' Controls set before the failure keep their new text.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
