''' <summary>
''' Binding work that Mono's Windows Forms leaves undone and the screens rely on, done as .NET does
''' it.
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

    ''' <summary>
    ''' On .NET, Validate writes the focused control's bound values into the row before a save; Mono
    ''' doesn't implement it, and a toolbar click leaves the focus in the box, so they are written here.
    ''' </summary>
    Friend Sub WriteFocused(ByVal form As ContainerControl)
        If form.ActiveControl IsNot Nothing Then
            For Each b As Binding In form.ActiveControl.DataBindings
                b.WriteValue()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Mono sizes a ToolStripTextBox from its text and ignores the designed Size (an empty box is 0 px
    ''' wide); the hosted TextBox's MinimumSize keeps the designed width. Called before the layout.
    ''' </summary>
    Friend Sub KeepDesignedWidth(ByVal ParamArray boxes() As ToolStripTextBox)
        For Each box As ToolStripTextBox In boxes
            box.TextBox.MinimumSize = New Size(box.Width, 0)
        Next
    End Sub

    ''' <summary>
    ''' .NET shows no picture when a bound picture value is empty; Mono can't convert the empty value
    ''' and leaves the old picture showing, so the picture box is emptied here.
    ''' </summary>
    Friend Sub ClearPictureWhenEmpty(ByVal ParamArray boxes() As PictureBox)
        For Each box As PictureBox In boxes
            AddHandler box.DataBindings("Image").Format, Sub(sender, e) If e.Value Is DBNull.Value Then box.Image = Nothing
        Next
    End Sub

End Module
