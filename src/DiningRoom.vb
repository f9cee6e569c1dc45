' Bare class that keeps the build whole until its issue writes the form.
Public Class DiningRoom
    Inherits Form
    Friend Button4 As Button
End Class
