''' <summary>
''' Runs an action that shows a modal message box and returns the box's message after closing it.
''' Mono's message box keeps its message in the private field msgbox_text.
''' </summary>
Module MessageBoxes
    Function MessageShownBy(ByVal action As Action) As String
        Dim message As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each form As Form In Application.OpenForms
                                       If form.GetType().Name.Contains("MessageBox") Then
                                           message = CStr(form.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(form))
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
        Return message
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
