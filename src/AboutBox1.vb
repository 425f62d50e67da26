Public NotInheritable Class AboutBox1

    Private Sub AboutBox1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The program's name and version come from the assembly, through My.Application.Info.
        Me.Text = "About " + My.Application.Info.ProductName
        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = "Version " + My.Application.Info.Version.ToString

    End Sub

    ''' <summary>
    ''' Closes only the About box; the main window stays open.
    ''' </summary>
    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click

        Me.Close()

    End Sub

End Class
