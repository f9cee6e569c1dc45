' Tests drive the Evalution form through the main window's menu as a user would, and check what it
' derives: each slot's points, the percentage total and its rating, which remedy buttons show, the
' remedy marks in R_HE, the remedy box and the English and Hindi reports. Dialogs are answered by
' the handlers given to Answer, message box texts are read from Messages, and every test ends with
' Quit through Dispose.
Imports System.Reflection

Public Class EvaluationTests
    Implements IDisposable

    ''' <summary>Opens Evaluation Of Your House as its menu item does.</summary>
    Private Function Open(Optional ByVal language As String = "English") As Evalution
        ' The program starts in the chosen language before the menu item is clicked, and the
        ' opened form is then taken from Program.Forms.
        Start(language)
        Program.Forms.MDIParent2.MarkingOfYourHouseToolStripMenuItem.PerformClick()
        Return Program.Forms.Evalution
    End Function

    ''' <summary>Clicks a link as a user does: its Click and its LinkClicked.</summary>
    Private Sub Click(ByVal l As LinkLabel)
        ' OnClick and OnLinkClicked are protected, so reflection calls them, in the order a mouse
        ' click raises them, so that a handler on either event runs; the argument carries the
        ' label's first link.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l, {EventArgs.Empty})
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l, {New LinkLabelLinkClickedEventArgs(l.Links(0))})
    End Sub

    <Fact>
    Sub DirectionScoresTheSlotFromDrPAndUpdatesTotalAndRating()
        Dim f As Evalution = Open()
        ' A room that becomes not applicable leaves no total when it was the only one.
        f.txtPujaRm.SelectedItem = "East"
        ' With the puja room as the only scored slot, East gives 90 %, so the total is its points
        ' out of 10.
        f.ButtonShow.PerformClick()
        Assert.Equal("90 %", f.TexResult.Text)
        f.txtPujaRm.SelectedItem = "South"
        f.ButtonShow.PerformClick()
        Assert.Equal("", f.TexResult.Text)
        Assert.Equal("", f.Label12.Text)
        ' Choosing the main gate scores it at once, without Show: 10 of 10 gives 100 % once the
        ' not applicable puja room is left out.
        f.txtMainGate.SelectedItem = "East"
        Assert.Equal("10 Point", f.Tex_mGate.Text)
        Assert.False(f.Button1.Visible Or f.Button11.Visible)
        Assert.Equal("100 %", f.TexResult.Text)
        Assert.Equal("excellent", f.Label12.Text)
        ' Kitchen North adds 3 points: 13 of 20 is 65 %, rated Good, and the low score shows its
        ' remedy buttons and marks R_HE row 2.
        f.txtKtn.SelectedItem = "North"
        Assert.Equal("3 Point", f.Tex_kit.Text)
        Assert.True(f.Button2.Visible And f.Button12.Visible)
        Assert.Equal("65 %", f.TexResult.Text)
        Assert.Equal("Good", f.Label12.Text)
        executereader("select * from R_HE where ID=2")
        MyReader.Read()
        Assert.Equal(True, MyReader("Stts"))
        Assert.StartsWith("Keep a red bulb lit in the south-east", MyReader("EData"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Sub ShowScoresEverySlotWithADirectionAndZeroIsNotApplicable()
        Dim f As Evalution = Open()
        f.txtKtn2.SelectedItem = "SouthWest"
        f.txtBdRm.SelectedItem = "SouthWest"
        f.txtPujaRm.SelectedItem = "South"
        ' Unlike the slots above, the second kitchen is not scored on selection; Show scores it.
        Assert.Equal("", f.Tex_kit2.Text)
        f.ButtonShow.PerformClick()
        Assert.Equal("2 Point", f.Tex_kit2.Text)
        Assert.True(f.btnk2.Visible And f.btnk22.Visible)
        Assert.Equal("10 Point", f.Tex_bed.Text)
        Assert.Equal("N.A.", f.Tex_puja.Text)
        Assert.False(f.Button6.Visible Or f.Button16.Visible)
        Assert.Equal("", f.Tex_mGate.Text)
        ' (2 + 10) of 20: the not applicable puja room is left out of the total.
        Assert.Equal("60 %", f.TexResult.Text)
        ' Only the 2 point slot is marked for a remedy, and exactly one row takes 'Not Applicable'
        ' as its remedy text.
        Assert.Equal(1, execute_scalar("Select count(*) from R_HE where Stts=yes"))
        Assert.Equal(1, execute_scalar("Select count(*) from R_HE where ID=11 and EData='Not Applicable'"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Sub RemedyLinkOpensRmdyWithTheRemedyOfTheRoomAndDirection()
        Dim f As Evalution = Open()
        Dim shown As String = Nothing
        ' The handler copies the remedy text and closes the box, so ShowDialog returns and the
        ' test goes on.
        Answer(Of Rmdy)(Sub(d)
                            shown = d.txtRmdy.Text
                            d.Close()
                        End Sub)
        f.txtStrngRm.SelectedItem = "East"
        f.ButtonShow.PerformClick()
        Click(f.Button19)
        Assert.Equal("Keep the safe on the south wall, opening to the north.", shown)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Sub BlankIntroductionItemShowsTheOtherRemedies()
        Start()
        ' The item opens the evaluation form together with Evalution2, whose text lists the other
        ' remedies.
        Program.Forms.MDIParent2.ToolStripMenuItem18.PerformClick()
        Assert.True(Program.Forms.Evalution.Visible)
        Assert.True(Program.Forms.Evalution2.Visible)
        Assert.StartsWith("1. Keep the centre of the house", Program.Forms.Evalution2.RichTextBox1.Text)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Sub PrintWithoutRemedySaysSoAndWithRemediesShowsAndPrintsTheReport()
        Start()
        ' A remedy marked by an earlier evaluation is not this one's.
        executenonquery("Update R_HE set Stts=yes Where ID=5")
        Program.Forms.MDIParent2.MarkingOfYourHouseToolStripMenuItem.PerformClick()
        Dim f As Evalution = Program.Forms.Evalution
        ' Opening the evaluation cleared the mark set above, so Print finds no remedy and says so.
        Assert.Equal(0, execute_scalar("Select count(*) from R_HE where Stts=yes"))
        f.Button21.PerformClick()
        Assert.Equal({"There Are No Remedy For Printing !"}, Messages)
        Messages.Clear()

        Dim rows As New List(Of String)
        ' One second back, so a printout made by this test is newer than the time given to
        ' PrintedText.
        Dim since As Date = Date.Now.AddSeconds(-1)
        Answer(Of PrntE)(Sub(p)
                             For Each rw As DataGridViewRow In p.DataGridView1.Rows
                                 rows.Add(rw.Cells(0).Value & " | " & rw.Cells(1).Value)
                             Next
                             ' The other remedies' row count is added to a list of strings, so it
                             ' appears as "5".
                             rows.Add(p.DataGridView2.Rows.Count)
                             p.Button1.PerformClick()
                             p.Close()
                         End Sub)
        f.txtKtn.SelectedItem = "North"
        ' CheckBox1 marks the other remedies, so the report's second grid gets rows.
        f.CheckBox1.Checked = True
        f.Button21.PerformClick()
        Assert.Equal({"Kitchen | Keep a red bulb lit in the south-east and move the stove away from the north wall.", "5"}, rows)
        Assert.Empty(Messages)
        ' The printed line joins room and remedy with a colon, as PrntE builds its lines.
        Assert.Contains("Kitchen: Keep a red bulb lit", PrintedText(since, "Remedies For Your House"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Sub HindiReportShowsTheHindiRoomAndRemedy()
        ' In Hindi, Print opens PrntH, whose first grid shows the AbtH and HData columns.
        Dim f As Evalution = Open("Hindi")
        Dim rows As New List(Of String)
        Answer(Of PrntH)(Sub(p)
                             For Each rw As DataGridViewRow In p.DataGridView1.Rows
                                 rows.Add(rw.Cells(0).Value & " | " & rw.Cells(1).Value)
                             Next
                             p.Close()
                         End Sub)
        f.txtKtn.SelectedItem = "North"
        f.Button21.PerformClick()
        Assert.Equal({"रसोई | आग्नेय कोण में लाल बल्ब जलाए रखें और चूल्हे को उत्तर की दीवार से हटाएँ।"}, rows)
    End Sub

    ''' <summary>
    ''' xUnit disposes the class after each test, so every test quits the program it started.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Quit()
    End Sub
End Class
