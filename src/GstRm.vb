Public Class GstRm
    Inherits GuidancePage

    Public Sub New()
        MyBase.New(39, "Guest Room", "GUEST ROOM", My.Resources.Resources.Vaastu)
    End Sub

    ''' <summary>The back button, under the name that Evalution's "Know More" link shows it by.</summary>
    Friend ReadOnly Property Button2() As Button
        Get
            Return BackButton
        End Get
    End Property
End Class
