''' <summary>
''' Shows the program's name and version, as the project file sets them.
''' </summary>
Public Class f_about
    Private Sub f_about_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ProductLabel.Text = My.Application.Info.ProductName
        VersionLabel.Text = "Version " & My.Application.Info.Version.ToString
    End Sub
End Class
