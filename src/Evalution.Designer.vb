' Bare designer that keeps the build whole until its issue writes the form.
Partial Class Evalution
    Private Sub InitializeComponent()
    End Sub
End Class
