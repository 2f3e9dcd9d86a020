''' <summary>
''' Tests menu commands and the settings dialog, reading any modal message or dialog with the shared
''' helpers.
''' </summary>
<TestFixture>
Public Class MenuTests
    <Test>
    Public Sub EmptyAllKeepsReadOnlyResults()
        ' Empty-all clears editable boxes but leaves txtPyth3, a read-only result, as it was.
        Using main As formMain = OpenedAt()
            main.txtPyth1.Text = "3"
            main.txtPyth3.Text = "5"
            main.menuEmptyAll.PerformClick()
            Assert.AreEqual("", main.txtPyth1.Text)
            Assert.AreEqual("5", main.txtPyth3.Text)
        End Using
    End Sub

    <Test>
    Public Sub SettingsStoreTheOtherLanguageAndAskToRestart()
        Const key As String = "HKEY_CURRENT_USER\Software\Mathelper.NET"
        Dim original As Object = Registry.GetValue(key, "Language", Nothing)
        Try
            ' The stored language is forced to en-GB so that index 1 is the other language.
            ' Closing then asks for a restart and writes cs-CZ.
            Registry.SetValue(key, "Language", "en-GB")
            Using settings As New settingsMain()
                settings.Show()
                settings.cmbLang.SelectedIndex = 1
                Assert.AreEqual(langZmenaText, MessageShownBy(Sub() settings.btnClose.PerformClick()))
            End Using
            Assert.AreEqual("cs-CZ", Registry.GetValue(key, "Language", Nothing))
        Finally
            If original Is Nothing Then
                Registry.CurrentUser.OpenSubKey("Software\Mathelper.NET", True).DeleteValue("Language", False)
            Else
                Registry.SetValue(key, "Language", original)
            End If
        End Try
    End Sub

    <Test>
    Public Sub HowToSaysItIsNotAvailable()
        Using main As formMain = OpenedAt()
            Assert.AreEqual(nedostupneText, MessageShownBy(Sub() main.menuHowTo.PerformClick()))
        End Using
    End Sub

    <Test>
    Public Sub AboutShowsTheVersion()
        Using main As formMain = OpenedAt()
            ' The version label must read the aplikVerze prefix followed by the assembly version.
            Dim version As String = ShownBy(Sub() main.menuAboutApp.PerformClick(), Function(form) CType(form, aboutMain).lblVersion.Text)
            Assert.AreEqual(aplikVerze & GetType(formMain).Assembly.GetName().Version.ToString(), version)
        End Using
    End Sub
End Class
