' Looks up drug records held as string resources in the application and shows them on this form.
' There are two search panes. Each takes a search text and radio-button choices, lists the
' matching names, and spreads the selected record's lines over a row of text fields. The upper
' pane (TextBox1, ListBox1) always searches prescription records. The lower pane (TextBox7,
' ListBox4) can switch between prescription and other records. Names picked in ListBox4 can be
' collected into ListBox5 and reordered there. A menu item creates the OkusuriZiten folder tree
' under the path in TextBox0, which Form1_Load sets to the user's Documents folder.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents 患者管理モードToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 薬剤設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox0 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents お薬事典フォルダの作成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button20 As System.Windows.Forms.Button

    ''' <summary>
    ''' CheckedChanged fires when RadioButton7 is checked and again when it is cleared. The lower
    ''' pane's list and fields are emptied because they belong to the old mode. Prescription names
    ''' are then drawn black, and RadioButton8's names blue.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
        ListBox4.Items.Clear()
        TextBox8.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""
        TextBox11.Text = ""
        RichTextBox3.Text = ""
        RichTextBox4.Text = ""
        If RadioButton7.Checked = True Then
            ListBox4.ForeColor = Color.Black
        ElseIf RadioButton8.Checked = True Then
            ListBox4.ForeColor = Color.Blue
        End If
        ' The search is re-run only when there is search text, so the list matches the new mode
        ' without a second click on Button5.
        If TextBox7.Text <> "" Then
            Button5_Click(RadioButton7, e)
        End If
    End Sub
    ''' <summary>
    ''' RadioButton1 picks prefix or substring matching for the upper pane. The old results are
    ''' cleared, and the search is repeated if there is search text.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ListBox1.Items.Clear()
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        RichTextBox1.Text = ""
        RichTextBox2.Text = ""
        If TextBox1.Text <> "" Then
            Button1_Click(RadioButton1, e)
        End If
    End Sub

    ''' <summary>
    ''' RadioButton5 picks prefix or substring matching for the lower pane, with the same clearing
    ''' and re-search as RadioButton7.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        ListBox4.Items.Clear()
        TextBox8.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""
        TextBox11.Text = ""
        RichTextBox3.Text = ""
        RichTextBox4.Text = ""
        If TextBox7.Text <> "" Then
            Button5_Click(RadioButton5, e)
        End If
    End Sub
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Form3.ShowDialog()
    End Sub
    Private Sub ヘルプToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ヘルプToolStripMenuItem.Click
        Form4.ShowDialog()
    End Sub
    Private Sub お薬事典フォルダの作成ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles お薬事典フォルダの作成ToolStripMenuItem.Click
        ' Nothing is created unless the user confirms with OK. The folders go under whatever path
        ' TextBox0 holds at that moment.
        If MessageBox.Show(TextBox0.Text + "内に、お薬事典2024のフォルダを作成してよろしいですか？", "お薬事典2024フォルダの作製", MessageBoxButtons.OKCancel) = DialogResult.OK Then
            My.Computer.FileSystem.CreateDirectory(TextBox0.Text & "\" + "OkusuriZiten")
            My.Computer.FileSystem.CreateDirectory(TextBox0.Text & "\" + "OkusuriZiten\Patient")
            ' The header is the sixteen label texts joined by commas, written as one line with no
            ' line end.
            Dim buf As String = Label101.Text + "," + Label102.Text + "," + Label103.Text + "," + Label104.Text + "," + Label105.Text + "," + Label106.Text + "," + Label107.Text + "," + Label108.Text + "," + Label109.Text + "," + Label110.Text + "," + Label111.Text + "," + Label112.Text + "," + Label113.Text + "," + Label114.Text + "," + Label115.Text + "," + Label116.Text
            ' The header is only written when List does not exist yet, so a list made in an
            ' earlier session keeps its text.
            If Not My.Computer.FileSystem.FileExists(TextBox0.Text & "\" + "OkusuriZiten\List") Then My.Computer.FileSystem.WriteAllText(TextBox0.Text & "\" + "OkusuriZiten\List", buf, True)
            患者管理モードToolStripMenuItem.Enabled = True
            薬剤設定ToolStripMenuItem.Enabled = True
            お薬事典フォルダの作成ToolStripMenuItem.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Setting Sorted to True sorts the current items once. Setting it back to False keeps that
    ''' order but lets later additions and moves stay where they are put.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        ListBox5.Sorted = True
        ListBox5.Sorted = False
    End Sub
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' Moves the selected item up one place. With no selection, or with the top item selected,
        ' nothing happens.
        If ListBox5.SelectedIndex <> -1 Then
            If ListBox5.SelectedIndex = 0 Then
            Else
                ' For example, with idx 2 the item is removed and reinserted at 1. The selection
                ' follows it, so repeated clicks keep moving the same name.
                Dim idx As Integer = ListBox5.SelectedIndex
                Dim [str] As String = CStr(ListBox5.Items(idx))
                ListBox5.Items.RemoveAt(idx)
                ListBox5.Items.Insert(idx - 1, [str])
                ListBox5.SelectedIndex = idx - 1
            End If
        End If
    End Sub
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' Moves the selected item down one place. With no selection, or with the bottom item
        ' selected, nothing happens.
        If ListBox5.SelectedIndex <> -1 Then
            If ListBox5.SelectedIndex = ListBox5.Items.Count - 1 Then
            Else
                Dim idx As Integer = ListBox5.SelectedIndex
                Dim [str] As String = CStr(ListBox5.Items(idx))
                ListBox5.Items.RemoveAt(idx)
                ListBox5.Items.Insert(idx + 1, [str])
                ListBox5.SelectedIndex = idx + 1
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checks every name in ListBox1 against the resources. Selecting item k is what makes
    ''' Button12_Click read that name. With an empty list the loop does not run and no message
    ''' appears.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Dim k As Integer
        For k = 0 To ListBox1.Items.Count - 1

            ListBox1.SelectedIndex = k '順次	取り出されるレコードを選択	

            ' TextBox100 is cleared first so that the previous name's record cannot hide a missing
            ' one.
            TextBox100.Text = ""

            Button12_Click(Button20, e)
            If TextBox100.Text = "" Then MessageBox.Show(ListBox1.Items(k))
            ' The closing message is shown after the last name has been checked.
            If k = ListBox1.Items.Count - 1 Then
                MessageBox.Show("検証終了")

            End If

        Next k

    End Sub
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox0.Text = My.Computer.FileSystem.SpecialDirectories.MyDocuments
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The upper pane always lists prescription records, so the "_" keys.
        SearchRecords(TextBox1.Text, RadioButton1.Checked, True, ListBox1)
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' RadioButton7 decides whether the lower pane searches "_" keys or the other string
        ' resources.
        SearchRecords(TextBox7.Text, RadioButton5.Checked, RadioButton7.Checked, ListBox4)
    End Sub
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' The name shown in the list had its "_" removed by SearchRecords, so "_" is added back to
        ' form the resource key.
        If ListBox1.SelectedIndex <> -1 Then
            ' A name with no record leaves TextBox100 empty, which Button20_Click reports.
            TextBox100.Text = My.Resources.ResourceManager.GetString("_" & ListBox1.SelectedItem)
            ShowRecord(TextBox100.Text, TextBox2, TextBox3, TextBox4, TextBox5, RichTextBox1, RichTextBox2)
        End If
    End Sub
    Private Sub ListBox4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox4.SelectedIndexChanged
        ' Clearing the list also clears the selection and raises this event, so the -1 check skips
        ' that case. The "_" is added back only in prescription mode, matching how SearchRecords
        ' built the names.
        If ListBox4.SelectedIndex <> -1 Then
            ShowRecord(My.Resources.ResourceManager.GetString(If(RadioButton7.Checked, "_", "") & ListBox4.SelectedItem), TextBox8, TextBox9, TextBox10, TextBox11, RichTextBox3, RichTextBox4)
        End If
    End Sub
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' The same name can be added more than once, and each addition makes a separate entry.
        If ListBox4.SelectedIndex <> -1 Then
            ListBox5.Items.Add(ListBox4.SelectedItem)
        End If
    End Sub
    ' Each string resource is one drug's record. A key that begins with "_" is a prescription
    ' drug, and the name shown is the key without it. An empty search text lists nothing.
    Private Sub SearchRecords(text As String, prefixMatch As Boolean, prescription As Boolean, list As ListBox)
        list.Items.Clear()
        If text = "" Then Exit Sub
        Dim names As New List(Of String)
        ' Resources that are not strings, such as images, are skipped. The names come out in the
        ' resource set's own order.
        For Each entry As DictionaryEntry In My.Resources.ResourceManager.GetResourceSet(Globalization.CultureInfo.CurrentUICulture, True, True)
            Dim key As String = entry.Key
            ' The comparison with prescription keeps only "_" keys when it is True and only the
            ' other keys when it is False. For example, with prescription True and prefix
            ' matching, the key "_Abc" gives the name "Abc", and a search for "Ab" matches it.
            ' Both kinds of match are case-sensitive.
            If TypeOf entry.Value Is String AndAlso key.StartsWith("_") = prescription Then
                Dim name As String = If(prescription, key.Substring(1), key)
                If If(prefixMatch, name.StartsWith(text, StringComparison.Ordinal), name.Contains(text)) Then names.Add(name)
            End If
        Next
        ' All the matches are added in one call once the scan is finished.
        list.Items.AddRange(names.ToArray())
    End Sub
    ' The record's lines fill the fields in order, and the last field takes all the lines left.
    Private Sub ShowRecord(record As String, ParamArray fields() As TextBoxBase)
        ' A Nothing record is treated as empty, so every field is cleared. Both CRLF and LF line
        ' ends are accepted.
        Dim lines() As String = If(record, "").Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
        Dim last As Integer = fields.Length - 1
        For i As Integer = 0 To last - 1
            fields(i).Text = If(i < lines.Length, lines(i), "")
        Next
        fields(last).Text = If(lines.Length > last, String.Join(vbLf, lines, last, lines.Length - last), "")
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
