Module adminCore '''' This module contains administration code

    Public firstrun As String = ""

    ''' <summary>
    ''' Recurses into every nested container. Read-only TextBoxes keep their text, and other control
    ''' types are left untouched.
    ''' </summary>
    Sub eraseControls(ByVal inputctrl As Control)   ''' Function erase all controls on the form
        For Each ctrl As Control In inputctrl.Controls
            If TypeOf ctrl Is TextBox Then
                If CType(ctrl, TextBox).ReadOnly = False Then
                    CType(ctrl, TextBox).Clear()
                End If
            End If
            If ctrl.Controls.Count > 0 Then
                eraseControls(ctrl)
            End If
        Next ctrl
    End Sub

End Module
