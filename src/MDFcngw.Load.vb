' Sizes and places the form relative to MDIParent2 and copies its footer labels. It then looks up
' a Clr row keyed by MDIParent2's lblDtVlu value and shows that row's favorable and unfavorable
' colors. Short forms get narrower labels and smaller fonts. The print button prints through
' PrintDocument1.
Imports System.Data.OleDb
Partial Public Class MDFcngw
    Inherits System.Windows.Forms.Form

    Private Sub MDFcngw_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.lAbtUs.Text = AbtVstu
            LFtr.Text = MDIParent2.lblby.Text
            lftr2.Text = MDIParent2.lblby2.Text
            ' The form follows the parent size less fixed margins, and the height test below
            ' depends on this. For example, a parent 650 high gives 570, which takes the compact
            ' branch.
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40

            If Me.Height < 600 Then
                Me.lAbtUs.Width = 292
                Me.lClr.Width = 292
                Me.lClr.Height = 34
                Me.lAbtUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                lClr.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                lUnClr.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Else
                Me.lClr.Width = 382
                lClr.Height = 13
                Me.lAbtUs.Width = 369
            End If
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            cw.Focus()
            ' CInt throws on non-numeric label text, and the Catch then shows the error in a
            ' message box.
            executereader("Select * from Clr where Vlu=" & CInt(MDIParent2.lblDtVlu.Text) & "")
            ' If no row matches, the color labels keep their earlier text.
            If MyReader.Read = True Then
                Me.lClr.Text = "Favorable Colors For Wall, Furnishing, Tiles etc : " & MyReader("Fb")
                Me.lUnClr.Text = "Un-Favorable Colors : " & MyReader("Unfb")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Prints with PrintDocument1's current printer settings and shows no print dialog. Any failure
    ''' is shown to the user in a message box.
    ''' </summary>
    Private Sub btnPrnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrnt.Click
        Try
            PrintDocument1.Print()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
