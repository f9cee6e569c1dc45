''' <summary>
''' Guidance page 43 on overcoming Veedhi Shoolas, shown with the VeediShola11 picture.
''' </summary>
Public Class ProblemOfVeedhiShoolas
    Inherits GuidancePage

    Public Sub New()
        MyBase.New(43, "Overcoming The Problem Of Veedhi Shoolas", "OVERCOMING THE PROBLEM OF VEEDHI SHOOLAS", My.Resources.Resources.VeediShola11)
    End Sub
End Class
