''' <summary>
''' A class whose only member is an empty load handler.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Nothing runs when the form loads.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
