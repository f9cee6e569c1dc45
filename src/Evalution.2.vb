Partial Class Evalution
    Inherits System.Windows.Forms.Form

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
