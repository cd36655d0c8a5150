Public Class AboutBox
    ''' <summary>
    ''' Fills the caption and labels with the product name and version from the
    ''' assembly information, so they follow the project file.
    ''' </summary>
    Private Sub AboutBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = $"About {My.Application.Info.ProductName}"
        lblProductName.Text = My.Application.Info.ProductName
        lblVersion.Text = $"Version {My.Application.Info.Version}"
    End Sub

End Class
