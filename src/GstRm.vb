' Bare class that keeps the build whole until its issue writes the form.
Public Class GstRm
    Inherits Form
    Friend Button2 As Button
End Class
