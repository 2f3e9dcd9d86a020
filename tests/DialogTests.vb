<Assembly: Apartment(System.Threading.ApartmentState.STA)>

<TestFixture>
Public Class DialogTests
    <Test>
    Public Sub EachDialogLoadsItsResources()
        Using settings As New settingsMain()
            ' The settings combo box offers two languages.
            Assert.AreEqual(2, settings.cmbLang.Items.Count)
        End Using
        Using license As New aboutLicense()
            ' The license dialog's close button starts disabled, and ticking the checkbox alone
            ' must enable it.
            Assert.IsFalse(license.btnClose.Enabled)
            license.chckLicense.Checked = True
            Assert.IsTrue(license.btnClose.Enabled)
        End Using
        Using about As New aboutMain()
            Assert.AreEqual(2, about.tabAbout.ColumnCount)
        End Using
        Using author As New aboutAuthor()
            Assert.AreEqual("Close", author.btnClose.Text)
        End Using
    End Sub
End Class
