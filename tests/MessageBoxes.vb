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
