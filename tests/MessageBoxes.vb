''' <summary>
''' Runs an action that shows a modal dialog, reads the dialog with read, closes it and returns
''' what was read. Mono's message box keeps its message in the private field msgbox_text.
''' </summary>
Module MessageBoxes
    Function ShownBy(ByVal action As Action, ByVal read As Func(Of Form, String)) As String
        Dim result As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each form As Form In Application.OpenForms
                                       If form.Modal Then
                                           timer.Stop()
                                           result = read(form)
                                           form.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Stop()
        timer.Dispose()
        Return result
    End Function

    Function MessageShownBy(ByVal action As Action) As String
        Return ShownBy(action, Function(form) CStr(form.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(form)))
    End Function
End Module

''' <summary>
''' A hidden control ignores PerformClick, so the tests show the window and open the tab pages
''' that hold the controls, as a user does.
''' </summary>
Module Pages
    Function OpenedAt(ByVal ParamArray pageNames() As String) As formMain
        Dim main As New formMain()
        main.Show()
        For Each name As String In pageNames
            Dim page As TabPage = CType(main.Controls.Find(name, True)(0), TabPage)
            CType(page.Parent, TabControl).SelectedTab = page
        Next
        Return main
    End Function
End Module
