''' <summary>
''' The remedy box. Evalution sets txtRmdy's text (and the Hindi font) before ShowDialog.
''' </summary>
Public Class Rmdy

    ''' <summary>The box's own font. Closing gives it back, so a remedy shown after a Hindi one starts in it.</summary>
    Private ReadOnly ownFont As Font

    Public Sub New()
        InitializeComponent()
        ownFont = txtRmdy.Font
    End Sub

    Private Sub Rmdy_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        txtRmdy.Font = ownFont
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
