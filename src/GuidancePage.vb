Imports System.Data.OleDb

''' <summary>
''' A page of guidance, as DrawingRoom is: a title, the Intro of its AboutVaastu row (the
''' AboutVaastuH row in Hindi) and a back button, hidden until Evalution opens the page from its
''' "Know More" link. Each page is a class of its own that names its row and title.
''' </summary>
Public MustInherit Class GuidancePage

    Private ReadOnly PageID As Integer

    Protected Sub New(ByVal ID As Integer, ByVal Caption As String, ByVal Title As String, ByVal TitleImage As Image)
        InitializeComponent()
        PageID = ID
        Me.Text = Caption
        TitleButton.Text = Title
        TitleButton.BackgroundImage = TitleImage
    End Sub

    Private Sub GuidancePage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Sized and offset from the main window so this borderless page sits inside it.
            Me.Height = MDIParent2.Size.Height - 80
            Me.Width = MDIParent2.Size.Width - 40
            Me.Location = New Point(MDIParent2.Location.X + 19, MDIParent2.Location.Y + 64)
            ReadRow("AboutVaastu")
            If MyReader.Read Then
                RichTextBox1.Text = MyReader.Item("Intro")
            End If
            If MDIParent2.lbllng.Text = "Hindi" Then
                ' The Hindi row replaces the English text; without it the English text stays.
                ReadRow("AboutVaastuH")
                If MyReader.Read Then
                    RichTextBox1.Font = New Font("Shusha", 15.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    RichTextBox1.Text = MyReader.Item("Intro")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>Leaves this page's row of the table in MyReader, as executereader does.</summary>
    Private Sub ReadRow(ByVal Table As String)
        open_connect()
        Dim cmd As New OleDbCommand("Select * from " & Table & " where ID=?", MyConnection)
        cmd.Parameters.AddWithValue("ID", PageID)
        MyReader = cmd.ExecuteReader()
    End Sub

    Private Sub BackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Even and odd clock seconds alternate the colour, so the back button flashes.
        If Date.Now.Second Mod 2 = 0 Then
            BackButton.ForeColor = Color.Lime
        Else
            BackButton.ForeColor = Color.White
        End If
    End Sub
End Class
