' Builds and prints a plot plan from the W_H table rows whose Drcn is 'NW'. Choosing a value in
' cbBdRm fills ComboBox1 with matching plot sizes. Choosing a plot then reads its row, loads an
' image through SImz, fills the labels and reveals the plan and print controls. lyout later draws
' that image and the label texts onto a print page, so it depends on the two selection handlers
' having run first. Each routine catches any exception and shows its message in a message box.
Partial Public Class MDFcngNW
    Inherits System.Windows.Forms.Form

    Private Sub btnPPrvw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPPrvw.Click
        Try
            PrintPreviewDialog1.ShowDialog()
            ' Printer settings are copied only after the preview dialog closes, so they affect
            ' later printing rather than the preview just shown.
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub SImz(ByVal n As Integer)
        Try
            ' Values of n outside 1–9, 11 and 13–17, such as 10 or 12, match no branch and leave
            ' the previous image in PictureBox2.
            If n = 1 Then
                PictureBox2.Image = My.Resources.NW_1__18_X_31
            ElseIf n = 2 Then
                PictureBox2.Image = My.Resources.NW_2__18_X_30
            ElseIf n = 3 Then
                PictureBox2.Image = My.Resources.NW_3__26_X_40
            ElseIf n = 4 Then
                PictureBox2.Image = My.Resources.NW_4__31_X_49
            ElseIf n = 5 Then
                PictureBox2.Image = My.Resources.NW_5__35_X_64
            ElseIf n = 6 Then
                PictureBox2.Image = My.Resources.NW_6__38_X_68
            ElseIf n = 7 Then
                PictureBox2.Image = My.Resources.NW_7__40_X_67
            ElseIf n = 8 Then
                PictureBox2.Image = My.Resources.NW_8__35_X_28
            ElseIf n = 9 Then
                PictureBox2.Image = My.Resources.NW_9__35_X_35
            ElseIf n = 11 Then
                PictureBox2.Image = My.Resources.NW_11__47_X_31
            ElseIf n = 13 Then
                PictureBox2.Image = My.Resources.NW_13__31_X_46
            ElseIf n = 14 Then
                PictureBox2.Image = My.Resources.NW_14__61_X_43
            ElseIf n = 15 Then
                PictureBox2.Image = My.Resources.NW_15__43_X_60
            ElseIf n = 16 Then
                PictureBox2.Image = My.Resources.NW_16__36_X_23
            ElseIf n = 17 Then
                PictureBox2.Image = My.Resources.NW_17__22_X_36
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub cbBdRm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBdRm.SelectedIndexChanged
        Try
            ' The list is cleared first so sizes from the previous selection don't accumulate. Val
            ' reads leading digits, so text '3 BHK' queries BR=3, and text with no leading number
            ' queries BR=0.
            ComboBox1.Items.Clear()
            entry_combo("Select WH from W_H where BR=" & Val(cbBdRm.Text) & " and Drcn='NW' order by WH", ComboBox1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Single quotes in the size text are doubled so the value stays inside its SQL string
            ' literal. The BR and Drcn filters repeat those used to fill ComboBox1.
            executereader("Select * from W_H where WH='" & Replace(ComboBox1.Text, "'", "''") & "' and BR=" & Val(cbBdRm.Text) & " and Drcn='NW'")
            If MyReader.Read Then
                ' Nmbr is converted to Integer to pick the image. A number SImz doesn't map leaves
                ' the earlier image shown.
                Call SImz(MyReader("Nmbr"))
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
                ' With no matching row, the controls keep the text and visibility they already
                ' had.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub lyout(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Try
            Dim lftn As Integer = 0
            Dim l As Integer = 0
            Dim fSiz As Single = 12.1
            Dim fName As String = "Microsoft Sans Serif"
            Dim s As String = ""
            Dim s2 As String = ""
            ' The World-unit fonts scale with the page's graphics transform. fntAnsi differs from
            ' fntReg only by its explicit character set byte. The Using block disposes all three
            ' fonts after drawing.
            Using fntBig As New Font(fName, fSiz + 3, FontStyle.Regular, GraphicsUnit.World), fntReg As New Font(fName, fSiz, FontStyle.Regular, GraphicsUnit.World), fntAnsi As New Font(fName, fSiz, FontStyle.Regular, GraphicsUnit.World, CType(0, Byte))
            ' DrawImage throws if PictureBox2 has no image yet, and the Catch below reports that
            ' error.
            e.Graphics.DrawImage(PictureBox2.Image, New Point(0, 0))

            e.Graphics.DrawString(lName.Text, fntBig, Brushes.Black, 46, 22)
            e.Graphics.DrawString(LAdd.Text, fntReg, Brushes.Black, 46, 55)
            e.Graphics.DrawString(Label3.Text, fntReg, Brushes.Black, 46, 82)
            e.Graphics.DrawString(lClr.Text, fntReg, Brushes.Black, 46, 964)
            e.Graphics.DrawString(lAbtUs.Text, fntAnsi, Brushes.Black, 46, 1000)
            lline.Text = "---------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------"
            ' Centres the footer on a 190-character line. An odd remainder is rounded up, then the
            ' loop runs lftn/2 + 1 times. For a 41-character footer, 149 becomes 150, and 76
            ' non-breaking spaces are prepended.
            lftn = 190 - (LFtr.Text.Length)
            If (lftn Mod 2) = 0 Then
            Else
                lftn = lftn + 1
            End If

            ' For text longer than 190 characters lftn is negative, so the loop doesn't run and no
            ' padding is added.
            For l = 0 To (lftn / 2)
                s = ChrW(160) & s
            Next

            ' The second footer line is centred the same way, using its own length.
            lftn = 190 - (lftr2.Text.Length)
            If (lftn Mod 2) = 0 Then
            Else
                lftn = lftn + 1
            End If


            For l = 0 To (lftn / 2)
                s2 = ChrW(160) & s2
            Next

            ' The rule and both footers stack below the text drawn at y 1000.
            e.Graphics.DrawString(lline.Text, fntAnsi, Brushes.Black, 46, 1012)
            e.Graphics.DrawString(s & LFtr.Text, fntAnsi, Brushes.Black, 46, 1036)
            e.Graphics.DrawString(s2 & lftr2.Text, fntAnsi, Brushes.Black, 46, 1053)
            End Using


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
