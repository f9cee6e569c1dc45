Public Class ChildRoom
    Inherits GuidancePage

    Public Sub New()
        MyBase.New(40, "Children's Room", "CHILDREN'S ROOM", My.Resources.Resources.Vaastu)
    End Sub

    ''' <summary>The back button, under the name that Evalution's "Know More" link shows it by.</summary>
    Friend ReadOnly Property Button4() As Button
        Get
            Return BackButton
        End Get
    End Property
End Class
