''' <summary>
''' Guidance page 13 on porch and parking, shown with the Vaastu picture.
''' </summary>
Public Class PorchPrkng
    Inherits GuidancePage

    Public Sub New()
        MyBase.New(13, "Porch & Parking", "PORCH && PARKING", My.Resources.Resources.Vaastu)
    End Sub
End Class
