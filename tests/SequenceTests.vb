''' <summary>
''' Checks the four pages of the sequence tab by filling their boxes, clicking calculate and reading
''' the results. It also checks the message each page shows for input it rejects.
''' </summary>
<TestFixture>
Public Class SequenceTests
    <Test>
    Public Sub ArithmeticSequence()
        Using main As formMain = OpenedAt("tabpPosloupnost", "tabpAritmeticka")
            ' Terms 2 and 5 equal 5 and 14, so the difference is (14 - 5) / (5 - 2) = 3 and the
            ' first term is 5 - 3 = 2. Four terms 2, 5, 8, 11 then sum to 26.
            main.txtPoslAritmVycetIndexR.Text = "2"
            main.txtPoslAritmVycetIndexS.Text = "5"
            main.txtPoslAritmVycetHodnotaR.Text = "5"
            main.txtPoslAritmVycetHodnotaS.Text = "14"
            main.txtPoslAritmVycetPocet.Text = "4"
            main.btnPoslAritmVycetCalculate.PerformClick()
            main.btnPoslAritmVycetCalculate.PerformClick()
            Assert.AreEqual("3", main.txtPoslAritmVycetDiference.Text)
            Assert.AreEqual("26", main.txtPoslAritmVycetSoucet.Text)
            Assert.AreEqual("1. 2|2. 5|3. 8|4. 11|", main.txtPoslAritmVycetUkazka.Text.Replace(vbNewLine, "|"))
            ' Equal indices would divide 14 - 5 by zero, so the click shows poslAritmText.
            main.txtPoslAritmVycetIndexR.Text = "5"
            Assert.AreEqual(poslAritmText, MessageShownBy(Sub() main.btnPoslAritmVycetCalculate.PerformClick()))
        End Using
    End Sub

    <Test>
    Public Sub GeometricSequence()
        Using main As formMain = OpenedAt("tabpPosloupnost", "tabpGeometricka")
            ' Terms 1 and 4 are 2 and 16, so q³ = 8 and q = 2. Four terms 2, 4, 8, 16 sum to 30.
            main.txtPoslGeomIndexR.Text = "1"
            main.txtPoslGeomIndexS.Text = "4"
            main.txtPoslGeomHodnotaR.Text = "2"
            main.txtPoslGeomHodnotaS.Text = "16"
            main.txtPoslGeomPocet.Text = "4"
            main.btnPoslGeomCalculate.PerformClick()
            Assert.AreEqual("2", main.txtPoslGeomQ.Text)
            Assert.AreEqual("30", main.txtPoslGeomSoucet.Text)
        End Using
    End Sub

    <Test>
    Public Sub InfiniteGeometricSeries()
        Using main As formMain = OpenedAt("tabpPosloupnost", "tabpNekonecnaGeom")
            ' a1 = 4 and q = 0.5 converge to 4 / (1 - 0.5) = 8. q = 2 diverges, and the preview's
            ' line count minus one must then be 100.
            main.txtPoslNekonA1.Text = "4"
            main.txtPoslNekonQ.Text = "0.5"
            main.btnPoslNekonCalculate.PerformClick()
            Assert.AreEqual("8", main.txtPoslNekonSoucet.Text)
            Assert.AreEqual(nekonKonver, main.lblPoslNekonTyp.Text)
            main.txtPoslNekonQ.Text = "2"
            main.btnPoslNekonCalculate.PerformClick()
            Assert.AreEqual(nekonDiver, main.lblPoslNekonTyp.Text)
            Assert.AreEqual(100, main.txtPoslNekonUkazka.Lines.Length - 1)
            ' A zero first term is rejected with poslNekonText.
            main.txtPoslNekonA1.Text = "0"
            Assert.AreEqual(poslNekonText, MessageShownBy(Sub() main.btnPoslNekonCalculate.PerformClick()))
        End Using
    End Sub

    <Test>
    Public Sub FibonacciNumbersAndTheirRange()
        Using main As formMain = OpenedAt("tabpPosloupnost", "tabpFibonacci")
            main.txtFibonacciPocet.Text = "5"
            main.btnFibonacciCalculate.PerformClick()
            Assert.AreEqual("0, 1, 1, 2, 3", main.txtFibonacciPosloupnost.Text)
            ' Counts 0 and 1478 both fall outside the accepted range and show poslFibonacciText.
            For Each pocet As String In New String() {"0", "1478"}
                main.txtFibonacciPocet.Text = pocet
                Assert.AreEqual(poslFibonacciText, MessageShownBy(Sub() main.btnFibonacciCalculate.PerformClick()))
            Next
        End Using
    End Sub
End Class
