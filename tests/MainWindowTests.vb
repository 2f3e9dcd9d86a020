''' <summary>
''' Builds the main window without showing it, then checks that its item lists load and that two
''' Pythagoras input boxes do not overlap.
''' </summary>
<TestFixture>
Public Class MainWindowTests
    <Test>
    Public Sub ItemListsLoadAndControlsOfAGroupDoNotOverlap()
        Using main As New formMain()
            Assert.AreEqual(4, main.cmbCtyrTvar.Items.Count)
            Assert.AreEqual(12, main.listPrevody.Items.Count)
            Assert.IsFalse(main.txtPyth1.Bounds.IntersectsWith(main.txtPyth2.Bounds))
        End Using
    End Sub
End Class
