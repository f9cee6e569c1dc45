' Sets up the evaluation form and re-scores rooms on demand. Loading sizes it against MDIParent2
' and clears all R_HE print flags. The show button passes each slot's stored score r(0, k) to
' LnkV, so the combo handlers must fill r first; the button reads no scores itself.
Partial Class Evalution
    Inherits System.Windows.Forms.Form

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Evalution_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            ' Keeps an 80-pixel height and 40-pixel width margin inside the parent, offset 19 and
            ' 64 from its corner.
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            ' A new evaluation starts with no room's remedy marked for the print.
            executenonquery("Update R_HE set Stts=No")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Scores every slot that has a direction, in slot order k, with the score its combo stored
    ''' in r(0, k).
    ''' </summary>
    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        Try
            ' The four arrays are parallel: index k is the same room slot in each, matching r, a
            ' and row k + 1.
            Dim c() As ComboBox = {txtMainGate, txtKtn, txtKtn2, txtBdRm, txtBdRm2, txtBdRm3, txtBdRm4, txtchldRm, txtDngRm, txtDrwngRm, txtPujaRm, txtGstRm, txtStdyRm, txtStrngRm, txtTlt, txtTlt2, txtTlt3, txtTlt4}
            Dim t() As TextBox = {Tex_mGate, Tex_kit, Tex_kit2, Tex_bed, Tex_bed2, Tex_bed3, Tex_bed4, Tex_Chld, Tex_dinn, Tex_draw, Tex_puja, Tex_guest, Tex_stud, Tex_stron, Tex_toil, Tex_toil2, Tex_toil3, Tex_toil4}
            Dim b1() As LinkLabel = {Button1, Button2, btnk2, Button3, btnb1, btnb2, btnb3, btnChld1, Button4, Button5, Button6, Button7, Button8, Button9, Button10, btnt1, btnt2, btnt3}
            Dim b2() As LinkLabel = {Button11, Button12, btnk22, Button13, btnb11, btnb22, btnb33, btnChld11, Button14, Button15, Button16, Button17, Button18, Button19, Button20, btnt11, btnt22, btnt33}
            Dim k As Integer
            For k = 0 To 17
                ' Empty slots are skipped, so their text, links and a(0, k) keep earlier values in
                ' the total.
                If c(k).Text <> "" Then
                    LnkV(t(k), b1(k), b2(k), r(0, k), k, c(k).Text)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
