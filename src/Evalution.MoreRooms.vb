' Runs a room-by-room evaluation form. Each room selection handler looks up the chosen text in DrP
' and copies one field into the shared array r, at row 0 and columns 6 to 17. ttlAvrg totals r
' against the array a to produce a percentage and a rating. The link handlers fill the Rmdy box
' with remedy text from Rmdy, or from RmdyH when MDIParent2.lbllng reads "Hindi", and then show it
' modally. The field name comes from a room selection's text. All database handlers read results
' through MyReader, which executereader sets. So each handler reads MyReader straight after its
' own query, before another query replaces it.
Partial Public Class Evalution
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Matches the selected text against Drcn and stores the bd4 field in column 6 of r, which is
    ''' one of the 18 cells that ttlAvrg totals.
    ''' </summary>
    Private Sub txtBdRm4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBdRm4.SelectedIndexChanged
        Try
            ' Replace doubles each single quote, so a selection containing an apostrophe stays
            ' inside the SQL string literal instead of ending it.
            executereader("Select * from DrP where Drcn='" & Replace(txtBdRm4.Text, "'", "''") & "'")
            ' Only the first matching row is read. If no row matches, r(0, 6) keeps its earlier
            ' value, so a previous selection's mark still counts.
            If MyReader.Read = True Then
                r(0, 6) = MyReader("bd4")
            End If
        Catch ex As Exception
            ' Any failure, such as a missing bd4 field or a value that cannot be stored in r, is
            ' only reported. The cell keeps its old value.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same lookup as the bedroom handler, but the cr field goes to column 7.
    ''' </summary>
    Private Sub txtchldRm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtchldRm.SelectedIndexChanged
        Try
            executereader("Select * from DrP where Drcn='" & Replace(txtchldRm.Text, "'", "''") & "'")
            If MyReader.Read = True Then
                r(0, 7) = MyReader("cr")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same lookup, with the dr field stored in column 8.
    ''' </summary>
    Private Sub txtDngRm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDngRm.SelectedIndexChanged
        Try
            executereader("Select * from DrP where Drcn='" & Replace(txtDngRm.Text, "'", "''") & "'")
            If MyReader.Read = True Then
                r(0, 8) = MyReader("dr")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The second drawing-type field, dr2, goes to column 9, so it stays separate from the dr field
    ''' in column 8.
    ''' </summary>
    Private Sub txtDrwngRm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDrwngRm.SelectedIndexChanged
        Try
            executereader("Select * from DrP where Drcn='" & Replace(txtDrwngRm.Text, "'", "''") & "'")
            If MyReader.Read = True Then
                r(0, 9) = MyReader("dr2")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same lookup, with the pr field stored in column 10.
    ''' </summary>
    Private Sub txtPujaRm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPujaRm.SelectedIndexChanged
        Try
            executereader("Select * from DrP where Drcn='" & Replace(txtPujaRm.Text, "'", "''") & "'")
            If MyReader.Read = True Then
                r(0, 10) = MyReader("pr")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same lookup, with the gr field stored in column 11.
    ''' </summary>
    Private Sub txtGstRm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGstRm.SelectedIndexChanged
        Try
            executereader("Select * from DrP where Drcn='" & Replace(txtGstRm.Text, "'", "''") & "'")
            If MyReader.Read = True Then
                r(0, 11) = MyReader("gr")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Stores sr in column 12. The similarly named sr2 is kept apart by the next handler, which
    ''' writes column 13.
    ''' </summary>
    Private Sub txtStdyRm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStdyRm.SelectedIndexChanged
        Try
            executereader("Select * from DrP where Drcn='" & Replace(txtStdyRm.Text, "'", "''") & "'")
            If MyReader.Read = True Then
                r(0, 12) = MyReader("sr")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same lookup, with the sr2 field stored in column 13.
    ''' </summary>
    Private Sub txtStrngRm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStrngRm.SelectedIndexChanged
        Try
            executereader("Select * from DrP where Drcn='" & Replace(txtStrngRm.Text, "'", "''") & "'")
            If MyReader.Read = True Then
                r(0, 13) = MyReader("sr2")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The four toilet handlers fill columns 14 to 17 from fields t1 to t4 in turn. This handler is
    ''' the first and writes t1 to column 14.
    ''' </summary>
    Private Sub txtTlt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTlt.SelectedIndexChanged
        Try
            executereader("Select * from DrP where Drcn='" & Replace(txtTlt.Text, "'", "''") & "'")
            If MyReader.Read = True Then
                r(0, 14) = MyReader("t1")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Stores t2 in column 15.
    ''' </summary>
    Private Sub txtTlt2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTlt2.SelectedIndexChanged
        Try
            executereader("Select * from DrP where Drcn='" & Replace(txtTlt2.Text, "'", "''") & "'")
            If MyReader.Read = True Then
                r(0, 15) = MyReader("t2")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Stores t3 in column 16.
    ''' </summary>
    Private Sub txtTlt3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTlt3.SelectedIndexChanged
        Try
            executereader("Select * from DrP where Drcn='" & Replace(txtTlt3.Text, "'", "''") & "'")
            If MyReader.Read = True Then
                r(0, 16) = MyReader("t3")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Stores t4 in column 17, the last cell that ttlAvrg adds up.
    ''' </summary>
    Private Sub txtTlt4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTlt4.SelectedIndexChanged
        Try
            executereader("Select * from DrP where Drcn='" & Replace(txtTlt4.Text, "'", "''") & "'")
            If MyReader.Read = True Then
                r(0, 17) = MyReader("t4")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Turns the totals of row 0 into a whole-number percentage and a rating label. It reads all 18
    ''' cells of both a and r, so every cell counts, including ones no selection has set this
    ''' session.
    ''' </summary>
    Private Sub ttlAvrg()
        Try
            ' tr is a fresh local, so it starts at 0 on each call. avrg is not declared here, so
            ' it carries over between calls and must be reset on the next line.
            Dim tr As Integer
            Dim i As Integer
            avrg = 0
            ' Indices 0 to 17 cover all 18 columns. Columns 6 to 17 are the ones the selection
            ' handlers above fill.
            For i = 0 To 17
                avrg = avrg + a(0, i)
                tr = tr + r(0, i)
            Next

            ' The maximum marks are scaled by 10 before dividing, and integer division drops the
            ' remainder. For example, tr = 90 and avrg = 18 gives 9000 \ 180 = 50. If avrg is 0,
            ' the division throws and the Catch clears the result and rating.
            TexResult.Text = tr * 100 \ (avrg * 10)
            ' The rating bands are 0–49 Average, 50–79 Good, 80–99 Very Good, and exactly 100
            ' excellent. A result above 100 matches no band, so Label12 keeps its old text. For
            ' example, tr = 200 and avrg = 18 gives 20000 \ 180 = 111.
            If CInt(TexResult.Text) >= 0 And CInt(TexResult.Text) <= 49 Then
                Label12.Text = "Average"
            ElseIf CInt(TexResult.Text) >= 50 And CInt(TexResult.Text) <= 79 Then
                Label12.Text = "Good"
            ElseIf CInt(TexResult.Text) >= 80 And CInt(TexResult.Text) <= 99 Then
                Label12.Text = "Very Good"
            ElseIf CInt(TexResult.Text) = 100 Then
                Label12.Text = "excellent"
            End If
            ' The " %" suffix is added only after every CInt check. CInt of text that already ends
            ' in " %" would throw.
            TexResult.Text = TexResult.Text + " %"
        Catch ex As Exception
            ' A divide by zero or any other error blanks both the result and the rating, so no
            ' stale score is left showing.
            TexResult.Text = ""
            Label12.Text = ""
        End Try

    End Sub


    ''' <summary>
    ''' Close disposes any open ChildRoom, so Show(Me) opens a new default instance owned by this
    ''' form. Button4 is made visible only on that new instance.
    ''' </summary>
    Private Sub btnChld1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChld1.Click
        Try
            ChildRoom.Close()
            ChildRoom.Show(Me)
            ChildRoom.Button4.Visible = True
            ChildRoom.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the remedy for the child room. The row is fixed at ID 8, and the field name is the
    ''' selected text followed by "Rmdy". For example, a selection "X" reads field XRmdy, so every
    ''' selectable text needs a matching field.
    ''' </summary>
    Private Sub btnChld11_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnChld11.LinkClicked
        Try

            executereader("select * from Rmdy where ID=8")
            If MyReader.Read = True Then
                ' If no field has the built name, the reader throws. The Catch reports it and the
                ' dialog is not shown.
                Rmdy.txtRmdy.Text = MyReader("" & txtchldRm.Text & "Rmdy")
            End If

            ' The box starts from its own font. The English text is loaded first and then replaced
            ' by the Hindi row, which brings the Hindi font; without that row the English text stays.
            If MDIParent2.lbllng.Text = "Hindi" Then
                ' RmdyH is expected to use the same ID and field names as Rmdy. Only the table
                ' changes.
                executereader("select * from RmdyH where ID=8")
                If MyReader.Read = True Then

                    ' The Hindi font is set just before the Hindi text so the text is drawn in it.
                    ' On the English path the box keeps whatever font it already has.
                    Rmdy.txtRmdy.Font = New Font("FS HINDI", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                    Rmdy.txtRmdy.Text = MyReader("" & txtchldRm.Text & "Rmdy")
                End If
            Else
            End If

            ' ShowDialog is modal, so this handler waits here until the remedy box closes.
            Rmdy.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Opens GstRm the same way as ChildRoom, as a fresh instance owned by this form, and reveals
    ''' its Button2.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            GstRm.Close()
            GstRm.Show(Me)
            GstRm.Button2.Visible = True
            GstRm.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Follows the remedy pattern with row ID 3. The field name is built from txtKtn2's text.
    ''' </summary>
    Private Sub btnk22_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnk22.LinkClicked
        Try
            executereader("select * from Rmdy where ID=3")
            If MyReader.Read = True Then
                Rmdy.txtRmdy.Text = MyReader("" & txtKtn2.Text & "Rmdy")
            End If
            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("select * from RmdyH where ID=3")
                If MyReader.Read = True Then

                    Rmdy.txtRmdy.Font = New Font("FS HINDI", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                    Rmdy.txtRmdy.Text = MyReader("" & txtKtn2.Text & "Rmdy")
                End If
            Else
            End If

            Rmdy.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses row ID 5, with the field name built from txtBdRm2's text.
    ''' </summary>
    Private Sub btnb11_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnb11.LinkClicked
        Try
            executereader("select * from Rmdy where ID=5")
            If MyReader.Read = True Then
                Rmdy.txtRmdy.Text = MyReader("" & txtBdRm2.Text & "Rmdy")
            End If
            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("select * from RmdyH where ID=5")
                If MyReader.Read = True Then

                    Rmdy.txtRmdy.Font = New Font("FS HINDI", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                    Rmdy.txtRmdy.Text = MyReader("" & txtBdRm2.Text & "Rmdy")
                End If
            Else
            End If
            Rmdy.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses row ID 6, with the field name built from txtBdRm3's text.
    ''' </summary>
    Private Sub btnb22_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnb22.LinkClicked
        Try
            executereader("select * from Rmdy where ID=6")
            If MyReader.Read = True Then
                Rmdy.txtRmdy.Text = MyReader("" & txtBdRm3.Text & "Rmdy")
            End If
            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("select * from RmdyH where ID=6")
                If MyReader.Read = True Then

                    Rmdy.txtRmdy.Font = New Font("FS HINDI", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                    Rmdy.txtRmdy.Text = MyReader("" & txtBdRm3.Text & "Rmdy")
                End If
            Else
            End If
            Rmdy.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses row ID 7. The field name comes from txtBdRm4, the same selection whose DrP lookup fills
    ''' r(0, 6).
    ''' </summary>
    Private Sub btnb33_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnb33.LinkClicked
        Try
            executereader("select * from Rmdy where ID=7")
            If MyReader.Read = True Then
                Rmdy.txtRmdy.Text = MyReader("" & txtBdRm4.Text & "Rmdy")
            End If
            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("select * from RmdyH where ID=7")
                If MyReader.Read = True Then

                    Rmdy.txtRmdy.Font = New Font("FS HINDI", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                    Rmdy.txtRmdy.Text = MyReader("" & txtBdRm4.Text & "Rmdy")
                End If
            Else
            End If
            Rmdy.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses row ID 16 and txtTlt2's text. The three toilet links take consecutive IDs, 16 to 18.
    ''' </summary>
    Private Sub btnt11_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnt11.LinkClicked
        Try
            executereader("select * from Rmdy where ID=16")
            If MyReader.Read = True Then
                Rmdy.txtRmdy.Text = MyReader("" & txtTlt2.Text & "Rmdy")
            End If
            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("select * from RmdyH where ID=16")
                If MyReader.Read = True Then

                    Rmdy.txtRmdy.Font = New Font("FS HINDI", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                    Rmdy.txtRmdy.Text = MyReader("" & txtTlt2.Text & "Rmdy")
                End If
            Else
            End If
            Rmdy.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses row ID 17 and txtTlt3's text.
    ''' </summary>
    Private Sub btnt22_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnt22.LinkClicked
        Try
            executereader("select * from Rmdy where ID=17")
            If MyReader.Read = True Then
                Rmdy.txtRmdy.Text = MyReader("" & txtTlt3.Text & "Rmdy")
            End If
            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("select * from RmdyH where ID=17")
                If MyReader.Read = True Then

                    Rmdy.txtRmdy.Font = New Font("FS HINDI", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                    Rmdy.txtRmdy.Text = MyReader("" & txtTlt3.Text & "Rmdy")
                End If
            Else
            End If
            Rmdy.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses row ID 18 and txtTlt4's text.
    ''' </summary>
    Private Sub btnt33_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnt33.LinkClicked
        Try
            executereader("select * from Rmdy where ID=18")
            If MyReader.Read = True Then
                Rmdy.txtRmdy.Text = MyReader("" & txtTlt4.Text & "Rmdy")
            End If
            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("select * from RmdyH where ID=18")
                If MyReader.Read = True Then

                    Rmdy.txtRmdy.Font = New Font("FS HINDI", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                    Rmdy.txtRmdy.Text = MyReader("" & txtTlt4.Text & "Rmdy")
                End If
            Else
            End If
            Rmdy.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Printing goes ahead only if R_HE has at least one row with Stts set and an ID below 19.
    ''' Otherwise the user gets an information message.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Try

            ' yes and no appear unquoted, so the database must accept them as literal values for
            ' the Stts and stts fields.
            If execute_scalar("Select count(*) from R_HE where Stts=yes and ID<19") > 0 Then
                If CheckBox1.Checked = True Then
                    ' The checkbox state is written to every otrRmdy row with a positive ID before
                    ' a print form is opened.
                    executenonquery("Update otrRmdy set stts=yes where ID>0")
                Else
                    executenonquery("Update otrRmdy set stts=no where ID>0")

                End If
                If MDIParent2.lbllng.Text = "Hindi" Then

                    ' Close then ShowDialog gives a new modal print form each time. The form is
                    ' chosen by the language label: PrntH for Hindi, PrntE for anything else.
                    PrntH.Close()
                    PrntH.ShowDialog()

                Else
                    PrntE.Close()
                    PrntE.ShowDialog()

                End If
            Else
                ' A zero count from R_HE gives this message. No print form opens, and otrRmdy is
                ' left unchanged.
                MsgBox("There Are No Remedy For Printing !", MsgBoxStyle.Information)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' If Evalution2 is already visible, it is only brought to the front, so what it shows now is
    ''' kept. Otherwise any hidden instance is closed and a new one is shown, owned by this form.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Try
            If Evalution2.Visible Then
            Else
                Evalution2.Close()
                Evalution2.Show(Me)
            End If
            Evalution2.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
