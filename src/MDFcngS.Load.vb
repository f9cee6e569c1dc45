' Fills an information form when it loads. It copies footer text from MDIParent2 and sizes itself
' to that window minus a margin. It then switches to a compact layout on short screens and places
' itself offset from the parent. Finally it looks up colour advice for the value held in
' MDIParent2.lblDtVlu. Any error in loading or printing is shown in a message box.
Imports vb = Microsoft.VisualBasic
Partial Public Class MDFcngS
    Inherits System.Windows.Forms.Form

    Private Sub MDFcngS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lAbtUs.Text = AbtVstu
            LFtr.Text = MDIParent2.lblby.Text
            lftr2.Text = MDIParent2.lblby2.Text
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            ' With a parent 650 high, the form becomes 570, so smaller fonts and a taller,
            ' narrower colour label are used.
            If Me.Height < 600 Then
                lAbtUs.Width = 292
                lClr.Width = 292
                lClr.Height = 34
                lAbtUs.Font = New Font("Microsoft Sans Serif", 6.4!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lClr.Font = New Font("Microsoft Sans Serif", 6.4!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                lUnClr.Font = New Font("Microsoft Sans Serif", 6.4!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Else
                lClr.Width = 382
                lClr.Height = 13
                lAbtUs.Width = 369
            End If
            Me.Location = New System.Drawing.Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            cw.Focus()
            ' CInt fails on non-numeric label text, which the Catch reports; only the first
            ' matching row fills the labels.
            executereader("Select * from Clr where Vlu=" & CInt(MDIParent2.lblDtVlu.Text) & "")
            If MyReader.Read Then
                lClr.Text = "Favorable Colors For Wall, Furnishing, Tiles etc : " & MyReader.Item("Fb")
                lUnClr.Text = "Un-Favorable Colors : " & MyReader.Item("Unfb")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnPrnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrnt.Click
        Try
            PrintDocument1.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
