''' <summary>
''' Pages through five bundled help images and keeps the current page number shown in the window
''' title. Two buttons switch between a scrolling full-size view and a view fitted to the panel.
''' </summary>
Public Class Form4

    Private pages() As Bitmap = {My.Resources.お薬事典2025説明書1, My.Resources.お薬事典2025説明書2, My.Resources.お薬事典2025説明書3, My.Resources.お薬事典2025説明書4, My.Resources.お薬事典2025説明書5}
    ''' <summary>
    ''' 1-based: ShowPage stores n and shows pages(n - 1), so page 1 is pages(0).
    ''' </summary>
    Private page As Integer

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ShowPage(1)
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If page > 1 Then ShowPage(page - 1)
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Together with the check in Button1_Click, this keeps page within 1..5, so Next on page 5
        ' and Back on page 1 do nothing.
        If page < pages.Length Then ShowPage(page + 1)
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Full size: the panel scrolls to show the whole page.
        PictureBox1.Dock = DockStyle.None
        PictureBox1.SizeMode = PictureBoxSizeMode.AutoSize
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Fit: the page is scaled to the panel.
        PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
        PictureBox1.Dock = DockStyle.Fill
    End Sub
    Private Sub ShowPage(n As Integer)
        page = n
        PictureBox1.Image = pages(n - 1)
        ' Produces titles such as "ヘルプ 2/5", which the help test asserts on.
        Text = "ヘルプ " & n & "/" & pages.Length
    End Sub
End Class
