' Bare class that keeps the build whole until its issue writes the form.
Public Class LayoutOfPlots
    Inherits Form
End Class
