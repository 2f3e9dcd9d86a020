''' <summary>
''' Checks the Czech strings. Before each test every public static field of languageCore is saved
''' and the UI culture is switched to cs-CZ; afterwards both are restored, so other fixtures still
''' see the English values.
''' </summary>
<TestFixture>
Public Class CzechTests
    Private english As New Dictionary(Of FieldInfo, Object)
    Private culture As CultureInfo

    <SetUp>
    Public Sub SwitchToCzech()
        culture = Threading.Thread.CurrentThread.CurrentUICulture
        ' The saved values are the English defaults: later asserts compare against them, and the
        ' teardown writes them back.
        For Each field As FieldInfo In GetType(formMain).Assembly.GetType("Mathelper.NET.languageCore").GetFields()
            english(field) = field.GetValue(Nothing)
        Next
        Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("cs-CZ")
    End Sub

    <TearDown>
    Public Sub SwitchBack()
        Threading.Thread.CurrentThread.CurrentUICulture = culture
        For Each pair As KeyValuePair(Of FieldInfo, Object) In english
            pair.Key.SetValue(Nothing, pair.Value)
        Next
    End Sub

    <Test>
    Public Sub CultureFileGivesEveryStringAndWholeUnitLists()
        langSUB()
        For Each pair As KeyValuePair(Of FieldInfo, Object) In english
            Dim czech As String = CStr(pair.Key.GetValue(Nothing))
            Assert.IsNotNull(czech, pair.Key.Name)
            If pair.Key.Name.StartsWith("prevodyCombo") Then
                ' Unit lists are comma-separated. Each Czech list must hold as many items as the
                ' English one, so that the same combo-box indexes pick matching units.
                Assert.AreEqual(CStr(pair.Value).Split(","c).Length, czech.Split(","c).Length, pair.Key.Name)
            End If
        Next
        Assert.AreEqual("JE prvočíslo!", delitJePrvocislo)
    End Sub

    <Test>
    Public Sub CultureWithoutFolderKeepsEnglishStrings()
        Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("de-DE")
        langSUB()
        IO.Directory.Delete(IO.Path.GetDirectoryName(settingsCore.filePath), True)
        For Each pair As KeyValuePair(Of FieldInfo, Object) In english
            Assert.AreEqual(pair.Value, pair.Key.GetValue(Nothing), pair.Key.Name)
        Next
    End Sub

    <Test>
    Public Sub MainWindowShowsCzechTexts()
        Using main As New formMain()
            Assert.AreEqual("Dělitelnost", main.tabpDelit.Text)
            Assert.AreEqual("čtverec", main.cmbCtyrTvar.Items(0))
        End Using
    End Sub
End Class
