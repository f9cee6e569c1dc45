''' <summary>
''' Checks that a default Start answers the language dialog with English, shows both stored footer
''' lines, and shows Introduction with its text, all without raising any message box.
''' </summary>
Public Class StartTests
    Implements IDisposable

    <Fact>
    Sub StartAsksLanguageAndShowsIntroductionWithFooter()
        Start()
        Assert.Equal("English", Program.Forms.MDIParent2.lbllng.Text)
        Assert.Equal("Vaastu Syvavo", Program.Forms.MDIParent2.lblby.Text)
        Assert.Equal("Vaastu and Feng-Shui guidance", Program.Forms.MDIParent2.lblby2.Text)
        Assert.True(Program.Forms.Introduction.Visible)
        Assert.StartsWith("Vaastu Shastra is the ancient Indian science", Program.Forms.Introduction.RichTextBox1.Text)
        Assert.Empty(Messages)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Quit()
    End Sub
End Class
