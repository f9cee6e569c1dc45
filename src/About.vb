''' <summary>
''' Fills an About dialog from the assembly's metadata when the form loads, and closes the dialog
''' when the user clicks OK or almost anywhere else on it.
''' </summary>
Public NotInheritable Class About

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        Try
            Dim ApplicationTitle As String
            ' An empty Title falls back to the assembly name without its extension, so the caption
            ' never reads just "About ".
            If My.Application.Info.Title <> "" Then
                ApplicationTitle = My.Application.Info.Title
            Else
                ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
            End If
            Me.Text = String.Format("About {0}", ApplicationTitle)
            ' Initialize all of the text displayed on the About Box.
            Me.LabelProductName.Text = My.Application.Info.ProductName
            Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
            Me.LabelCopyright.Text = My.Application.Info.Copyright
            Me.LabelCompanyName.Text = My.Application.Info.CompanyName
            Me.TextBoxDescription.Text = My.Application.Info.Description

            Me.OKButton.Focus()

        Catch ex As Exception
            ' A failure shows its message instead of stopping the form from opening; labels set
            ' before it keep their text.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicks on the form, labels, logo or description box close it just as OK does.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click, _
        TextBoxDescription.Click, TableLayoutPanel.Click, LogoPictureBox.Click, LabelVersion.Click, LabelProductName.Click, _
        LabelCopyright.Click, LabelCompanyName.Click, MyBase.Click
        Me.Close()
    End Sub

End Class
