''' <summary>
''' Binding work that Mono's Windows Forms leaves undone and the exam screens rely on, done as .NET
''' does it.
''' </summary>
Friend Module MonoBindings

    ''' <summary>
    ''' When a query leaves the list empty, .NET clears the controls bound to it; Mono leaves them
    ''' showing the old row, so they are cleared here.
    ''' </summary>
    Friend Sub ClearWhenEmpty(ByVal source As BindingSource)
        If source.Count = 0 Then
            For Each b As Binding In source.CurrencyManager.Bindings
                CallByName(b.Control, b.PropertyName, CallType.Set, {Nothing})
            Next
        End If
    End Sub

End Module
