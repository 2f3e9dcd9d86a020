Imports Microsoft.Win32
Public Class settingsMain

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        'Nastavení proměnných
        Dim langPom As String = Registry.GetValue("HKEY_CURRENT_USER\Software\Mathelper.NET", "Language", "en-GB")

        ' An index of -1, with nothing picked, writes nothing, so the check below sees no change.
        Select Case cmbLang.SelectedIndex
            Case 0
                Registry.SetValue("HKEY_CURRENT_USER\Software\Mathelper.NET", "Language", "en-GB")
            Case 1
                Registry.SetValue("HKEY_CURRENT_USER\Software\Mathelper.NET", "Language", "cs-CZ")
        End Select

        'Kontrola hodnot Registry a restartování programu (aby se provedla zmena jazyka)
        If langPom <> Registry.GetValue("HKEY_CURRENT_USER\Software\Mathelper.NET", "Language", "en-GB") Then
            ' With no value stored, the default en-GB matches, so picking English asks for no
            ' restart.
            If MsgBox(langZmenaText, MsgBoxStyle.Information + MsgBoxStyle.YesNo, langZmenaNadpis) = MsgBoxResult.Yes Then
                Application.Restart()
                ' Under Mono the restart closes the forms but leaves the main message loop running,
                ' and the registry is written only after a delay or at exit. Ending the old process
                ' here writes the language before the new process reads it.
                End
            End If
        End If

        'Zavreni okna
        Me.Close()
    End Sub

End Class
