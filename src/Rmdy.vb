' Bare class that keeps the build whole until its issue writes the form.
Public Class Rmdy
    Inherits Form
    Friend txtRmdy As TextBox
End Class
