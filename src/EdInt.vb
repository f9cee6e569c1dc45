' On load, sizes and places the form inside MDIParent2's bounds, then shows the Intro text of the
' AboutVaastu row with ID 10 in RichTextBox1.
Imports System.Data.SqlTypes
Imports System.Data.OleDb
Imports System.Data.DataRow
Imports System.Data.DataSet

Public Class EdInt
    Dim cnt As Integer = 1


    Private Sub EdInt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            executereader("Select * from AboutVaastu where ID=10")
            ' Only the first matching row is read; with no row the text box is left unchanged.
            If MyReader.Read Then
                RichTextBox1.Text = MyReader.Item("Intro")
            End If

        Catch ex As Exception
            ' Any failure in sizing, querying or reading is shown as a message box.
            MsgBox(ex.Message())
        End Try
    End Sub

 
End Class
