''' <summary>
''' Runs an action that shows a modal message box and returns the box's title after closing it.
''' </summary>
Module MessageBoxes
    Function TitleOfMessageShownBy(ByVal action As Action) As String
        Dim title As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each form As Form In Application.OpenForms
                                       If form.GetType().Name.Contains("MessageBox") Then
                                           title = form.Text
                                           timer.Stop()
                                           form.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Stop()
        timer.Dispose()
        Return title
    End Function
End Module
