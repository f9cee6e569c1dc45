Public Class BedRoom
    Inherits GuidancePage

    Public Sub New()
        MyBase.New(31, "Bed Room", "BED ROOM", My.Resources.Resources.BedRm)
    End Sub

    ''' <summary>The back button, under the name that Evalution's "Know More" link shows it by.</summary>
    Friend ReadOnly Property Button1() As Button
        Get
            Return BackButton
        End Get
    End Property
End Class
