Public Class About

    ''' <summary>
    ''' Shows the program's title, version, copyright, company and description from the assembly's
    ''' information.
    ''' </summary>
    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With My.Application.Info
            Me.Text = "About " & .Title
            Me.LabelProductName.Text = .ProductName
            Me.LabelVersion.Text = "Version " & .Version.ToString
            Me.LabelCopyright.Text = .Copyright
            Me.LabelCompanyName.Text = .CompanyName
            Me.TextBoxDescription.Text = .Description
        End With
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
