<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs a step that opens modal dialogs and answers each of them from a WinForms timer.
Friend Module ModalAnswer

    Sub Answering(answer As Action(Of Form), [step] As Action)
        Dim answered As New List(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    If f.Modal AndAlso f.Visible AndAlso Not answered.Contains(f) Then
                        answered.Add(f)
                        answer(f)
                    End If
                Next
            End Sub
        timer.Start()
        Try
            [step]()
        Finally
            timer.Dispose()
        End Try
    End Sub

    ' The texts of the message boxes that a step shows, each answered with OK.
    Function MessagesOf([step] As Action) As List(Of String)
        Dim texts As New List(Of String)
        Answering(Sub(f)
                      texts.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                      f.DialogResult = DialogResult.OK
                  End Sub, [step])
        Return texts
    End Function
End Module
