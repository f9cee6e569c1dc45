''' <summary>
''' Sizes and places the form inside MDIParent2, then shows the Intro of row 7 from AboutVaastu, or
''' from AboutVaastuH in the Shusha font when the language label reads Hindi.
''' </summary>
Public Class FengShuiGadgets

    Private Sub FengShuiGadgets_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            ' A parent at (100,50) puts this form at (119,114).
            Me.Location = New System.Drawing.Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)

            ' executereader refills the shared MyReader; without row 7, RichTextBox1 is left as it
            ' was.
            executereader("Select * from AboutVaastu where ID=7")
            If MyReader.Read = True Then
                RichTextBox1.Text = MyReader!Intro
            End If
            If MDIParent2.lbllng.Text = "Hindi" Then
                ' If no Hindi row with ID 7 is read, the English text stays in its own font.
                executereader("Select * from AboutVaastuH where ID=7")
                If MyReader.Read = True Then
                    RichTextBox1.Font = New System.Drawing.Font("Shusha", 15.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    RichTextBox1.Text = MyReader!Intro
                End If
            Else

            End If

        Catch ex As Exception
            ' Any error only raises a message box, and the form still opens.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
