Imports System.Data.OleDb

''' <summary>
''' Edits the two footer lines that the layouts print: MDIParent2.lblby and lblby2, kept in
''' AboutVaastu ID 38 (Intro and Abt), so the change also holds after a restart.
''' </summary>
Public Class ChngFtr

    Private Sub ChngFtr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            txtFtr1.Text = MDIParent2.lblby.Text
            txtFtr2.Text = MDIParent2.lblby2.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' A line of only spaces is refused as well as an empty one.
            If txtFtr1.Text.Trim = "" Then
                MsgBox("Please Fill The First Footer Line !")
                txtFtr1.Focus()
                Exit Sub
            End If
            If txtFtr2.Text.Trim = "" Then
                MsgBox("Please Fill The Second Footer Line !")
                txtFtr2.Focus()
                Exit Sub
            End If

            open_connect()
            Dim cmd As New OleDbCommand("Update AboutVaastu set Intro=?, Abt=? where ID=38", MyConnection)
            cmd.Parameters.AddWithValue("Intro", txtFtr1.Text)
            cmd.Parameters.AddWithValue("Abt", txtFtr2.Text)
            cmd.ExecuteNonQuery()
            close_connect()

            MDIParent2.lblby.Text = txtFtr1.Text
            MDIParent2.lblby2.Text = txtFtr2.Text
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
