''' <summary>
''' Guidance page 14 on Pyra Vaastu and pyramids, shown with the Vaastu picture.
''' </summary>
Public Class PyrPira
    Inherits GuidancePage

    Public Sub New()
        MyBase.New(14, "Pyra Vaastu & Pyramids", "PYRA VAASTU && PYRAMIDS", My.Resources.Resources.Vaastu)
    End Sub
End Class
