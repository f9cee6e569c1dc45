''' <summary>
''' A plain form; MDIParent2.cls2 closes it with the other pages on New.
''' </summary>
Public Class LayoutForm
End Class
