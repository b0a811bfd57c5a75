' The windows share one display, so the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the editor's windows the way a user does.
''' </summary>
Module UI

    Function newMain() As MainForm
        Dim main As New MainForm
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' Clicks the button and acts on the modal dialog of type T that it opens. The action must
    ''' close the dialog; one that stays open is closed and fails the test.
    ''' </summary>
    Sub inDialog(Of T As Form)(button As Button, act As Action(Of T))
        Dim failure As Exception = Nothing
        Dim seen As Boolean = False
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) f.Visible)
                If dialog Is Nothing Then Return
                timer.Stop()
                seen = True
                Dim closed As Boolean = False
                AddHandler dialog.FormClosed, Sub() closed = True
                Try
                    act(dialog)
                Catch ex As Exception
                    failure = ex
                End Try
                If Not closed Then
                    dialog.Close()
                    If failure Is Nothing Then failure = New Exception(GetType(T).Name & " blieb offen.")
                End If
            End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
        If failure IsNot Nothing Then Throw failure
        Assert.True(seen, GetType(T).Name & " wurde nicht geöffnet.")
    End Sub

    Function texts(list As ListBox) As String()
        Return list.Items.Cast(Of String).ToArray()
    End Function
End Module
