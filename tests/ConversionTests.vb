''' <summary>
''' Drives the conversion tab of the main window as a user would: for each case it picks a kind, an
''' input unit and an output unit, types a value, clicks calculate and checks the output box. Other
''' tests check that the unit lists are refilled from the chosen kind, and that missing or
''' unreadable input shows one of two error messages.
''' </summary>
<TestFixture>
Public Class ConversionTests
    <Test>
    Public Sub EachKindConvertsBetweenItsUnits()
        ' kind, input unit, output unit, value, expected result
        Dim cases(,) As Object = {
            {0, 0, 4, "1010", "A"}, {1, 1, 0, "1", 1000.0}, {2, 3, 1, "1", 10000.0}, {3, 9, 0, "1", 299702547.0},
            {4, 4, 3, "2", 120.0}, {5, 3, 2, "1", 1.609344}, {6, 1, 2, "100", 212.0}, {7, 2, 0, "180", System.Math.PI},
            {8, 0, 1, "2", 2000.0}, {8, 7, 6, "16", 1.0}, {9, 6, 0, "1", 3600000.0}, {10, 3, 0, "1", 100000.0}, {11, 7, 0, "1", 8192.0}}
        Using main As formMain = OpenedAt("tabpPrevody")
            For i As Integer = 0 To cases.GetUpperBound(0)
                ' The kind is chosen before the units because the unit combo boxes are filled from
                ' the kind.
                main.listPrevody.SelectedIndex = CInt(cases(i, 0))
                main.cmbPrevodyVstup.SelectedIndex = CInt(cases(i, 1))
                main.cmbPrevodyVystup.SelectedIndex = CInt(cases(i, 2))
                main.txtPrevodyVstup.Text = CStr(cases(i, 3))
                main.btnPrevodyCalculate.PerformClick()
                ' Text results are matched exactly. Numeric ones are parsed back and allowed a
                ' relative error of 1e-7, so an expected 1000.0 accepts 999.9999 to 1000.0001. A
                ' failure names the kind from listPrevody.Text.
                If TypeOf cases(i, 4) Is String Then
                    Assert.AreEqual(cases(i, 4), main.txtPrevodyVystup.Text)
                Else
                    Assert.AreEqual(CDbl(cases(i, 4)), CDbl(main.txtPrevodyVystup.Text), CDbl(cases(i, 4)) * 0.0000001, main.listPrevody.Text)
                End If
            Next
        End Using
    End Sub

    <Test>
    Public Sub UnitListsFollowTheKind()
        Using main As formMain = OpenedAt("tabpPrevody")
            main.listPrevody.SelectedIndex = 6
            Assert.AreEqual(3, main.cmbPrevodyVstup.Items.Count)
            Assert.AreEqual("°F (degree Fahrenheit)", main.cmbPrevodyVystup.Items(2))
        End Using
    End Sub

    <Test>
    Public Sub MissingKindUnitOrValueIsReported()
        Using main As formMain = OpenedAt("tabpPrevody")
            ' With no kind chosen, the click gives prevodyChybaText2. Once a kind is set, missing
            ' units or an unparsable value give prevodyChybaText instead.
            Assert.AreEqual(prevodyChybaText2, MessageShownBy(Sub() main.btnPrevodyCalculate.PerformClick()))
            main.listPrevody.SelectedIndex = 5
            Assert.AreEqual(prevodyChybaText, MessageShownBy(Sub() main.btnPrevodyCalculate.PerformClick()))
            main.cmbPrevodyVstup.SelectedIndex = 0
            main.cmbPrevodyVystup.SelectedIndex = 1
            main.txtPrevodyVstup.Text = "abc"
            Assert.AreEqual(prevodyChybaText, MessageShownBy(Sub() main.btnPrevodyCalculate.PerformClick()))
        End Using
    End Sub
End Class
