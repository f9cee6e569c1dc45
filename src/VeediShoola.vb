''' <summary>
''' A form that shows a fixed sequence of text pages, each paired with an image, and lets the user
''' step forward and back through them. On load it sizes itself against MDIParent2, chooses the
''' table from the language label, and fills RichTextBox1 from row 49 and RTB1 from row 50. Button1
''' and Button2 share the counter vlu: each click moves it by one, then loads that page's Intro text
''' and image. Both buttons read through executereader and MyReader and take the Intro column of the
''' first returned row.
''' </summary>
Public Class VeediShoola
    ''' <summary>
    ''' Current page number, from 1 to 8. Page n shows row ID n + 49 and image VeediShola(n + 1), so
    ''' page 2 is ID 51 with VeediShola3.
    ''' </summary>
    Dim vlu As Integer = 1
    ''' <summary>
    ''' Set only in Load and concatenated straight into every query, so Load must run before either
    ''' button handler.
    ''' </summary>
    Dim tblNme As String
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' The counter is raised before branching, so the branch chosen is the page being moved
            ' to.
            vlu = vlu + 1
            If vlu = 2 Then
                Button2.Enabled = True
                executereader("Select * from " & tblNme & " where ID=51")
                ' If no row is returned, RTB1 keeps the previous page's text while the image below
                ' still changes.
                If MyReader.Read Then
                    RTB1.Text = MyReader.Item("Intro")
                End If
                PB1.Image = My.Resources.VeediShola3
            ElseIf vlu = 3 Then
                executereader("Select * from " & tblNme & " where ID=52")
                If MyReader.Read Then
                    RTB1.Text = MyReader.Item("Intro")
                End If
                PB1.Image = My.Resources.VeediShola4
            ElseIf vlu = 4 Then
                executereader("Select * from " & tblNme & " where ID=53")
                If MyReader.Read Then
                    RTB1.Text = MyReader.Item("Intro")
                End If
                PB1.Image = My.Resources.VeediShola5
            ElseIf vlu = 5 Then
                executereader("Select * from " & tblNme & " where ID=54")
                If MyReader.Read Then
                    RTB1.Text = MyReader.Item("Intro")
                End If
                PB1.Image = My.Resources.VeediShola6
            ElseIf vlu = 6 Then
                executereader("Select * from " & tblNme & " where ID=55")
                If MyReader.Read Then
                    RTB1.Text = MyReader.Item("Intro")
                End If
                PB1.Image = My.Resources.VeediShola7
            ElseIf vlu = 7 Then
                executereader("Select * from " & tblNme & " where ID=56")
                If MyReader.Read Then
                    RTB1.Text = MyReader.Item("Intro")
                End If
                PB1.Image = My.Resources.VeediShola8
            ElseIf vlu = 8 Then
                executereader("Select * from " & tblNme & " where ID=57")
                If MyReader.Read Then
                    RTB1.Text = MyReader.Item("Intro")
                End If
                PB1.Image = My.Resources.VeediShola9
                ' Page 8 is the last page, so forward navigation stops here.
                Button1.Enabled = False
            End If
        Catch ex As Exception
            ' Undoes the step so vlu names the page before the click. Back stays enabled only
            ' above page 1: a failure moving from page 1 to page 2 leaves vlu at 1 with Button2
            ' disabled.
            vlu = vlu - 1
            Button2.Enabled = vlu > 1
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Mirrors Button1. Leaving page 8 lands on 7, which re-enables Button1.
            vlu = vlu - 1
            If vlu = 7 Then
                Button1.Enabled = True
                executereader("Select * from " & tblNme & " where ID=56")
                If MyReader.Read Then
                    RTB1.Text = MyReader.Item("Intro")
                End If
                PB1.Image = My.Resources.VeediShola8
            ElseIf vlu = 6 Then
                executereader("Select * from " & tblNme & " where ID=55")
                If MyReader.Read Then
                    RTB1.Text = MyReader.Item("Intro")
                End If
                PB1.Image = My.Resources.VeediShola7
            ElseIf vlu = 5 Then
                executereader("Select * from " & tblNme & " where ID=54")
                If MyReader.Read Then
                    RTB1.Text = MyReader.Item("Intro")
                End If
                PB1.Image = My.Resources.VeediShola6
            ElseIf vlu = 4 Then
                executereader("Select * from " & tblNme & " where ID=53")
                If MyReader.Read Then
                    RTB1.Text = MyReader.Item("Intro")
                End If
                PB1.Image = My.Resources.VeediShola5
            ElseIf vlu = 3 Then
                executereader("Select * from " & tblNme & " where ID=52")
                If MyReader.Read Then
                    RTB1.Text = MyReader.Item("Intro")
                End If
                PB1.Image = My.Resources.VeediShola4
            ElseIf vlu = 2 Then
                executereader("Select * from " & tblNme & " where ID=51")
                If MyReader.Read Then
                    RTB1.Text = MyReader.Item("Intro")
                End If
                PB1.Image = My.Resources.VeediShola3
            ElseIf vlu = 1 Then
                executereader("Select * from " & tblNme & " where ID=50")
                If MyReader.Read Then
                    RTB1.Text = MyReader.Item("Intro")
                End If
                PB1.Image = My.Resources.VeediShola2
                ' Page 1 is the first page, so back navigation stops here.
                Button2.Enabled = False
            End If
        Catch ex As Exception
            ' Restores the page number. Forward stays enabled only below 8: a failure moving from
            ' page 8 to 7 leaves vlu at 8 with Button1 disabled.
            vlu = vlu + 1
            Button1.Enabled = vlu < 8
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub VeediShoola_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Size and position are taken from MDIParent2's current bounds with fixed margins, so
            ' the form sits inside the parent's client area.
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            PictureBox1.BringToFront()
            ' Only the exact text "Hindi" selects the AboutVaastuH table and the Shusha font. Any
            ' other label text uses AboutVaastu with the designer fonts.
            If MDIParent2.lbllng.Text = "Hindi" Then
                RichTextBox1.Font = New Font("Shusha", 15.4!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                RTB1.Font = New Font("Shusha", 15.4!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                tblNme = "AboutVaastuH"
            Else
                tblNme = "AboutVaastu"
            End If
            ' Row 49 fills RichTextBox1, which neither button changes. Row 50 is page 1, matching
            ' vlu's starting value.
            executereader("Select * from " & tblNme & " where ID=49")
            If MyReader.Read Then
                RichTextBox1.Text = MyReader.Item("Intro")
            End If
            executereader("Select * from " & tblNme & " where ID=50")
            If MyReader.Read Then
                RTB1.Text = MyReader.Item("Intro")
            End If
            PB1.Image = My.Resources.VeediShola2
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
