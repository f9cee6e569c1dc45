''' <summary>
''' Runs the AboutVaastu query for the row with ID 1 when the link is clicked, reads one row, and
''' shows any exception's message in a message box.
''' </summary>
Public Class Opening

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Try
            executereader("Select * from AboutVaastu where ID=1")
            If MyReader.Read Then


            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Opening_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
