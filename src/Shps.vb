''' <summary>
''' Shows a six-page sequence of text and paired images that the user moves through with Next and
''' Previous buttons. On load the form sizes and places itself inside MDIParent2, picks a table from
''' that form's language label, and shows the row with ID 16. Each click shifts the page counter,
''' then reads the Intro column of the row whose ID is the counter plus 15 through the shared
''' executereader and MyReader, and sets both picture boxes. The counter and the buttons' Enabled
''' states must stay in step: Next is disabled on page 6 and Previous on page 1.
''' </summary>
Public Class Shps
    ''' <summary>
    ''' Current page, from 1 to 6. It starts at 1 because Shps_Load shows page 1's row (ID 16)
    ''' without changing the counter.
    ''' </summary>
    Dim vlu As Integer = 1
    ''' <summary>
    ''' Assigned once in Shps_Load and concatenated into every query, so it must be set before any
    ''' button click.
    ''' </summary>
    Dim tblNme As String
    Private Sub BtnNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNxt.Click
        Try
            ' The counter moves before the page is loaded; if the query throws, it is moved back
            ' so it still matches the previous text and images.
            vlu = vlu + 1
            ' Page n reads ID n+15 and images iue(2n-1) and iue(2n); for example, page 3 reads ID
            ' 18 with iue5 and iue6.
            If vlu = 2 Then
                BtnPrv.Enabled = True
                executereader("Select * from " & tblNme & " where ID=17")
                ' If no row matches, the text box keeps the previous page's text while the images
                ' still change.
                If MyReader.Read Then
                    txt1.Text = MyReader("Intro")
                End If
                PB.Image = My.Resources.iue3
                Pb2.Image = My.Resources.iue4
            ElseIf vlu = 3 Then
                executereader("Select * from " & tblNme & " where ID=18")
                If MyReader.Read Then
                    txt1.Text = MyReader("Intro")
                End If
                PB.Image = My.Resources.iue5
                Pb2.Image = My.Resources.iue6
            ElseIf vlu = 4 Then
                executereader("Select * from " & tblNme & " where ID=19")
                If MyReader.Read Then
                    txt1.Text = MyReader("Intro")
                End If
                PB.Image = My.Resources.iue7
                Pb2.Image = My.Resources.iue8
            ElseIf vlu = 5 Then
                executereader("Select * from " & tblNme & " where ID=20")
                If MyReader.Read Then
                    txt1.Text = MyReader("Intro")
                End If
                PB.Image = My.Resources.iue9
                Pb2.Image = My.Resources.iue10
            ElseIf vlu = 6 Then
                executereader("Select * from " & tblNme & " where ID=21")
                If MyReader.Read Then
                    txt1.Text = MyReader("Intro")
                End If
                PB.Image = My.Resources.iue11
                Pb2.Image = My.Resources.iue12
                ' Page 6 is the last page, and disabling Next stops the counter from passing 6,
                ' where no branch would match.
                BtnNxt.Enabled = False
            End If
        Catch ex As Exception
            ' Undoes the increment and recomputes Previous from the restored counter; for example,
            ' a failure on the way to page 2 restores 1 and disables Previous.
            vlu = vlu - 1
            BtnPrv.Enabled = vlu > 1
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        Try
            vlu = vlu - 1
            If vlu = 5 Then
                ' Reaching page 5 from here means Next was disabled on page 6, so it is turned
                ' back on.
                BtnNxt.Enabled = True
                executereader("Select * from " & tblNme & " where ID=20")
                If MyReader.Read Then
                    txt1.Text = MyReader("Intro")
                End If
                PB.Image = My.Resources.iue9
                Pb2.Image = My.Resources.iue10
            ElseIf vlu = 4 Then
                executereader("Select * from " & tblNme & " where ID=19")
                If MyReader.Read Then
                    txt1.Text = MyReader("Intro")
                End If
                PB.Image = My.Resources.iue7
                Pb2.Image = My.Resources.iue8
            ElseIf vlu = 3 Then
                executereader("Select * from " & tblNme & " where ID=18")
                If MyReader.Read Then
                    txt1.Text = MyReader("Intro")
                End If
                PB.Image = My.Resources.iue5
                Pb2.Image = My.Resources.iue6
            ElseIf vlu = 2 Then
                executereader("Select * from " & tblNme & " where ID=17")
                If MyReader.Read Then
                    txt1.Text = MyReader("Intro")
                End If
                PB.Image = My.Resources.iue3
                Pb2.Image = My.Resources.iue4
            ElseIf vlu = 1 Then
                executereader("Select * from " & tblNme & " where ID=16")
                If MyReader.Read Then
                    txt1.Text = MyReader("Intro")
                End If
                PB.Image = My.Resources.iue1
                Pb2.Image = My.Resources.iue2
                ' Disabling Previous on page 1 keeps the counter from dropping below 1.
                BtnPrv.Enabled = False
            End If

        Catch ex As Exception
            ' Undoes the decrement; Next stays enabled unless the restored counter is 6, so a
            ' failure going from 6 to 5 leaves Next disabled.
            vlu = vlu + 1
            BtnNxt.Enabled = vlu < 6
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Shps_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Makes the form 80 shorter and 40 narrower than MDIParent2 and offsets it by 19 and
            ' 64 from that form's top-left corner.
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            ' Hindi selects the table ending in H and a font named Shusha for the text box; any
            ' other label text uses AboutVaastu.
            If MDIParent2.lbllng.Text = "Hindi" Then
                txt1.Font = New System.Drawing.Font("Shusha", 15.4!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                tblNme = "AboutVaastuH"
            Else
                tblNme = "AboutVaastu"
            End If
            ' Loads only page 1's text; the images are set only when Previous returns to page 1.
            executereader("Select * from " & tblNme & " where ID=16")
            If MyReader.Read Then
                txt1.Text = MyReader("Intro")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
