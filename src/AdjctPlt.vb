''' <summary>
''' Guidance page whose content comes wholly from the GuidancePage constructor arguments.
''' </summary>
Public Class AdjctPlt
    Inherits GuidancePage

    Public Sub New()
        MyBase.New(12, "Purchase Of The Adjacent Plots", "PURCHASE OF THE ADJACENT PLOTS", My.Resources.Resources.Vaastu)
    End Sub
End Class
