''' <summary>
''' Covers the right-triangle and quadrilateral pages of the planar tab. The Pythagoras part finds
''' the third side from two; its radio button relabels the inputs so that a hypotenuse and a leg
''' give the other leg, and its sides can be copied to the angle calculator. Picking a quadrilateral
''' shape sets which boxes are read-only, and only the values that shape's inputs determine are
''' filled.
''' </summary>
<TestFixture>
Public Class GeometryTests
    <Test>
    Public Sub PythagorasFindsHypotenuseAndLegAndRelabels()
        Using main As formMain = OpenedAt("tabpRovinne", "tabpPravyTrojuhelnik")
            main.txtPyth1.Text = "3"
            main.txtPyth2.Text = "4"
            main.btnPyth.PerformClick()
            Assert.AreEqual("5", main.txtPyth3.Text)
            ' With the leg option chosen, 13 and 5 give sqrt(169 - 25) = 12.
            main.radPythOdv.Checked = True
            Assert.AreEqual(pythPrep, main.lblPyth1.Text)
            main.txtPyth1.Text = "13"
            main.txtPyth2.Text = "5"
            main.btnPyth.PerformClick()
            Assert.AreEqual("12", main.txtPyth3.Text)
        End Using
    End Sub

    <Test>
    Public Sub EmptyPythagorasInputGivesNoResult()
        Using main As formMain = OpenedAt("tabpRovinne", "tabpPravyTrojuhelnik")
            ' Only one side is given, so nothing is computed.
            main.txtPyth1.Text = "3"
            main.btnPyth.PerformClick()
            Assert.AreEqual("", main.txtPyth3.Text)
        End Using
    End Sub

    <Test>
    Public Sub CopiedSidesGiveTheAnglesOfTheTriangle()
        Using main As formMain = OpenedAt("tabpRovinne", "tabpPravyTrojuhelnik")
            main.txtPyth1.Text = "3"
            main.txtPyth2.Text = "4"
            main.btnPyth.PerformClick()
            main.btnGonCopy.PerformClick()
            main.btnGonCalculate.PerformClick()
            ' A 3-4-5 triangle has angles near 36.87 and 53.13 degrees, and the control box must
            ' hold 180.
            Assert.AreEqual(36.87, CDbl(main.txtGonAnglesBeta.Text), 0.01)
            Assert.AreEqual(53.13, CDbl(main.txtGonAnglesGamma.Text), 0.01)
            Assert.AreEqual(180, CDbl(main.txtGonCtrl.Text), 0.0001)
        End Using
    End Sub

    <Test>
    Public Sub EachShapeFillsWhatItsValuesDetermine()
        Using main As formMain = OpenedAt("tabpRovinne", "tabpCtyruhelnik")
            ' Shape 0 makes txtCtyrB read-only. A = 2 then gives 8 = 4 · 2 and 4 = 2².
            main.cmbCtyrTvar.SelectedIndex = 0
            Assert.IsTrue(main.txtCtyrB.ReadOnly)
            main.txtCtyrA.Text = "2"
            main.btnCtyrCalculate.PerformClick()
            Assert.AreEqual("8", main.txtCtyrO.Text)
            Assert.AreEqual("4", main.txtCtyrS.Text)
            ' 4 and 3 give 5 = sqrt(16 + 9), while txtCtyrRV stays empty for this shape.
            main.cmbCtyrTvar.SelectedIndex = 1
            main.txtCtyrA.Text = "4"
            main.txtCtyrB.Text = "3"
            main.btnCtyrCalculate.PerformClick()
            Assert.AreEqual("5", main.txtCtyrU.Text)
            Assert.AreEqual("", main.txtCtyrRV.Text)
            ' With 5 and 6 the results match 5 = sqrt(3² + 4²) and 24 = 6 · 8 / 2.
            main.cmbCtyrTvar.SelectedIndex = 2
            main.txtCtyrA.Text = "5"
            main.txtCtyrU.Text = "6"
            main.btnCtyrCalculate.PerformClick()
            Assert.AreEqual("8", main.txtCtyrV.Text)
            Assert.AreEqual("24", main.txtCtyrS.Text)
            main.cmbCtyrTvar.SelectedIndex = 3
            Assert.AreEqual(ctyrInfoLichobeznik, main.lblCtyrInfo.Text)
            ' 6, 4 and 2 give (6 + 4) / 2 · 2 = 10. txtCtyrO stays empty because these inputs do
            ' not fix it.
            main.txtCtyrA.Text = "6"
            main.txtCtyrB.Text = "4"
            main.txtCtyrH.Text = "2"
            main.btnCtyrCalculate.PerformClick()
            Assert.AreEqual("10", main.txtCtyrS.Text)
            Assert.AreEqual("", main.txtCtyrO.Text)
        End Using
    End Sub

    <Test>
    Public Sub CalculateWithNoShapeShowsTheError()
        Using main As formMain = OpenedAt("tabpRovinne", "tabpCtyruhelnik")
            Assert.AreEqual(ctyrChybaText, MessageShownBy(Sub() main.btnCtyrCalculate.PerformClick()))
        End Using
    End Sub
End Class
