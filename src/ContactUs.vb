''' <summary>
''' Shows the running program's product version in versionlab when the window loads.
''' </summary>
Public Class ContactUs

    Private Sub ContactUs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        versionlab.Text = "Version " & Application.ProductVersion
    End Sub
End Class
