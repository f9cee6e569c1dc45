''' <summary>
''' Shows the guidance row with ID 42 under the Veedi Shoola plots title.
''' </summary>
Public Class LayoutOfPlots
    Inherits GuidancePage

    Public Sub New()
        MyBase.New(42, "Layout Of Plots Having Veedi Shoolas", "LAYOUT OF PLOTS HAVING VEEDI SHOOLAS", My.Resources.Resources.VeediShola10)
    End Sub
End Class
