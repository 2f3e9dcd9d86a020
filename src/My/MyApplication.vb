' Runs at startup: it reads the UI language and a first-run flag from the current user's registry
' key. It applies the language to the UI culture and to the settings combo box, then loads the
' license page. On first run it also shows the license dialog and a tip.
Imports Microsoft.Win32

Namespace My
    Partial Class MyApplication
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' GetValue returns Nothing when the key itself is missing, and CStr turns that into an
            ' empty string, so the check below also seeds a fresh install with en-GB.
            lang = CStr(Registry.GetValue("HKEY_CURRENT_USER\Software\Mathelper.NET", "Language", "en-GB"))
            If lang = "" Or lang = "en-GB" Then
                Registry.SetValue("HKEY_CURRENT_USER\Software\Mathelper.NET", "Language", "en-GB")
            End If
            lang = CStr(Registry.GetValue("HKEY_CURRENT_USER\Software\Mathelper.NET", "Language", "en-GB"))
            Select Case lang
                Case "en-GB"
                    Me.ChangeUICulture("en-GB")
                    settingsMain.cmbLang.SelectedIndex = 0
                Case "cs-CZ"
                    Me.ChangeUICulture("cs-CZ")
                    settingsMain.cmbLang.SelectedIndex = 1
                    languageCore.langSUB()
            End Select
            aboutLicense.webLicense.Navigate(My.Application.Info.DirectoryPath & "\gpl-3.0-standalone.html")
            firstrun = CStr(Registry.GetValue("HKEY_CURRENT_USER\Software\Mathelper.NET", "Firstrun", "True"))
            If firstrun = "" Or firstrun = "True" Then
                ' The flag is written before the dialog opens, so the prompt appears only once.
                Registry.SetValue("HKEY_CURRENT_USER\Software\Mathelper.NET", "Firstrun", "False")
                aboutLicense.chckLicense.Checked = False
                aboutLicense.ShowDialog()
                MsgBox("You can switch UI language of Mathelper.NET in Tools > Settings menu.", MsgBoxStyle.Information, "Mathelper.NET")
            End If
        End Sub
    End Class
End Namespace
