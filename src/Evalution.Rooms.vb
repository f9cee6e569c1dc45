' Evalution is a form that shows a per-room score for a chosen direction and links from each room
' to a detail page and a remedy dialog. When a direction is picked in a room's combo box, the form
' looks up that room's score column in the DrP table and saves it in the shared r array. For the
' main gate and the kitchen, LnkV then shows the score, sets the room's flag in a, writes a
' summary row into R_HE and calls ttlAvrg. The "Know More" links open the room's own form, with
' this form as owner. The "Remedy" links load text from Rmdy, or from RmdyH when MDIParent2.lbllng
' reads "Hindi", into the shared Rmdy dialog.
Partial Public Class Evalution
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The kitchen and kitchen 2 links open the same kitchen page.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, btnk2.Click
        Try
            ' Close shuts any copy of the page that is already open before Show(Me) opens it with
            ' this form as owner, so the page is owned by Evalution and kept above it.
            KitchEn.Close()
            KitchEn.Show(Me)
            ' The button made visible is a different control on each page (Button4 on DiningRoom,
            ' Button2 on DrawingRoom, Button5 on StudyRoom), so copying this pattern to a new page
            ' needs that page's own button name.
            KitchEn.Button1.Visible = True
            KitchEn.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The four bed room links open the same bed room page.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, btnb3.Click, btnb2.Click, btnb1.Click
        Try
            ' Same close-then-show pattern as the kitchen link, shared by all four bed room links.
            BedRoom.Close()
            BedRoom.Show(Me)
            BedRoom.Button1.Visible = True
            BedRoom.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            DiningRoom.Close()
            DiningRoom.Show(Me)
            ' DiningRoom uses Button4 here, not Button1 like most other pages.
            DiningRoom.Button4.Visible = True
            DiningRoom.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            DrawingRoom.Close()
            DrawingRoom.Show(Me)
            ' DrawingRoom uses Button2 for the same role.
            DrawingRoom.Button2.Visible = True
            DrawingRoom.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            PujaRoom.Close()
            PujaRoom.Show(Me)
            PujaRoom.Button1.Visible = True
            PujaRoom.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Try
            StudyRoom.Close()
            StudyRoom.Show(Me)
            ' StudyRoom uses Button5 for the same role.
            StudyRoom.Button5.Visible = True
            StudyRoom.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click, btnt3.Click, btnt2.Click, btnt1.Click
        Try
            ' One handler serves the main toilet link and all three extra toilet links, so they
            ' all open the same Toilets page.
            Toilets.Close()
            Toilets.Show(Me)
            Toilets.Button1.Visible = True
            Toilets.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Button1.LinkClicked
        Try
            ' Button1 is also the main gate's "Know More" link that LnkV shows or hides, so this
            ' handler only fires once a non-extreme score has made it visible.
            Main_dr.Close()
            Main_dr.Show(Me)
            Main_dr.Button1.Visible = True
            Main_dr.BringToFront()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Button9.LinkClicked
        Try
            StrongRoom.Close()
            StrongRoom.Show(Me)
            StrongRoom.Button1.Visible = True
            StrongRoom.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Button11.LinkClicked
        Try

            ' Button11 is the main gate's "Remedy" link passed to LnkV as b2, so it becomes
            ' visible for main gate scores other than 0 and 10 but only shows this message.
            MsgBox("No Suggestion In Demo Version !", MsgBoxStyle.Information)

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub Button19_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Button19.LinkClicked
        Try
            ' The Rmdy row ID is the room's index in r and a plus one, the same k + 1 that LnkV
            ' uses. Here ID 14 belongs to the strong room.
            executereader("select * from Rmdy where ID=14")
            If MyReader.Read = True Then
                ' The column name is built from the selected direction plus "Rmdy". For example,
                ' if txtStrngRm shows "East", the column read is "EastRmdy". A direction with no
                ' matching column raises an error, which the Catch below shows in a message box.
                Rmdy.txtRmdy.Text = MyReader("" & txtStrngRm.Text & "Rmdy")
            End If

            ' English text is loaded first and replaced only when the Hindi row exists. The box
            ' starts from its own font, and only a Hindi row that was read brings the Hindi font.
            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("select * from RmdyH where ID=14")
                If MyReader.Read = True Then
                    Rmdy.txtRmdy.Font = New Font("FS HINDI", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                    Rmdy.txtRmdy.Text = MyReader("" & txtStrngRm.Text & "Rmdy")
                End If
            End If

            ' Rmdy is one shared dialog, so if neither read returns a row, it still shows the text
            ' and font left from the last remedy it showed. ShowDialog blocks until the dialog is
            ' closed.
            Rmdy.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Button18.LinkClicked
        Try
            ' ID 13 is the study room's row, read with the direction chosen in txtStdyRm.
            executereader("select * from Rmdy where ID=13")
            If MyReader.Read = True Then
                Rmdy.txtRmdy.Text = MyReader("" & txtStdyRm.Text & "Rmdy")
            End If


            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("select * from RmdyH where ID=13")
                If MyReader.Read = True Then
                    Rmdy.txtRmdy.Font = New Font("FS HINDI", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                    Rmdy.txtRmdy.Text = MyReader("" & txtStdyRm.Text & "Rmdy")
                End If
            End If
            Rmdy.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Button17.LinkClicked
        Try
            ' ID 12 is the guest room's row, read with the direction chosen in txtGstRm.
            executereader("select * from Rmdy where ID=12")
            If MyReader.Read = True Then
                Rmdy.txtRmdy.Text = MyReader("" & txtGstRm.Text & "Rmdy")
            End If


            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("select * from RmdyH where ID=12")
                If MyReader.Read = True Then
                    Rmdy.txtRmdy.Font = New Font("FS HINDI", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                    Rmdy.txtRmdy.Text = MyReader("" & txtGstRm.Text & "Rmdy")
                End If
            End If
            Rmdy.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Button16.LinkClicked
        Try
            ' ID 11 is the puja room's row, read with the direction chosen in txtPujaRm.
            executereader("select * from Rmdy where ID=11")
            If MyReader.Read = True Then
                Rmdy.txtRmdy.Text = MyReader("" & txtPujaRm.Text & "Rmdy")
            End If


            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("select * from RmdyH where ID=11")
                If MyReader.Read = True Then
                    Rmdy.txtRmdy.Font = New Font("FS HINDI", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                    Rmdy.txtRmdy.Text = MyReader("" & txtPujaRm.Text & "Rmdy")
                End If
            End If
            Rmdy.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Button15.LinkClicked
        Try
            ' ID 10 is the drawing room's row, read with the direction chosen in txtDrwngRm.
            executereader("select * from Rmdy where ID=10")
            If MyReader.Read = True Then
                Rmdy.txtRmdy.Text = MyReader("" & txtDrwngRm.Text & "Rmdy")
            End If

            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("select * from RmdyH where ID=10")
                If MyReader.Read = True Then
                    Rmdy.txtRmdy.Font = New Font("FS HINDI", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                    Rmdy.txtRmdy.Text = MyReader("" & txtDrwngRm.Text & "Rmdy")
                End If
            End If
            Rmdy.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Button14.LinkClicked
        Try
            ' ID 9 is the dining room's row, read with the direction chosen in txtDngRm.
            executereader("select * from Rmdy where ID=9")
            If MyReader.Read = True Then
                Rmdy.txtRmdy.Text = MyReader("" & txtDngRm.Text & "Rmdy")
            End If


            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("select * from RmdyH where ID=9")
                If MyReader.Read = True Then
                    Rmdy.txtRmdy.Font = New Font("FS HINDI", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                    Rmdy.txtRmdy.Text = MyReader("" & txtDngRm.Text & "Rmdy")
                End If
            End If
            Rmdy.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Button13.LinkClicked
        Try
            ' ID 4 matches the first bed room, whose score is stored at r(0, 3), so k + 1 = 4.
            executereader("select * from Rmdy where ID=4")
            If MyReader.Read = True Then
                Rmdy.txtRmdy.Text = MyReader("" & txtBdRm.Text & "Rmdy")
            End If

            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("select * from RmdyH where ID=4")
                If MyReader.Read = True Then
                    Rmdy.txtRmdy.Font = New Font("FS HINDI", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                    Rmdy.txtRmdy.Text = MyReader("" & txtBdRm.Text & "Rmdy")
                End If
            End If
            Rmdy.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Button12.LinkClicked
        Try

            ' Button12 is the kitchen's b2 link in LnkV, so it becomes visible for kitchen scores
            ' other than 0 and 10 but only shows this message.
            MsgBox("No Suggestion In Demo Version !", MsgBoxStyle.Information)

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Button20.LinkClicked
        Try
            ' ID 15 is the toilet's row, read with the direction chosen in txtTlt.
            executereader("select * from Rmdy where ID=15")
            If MyReader.Read = True Then
                Rmdy.txtRmdy.Text = MyReader("" & txtTlt.Text & "Rmdy")
            End If


            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("select * from RmdyH where ID=15")
                If MyReader.Read = True Then
                    Rmdy.txtRmdy.Font = New Font("FS HINDI", 15.4, FontStyle.Regular, GraphicsUnit.Point, 0)
                    Rmdy.txtRmdy.Text = MyReader("" & txtTlt.Text & "Rmdy")
                End If
            End If

            Rmdy.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' LnkV applies one room's score k1 to the screen and to row k + 1 of R_HE. t1 shows the score,
    ''' and b1 and b2 are the room's "Know More" and "Remedy" links. k is the room's column in a,
    ''' and drcn is the chosen direction used to pick the "&lt;direction&gt;Rmdy" column. Scores of
    ''' 0 and 10 hide both links and store fixed text. Any other score copies that direction's
    ''' remedy into R_HE and shows the links.
    ''' </summary>
    Private Sub LnkV(ByVal t1 As TextBox, ByVal b1 As LinkLabel, ByVal b2 As LinkLabel, ByVal k1 As Integer, ByVal k As Integer, ByVal drcn As String)
        ' Or evaluates both comparisons, which is harmless here because they only compare
        ' integers.
        If (k1 = 0 Or k1 = 10) = True Then
            If (k1 = 10) = True Then
                ' A score of 10 counts as applicable (a = 1) but has no remedy, so the links are
                ' hidden and Stts is set to No.
                t1.Text = k1 & " Point"
                b1.Visible = False : b2.Visible = False
                a(0, k) = 1
                executenonquery("Update R_HE set EData='10 Points',Stts=No Where ID= " & k + 1 & "")
                If MDIParent2.lbllng.Text = "Hindi" Then
                    ' The Hindi column is written only while the interface language is Hindi, so
                    ' HData can hold text from an earlier run in the other language.
                    executenonquery("Update R_HE set HData='10 uacj',Stts=No Where ID= " & k + 1 & "")
                End If
            Else
                ' A score of 0 is treated as not applicable. It is the only case that sets a(0, k)
                ' to 0.
                t1.Text = "N.A."
                b1.Visible = False : b2.Visible = False
                a(0, k) = 0
                executenonquery("Update R_HE set EData='Not Applicable',Stts=No Where ID= " & k + 1 & "")
                If MDIParent2.lbllng.Text = "Hindi" Then
                    executenonquery("Update R_HE set HData='ugh g®A',Stts=No Where ID= " & k + 1 & "")
                End If

            End If
        Else
            ' For example, a kitchen score of 7 (k = 1) shows "7 Point" in Tex_kit, sets a(0, 1) =
            ' 1 and copies Rmdy row 2's "<direction>Rmdy" text into R_HE row 2 with Stts = yes.
            a(0, k) = 1
            t1.Text = k1 & " Point" : b1.Text = "Know More" : b2.Text = "Remedy"
            ' The remedy row uses the same ID as the R_HE row, so Rmdy and R_HE must keep their
            ' IDs in step with the room indexes.
            executereader("select * from Rmdy where ID=" & k + 1 & "")
            If MyReader.Read = True Then
                ' Appending "" turns a null column into an empty string, and Replace doubles each
                ' single quote so the text stays inside the SQL string literal. If no Rmdy row is
                ' read, EData and Stts keep their earlier values.
                executenonquery("Update R_HE set EData='" & Replace(MyReader("" & drcn & "Rmdy") & "", "'", "''") & "',Stts=yes Where ID= " & k + 1 & "")
            End If
            If MDIParent2.lbllng.Text = "Hindi" Then
                executereader("select * from RmdyH where ID=" & k + 1 & "")
                If MyReader.Read = True Then
                    ' Only HData is updated here. Stts was already set by the English update when
                    ' that row existed.
                    executenonquery("Update R_HE set HData='" & Replace(MyReader("" & drcn & "Rmdy") & "", "'", "''") & "' Where ID= " & k + 1 & "")
                End If
            End If

            ' Enabled is set as well as Visible, so links disabled elsewhere become usable again
            ' whenever a score in the remedy range is applied.
            b1.Visible = True : b1.Enabled = True
            b2.Visible = True : b2.Enabled = True
        End If
        ' Runs after every case, so the totals are refreshed whenever a scored room changes,
        ' including the 0 and 10 cases.
        ttlAvrg()
    End Sub
    Private Sub txtMainGate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMainGate.SelectedIndexChanged
        Try
            ' The selected text is matched against DrP.Drcn, with single quotes doubled so that a
            ' quote in the text cannot end the SQL literal early.
            executereader("Select * from DrP where Drcn='" & Replace(txtMainGate.Text, "'", "''") & "'")
            If MyReader.Read = True Then
                ' If no DrP row matches, r(0, 0) keeps its previous value, and LnkV below is still
                ' called with that old score.
                r(0, 0) = MyReader("mg")
            End If
            ' r(0, 0) is converted to LnkV's Integer parameter. The main gate is room index 0, so
            ' it writes R_HE row 1 and reads Rmdy row 1.
            LnkV(Tex_mGate, Button1, Button11, r(0, 0), 0, txtMainGate.Text)
        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub


    Private Sub txtKtn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKtn.SelectedIndexChanged
        Try
            executereader("Select * from DrP where Drcn='" & Replace(txtKtn.Text, "'", "''") & "'")
            If MyReader.Read = True Then
                ' The kitchen's score comes from DrP column k1 and is stored at index 1. LnkV then
                ' updates Tex_kit, the Button2 and Button12 links, and R_HE row 2.
                r(0, 1) = MyReader("k1")
            End If
            LnkV(Tex_kit, Button2, Button12, r(0, 1), 1, txtKtn.Text)
        Catch ex As Exception

            MsgBox(ex.Message)

        End Try


    End Sub


    Private Sub txtKtn2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKtn2.SelectedIndexChanged
        Try
            executereader("Select * from DrP where Drcn='" & Replace(txtKtn2.Text, "'", "''") & "'")
            If MyReader.Read = True Then
                ' The second kitchen uses DrP column k2 and index 2. This handler only stores the
                ' score.
                r(0, 2) = MyReader("k2")
            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub txtBdRm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBdRm.SelectedIndexChanged
        Try
            executereader("Select * from DrP where Drcn='" & Replace(txtBdRm.Text, "'", "''") & "'")
            If MyReader.Read = True Then
                ' The first bed room uses DrP column bd1 and index 3, which matches the ID 4 used
                ' by the bed room remedy link.
                r(0, 3) = MyReader("bd1")
            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub
    Private Sub txtBdRm2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBdRm2.SelectedIndexChanged
        Try
            executereader("Select * from DrP where Drcn='" & Replace(txtBdRm2.Text, "'", "''") & "'")
            If MyReader.Read = True Then
                ' The second bed room uses DrP column bd2 and index 4.
                r(0, 4) = MyReader("bd2")
            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub txtBdRm3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBdRm3.SelectedIndexChanged
        Try
            executereader("Select * from DrP where Drcn='" & Replace(txtBdRm3.Text, "'", "''") & "'")
            If MyReader.Read = True Then
                ' The third bed room uses DrP column bd3 and index 5.
                r(0, 5) = MyReader("bd3")
            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

End Class
