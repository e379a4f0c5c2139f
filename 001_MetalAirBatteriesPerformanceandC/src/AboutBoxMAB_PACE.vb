Public NotInheritable Class AboutBoxMAB_PACE

    Private Sub AboutBoxMAB_PACE_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every line is read from the assembly's attributes, set in the project file.
        Text = "About " & My.Application.Info.ProductName
        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString
        LabelCopyright.Text = My.Application.Info.Copyright
        TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Close()
    End Sub

End Class
