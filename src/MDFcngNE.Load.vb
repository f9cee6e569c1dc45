' Shows the color advice for the date value held by MDIParent2 and prints it on request. On load,
' the form copies captions from MDIParent2 and sizes and places itself against that window. When
' its height comes out under 600 it switches three labels to a smaller font. It then looks up the
' Clr row whose Vlu matches the parent's date value. Any exception in either handler is shown in a
' message box.
Imports System.Data.Oledb
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms

Partial Public Class MDFcngNE
    Inherits System.Windows.Forms.Form

    Private Sub MDFcngNE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lAbtUs.Text = AbtVstu
            LFtr.Text = MDIParent2.lblby.Text
            lftr2.Text = MDIParent2.lblby2.Text
            ' The form is 80 pixels shorter and 40 narrower than the parent, so a parent 650 high
            ' gives 570 and takes the compact branch below.
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            If Me.Height < 600 Then
                lAbtUs.Width = 292
                lClr.Width = 292
                lClr.Height = 34
                lAbtUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                lClr.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                lUnClr.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Else
                lClr.Width = 382
                lClr.Height = 13
                lAbtUs.Width = 369
            End If
            ' This offsets the form 19 pixels right and 64 down from the parent's top-left corner.
            Me.Location = New System.Drawing.Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            cw.Focus()
            ' CInt throws on non-numeric label text; the Catch then reports it, and the color
            ' labels keep their existing text.
            executereader("Select * from Clr where Vlu=" & CInt(MDIParent2.lblDtVlu.Text) & "")
            ' Only the first row read is used; when Read returns False, both color labels stay
            ' unchanged.
            If MyReader.Read Then
                lClr.Text = "Favorable Colors For Wall, Furnishing, Tiles etc : " & MyReader("Fb")
                lUnClr.Text = "Un-Favorable Colors : " & MyReader("Unfb")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnPrnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrnt.Click
        Try
            ' Prints straight away with PrintDocument1's current settings without opening
            ' PrintDialog1. Any exception is shown to the user in a message box.
            PrintDocument1.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
