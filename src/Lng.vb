''' <summary>
''' Asks the language of the pages at the start and on New. OK writes the choice to
''' MDIParent2.lbllng, which every page reads ("Hindi" loads the Hindi rows).
''' </summary>
Public Class Lng

    Private Sub Lng_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ComboBox1.Text = "English"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            MDIParent2.lbllng.Text = ComboBox1.Text
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
