' Shows and prints a house plan for the NE direction. Choosing a bedroom count in cbBdRm refills
' ComboBox1 with plot sizes from table W_H. Choosing a size reads the matching W_H row, and SImz
' uses its Nmbr value to pick the plan image. The name, address and plot-size labels are then
' filled, and the print controls are revealed. lyout draws that image and those labels onto a
' print page, so a size must be chosen before printing. Errors in each handler are shown in a
' message box and are not passed on.
Imports System.Drawing.Printing
Partial Public Class MDFcngNE 'House entry at NE location and to new priting and display
    Inherits System.Windows.Forms.Form

#Region "Sub Procedures for changes as per various parameters"

    ''' <summary>
    ''' This button is made visible only after ComboBox1 finds a matching row, so PictureBox2
    ''' already holds a plan image when the preview draws.
    ''' </summary>
    Private Sub btnPPrvw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPPrvw.Click

        'TO IMPLEMENT PRINTER OPTION

        Try
            ' The preview is shown first. Printer settings copied afterwards apply only to
            ' printing done later. Any error is shown to the user.
            PrintPreviewDialog1.ShowDialog()
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Maps plan number n to a plan image. Only 1 to 5 and 7 to 14 are handled. Any other value,
    ''' such as 6, 0 or 15, leaves the current image unchanged and raises no error.
    ''' </summary>
    Private Sub SImz(ByVal n As Integer)
        'This procedure for structural images involved as per CASE
        Try
            If n = 1 Then 'for NE
                '________________________________________________
                PictureBox2.Image = My.Resources.NE_1__18_X_31
                '--------------------------------------------
            ElseIf n = 2 Then
                '________________________________________________
                PictureBox2.Image = My.Resources.NE_2__25_X_41
                '--------------------------------------------
            ElseIf n = 3 Then
                '____________________________________________________
                PictureBox2.Image = My.Resources.NE_3__30_X_51
                '---------------------------------------------------
            ElseIf n = 4 Then
                '________________________________________________-
                PictureBox2.Image = My.Resources.NE_4__35_X_61
                '-------------------------------------------------
            ElseIf n = 5 Then
                '____________________________________________________
                PictureBox2.Image = My.Resources.NE_5__40_X_65
                '---------------------------------------------------
            ElseIf n = 7 Then
                '________________________________________________-
                PictureBox2.Image = My.Resources.NE_7__27_X_35
                '--------------------------------------------------
            ElseIf n = 8 Then
                '____________________________________________________
                PictureBox2.Image = My.Resources.NE_8__38_X_27
                '---------------------------------------------------
            ElseIf n = 9 Then
                '________________________________________________-
                PictureBox2.Image = My.Resources.NE_9__35_X_27
                '-------------------------------------------------

            ElseIf n = 10 Then
                '____________________________________________________
                PictureBox2.Image = My.Resources.NE_10__35_X_36
                '---------------------------------------------------
            ElseIf n = 11 Then
                '____________________________________________________
                PictureBox2.Image = My.Resources.NE_11__46_X_31
                '---------------------------------------------------
            ElseIf n = 12 Then
                '____________________________________________________
                PictureBox2.Image = My.Resources.NE_12__42_X_57
                '---------------------------------------------------
            ElseIf n = 13 Then
                '____________________________________________________
                PictureBox2.Image = My.Resources.NE_13__22_X_36
                '---------------------------------------------------
            ElseIf n = 14 Then
                '____________________________________________________
                PictureBox2.Image = My.Resources.NE_14__35_X_22
                '---------------------------------------------------
            End If
            '__________________________________________________________________
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region "Combo  Selected Value Change event"
    ''' <summary>
    ''' Clearing first stops sizes from an earlier bedroom choice from staying in the list. Val
    ''' turns non-numeric text into 0, so the query then asks for BR=0.
    ''' </summary>
    Private Sub cbBdRm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBdRm.SelectedIndexChanged
        Try
            ComboBox1.Items.Clear()
            Module1.entry_combo("Select WH from W_H where BR=" & Val(cbBdRm.Text) & " and Drcn='NE' order by WH", ComboBox1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Selected Combo readings"
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Single quotes in the size text are doubled so the string literal stays intact. The
            ' BR and Drcn filters repeat those of the list query, so the row found belongs to the
            ' listed size.
            executereader("Select * from W_H where WH='" & Replace(ComboBox1.Text, "'", "''") & "' and BR=" & _
                          Val(cbBdRm.Text) & " and Drcn='NE'")
            ' Only the first row returned is used. When no row matches, the labels and controls
            ' stay as they were.
            If MyReader.Read Then

                ' Nmbr is converted to Integer implicitly. A value that cannot convert throws here
                ' and is caught below.
                SImz(MyReader("Nmbr"))

                'Printing parameters initialisation
                lblLoc = 2000

                ' The parent form's labels are copied when the size is chosen. Later changes there
                ' show only after a size is chosen again.
                lName.Text = "Name : " + MDIParent2.lCN.Text
                LAdd.Text = "Address : " + MDIParent2.lCA.Text
                Label3.Text = "Plot Size = " + ComboBox1.Text + "  (Approx.)"


                'Control Vasibility Change
                btnPrnt.Visible = True
                btnPPrvw.Visible = True
                PictureBox2.Visible = True
                GroupBox1.Visible = True
                GroupBox2.Visible = True
                PictureBox3.Visible = True
            Else

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Output Printing and  Sub Procedures Creation"
    ''' <summary>
    ''' Draws at fixed coordinates: the image at the origin, header lines at y 22, 55 and 82, then
    ''' lines at 964 and 1000, and the footer rule and two centred footer lines at 1012, 1036 and
    ''' 1053.
    ''' </summary>
    Private Sub lyout(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim fnt, lres As String
        Dim i, k As Integer
        Dim sz As Single
        Try
            k = 0
            i = 0
            sz = 12.1
            fnt = "Microsoft Sans Serif"
            lres = ""
            Dim o1line As String = ""
            ' The image is drawn at its own size. A missing image makes DrawImage throw, which the
            ' Catch reports.
            e.Graphics.DrawImage(PictureBox2.Image, New System.Drawing.Point(0, 0))
            ' With GraphicsUnit.World the sizes are in page units, so 12.1 scales with the page
            ' transform. The Using block frees all three fonts even when drawing fails.
            Using fntL As New Font(fnt, sz + 3, FontStyle.Regular, GraphicsUnit.World), fntN As New Font(fnt, sz, FontStyle.Regular, GraphicsUnit.World), fntA As New Font(fnt, sz, FontStyle.Regular, GraphicsUnit.World, 0)
            e.Graphics.DrawString(lName.Text, fntL, Brushes.Black, 46, 22)
            e.Graphics.DrawString(LAdd.Text, fntN, Brushes.Black, 46, 55)
            e.Graphics.DrawString(Label3.Text, fntN, Brushes.Black, 46, 82)
            e.Graphics.DrawString(lClr.Text, fntN, Brushes.Black, 46, 964)
            e.Graphics.DrawString(lAbtUs.Text, fntA, Brushes.Black, 46, 1000)

            'Footer printing
            lline.Text = "---------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------"
            ' Centres the footer within about 190 character widths. An odd k is rounded up so that
            ' k/2 is whole. The loop runs from 0 to k/2 inclusive, so it adds k/2+1 non-breaking
            ' spaces. For example, a length of 50 gives k=140 and 71 spaces, and a length of 51
            ' gives k=139, rounded to 140, and also 71.
            k = 190 - LFtr.Text.Length
            If k Mod 2 = 0 Then
            Else
                k = k + 1
            End If
            For i = 0 To k / 2

                lres = ChrW(&HA0) & lres
            Next
            ' Repeats the same centring for the second footer, using its own padding string.
            k = 190 - lftr2.Text.Length
            If k Mod 2 = 0 Then
            Else
                k = k + 1
            End If

            For i = 0 To k / 2

                o1line = ChrW(&HA0) & o1line
            Next

            e.Graphics.DrawString(lline.Text, fntA, Brushes.Black, 46, 1012)
            e.Graphics.DrawString(lres & LFtr.Text, fntA, Brushes.Black, 46, 1036)
            e.Graphics.DrawString(o1line & lftr2.Text, fntA, Brushes.Black, 46, 1053)
            End Using

        Catch ex As Exception
            ' A failure partway through leaves on the page whatever was drawn before it.
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

End Class
