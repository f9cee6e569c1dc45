Public Class Main_dr
    Inherits GuidancePage

    Public Sub New()
        MyBase.New(2, "Main Gate", "MAIN GATE", My.Resources.Resources.MainDr)
    End Sub

    ''' <summary>The back button, under the name that Evalution's "Know More" link shows it by.</summary>
    Friend ReadOnly Property Button1() As Button
        Get
            Return BackButton
        End Get
    End Property
End Class
