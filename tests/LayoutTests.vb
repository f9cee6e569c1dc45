Public Class LayoutTests
    Implements IDisposable

    ''' <summary>Answers the customer details dialog with a name and the birth date 15-8-1980 (birth number 6).</summary>
    Private Sub Customer(ByVal name As String)
        Answer(Of CusDtl)(Sub(f)
                              f.txtName.Text = name
                              f.cd.Text = "15"
                              f.cm.Text = "8"
                              f.cy.Text = "1980"
                              f.btnOk.PerformClick()
                          End Sub)
    End Sub

    ''' <summary>Opens the South East layout from its menu item, through the customer details.</summary>
    Private Function SouthEast(ByVal name As String) As MDFcngSE
        Start()
        Customer(name)
        Program.Forms.MDIParent2.MainGateFacingSouthEastToolStripMenuItem.PerformClick()
        Return Program.Forms.MDFcngSE
    End Function

    Private Sub Show(ByVal f As MDFcngSE, ByVal w As String, ByVal h As String, ByVal br As String)
        f.cw.Text = w
        f.ch.Text = h
        f.cbBdRm.Text = br
        f.Button1.PerformClick()
    End Sub

    <Fact>
    Sub EachItemOpensItsOwnLayout()
        Dim p = Program.Forms.MDIParent2
        Dim f = SouthEast("RAM")
        Assert.True(f.Visible)
        Assert.Equal("Main Gate Facing South East", f.Text)
        Assert.Equal("1", p.lCnfrm.Text)
        Assert.Equal("RAM", p.lCN.Text)
        ' Once the details are confirmed, every item opens its own layout straight away.
        Dim items As New Dictionary(Of ToolStripMenuItem, Func(Of Form)) From {
            {p.MainGateFacingEastToolStripMenuItem, Function() Program.Forms.MDFcngE},
            {p.MainGateFacingSouthEastToolStripMenuItem, Function() Program.Forms.MDFcngSE},
            {p.MainGateFacingSouthWToolStripMenuItem, Function() Program.Forms.MDFcngSW},
            {p.MainGateFacingWestToolStripMenuItem, Function() Program.Forms.MDFcngw},
            {p.MainGateFacingSouthToolStripMenuItem, Function() Program.Forms.MDFcngS},
            {p.MainGateFacingNorthWestToolStripMenuItem, Function() Program.Forms.MDFcngNW},
            {p.MainGateFacingNothEastToolStripMenuItem, Function() Program.Forms.MDFcngNE},
            {p.MainGateFacingNorthToolStripMenuItem, Function() Program.Forms.MDFcngN}}
        For Each item In items
            item.Value.Invoke().Close()
            item.Key.PerformClick()
            Assert.True(item.Value.Invoke().Visible, item.Key.Text)
        Next
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Sub CusDtlRefusesEmptyNameAndMissingOrImpossibleDate()
        Start()
        ' Each refusal's message box blocks the click: the clicks run from the dialog's own loop,
        ' not from the timer that answers the dialog, so the timer can close the boxes.
        Answer(Of CusDtl)(Sub(f) f.BeginInvoke(New MethodInvoker(
            Sub()
                f.btnOk.PerformClick()
                f.txtName.Text = "   "
                f.btnOk.PerformClick()
                f.txtName.Text = "RAM"
                f.btnOk.PerformClick()
                f.cd.Text = "31" : f.cm.Text = "4" : f.cy.Text = "1980"
                f.btnOk.PerformClick()
                f.cd.Text = "29" : f.cm.Text = "2" : f.cy.Text = "1981"
                f.btnOk.PerformClick()
                f.cm.Text = "(MM)"
                f.btnOk.PerformClick()
                ' 1900 is a century year that does not divide by 400, so not a leap year.
                f.cm.Text = "2" : f.cy.Text = "1900"
                f.btnOk.PerformClick()
                ' 29 February of a leap year is a real date.
                f.cm.Text = "2" : f.cy.Text = "1980"
                f.btnOk.PerformClick()
            End Sub)))
        Program.Forms.MDIParent2.MainGateFacingNorthToolStripMenuItem.PerformClick()
        Assert.Equal({"Name Must Be Required !", "Name Must Be Required !", "Please Fill Your Date Of Birth !",
                      "Please Enter Valid Date First !", "Please Enter Valid Date First !", "Please Fill Your Month Of Birth !",
                      "Please Enter Valid Date First !"}, Messages)
        Assert.Equal("1", Program.Forms.MDIParent2.lCnfrm.Text)
        Assert.Equal("2", Program.Forms.MDIParent2.lblDtVlu.Text)
        Assert.True(Program.Forms.MDFcngN.Visible)
    End Sub

    <Fact>
    Sub StockPlotListsThePlansForTheBedRoomsAndShowsTheChosenOne()
        Dim f = SouthEast("RAM")
        Dim blank = f.PictureBox2.Image
        f.cbBdRm.Text = "2"
        Assert.Equal({"25' x 40'", "29' x 49'", "43' x 60'"}, f.ComboBox1.Items.Cast(Of Object).Select(Function(i) CStr(i)))
        f.cbBdRm.Text = "4"
        Assert.Equal({"39' x 68'"}, f.ComboBox1.Items.Cast(Of Object).Select(Function(i) CStr(i)))
        f.ComboBox1.Text = "39' x 68'"
        Assert.NotSame(blank, f.PictureBox2.Image)
        Assert.Equal("Plot Size = 39' x 68'  (Approx.)", f.Label3.Text)
        Assert.Equal("Name : RAM", f.lName.Text)
        Assert.True(f.btnPrnt.Visible)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Sub ShowPicksThePlanBySizeAndBedRoomsAndScalesTheRooms()
        Dim f = SouthEast("RAM")
        Assert.Equal("Favorable Colors For Wall, Furnishing, Tiles etc : Light Blue, Pink, White", f.lClr.Text)
        Show(f, "40", "66", "3")
        Assert.Equal("Plot Size = 40' x 66'  (Approx.)", f.Label3.Text)
        Assert.Equal("13' x 12'", f.lBD3.Text)
        Assert.Equal("15' x 14'", f.lBD1.Text)
        ' Plans 4 and 6 are of like size; four bed rooms take plan 6, scaled from 39' x 68'.
        Show(f, "40", "66", "4")
        Assert.Equal("12' x 12'", f.lBd4.Text)
        Assert.Equal("15' x 14'", f.lBD1.Text)
        Assert.True(f.btnPrnt.Visible)
        Assert.Empty(Messages)
        ' 46 is past plan 4's width: no plan, the form is cleared (the message is answered No).
        Show(f, "46", "66", "3")
        Assert.Equal({"Sorry This Size Map Is Not Available...! Do You Want To See Other Maps According To 3 Bedrooms?"}, Messages)
        Assert.False(f.btnPrnt.Visible)
        Assert.Equal("", f.Label3.Text)
    End Sub

    <Fact>
    Sub PrintWritesTheLayoutPageToThePdfPrinter()
        Dim name = "PRINT TEST " & Date.Now.Ticks
        Dim f = SouthEast(name)
        Show(f, "40", "66", "3")
        Dim started = Date.Now.AddSeconds(-2)
        f.btnPrnt.PerformClick()
        Dim text As String = PrintedText(started, name)
        Assert.NotEqual("", text)
        ' Mono prints text at one point per page unit (the unit is 1/100 inch), so the lines below
        ' y 841 (colours, footers) fall off the A4 page; Print Preview shows them.
        For Each line In {"Address : Demo Map", "Plot Size = 40' x 66'", "15' x 14'", "13' x 12'", "8' x 6'"}
            Assert.Contains(line, text)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Quit()
    End Sub
End Class
