''' <summary>
''' An empty class that declares no fields, properties or methods.
''' </summary>
Public Class Form2

End Class
