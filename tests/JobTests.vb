''' <summary>The jobs that no other test class covers: New, a paged page, the numerology check and About.</summary>
Public Class JobTests
    Implements IDisposable

    <Fact>
    Sub NewClosesThePagesClearsTheCustomerAndAsksTheLanguageAgain()
        Start()
        Program.Forms.MDIParent2.DrawingRoomToolStripMenuItem.PerformClick()
        Dim page As Form = Program.Forms.DrawingRoom
        ' lCnfrm is set to 1 as if customer details were confirmed, so New can be seen to clear
        ' it.
        Program.Forms.MDIParent2.lCnfrm.Text = "1"
        ' The language dialog that New shows is answered with Hindi.
        Answer(Of Lng)(Sub(f)
                           f.ComboBox1.Text = "Hindi"
                           f.btnOk.PerformClick()
                       End Sub)
        Program.Forms.MDIParent2.ToolStripMenuItem1.PerformClick()
        ' New disposes the open page, blanks the confirmation, sets the language label and reloads
        ' the introduction in Hindi.
        Assert.True(page.IsDisposed)
        Assert.Equal("", Program.Forms.MDIParent2.lCnfrm.Text)
        Assert.Equal("Hindi", Program.Forms.MDIParent2.lbllng.Text)
        Assert.StartsWith("वास्तु शास्त्र", Program.Forms.Introduction.RichTextBox1.Text)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Sub PagedPageTurnsToTheNextRowAndBack()
        Start()
        Program.Forms.MDIParent2.ToolStripMenuItem10.PerformClick()
        Dim page = Program.Forms.Shps
        Assert.StartsWith("Square and rectangular shapes", page.txt1.Text)
        ' Next shows the next row's text and enables Prev; Prev back on the first row disables
        ' itself.
        page.BtnNxt.PerformClick()
        Assert.StartsWith("An extension in the north-east", page.txt1.Text)
        Assert.True(page.BtnPrv.Enabled)
        page.BtnPrv.PerformClick()
        Assert.StartsWith("Square and rectangular shapes", page.txt1.Text)
        Assert.False(page.BtnPrv.Enabled)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Sub NumerologyReducesTheNumberAndKeepsTheDemoText()
        Start()
        Program.Forms.MDIParent2.FormCheckHousePlotNoToolStripMenuItem.PerformClick()
        Dim page = Program.Forms.CheckHousePlot
        ' The birth date is set as a user would, though the checks read only the reduced plot
        ' number in Label9.
        page.DateTimePicker1.Value = New Date(1980, 5, 29)
        ' 4 + 8 + 5 (H) + 3 (C) = 20 reduces to 2.
        page.TextBox1.Text = "48HC"
        page.Button1.PerformClick()
        Assert.Equal("2", page.Label9.Text)
        ' The suggestion boxes keep the demo text whatever the number.
        Assert.Equal("No Suggestion In Demo Version", page.TextBox3.Text)
        Assert.Equal("No Suggestion In Demo Version", page.TextBox4.Text)
        Assert.Empty(Messages)

        ' "-" is in the table with weight 0: 4 + 8 = 12 reduces to 3.
        page.TextBox1.Text = "4-8"
        page.Button1.PerformClick()
        Assert.Equal("3", page.Label9.Text)
        Assert.Empty(Messages)

        ' A character outside the table is refused, not searched for past its end.
        page.TextBox1.Text = "4("
        page.Button1.PerformClick()
        page.TextBox1.Text = "4#"
        page.Button1.PerformClick()
        ' Each refused character gives its own message, in the order entered.
        Assert.Equal({"You have entered special character  [ ( ]", "You have entered special character  [ # ]"}, Messages)
    End Sub

    <Fact>
    Sub AboutShowsTheProductFromTheAssembly()
        Start()
        Dim title As String = Nothing, product As String = Nothing
        ' The handler reads the title and product name, then OK closes the box so the menu click
        ' returns.
        Answer(Of About)(Sub(f)
                             title = f.Text
                             product = f.LabelProductName.Text
                             f.OKButton.PerformClick()
                         End Sub)
        Program.Forms.MDIParent2.AboutPraticalVaatuToolStripMenuItem.PerformClick()
        ' Title and label both carry the assembly's product name.
        Assert.Equal("About Vaastu Syvavo", title)
        Assert.Equal("Vaastu Syvavo", product)
    End Sub

    ''' <summary>
    ''' Each test quits the program it started.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Quit()
    End Sub
End Class
