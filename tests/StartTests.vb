''' <summary>
''' Shows the default Form1 instance and checks its start-up state. The data folder box defaults to
''' My Documents, folder creation and help are available, and patient mode and drug settings are
''' off. Two resources load with the expected text and type.
''' </summary>
Public Class StartTests

    <Fact>
    Sub MainFormShowsItsMenuAndTheResourcesHoldRecordsAndImages()
        Dim form As Form1 = Global.お薬事典2022.My.MyProject.Forms.Form1
        Try
            form.Show()
            Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), form.TextBox0.Text)
            Assert.True(form.お薬事典フォルダの作成ToolStripMenuItem.Visible)
            Assert.True(form.ヘルプToolStripMenuItem.Enabled)
            Assert.False(form.患者管理モードToolStripMenuItem.Enabled)
            Assert.False(form.薬剤設定ToolStripMenuItem.Enabled)
            Assert.Equal("ＡＢＣ", Global.お薬事典2022.My.Resources._ＡＢＣ)
            Assert.IsType(Of Drawing.Bitmap)(Global.お薬事典2022.My.Resources.追加矢印)
        Finally
            ' Assigning Nothing disposes the default instance, so later uses get a new one.
            Global.お薬事典2022.My.MyProject.Forms.Form1 = Nothing
        End Try
    End Sub
End Class
