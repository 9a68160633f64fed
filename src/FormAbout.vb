''' <summary>
''' Shows the application's product name and version in the label when the form loads.
''' </summary>
Public Class FormAbout
    Private Sub FormAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelVersion.Text = My.Application.Info.ProductName & " version " & My.Application.Info.Version.ToString
    End Sub
End Class
