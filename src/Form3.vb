''' <summary>
''' Shows the application's title and version on a label when loading.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.Title & vbCrLf & "バージョン " & My.Application.Info.Version.ToString()
    End Sub
End Class
