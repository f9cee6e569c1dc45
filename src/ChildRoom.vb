' Bare class that keeps the build whole until its issue writes the form.
Public Class ChildRoom
    Inherits Form
    Friend Button4 As Button
End Class
