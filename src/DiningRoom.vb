Public Class DiningRoom
    Inherits GuidancePage

    Public Sub New()
        MyBase.New(35, "Dining Room", "DINING ROOM", My.Resources.Resources.DiningRm)
    End Sub

    ''' <summary>The back button, under the name that Evalution's "Know More" link shows it by.</summary>
    Friend ReadOnly Property Button4() As Button
        Get
            Return BackButton
        End Get
    End Property
End Class
