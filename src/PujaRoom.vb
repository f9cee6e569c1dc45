Public Class PujaRoom
    Inherits GuidancePage

    Public Sub New()
        MyBase.New(33, "Puja Room", "PUJA ROOM", My.Resources.Resources.PujaRm)
    End Sub

    ''' <summary>The back button, under the name that Evalution's "Know More" link shows it by.</summary>
    Friend ReadOnly Property Button1() As Button
        Get
            Return BackButton
        End Get
    End Property
End Class
