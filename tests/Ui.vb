''' <summary>
''' What a user does that a test can't do through public members: raise a control's own
''' event, and answer a modal dialog from inside its message loop.
''' </summary>
Friend Module Ui

    ''' <summary>Raises the event behind a protected On... method, as a click or a timer tick does.</summary>
    Sub Raise(ByVal target As Object, ByVal method As String)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>Once a form titled <paramref name="title"/> is open, hands it to <paramref name="answer"/>.</summary>
    Sub Answer(ByVal title As String, ByVal answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Text = title AndAlso f.Visible)
                                   If dialog IsNot Nothing Then
                                       timer.Dispose()
                                       answer(dialog)
                                   End If
                               End Sub
        timer.Start()
    End Sub

    Function Find(Of T As Control)(ByVal root As Control, Optional ByVal text As String = Nothing) As T
        For Each child As Control In root.Controls
            If TypeOf child Is T AndAlso (text Is Nothing OrElse child.Text = text) Then Return child
            Dim found = Find(Of T)(child, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>Types <paramref name="path"/> as the file name of an open or save dialog and presses <paramref name="button"/>.</summary>
    Sub PickFile(ByVal dialog As Form, ByVal path As String, ByVal button As String)
        dialog.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
        Find(Of Button)(dialog, button).PerformClick()
    End Sub
End Module
