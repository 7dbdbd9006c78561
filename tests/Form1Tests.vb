' Drives the main form's two searches, record display, data folder creation and ordered list on a
' fresh Form1 supplied by ShownForm1. Names reads a list box's items, and Record looks a resource
' string up by key. Prescription names are keyed with a leading underscore, while the other list's
' names are used as bare keys. Confirm dialogs and message boxes are answered through Answering
' and MessagesOf.
Imports System.IO

Public Class Form1Tests
    Inherits ShownForm1

    ''' <summary>
    ''' Items are cast to String, so any other item type would throw.
    ''' </summary>
    Private Shared Function Names(list As ListBox) As String()
        Return list.Items.Cast(Of String)().ToArray()
    End Function

    ''' <summary>
    ''' GetString gives Nothing for a missing key, and the NotNull checks rely on that.
    ''' </summary>
    Private Shared Function Record(key As String) As String
        Return Global.お薬事典2022.My.Resources.ResourceManager.GetString(key)
    End Function

    <Fact>
    Sub SearchOneListsPrescriptionNamesByPrefixOrPart()
        form.TextBox1.Text = "アザ"
        form.Button1.PerformClick()
        Dim prefix As String() = Names(form.ListBox1)
        Assert.NotEmpty(prefix)
        Assert.All(prefix, Sub(n) Assert.StartsWith("アザ", n))

        ' TextBox2 is filled first so that the test can show that switching to RadioButton2 clears
        ' it. The switch also re-runs the search without Button1, giving part matches that include
        ' names not starting with the query.
        form.TextBox2.Text = "前の表示"
        form.RadioButton2.Checked = True
        Dim part As String() = Names(form.ListBox1)
        Assert.Equal("", form.TextBox2.Text)
        Assert.True(part.Length > prefix.Length)
        Assert.Contains(part, Function(n) Not n.StartsWith("アザ") AndAlso n.Contains("アザ"))
        Assert.All(part, Sub(n) Assert.NotNull(Record("_" & n)))

        ' An empty query lists nothing.
        form.TextBox1.Text = ""
        form.Button1.PerformClick()
        Assert.Empty(form.ListBox1.Items)
    End Sub

    <Fact>
    Sub Button12ShowsTheSelectedRecordAndNothingWithoutSelection()
        form.TextBox1.Text = "アザニン"
        form.Button1.PerformClick()
        form.ListBox1.SelectedIndex = 0
        form.Button12.PerformClick()
        Assert.Equal(Record("_アザニン"), form.TextBox100.Text)
        Assert.Equal(Record("_アザニン"), form.TextBox2.Text)
        Assert.Equal("", form.RichTextBox2.Text)

        ' With no selection, Button12 leaves TextBox100 holding the previous record and puts
        ' nothing into TextBox2.
        form.ListBox1.SelectedIndex = -1
        form.TextBox2.Text = ""
        form.Button12.PerformClick()
        Assert.Equal(Record("_アザニン"), form.TextBox100.Text)
        Assert.Equal("", form.TextBox2.Text)
    End Sub

    <Fact>
    Sub Button20ReportsOnlyTheEndOverRecordsThatHaveData()
        ' With empty lists Button20 shows no message box. After a search fills ListBox1, it shows
        ' exactly one box, with the end text.
        Assert.Empty(MessagesOf(Sub() form.Button20.PerformClick()))

        form.TextBox1.Text = "アザ"
        form.Button1.PerformClick()
        Assert.Equal({"検証終了"}, MessagesOf(Sub() form.Button20.PerformClick()))
    End Sub

    <Fact>
    Sub SearchTwoListsPrescriptionOrOverTheCounterNames()
        form.TextBox7.Text = "ア"
        form.Button5.PerformClick()
        Dim prescription As String() = Names(form.ListBox4)
        Assert.NotEmpty(prescription)
        Assert.Equal(Drawing.Color.Black, form.ListBox4.ForeColor)
        Assert.All(prescription, Sub(n) Assert.NotNull(Record("_" & n)))

        ' RadioButton8 lists the same query from the other source, turns the list blue, and uses
        ' names that are keys without an underscore.
        form.RadioButton8.Checked = True
        Dim overTheCounter As String() = Names(form.ListBox4)
        Assert.NotEmpty(overTheCounter)
        Assert.NotEqual(prescription, overTheCounter)
        Assert.Equal(Drawing.Color.Blue, form.ListBox4.ForeColor)
        Assert.All(overTheCounter, Sub(n) Assert.NotNull(Record(n)))

        ' Selecting an item is enough to fill TextBox8; no button click is needed.
        form.ListBox4.SelectedIndex = 0
        Assert.Equal(Record(overTheCounter(0)), form.TextBox8.Text)
    End Sub

    <Fact>
    Sub FolderCreationMakesTheDataFolderOnlyWhenConfirmed()
        Dim root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(root)
        Try
            form.TextBox0.Text = root
            ' Cancel must create no folder and leave patient mode disabled. OK must create
            ' OkusuriZiten\Patient and a List file holding "Label101,…,Label116", which is 16
            ' names.
            Answering(Sub(f) f.DialogResult = DialogResult.Cancel, Sub() form.お薬事典フォルダの作成ToolStripMenuItem.PerformClick())
            Assert.False(Directory.Exists(Path.Combine(root, "OkusuriZiten")))
            Assert.False(form.患者管理モードToolStripMenuItem.Enabled)

            Answering(Sub(f) f.DialogResult = DialogResult.OK, Sub() form.お薬事典フォルダの作成ToolStripMenuItem.PerformClick())
            Assert.True(Directory.Exists(Path.Combine(root, "OkusuriZiten", "Patient")))
            Assert.Equal(String.Join(",", Enumerable.Range(101, 16).Select(Function(i) "Label" & i)), File.ReadAllText(Path.Combine(root, "OkusuriZiten", "List")))
            Assert.True(form.患者管理モードToolStripMenuItem.Enabled)
            Assert.True(form.薬剤設定ToolStripMenuItem.Enabled)
            Assert.False(form.お薬事典フォルダの作成ToolStripMenuItem.Visible)

            ' A later session runs it again over a List that holds more than the header.
            Dim list As String = File.ReadAllText(Path.Combine(root, "OkusuriZiten", "List")) & vbCrLf & "record"
            ' The second run must leave this longer file unchanged rather than write the header
            ' over it.
            File.WriteAllText(Path.Combine(root, "OkusuriZiten", "List"), list)
            form.お薬事典フォルダの作成ToolStripMenuItem.Visible = True
            Answering(Sub(f) f.DialogResult = DialogResult.OK, Sub() form.お薬事典フォルダの作成ToolStripMenuItem.PerformClick())
            Assert.Equal(list, File.ReadAllText(Path.Combine(root, "OkusuriZiten", "List")))
        Finally
            ' The recursive delete removes the temp root even when an assertion failed.
            Directory.Delete(root, True)
        End Try
    End Sub

    <Fact>
    Sub OrderedListTakesNamesFromSearchTwoAndMovesThem()
        form.TextBox7.Text = "アザ"
        form.Button5.PerformClick()
        ' Button16 with nothing selected adds nothing.
        form.Button16.PerformClick()
        Assert.Empty(form.ListBox5.Items)
        ' Items are added in the order 2, 0, 1. After Button19, ListBox5 must equal the first
        ' three names of ListBox4 in their list order.
        For Each i As Integer In {2, 0, 1}
            form.ListBox4.SelectedIndex = i
            form.Button16.PerformClick()
        Next
        Dim sorted As String() = Names(form.ListBox4).Take(3).ToArray()

        form.Button19.PerformClick()
        Assert.Equal(sorted, Names(form.ListBox5))

        ' Moving the top item up and the bottom item down changes nothing. From index 1, Button17
        ' swaps the item upward and the selection follows it to 0, and Button18 then moves it back
        ' to 1.
        form.ListBox5.SelectedIndex = 0
        form.Button17.PerformClick()
        form.ListBox5.SelectedIndex = 2
        form.Button18.PerformClick()
        Assert.Equal(sorted, Names(form.ListBox5))

        form.ListBox5.SelectedIndex = 1
        form.Button17.PerformClick()
        Assert.Equal({sorted(1), sorted(0), sorted(2)}, Names(form.ListBox5))
        Assert.Equal(0, form.ListBox5.SelectedIndex)
        form.Button18.PerformClick()
        Assert.Equal(sorted, Names(form.ListBox5))
        Assert.Equal(1, form.ListBox5.SelectedIndex)
    End Sub
End Class
