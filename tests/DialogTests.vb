''' <summary>
''' Opens the version dialog and the help dialog from a shown main form and inspects them while they
''' are modal. Answering runs the click that opens a dialog, and its timer passes the open modal
''' form to the lambda. The lambda copies state into locals and then closes or clicks through the
''' dialog so that the click can return. The assertions run only afterwards, on the captured values.
''' </summary>
Public Class DialogTests
    Inherits ShownForm1

    <Fact>
    Sub Button15OpensTheVersionDialogThatOkCloses()
        Dim shown As String = Nothing
        Answering(Sub(f)
                      ' The Form passed in is assigned straight to Form3, so a dialog of another
                      ' type would fail here.
                      Dim about As Form3 = f
                      shown = about.Label1.Text
                      about.Button1.PerformClick()
                  End Sub, Sub() form.Button15.PerformClick())
        Dim info = Global.お薬事典2022.My.MyProject.Application.Info
        Assert.Contains(info.Title, shown)
        Assert.Contains(info.Version.ToString(), shown)
        ' After OK, the default Form3 instance must no longer be visible.
        Assert.False(Global.お薬事典2022.My.MyProject.Forms.Form3.Visible)
    End Sub

    <Fact>
    Sub HelpPagesTurnBetweenOneAndFiveAndZoom()
        Dim titles As New List(Of String)
        Dim zoomed, fitted As PictureBoxSizeMode
        Dim shot As Bitmap = Nothing
        Answering(Sub(f)
                      Dim help As Form4 = f
                      titles.Add(help.Text)
                      help.Button2.PerformClick()
                      titles.Add(help.Text)
                      ' Four more clicks from page 2 reach 5/5, and five Back clicks from there
                      ' stop at 1/5, which shows that both ends clamp.
                      For i As Integer = 1 To 4
                          help.Button2.PerformClick()
                      Next
                      titles.Add(help.Text)
                      For i As Integer = 1 To 5
                          help.Button1.PerformClick()
                      Next
                      titles.Add(help.Text)
                      help.Button3.PerformClick()
                      zoomed = help.PictureBox1.SizeMode
                      help.Refresh()
                      ' Repainting before the screen copy makes the capture show the AutoSize
                      ' view. The last assertion expects pixel (300, 300) of that capture to be
                      ' white.
                      Application.DoEvents()
                      shot = New Bitmap(help.Panel1.Width, help.Panel1.Height)
                      Graphics.FromImage(shot).CopyFromScreen(help.Panel1.PointToScreen(Point.Empty), Point.Empty, shot.Size)
                      help.Button4.PerformClick()
                      fitted = help.PictureBox1.SizeMode
                      help.Close()
                  End Sub, Sub() form.ヘルプToolStripMenuItem.PerformClick())
        Assert.Equal({"ヘルプ 1/5", "ヘルプ 2/5", "ヘルプ 5/5", "ヘルプ 1/5"}, titles)
        Assert.Equal(PictureBoxSizeMode.AutoSize, zoomed)
        Assert.Equal(PictureBoxSizeMode.Zoom, fitted)
        Assert.Equal(Color.White.ToArgb(), shot.GetPixel(300, 300).ToArgb())
    End Sub
End Class
