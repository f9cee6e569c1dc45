' Lets the user pick a bedroom count and then a plot size from W_H records with Drcn 'W', shows
' the matching plan image with the customer's name and address, and lays that page out for
' printing. The order matters: choosing in cbBdRm fills ComboBox1, and choosing in ComboBox1 reads
' the record, loads the image through SImz, fills the labels and only then shows the print
' buttons. lyout draws from those same labels and PictureBox2, so it expects them to be filled
' first. Each handler catches exceptions and shows the message in a message box instead of passing
' it on.
Partial Public Class MDFcngw
    Inherits System.Windows.Forms.Form

#Region " CODE FOR PRINT BUTTONS "

    Private Sub btnPPrvw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPPrvw.Click
        Try
            PrintPreviewDialog1.ShowDialog()
            ' ShowDialog is modal, so this line runs only after the preview closes; PrintDialog1's
            ' settings therefore apply to later printing, not to the preview just shown.
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Draws one page onto the supplied graphics: the plan image at the origin, then the labels at
    ''' fixed vertical positions, with the two footer lines padded so they sit roughly centred.
    ''' </summary>
    Private Sub lyout(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Try
            Dim i, j As Integer
            j = 0
            i = 0
            Dim sz As Single = 12.1
            Dim fnt As String = "Microsoft Sans Serif" 'Graphics.FontFamily --> to find font available.
            Dim spc1 As String = ""
            Dim spc2 As String = ""

            '...FORM LAYOUT...

            Using fntL As New Font(fnt, sz + 3, FontStyle.Regular, GraphicsUnit.World), fntR As New Font(fnt, sz, FontStyle.Regular, GraphicsUnit.World), fntF As New Font(fnt, sz, FontStyle.Regular, GraphicsUnit.World, 0)
            e.Graphics.DrawImage(PictureBox2.Image, New Point(0, 0))         'IMAGE
            e.Graphics.DrawString(lName.Text, fntL, Brushes.Black, 46, 22)    'NAME
            e.Graphics.DrawString(LAdd.Text, fntR, Brushes.Black, 46, 55)          'ADDRESS
            e.Graphics.DrawString(Label3.Text, fntR, Brushes.Black, 46, 82)                'DIRECTION & ROOM
            e.Graphics.DrawString(lClr.Text, fntR, Brushes.Black, 46, 964)       'COLOUR SUGGESTION

            e.Graphics.DrawString(lAbtUs.Text, fntF, Brushes.Black, 46, 1000) 'FOOTER

            Dim cnt1 As Integer
            Dim cnt2 As Integer
            lline.Text = "---------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------"

            ' Treats 190 characters as the line width. For a 50-character footer, cnt1 is 140, and
            ' the inclusive loop from 0 to 70 adds 71 non-breaking spaces.
            cnt1 = 190 - LFtr.Text.Length

            ' An odd remainder is rounded up to even so that cnt1 / 2 is a whole number. For a
            ' 51-character footer, 139 becomes 140, which gives the same 71 spaces.
            If cnt1 Mod 2 = 0 Then
            Else
                cnt1 = cnt1 + 1
            End If
            ' If the text is longer than 191 characters, the upper bound is negative and the loop
            ' adds no padding. At exactly 191, cnt1 goes from -1 to 0 and one space is added.
            For i = 0 To (cnt1 / 2)

                spc1 = ChrW(160) & spc1
            Next

            ' Same padding rule as above, applied to the second footer line.
            cnt2 = 190 - lftr2.Text.Length

            If cnt2 Mod 2 = 0 Then
            Else
                cnt2 = cnt2 + 1
            End If
            For i = 0 To (cnt2 / 2)
                spc2 = ChrW(160) & spc2
            Next

            e.Graphics.DrawString(lline.Text, fntF, Brushes.Black, 46, 1012)
            e.Graphics.DrawString(spc1 & LFtr.Text, fntF, Brushes.Black, 46, 1036)
            e.Graphics.DrawString(spc2 & lftr2.Text, fntF, Brushes.Black, 46, 1053)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region " CODE FOR IMAGE "

    ''' <summary>
    ''' Maps plan numbers 1 to 18 to embedded images; any other value leaves PictureBox2's current
    ''' image as it is.
    ''' </summary>
    Private Sub SImz(ByVal n As Integer)
        Try
            If n = 1 Then
                PictureBox2.Image = My.Resources.w_1__28_x_46
            ElseIf n = 2 Then
                PictureBox2.Image = My.Resources.w_2__42_x_73
            ElseIf n = 3 Then
                PictureBox2.Image = My.Resources.w_3__32_x_53
            ElseIf n = 4 Then
                PictureBox2.Image = My.Resources.w_4__28_x_60
            ElseIf n = 5 Then
                PictureBox2.Image = My.Resources.w_5__28_x_50
            ElseIf n = 6 Then
                PictureBox2.Image = My.Resources.w_6__26_x_54
            ElseIf n = 7 Then
                PictureBox2.Image = My.Resources.w_7__28_x_60
            ElseIf n = 8 Then
                PictureBox2.Image = My.Resources.w_8__29_x_56
            ElseIf n = 9 Then
                PictureBox2.Image = My.Resources.w_9__25_x_41
            ElseIf n = 10 Then
                PictureBox2.Image = My.Resources.w_10__28_x_44
            ElseIf n = 11 Then
                PictureBox2.Image = My.Resources.w_11__14_5_x_48
            ElseIf n = 12 Then
                PictureBox2.Image = My.Resources.w_12__30_x_50
            ElseIf n = 13 Then
                PictureBox2.Image = My.Resources.w_13__35_x_65
            ElseIf n = 14 Then
                PictureBox2.Image = My.Resources.w_14__40_5_x_68
            ElseIf n = 15 Then
                PictureBox2.Image = My.Resources.w_15_22_x_41
            ElseIf n = 16 Then
                PictureBox2.Image = My.Resources.w_16__26_x_46
            ElseIf n = 17 Then
                PictureBox2.Image = My.Resources.w_17__26_X_49
            ElseIf n = 18 Then
                PictureBox2.Image = My.Resources.w_18__24_X_41
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region


    Private Sub cbBdRm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBdRm.SelectedIndexChanged
        Try
            ' Cleared first so the list holds only the sizes for the bedroom count now selected.
            ComboBox1.Items.Clear()
            ' Val turns the combo text into a number, so only a numeric value goes into the SQL
            ' text.
            entry_combo("Select WH from W_H where BR=" & Val(cbBdRm.Text) & " and Drcn='W' order by WH", ComboBox1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Single quotes are doubled so that a plot size containing an apostrophe stays inside
            ' the string literal.
            executereader("Select * from W_H where WH='" & Replace(ComboBox1.Text, "'", "''") & "' and BR=" & Val(cbBdRm.Text) & " and Drcn='W'")
            If MyReader.Read Then
                ' The record's Nmbr column chooses which plan image SImz shows.
                SImz(MyReader!Nmbr)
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
                ' With no matching record, the labels, image and print buttons keep whatever state
                ' they already had.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
