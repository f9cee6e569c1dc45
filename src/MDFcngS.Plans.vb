' Lets the user pick a bedroom count in cbBdRm, which fills ComboBox1 with plot sizes from the W_H
' table. Picking a size looks up the matching row, shows its plan image through SImz, fills the
' name, address and size labels, and reveals the print controls. lyout then draws one page from
' PictureBox2 and those labels, with the two footer lines centred by padding. Each handler catches
' its own exceptions and reports them in a message box instead of passing them on.
Partial Public Class MDFcngS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The printer settings are copied into PrintDocument1 only after the preview dialog closes, so
    ''' they affect later printing, not this preview.
    ''' </summary>
    Private Sub btnPPrvw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPPrvw.Click
        Try
            PrintPreviewDialog1.ShowDialog()
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only values 1 to 18 change PictureBox2; any other n leaves the current image as it was.
    ''' </summary>
    Private Sub SImz(ByVal n As Integer)
        Try
            If n = 1 Then
                PictureBox2.Image = My.Resources.S_1__36_X_51
            ElseIf n = 2 Then
                PictureBox2.Image = My.Resources.S_2__18_X_32
            ElseIf n = 3 Then
                PictureBox2.Image = My.Resources.S_3__35_X_64
            ElseIf n = 4 Then
                PictureBox2.Image = My.Resources.S_4__28_X_64
            ElseIf n = 5 Then
                PictureBox2.Image = My.Resources.S_5__37_X_62
            ElseIf n = 6 Then
                PictureBox2.Image = My.Resources.S_6__26_X_41
            ElseIf n = 7 Then
                PictureBox2.Image = My.Resources.S_7__32_X_67
            ElseIf n = 8 Then
                PictureBox2.Image = My.Resources.S_8__29_X_50
            ElseIf n = 9 Then
                PictureBox2.Image = My.Resources.S_9__32_X_52
            ElseIf n = 10 Then
                PictureBox2.Image = My.Resources.S_10__30_X_44
            ElseIf n = 11 Then
                PictureBox2.Image = My.Resources.S_11__15_X_50
            ElseIf n = 12 Then
                PictureBox2.Image = My.Resources.S_12__38_X_64
            ElseIf n = 13 Then
                PictureBox2.Image = My.Resources.S_13__40_X_73
            ElseIf n = 14 Then
                PictureBox2.Image = My.Resources.S_14__25_X_62
            ElseIf n = 15 Then
                PictureBox2.Image = My.Resources.S_15__25_X_57
            ElseIf n = 16 Then
                PictureBox2.Image = My.Resources.S_16__40_X_65
            ElseIf n = 17 Then
                PictureBox2.Image = My.Resources.S_17__22_X_41
            ElseIf n = 18 Then
                PictureBox2.Image = My.Resources.S_18__30_X_54
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub cbBdRm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBdRm.SelectedIndexChanged
        Try
            ' The list is cleared first so sizes from the previous bedroom choice are not kept.
            ' Val turns non-numeric text into 0, so the query then asks for BR=0.
            ComboBox1.Items.Clear()
            entry_combo("Select WH from W_H where BR=" & Val(cbBdRm.Text) & " and Drcn='S' order by WH", ComboBox1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Apostrophes are doubled so a size text containing one stays inside the SQL string
            ' literal. Only the first row the reader returns is used.
            executereader("Select * from W_H where WH='" & ComboBox1.Text.Replace("'", "''") & "' and BR=" & Val(cbBdRm.Text) & " and Drcn='S'")
            ' When no row matches, the method exits and the controls keep whatever the last
            ' successful selection showed.
            If MyReader.Read Then
                ' The Nmbr column is implicitly converted to the Integer that SImz expects.
                SImz(MyReader("Nmbr"))

                lblLoc = 2000
                lName.Text = "Name : " & MDIParent2.lCN.Text
                LAdd.Text = "Address : " & MDIParent2.lCA.Text
                Label3.Text = ("Plot Size = " & ComboBox1.Text & "  (Approx.)")
                btnPrnt.Visible = True
                btnPPrvw.Visible = True
                PictureBox2.Visible = True
                GroupBox1.Visible = True
                GroupBox2.Visible = True
                PictureBox3.Visible = True
            Else : Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Builds one printed page in a fixed order: the plan image first, then the text drawn over it
    ''' at fixed positions, then the rule and the two footers.
    ''' </summary>
    Private Sub lyout(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Try
            Dim space As Integer = 0
            Dim count As Integer = 0
            Dim fontsize As Single = 12.1
            Dim fontname As String = "Microsoft Sans Serif"
            Dim ftrs As String = ""
            Dim ft2s As String = ""


            ' The image goes at the page origin, so the text drawn later lands on top of it.
            e.Graphics.DrawImage(PictureBox2.Image, New Point(0, 0))

            ' Sizes are in world units of the page Graphics. All three fonts are disposed when the
            ' block ends.
            Using fBig As New Font(fontname, fontsize + 3, FontStyle.Regular, GraphicsUnit.World), fReg As New Font(fontname, fontsize, FontStyle.Regular, GraphicsUnit.World), fAnsi As New Font(fontname, fontsize, FontStyle.Regular, GraphicsUnit.World, Nothing)
            e.Graphics.DrawString(lName.Text, fBig, Brushes.Black, 46, 22)
            e.Graphics.DrawString(LAdd.Text, fReg, Brushes.Black, 46, 55)
            e.Graphics.DrawString(Label3.Text, fReg, Brushes.Black, 46, 82)

            e.Graphics.DrawString(lClr.Text, fReg, Brushes.Black, 46, 964)

            e.Graphics.DrawString(lAbtUs.Text, fAnsi, Brushes.Black, 46, 1000)

            'And the line below it
            lline.Text = "---------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------"

            ' Pads the first footer to centre it within 190 characters. The count is rounded up to
            ' even and halved, and the loop runs from 0 to rnd inclusive. For example, 51
            ' characters gives 139, then 140, then 70, so 71 non-breaking spaces are added. For
            ' text longer than 190, rnd is negative and no padding is added.
            count = (190 - LFtr.Text.Length)
            Dim rnd As Double
            If (count Mod 2 = 0) Then
            Else
                count = (count + 1)
            End If
            rnd = count / 2
            For space = 0 To rnd
                ftrs = ("" & ChrW(160)) + ftrs
            Next

            ' Same centring as above, applied to the second footer.
            count = (190 - lftr2.Text.Length)
            If (count Mod 2 = 0) Then
            Else
                count = (count + 1)
            End If
            rnd = (count / 2)
            For space = 0 To rnd
                ft2s = ("" & ChrW(160)) + ft2s
            Next

            ' The rule sits between the about text and the two footer rows.
            e.Graphics.DrawString(lline.Text, fAnsi, Brushes.Black, 46, 1012)
            'And then there is the footer line
            e.Graphics.DrawString((ftrs + LFtr.Text), fAnsi, Brushes.Black, 46, 1036)
            e.Graphics.DrawString((ft2s + lftr2.Text), fAnsi, Brushes.Black, 46, 1053)
            End Using

        Catch ex As Exception
            ' A failure here is reported, and the page keeps whatever had already been drawn.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
