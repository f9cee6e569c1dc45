' Shows a house-plan sheet for north-facing plots (Drcn='N') and lays it out for printing.
' Choosing a bedroom count in cbBdRm fills ComboBox1 with the matching plot sizes from W_H.
' Choosing a size reads that row and passes its Nmbr column to SImz to load the plan image. It
' also fills the name and address labels from MDIParent2 and reveals the print controls. lyout
' then draws that image and those labels onto a printed page.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Partial Public Class MDFcngN
    Inherits System.Windows.Forms.Form

    Private Sub btnPPrvw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPPrvw.Click

        ' Any failure here is shown in a message, like the other handlers.
        Try
            ' ShowDialog blocks until the preview closes, so the printer settings copied on the
            ' next line only affect later printing, not this preview.
            PrintPreviewDialog1.ShowDialog()
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Maps a plan number to its embedded image resource; any value outside 1 to 29 matches no
    ''' branch and leaves PictureBox2 showing its previous image.
    ''' </summary>
    Private Sub SImz(ByVal n As Integer)
        Try
            If n = 1 Then
                PictureBox2.Image = My.Resources.N_1__18_X_31
            ElseIf n = 2 Then
                PictureBox2.Image = My.Resources.N_2__31_X_61
            ElseIf n = 3 Then
                PictureBox2.Image = My.Resources.N_3__26_X_42
            ElseIf n = 4 Then
                PictureBox2.Image = My.Resources.N_4__30_X_50
            ElseIf n = 5 Then
                PictureBox2.Image = My.Resources.N_5__15_X_42
            ElseIf n = 6 Then
                PictureBox2.Image = My.Resources.N_6__33_X_64
            ElseIf n = 7 Then
                PictureBox2.Image = My.Resources.N_7__15_X_43
            ElseIf n = 8 Then
                PictureBox2.Image = My.Resources.N_8__32_x_48
            ElseIf n = 9 Then
                PictureBox2.Image = My.Resources.N_9__29_x_38
            ElseIf n = 10 Then
                PictureBox2.Image = My.Resources.N_10__30_x_60
            ElseIf n = 11 Then
                PictureBox2.Image = My.Resources.N_11__36_x_47
            ElseIf n = 12 Then
                PictureBox2.Image = My.Resources.N_12__40_x_70
            ElseIf n = 13 Then
                PictureBox2.Image = My.Resources.N_13__24_x_53
            ElseIf n = 14 Then
                PictureBox2.Image = My.Resources.N_14__25_x_50
            ElseIf n = 15 Then
                PictureBox2.Image = My.Resources.N_15__21_x_50
            ElseIf n = 16 Then
                PictureBox2.Image = My.Resources.N_16__40_x_74
            ElseIf n = 17 Then
                PictureBox2.Image = My.Resources.N_17__32_x_24
            ElseIf n = 18 Then
                PictureBox2.Image = My.Resources.N_18__30_x_24
            ElseIf n = 19 Then
                PictureBox2.Image = My.Resources.N_19__38_x_35
            ElseIf n = 20 Then
                PictureBox2.Image = My.Resources.N_20__34_x_35
            ElseIf n = 20 Then
                PictureBox2.Image = My.Resources.N_20__34_x_35
            ElseIf n = 21 Then
                PictureBox2.Image = My.Resources.N_21__45_x_30
            ElseIf n = 22 Then
                PictureBox2.Image = My.Resources.N_22__44_x_56
            ElseIf n = 23 Then
                PictureBox2.Image = My.Resources.N_23__57_x_43
            ElseIf n = 24 Then
                PictureBox2.Image = My.Resources.N_24__40_x_23
            ElseIf n = 25 Then
                PictureBox2.Image = My.Resources.N_25__27_x_46
            ElseIf n = 26 Then
                PictureBox2.Image = My.Resources.N_26__26_x_43
            ElseIf n = 27 Then
                PictureBox2.Image = My.Resources.N_27__26_x_51
            ElseIf n = 28 Then
                PictureBox2.Image = My.Resources.N_28__26_x41
            ElseIf n = 29 Then
                PictureBox2.Image = My.Resources.N_29__24_x42
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' CInt throws on a blank or non-numeric bedroom text, and the Catch turns that into a message
    ''' instead of a crash.
    ''' </summary>
    Private Sub cbBdRm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBdRm.SelectedIndexChanged

        Try
            ' Cleared first so sizes listed for an earlier bedroom choice do not stay mixed in
            ' with the new ones.
            ComboBox1.Items.Clear()
            entry_combo("Select WH from W_H where BR=" & CInt(cbBdRm.Text) & " and Drcn='N' order by WH", ComboBox1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        Try
            ' Single quotes in the size text are doubled so they cannot end the SQL string literal
            ' early; the bedroom value is forced through CInt before it is concatenated.
            executereader("Select * from W_H where WH='" & ComboBox1.Text.Replace("'", "''") & "' and BR=" & CInt(cbBdRm.Text) & " and Drcn='N'")
            If myREADER.Read = True Then
                ' Nmbr is converted to Integer on the way into SImz; a value that cannot convert
                ' raises an error, and this handler's Catch reports it.
                SImz(myREADER("Nmbr"))
                lblLoc = 2000
                lName.Text = "Name : " & MDIParent2.lCN.Text
                LAdd.Text = "Address : " & MDIParent2.lCA.Text
                Label3.Text = "Plot Size = " & ComboBox1.Text & "  (Approx.)"
                btnPrnt.Visible = True
                btnPPrvw.Visible = True
                PictureBox2.Visible = True
                GroupBox1.Visible = True
                GroupBox2.Visible = True
                PictureBox3.Visible = True

            Else
                ' With no matching row, the labels and hidden controls are left exactly as they
                ' were.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Draws one printed page from the form's current labels and PictureBox2 image, so a plan must
    ''' already be selected or the image may be empty.
    ''' </summary>
    Private Sub lyout(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Try
            Dim sp As Integer = 0
            Dim j As Integer = 0
            Dim fSze As Single = 12.1F
            Dim fnm As String = "Microsoft Sans Serif"
            Dim leftBlnk As String = ""
            Dim leftBlnk2 As String = ""
            ' World units make the font sizes follow the page's own graphics units, and Using
            ' disposes all three fonts after drawing.
            Using fntBig As New Font(fnm, fSze + 3, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World), fntReg As New Font(fnm, fSze, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World), fntAnsi As New Font(fnm, fSze, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
            ' The image is drawn at the page origin at its natural size, and the text positions
            ' below are fixed coordinates laid over it.
            e.Graphics.DrawImage(PictureBox2.Image, New Point(0, 0))
            e.Graphics.DrawString(lName.Text, fntBig, Brushes.Black, 46, 22)
            e.Graphics.DrawString(LAdd.Text, fntReg, Brushes.Black, 46, 55)
            e.Graphics.DrawString(Label3.Text, fntReg, Brushes.Black, 46, 82)
            e.Graphics.DrawString(lClr.Text, fntReg, Brushes.Black, 46, 964)
            e.Graphics.DrawString(lAbtUs.Text, fntAnsi, Brushes.Black, 46, 1000)
            lline.Text = "---------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------"
            ' Pads each footer line with non-breaking spaces so it looks centred on a
            ' 190-character line; the count is made even so halving it is exact.
            sp = 190 - LFtr.Text.Length
            If sp Mod 2 = 0 Then
            Else
                sp = sp + 1
            End If
            ' For example, a 51-character footer gives 139, which is rounded up to 140, so y is
            ' 70. The loop then adds 71 spaces because it counts 0 to y inclusive.
            Dim y As Integer = sp / 2
            For j = 0 To y
                ' ChrW(160) is used rather than a normal space, which DrawString may trim or
                ' collapse.
                leftBlnk = ChrW(160) & leftBlnk
            Next
            ' The same centring is repeated for the second footer line with its own length.
            sp = 190 - lftr2.Text.Length
            If sp Mod 2 = 0 Then
            Else
                sp = sp + 1
            End If
            Dim z As Integer = sp / 2
            For j = 0 To z
                leftBlnk2 = ChrW(160) & leftBlnk2
            Next
            e.Graphics.DrawString(lline.Text, fntAnsi, Brushes.Black, 46, 1012)
            e.Graphics.DrawString(leftBlnk & LFtr.Text, fntAnsi, Brushes.Black, 46, 1036)
            e.Graphics.DrawString(leftBlnk2 & lftr2.Text, fntAnsi, Brushes.Black, 46, 1053)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
