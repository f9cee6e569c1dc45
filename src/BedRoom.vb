' Bare class that keeps the build whole until its issue writes the form.
Public Class BedRoom
    Inherits Form
    Friend Button1 As Button
End Class
