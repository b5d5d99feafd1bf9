''' <summary>
''' Shows the application's title and version in the window caption and in the label when the form
''' loads.
''' </summary>
Public Class About

    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = "About " & My.Application.Info.Title
        Me.Label1.Text = My.Application.Info.Title & " " & My.Application.Info.Version.ToString()

    End Sub
End Class
