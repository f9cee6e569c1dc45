' Bare class that keeps the build whole until its issue writes the form.
Public Class Evalution2
    Inherits Form
End Class
