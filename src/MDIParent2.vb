' Runs the guide's main window. Its menu items open page forms: each page's default instance is
' closed and a new one is shown, owned by this window, while a few items open modal dialogs
' instead. Load fixes the window size and fills the footer labels from the AboutVaastu row with ID
' 38, read through executereader and MyReader. It then blocks on the Lng dialog before showing
' Introduction. Labels on this window carry session state: lCnfrm decides whether the eight gate
' layout items open their page or the CusDtl dialog, and Label3 holds the code of the gate item
' that asked. The new-session item clears those labels, closes the pages through cls2 and repeats
' the language step and Introduction, while moving the window pins it back to the top-left corner,
' maximized.
Imports System.Windows.Forms
Imports System

''' <summary>
''' Main MDI window of the guide. Each menu item opens a page form through its default instance,
''' with this window as owner. The gate layout items first require customer details to be confirmed.
''' </summary>
Public Class MDIParent2


    ''' <summary>
    ''' Closes every open page except the Introduction page. The match is on the caption text, so
    ''' changing that form's Text would let it close too.
    ''' </summary>
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseAllToolStripMenuItem.Click

        ' Close all child forms of the parent.
        Dim ChildForm As Form
        ' Pages are opened with Show(Me), so they are this window's owned forms, not MDI children.
        For Each ChildForm In Me.OwnedForms
            If ChildForm.Text = "Introduction" Then

            Else
                ' Introduction is the only owned form this loop keeps. Every other page shown with
                ' Show(Me) closes here, and its next menu click builds it again from scratch.
                ChildForm.Close()
            End If

        Next

    End Sub

    ''' <summary>
    ''' Every page handler uses the same pattern. Close, then Show(Me), then BringToFront. Closing a
    ''' default instance disposes it, so the next reference builds a new form. The page reopens in
    ''' its initial state rather than resurfacing an old one.
    ''' </summary>
    Private Sub FormCheckHousePlotNoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormCheckHousePlotNoToolStripMenuItem.Click
        ' Any exception from closing, building or showing the page lands in the Catch below and is
        ' reported by its message, so it does not escape the click handler.
        Try
            Call cls()
            CheckHousePlot.Close()
            ' Passing Me as owner puts the page in this window's OwnedForms, which is how Close
            ' All finds it. An owned form also stays above its owner.
            CheckHousePlot.Show(Me)
            CheckHousePlot.BringToFront()
            CheckHousePlot.BringToFront()
        Catch ex As Exception
            ' Only the message text is shown. If Close succeeded but Show then threw, the page
            ' stays closed until the item is clicked again.
            MsgBox(ex.Message)
        End Try
        CheckHousePlot.BringToFront()
    End Sub
    ''' <summary>
    ''' Follows the same Close, Show(Me), BringToFront order as the house plot item, here for
    ''' KitchEn. Most page items below follow it too and differ only in the form they name.
    ''' </summary>
    Private Sub KitchanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KitchanToolStripMenuItem.Click
        Try
            Call cls()
            KitchEn.Close()
            KitchEn.Show(Me)
            KitchEn.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DrawingRoomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrawingRoomToolStripMenuItem.Click
        Try
            Call cls()
            DrawingRoom.Close()
            DrawingRoom.Show(Me)
            DrawingRoom.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DiningRoomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiningRoomToolStripMenuItem.Click
        Try
            Call cls()
            DiningRoom.Close()
            DiningRoom.Show(Me)
            DiningRoom.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PujaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PujaToolStripMenuItem.Click
        Try
            Call cls()
            PujaRoom.Close()
            PujaRoom.Show(Me)
            PujaRoom.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reopens Introduction, the page that Load and the new-session item show. Close All never
    ''' closes it, so outside a new session this item is the way to get a rebuilt Introduction.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Try
            Call cls()
            Introduction.Close()
            Introduction.Show(Me)
            Introduction.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' If Evalution is already visible it is kept as is, and only Evalution2 is closed. Otherwise
    ''' Evalution is rebuilt fresh.
    ''' </summary>
    Public Sub MarkingOfYourHouseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarkingOfYourHouseToolStripMenuItem.Click
        Try
            Call cls()
            If Evalution.Visible Then
                ' Evalution2 is the page that item 18 shows with Evalution as its owner. Closing
                ' only Evalution2 leaves Evalution for the BringToFront below to raise.
                Evalution2.Close()
            Else
                Evalution.Close()
                Evalution.Show(Me)
            End If
            ' This runs on both branches, so Evalution ends on top whether it was kept or rebuilt.
            Evalution.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BedRoomsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BedRoomsToolStripMenuItem.Click
        Try
            Call cls()
            BedRoom.Close()
            BedRoom.Show(Me)
            BedRoom.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToiletToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToiletToolStripMenuItem.Click
        Try
            Call cls()
            Toilets.Close()
            Toilets.Show(Me)
            Toilets.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub StudyRoomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StudyRoomToolStripMenuItem.Click
        Try
            Call cls()
            StudyRoom.Close()
            StudyRoom.Show(Me)
            StudyRoom.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub StairCaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StairCaseToolStripMenuItem.Click
        Try
            Call cls()
            StairCase.Close()
            StairCase.Show(Me)
            StairCase.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This handler is Public, as the house marking handler is, so code holding this window can
    ''' call it directly. Neither sender nor e is read, so any values will do.
    ''' </summary>
    Public Sub ToolStripMenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem30.Click
        Try
            Call cls()
            Main_dr.Close()
            Main_dr.Show(Me)
            Main_dr.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem31.Click
        Try
            Call cls()
            trmsOfEntrnce.Close()
            trmsOfEntrnce.Show(Me)
            trmsOfEntrnce.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub IntroductionToFengshuiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntroductionToFengshuiToolStripMenuItem.Click
        Try
            Call cls()
            FngSuiIntroduction.Close()
            FngSuiIntroduction.Show(Me)
            FngSuiIntroduction.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub StrongRoomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StrongRoomToolStripMenuItem.Click
        Try
            Call cls()
            StrongRoom.Close()
            StrongRoom.Show(Me)
            StrongRoom.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem34.Click
        Try
            Call cls()
            LandPlotSlctn.Close()
            LandPlotSlctn.Show(Me)
            LandPlotSlctn.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SomeSuggestionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SomeSuggestionToolStripMenuItem.Click
        Try
            Call cls()
            Suggestions.Close()
            Suggestions.Show(Me)
            Suggestions.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem35.Click
        Try
            Call cls()
            EffectsOfCorner.Close()
            EffectsOfCorner.Show(Me)
            EffectsOfCorner.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FengShaiTipsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FengShaiTipsToolStripMenuItem.Click
        Try
            Call cls()
            FengShuiTips.Close()
            FengShuiTips.Show(Me)
            FengShuiTips.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FengshuiGadgetsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FengshuiGadgetsToolStripMenuItem.Click
        Try
            Call cls()
            FengShuiGadgets.Close()
            FengShuiGadgets.Show(Me)
            FengShuiGadgets.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Neither cls nor Close runs first, so About is not rebuilt between openings. A form closed
    ''' after ShowDialog is hidden rather than disposed, so the next click shows the same instance
    ''' with whatever state it had.
    ''' </summary>
    Private Sub AboutPraticalVaatuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutPraticalVaatuToolStripMenuItem.Click
        Try
            ' Modal, so the following line runs only after the About dialog closes.
            About.ShowDialog()
            About.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem36.Click
        Try
            Call cls()
            SlopeOfLand.Close()
            SlopeOfLand.Show(Me)
            SlopeOfLand.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem32.Click
        Try
            Call cls()
            VeediShoola.Close()
            VeediShoola.Show(Me)
            VeediShoola.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LAYOUTOFPLOTSHAVINGVEDISHOOLASToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LAYOUTOFPLOTSHAVINGVEDISHOOLASToolStripMenuItem.Click
        Try
            Call cls()
            LayoutOfPlots.Close()
            LayoutOfPlots.Show(Me)
            LayoutOfPlots.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub OvercomingTheProblemOfVeedhiShoolasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvercomingTheProblemOfVeedhiShoolasToolStripMenuItem.Click
        Try
            Call cls()
            ProblemOfVeedhiShoolas.Close()
            ProblemOfVeedhiShoolas.Show(Me)
            ProblemOfVeedhiShoolas.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Startup order matters. The footer text is read first, then the modal language dialog blocks
    ''' until it closes, then the Introduction page is shown. An exception at any step skips the
    ''' steps after it, including showing Introduction.
    ''' </summary>
    Private Sub MDIParent2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Setting both limits to the current size stops the user from resizing the window.
            Me.MaximumSize = Me.Size
            Me.MinimumSize = Me.Size
            ' Label1 is emptied on every start, before the footer labels are filled and before any
            ' page is shown.
            Me.Label1.Text = ""
            ' Only the first row read is used.
            Call executereader("select * from AboutVaastu where ID=38")
            ' If no row has ID 38, both labels keep their designer text.
            If MyReader.Read Then
                ' Item returns an Object that is assigned to Text. A DBNull in Intro or Abt cannot
                ' become a String, so it throws, and the Catch then skips both the language dialog
                ' and Introduction.
                Me.lblby.Text = MyReader.Item("Intro")
                Me.lblby2.Text = MyReader.Item("Abt")
            End If

            ' At this point Load is still running and the main window is not yet on screen. Lng is
            ' shown modally with no owner argument, and the rest of Load waits for it.
            Lng.ShowDialog()

            ' Introduction is owned by this window. Close All passes over it by caption, while
            ' cls2 closes it by name.
            Introduction.Show(Me)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub MainGateFacingEastToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainGateFacingEastToolStripMenuItem.Click
        Try
            ' Customer details gate all eight layout items. lCnfrm empty means not yet confirmed,
            ' so the modal CusDtl dialog opens, and its OK opens the page for the code in Label3.
            ' Only the value "1" opens the page here. Any other value makes the click do nothing.
            If lCnfrm.Text = "" Then
                ' Set before the dialog opens, because ShowDialog blocks until CusDtl closes.
                Label3.Text = "1"
                CusDtl.ShowDialog()
            ElseIf lCnfrm.Text = "1" Then
                Call cls()
                ' Once details are confirmed, the gate page opens fresh in the same Close,
                ' Show(Me), BringToFront order as the other pages.
                MDFcngE.Close()
                MDFcngE.Show(Me)
                MDFcngE.BringToFront()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub MainGateFacingSouthEastToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainGateFacingSouthEastToolStripMenuItem.Click
        Try
            ' As the east item does, with this item's own code for CusDtl and its own page.
            If lCnfrm.Text = "" Then
                Label3.Text = "2"
                CusDtl.ShowDialog()
            ElseIf lCnfrm.Text = "1" Then
                Call cls()
                MDFcngSE.Close()
                MDFcngSE.Show(Me)
                MDFcngSE.BringToFront()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MainGateFacingSouthWToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainGateFacingSouthWToolStripMenuItem.Click
        Try
            If lCnfrm.Text = "" Then
                ' Each gate item writes its own code to Label3: east 1, south-east 2, south-west
                ' 3, west 4, south 5, north-west 6, north-east 7 and north 8. The code tells one
                ' item from another, so a new gate item needs a code not yet in use.
                Label3.Text = "3"
                CusDtl.ShowDialog()
            ElseIf lCnfrm.Text = "1" Then
                Call cls()
                MDFcngSW.Close()
                MDFcngSW.Show(Me)
                MDFcngSW.BringToFront()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MainGateFacingWestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainGateFacingWestToolStripMenuItem.Click
        Try
            If lCnfrm.Text = "" Then
                Label3.Text = "4"
                CusDtl.ShowDialog()
            ElseIf lCnfrm.Text = "1" Then
                Call cls()
                MDFcngw.Close()
                MDFcngw.Show(Me)
                MDFcngw.BringToFront()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MainGateFacingSouthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainGateFacingSouthToolStripMenuItem.Click
        Try
            If lCnfrm.Text = "" Then
                Label3.Text = "5"
                CusDtl.ShowDialog()
            ElseIf lCnfrm.Text = "1" Then
                Call cls()
                MDFcngS.Close()
                MDFcngS.Show(Me)
                MDFcngS.BringToFront()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MainGateFacingNorthWestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainGateFacingNorthWestToolStripMenuItem.Click
        Try
            If lCnfrm.Text = "" Then
                Label3.Text = "6"
                CusDtl.ShowDialog()
            ElseIf lCnfrm.Text = "1" Then
                Call cls()
                MDFcngNW.Close()
                MDFcngNW.Show(Me)
                MDFcngNW.BringToFront()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MainGateFacingNothEastToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainGateFacingNothEastToolStripMenuItem.Click
        Try
            If lCnfrm.Text = "" Then
                Label3.Text = "7"
                CusDtl.ShowDialog()
            ElseIf lCnfrm.Text = "1" Then
                Call cls()
                MDFcngNE.Close()
                MDFcngNE.Show(Me)
                MDFcngNE.BringToFront()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MainGateFacingNorthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainGateFacingNorthToolStripMenuItem.Click
        Try
            If lCnfrm.Text = "" Then
                ' North takes the last code, 8. Every gate handler overwrites Label3 before its
                ' dialog opens, so only the code of the most recent click is there while CusDtl is
                ' up.
                Label3.Text = "8"
                CusDtl.ShowDialog()
            ElseIf lCnfrm.Text = "1" Then
                Call cls()
                MDFcngN.Close()
                MDFcngN.Show(Me)
                MDFcngN.BringToFront()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub cls()
    End Sub


    ''' <summary>
    ''' Closes every page so a new session starts empty. A page form not listed here stays open
    ''' across New. The Close calls run in one Try, so an exception in any of them leaves the forms
    ''' after it open.
    ''' </summary>
    Public Sub cls2()
        Try
            ' Each name here refers to a default instance. A page that was never opened is built
            ' by the reference just so Close can discard it, and either way the next menu click
            ' gets a fresh form.
            Rmdy.Close()
            WllBr.Close()
            OvrHdTnk.Close()

            ' Unlike Close All, this closes Introduction too, so the new-session item has to show
            ' it again after the language step.
            Introduction.Close()

            BedRoom.Close()
            CheckHousePlot.Close()
            GstRm.Close()
            ChildRoom.Close()
            DiningRoom.Close()
            DrawingRoom.Close()

            EffectsOfCorner.Close()
            Evalution.Close()
            FengShuiGadgets.Close()
            FengShuiTips.Close()
            FngSuiIntroduction.Close()
            Form2.Close()
            KitchEn.Close()
            LandPlotSlctn.Close()
            LayoutOfPlots.Close()
            Main_dr.Close()
            ' The eight gate pages are closed here as well. After New they reopen only once lCnfrm
            ' reads 1 again.
            MDFcngE.Close()
            MDFcngN.Close()
            MDFcngNE.Close()
            MDFcngNW.Close()
            MDFcngS.Close()
            MDFcngSE.Close()
            MDFcngSW.Close()
            MDFcngw.Close()
            Opening.Close()
            ProblemOfVeedhiShoolas.Close()
            PujaRoom.Close()
            LayoutForm.Close()
            SlopeOfLand.Close()
            StairCase.Close()
            StrongRoom.Close()
            StudyRoom.Close()
            Suggestions.Close()
            Toilets.Close()
            trmsOfEntrnce.Close()
            VeediShoola.Close()

            SoilSlctn.Close()
            Bnk.Close()
            EdInt.Close()
            Hsptl.Close()
            AdjctPlt.Close()
            PorchPrkng.Close()
            PyrPira.Close()
            HghtBul.Close()
            Shps.Close()
            ChrOfVstu.Close()
            CmpndWll.Close()
        Catch ex As Exception
            ' Only the first failing Close is reported, because the Try ends at that point and no
            ' later form in the list gets a Close call.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a new session. Clearing lCnfrm makes the gate layouts ask for customer details again.
    ''' lCA, lCN and lblDtVlu are cleared with it so no earlier values carry over.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Try
            ' lCnfrm is the flag the eight gate items test. Emptying it sends the next gate click
            ' to CusDtl with that item's code, as on first use.
            lCnfrm.Text = ""
            lCA.Text = ""
            lCN.Text = ""
            lblDtVlu.Text = ""
            ' Pages close before the language dialog opens. No page is then built under the old
            ' session while the new language is chosen.
            Call cls2()
            ' Modal, so Introduction is shown only after the language dialog closes.
            Lng.ShowDialog()
            Lng.ComboBox1.Focus()
            ' cls2 has closed Introduction, so this reference builds a new instance, which is
            ' shown owned by this window once Lng has closed.
            Introduction.Show(Me)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Items 2 to 14, 16 and 17 each open one page in the plain Close, Show(Me), BringToFront
    ''' order. All of those pages are in cls2's list, so New closes every one of them.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Try
            Call cls()
            SoilSlctn.Close()
            SoilSlctn.Show(Me)
            SoilSlctn.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Try
            Call cls()
            Bnk.Close()
            Bnk.Show(Me)
            Bnk.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Try
            Call cls()
            EdInt.Close()
            EdInt.Show(Me)
            EdInt.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Try
            Call cls()
            Hsptl.Close()
            Hsptl.Show(Me)
            Hsptl.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        Try
            Call cls()
            AdjctPlt.Close()
            AdjctPlt.Show(Me)
            AdjctPlt.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        Try
            Call cls()
            PorchPrkng.Close()
            PorchPrkng.Show(Me)
            PorchPrkng.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Try
            Call cls()
            PyrPira.Close()
            PyrPira.Show(Me)
            PyrPira.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Try
            Call cls()
            HghtBul.Close()
            HghtBul.Show(Me)
            HghtBul.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moving the window snaps it back to the top-left corner, maximized.
    ''' </summary>
    Private Sub MDIParent2_LocationChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.LocationChanged
        Try
            ' Minimized is excluded, because forcing Maximized here would undo every minimize at
            ' once.
            If Me.WindowState <> FormWindowState.Minimized Then
                ' The window is moved to (0, 0) before it is maximized. Restoring it later
                ' therefore brings it back to the top-left corner rather than to where it was
                ' dragged.
                Me.Location = New Point(0, 0)
                ' MaximumSize still holds the size fixed in Load, so the maximized window cannot
                ' grow past that size.
                Me.WindowState = FormWindowState.Maximized
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        Try
            Call cls()
            Shps.Close()
            Shps.Show(Me)
            Shps.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Try
            Call cls()
            ChrOfVstu.Close()
            ChrOfVstu.Show(Me)
            ChrOfVstu.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        Try
            Call cls()
            CmpndWll.Close()
            CmpndWll.Show(Me)
            CmpndWll.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        Try
            Call cls()
            OvrHdTnk.Close()
            OvrHdTnk.Show(Me)
            OvrHdTnk.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        Try
            Call cls()
            WllBr.Close()
            WllBr.Show(Me)
            WllBr.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' No cls call and no owner argument here. ChngFtr blocks the whole window while open, so no
    ''' other menu item can run until it closes.
    ''' </summary>
    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        Try

            ' Closing first makes ShowDialog open a fresh instance. The dialog blocks this window
            ' until it closes.
            ChngFtr.Close()
            ChngFtr.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        Try
            Call cls()
            GstRm.Close()
            GstRm.Show(Me)
            GstRm.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        Try
            Call cls()
            ChildRoom.Close()
            ChildRoom.Show(Me)
            ChildRoom.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reuses Evalution when visible and rebuilds it otherwise. It then shows Evalution2 as
    ''' Evalution's Button22 does and raises it, not Evalution.
    ''' </summary>
    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        Try
            Call cls()
            If Evalution.Visible Then

            Else
                Evalution.Close()
                Evalution.Show(Me)
            End If
            ' Evalution2 is owned by Evalution, not by this window, so it is not in this window's
            ' OwnedForms. It closes when Evalution closes, because closing a form also closes the
            ' forms it owns.
            If Not Evalution2.Visible Then Evalution2.Show(Evalution)
            ' Evalution2 is raised whether it was just shown or already open, and Evalution is
            ' left below it.
            Evalution2.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
