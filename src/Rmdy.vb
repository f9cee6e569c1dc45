''' <summary>
''' The remedy box. Evalution sets txtRmdy's text (and the Hindi font) before ShowDialog.
''' </summary>
Public Class Rmdy

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
