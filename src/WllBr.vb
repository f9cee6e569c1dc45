''' <summary>
''' Steps through four pages, each showing the "Intro" column of one row (ID 25 to 28) from a
''' language-specific table plus one or two resource images. The field vlu holds the current page,
''' and the Next and Previous buttons change it before loading that page. If either button fails,
''' its change is undone. Load must run first, since it sets the table name both buttons use and
''' shows page 1.
''' </summary>
Public Class WllBr


    ''' <summary>
    ''' Current page number, 1 to 4; it starts at 1 because Load displays page 1.
    ''' </summary>
    Dim vlu As Integer = 1
    Dim tblNme As String


    Private Sub BtnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNxt.Click
        Try

            ' The page number is advanced before branching. Page 4 hides the second picture and
            ' disables Next, since there is no page 5.
            vlu += 1
            If vlu = 2 Then
                BtnPrv.Enabled = True
                executereader("Select * from " & tblNme & " where ID=26")
                If MyReader.Read Then
                    txt1.Text = MyReader("Intro")
                End If
                PB.Image = My.Resources.Wll3
                Pb2.Image = My.Resources.Wll4
            ElseIf vlu = 3 Then
                executereader("Select * from " & tblNme & " where ID=27")
                If MyReader.Read Then
                    txt1.Text = MyReader("Intro")
                End If
                PB.Image = My.Resources.Wll5
                Pb2.Image = My.Resources.Wll6

            ElseIf vlu = 4 Then
                    executereader("Select * from " & tblNme & " where ID=28")
                    If MyReader.Read Then
                        txt1.Text = MyReader("Intro")
                    End If
                    PB.Image = My.Resources.Wll7
                    Pb2.Visible = False
                    BtnNxt.Enabled = False
            End If
        Catch ex As Exception
            ' Reverts the page number so it matches the page still on screen. For example, a
            ' failure moving from 1 to 2 restores 1 and leaves Previous disabled.
            vlu -= 1
            BtnPrv.Enabled = vlu > 1
            MsgBox(ex.Message)
        End Try


    End Sub


    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try


            ' Mirrors Next: returning to page 3 re-enables Next and re-shows Pb2, which page 4
            ' hid.
            vlu -= 1
            If vlu = 3 Then
                BtnNxt.Enabled = True
                executereader("Select * from " & tblNme & " where ID=27")
                If MyReader.Read Then
                    txt1.Text = MyReader("Intro")
                End If
                Pb2.Visible = True
                PB.Image = My.Resources.Wll5
                Pb2.Image = My.Resources.Wll6
            ElseIf vlu = 2 Then
                executereader("Select * from " & tblNme & " where ID=26")
                If MyReader.Read Then
                    txt1.Text = MyReader("Intro")
                End If
                PB.Image = My.Resources.Wll3
                Pb2.Image = My.Resources.Wll4
            ElseIf vlu = 1 Then
                executereader("Select * from " & tblNme & " where ID=25")
                If MyReader.Read Then
                    txt1.Text = MyReader("Intro")
                End If
                PB.Image = My.Resources.Wll1
                Pb2.Image = My.Resources.Wll2
                BtnPrv.Enabled = False
            End If
        Catch ex As Exception
            ' Reverts the decrement. A failure moving from 4 to 3 restores 4 and keeps Next
            ' disabled.
            vlu += 1
            BtnNxt.Enabled = vlu < 4
            MsgBox(ex.Message)
        End Try


    End Sub


    Private Sub WllBr_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)

            ' The "Hindi" label picks the H table and the Shusha font. Any other text keeps the
            ' default table.
            If MDIParent2.lbllng.Text = "Hindi" Then
                txt1.Font = New Font("Shusha", 15.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                tblNme = "AboutVaastuH"
            Else
                tblNme = "AboutVaastu"
            End If
            executereader("Select * from " & tblNme & " where ID=25")
            If MyReader.Read Then
                txt1.Text = MyReader("Intro")
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
