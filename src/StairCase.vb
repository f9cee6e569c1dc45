''' <summary>
''' Guidance page 32 on the stair case, shown with the Strcse picture.
''' </summary>
Public Class StairCase
    Inherits GuidancePage

    Public Sub New()
        MyBase.New(32, "Stair Case", "STAIR CASE", My.Resources.Resources.Strcse)
    End Sub
End Class
