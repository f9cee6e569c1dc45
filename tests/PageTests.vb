''' <summary>
''' The guidance pages, Close All and Change Footer, each run from the menus
''' as a user runs them.
''' </summary>
Public Class PageTests
    Implements IDisposable

    <Fact>
    Sub MenuItemOpensPageWithItsRowAndBackClosesIt()
        Start()
        Program.Forms.MDIParent2.KitchanToolStripMenuItem.PerformClick()
        Dim page As KitchEn = Program.Forms.KitchEn
        Assert.True(page.Visible)
        Assert.StartsWith("The kitchen belongs to Agni", page.RichTextBox1.Text)
        ' Opened from the menu, the page keeps its back button hidden.
        Assert.False(page.Button1.Visible)
        ' Evalution's "Know More" shows the back button; it closes the page.
        page.Button1.Visible = True
        page.Button1.PerformClick()
        Assert.True(page.IsDisposed)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Sub HindiChoiceShowsHindiRow()
        ' The language answer picks Hindi in the Lng dialog, so the page opened next shows its
        ' Hindi text.
        Start("Hindi")
        Program.Forms.MDIParent2.ToolStripMenuItem30.PerformClick()
        Assert.StartsWith("मुख्य द्वार घर का मुख है", Program.Forms.Main_dr.RichTextBox1.Text)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Sub CloseAllClosesThePagesButIntroduction()
        Start()
        Program.Forms.MDIParent2.DiningRoomToolStripMenuItem.PerformClick()
        Program.Forms.MDIParent2.ToolStripMenuItem16.PerformClick()
        Dim pages() As Form = {Program.Forms.DiningRoom, Program.Forms.GstRm}
        Program.Forms.MDIParent2.CloseAllToolStripMenuItem.PerformClick()
        ' Close All disposes each page opened here, yet Introduction stays on screen.
        Assert.All(pages, Sub(p) Assert.True(p.IsDisposed))
        Assert.True(Program.Forms.Introduction.Visible)
    End Sub

    <Fact>
    Sub ChangeFooterRefusesAnEmptyLineAndSavesBoth()
        Start()
        ' ChngFtr opens as a dialog and blocks the menu click below until it closes, so the answer
        ' keeps what it saw in these locals for checking afterwards.
        Dim shown As String = Nothing, refusedOpen As Boolean, refusedFooter As String = Nothing
        ' Clicked from the dialog's own loop, so the ticker can close the message box.
        Answer(Of ChngFtr)(Sub(f) f.BeginInvoke(Sub()
                                                    shown = f.txtFtr1.Text
                                                    ' A line holding only a space is refused as empty,
                                                    ' as the message checked below shows.
                                                    f.txtFtr2.Text = " "
                                                    f.btnSave.PerformClick()
                                                    ' After the refusal the dialog is still visible and
                                                    ' the main window still shows the old second footer.
                                                    refusedOpen = f.Visible
                                                    refusedFooter = Program.Forms.MDIParent2.lblby2.Text
                                                    f.txtFtr1.Text = "Sharma Vaastu Consultants"
                                                    f.txtFtr2.Text = "Karol Bagh, New Delhi"
                                                    f.btnSave.PerformClick()
                                                End Sub))
        ' Opens ChngFtr, and the call returns only once the second save has closed it.
        Program.Forms.MDIParent2.ToolStripMenuItem15.PerformClick()
        Assert.Equal("Vaastu Syvavo", shown)
        ' Only the refused save raised a message box; the accepted save raised none.
        Assert.Equal({"Please Fill The Second Footer Line !"}, Messages)
        Assert.True(refusedOpen)
        Assert.Equal("Vaastu and Feng-Shui guidance", refusedFooter)
        Assert.False(Program.Forms.ChngFtr.Visible)
        Assert.Equal("Sharma Vaastu Consultants", Program.Forms.MDIParent2.lblby.Text)
        Assert.Equal("Karol Bagh, New Delhi", Program.Forms.MDIParent2.lblby2.Text)
        ' The next start reads the footer from ID 38.
        executereader("select * from AboutVaastu where ID=38")
        Assert.True(MyReader.Read())
        ' The first footer line is stored in Intro and the second in Abt.
        Assert.Equal("Sharma Vaastu Consultants", MyReader("Intro"))
        Assert.Equal("Karol Bagh, New Delhi", MyReader("Abt"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Quit closes every open form and drops unused answers, so the next test's Start begins
        ' with none.
        Quit()
    End Sub
End Class
