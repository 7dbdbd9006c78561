' Each test gets a Form1 of its own, built and shown as the program does, and disposed after it.
Public MustInherit Class ShownForm1
    Implements IDisposable

    Protected ReadOnly form As New Form1()

    Sub New()
        form.Show()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub
End Class
