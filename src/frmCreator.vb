''' <summary>
''' Writes the product name and version into the label when the window loads.
''' </summary>
Public Class frmCreator
    Private Sub frmCreator_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblCreator.Text = My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString()
    End Sub
End Class
