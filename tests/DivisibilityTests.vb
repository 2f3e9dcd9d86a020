''' <summary>
''' Exercises the divisibility tab by typing into its boxes and clicking its buttons: divisors with
''' a prime verdict, primes within a range, and prime factorisation.
''' </summary>
<TestFixture>
Public Class DivisibilityTests
    <Test>
    Public Sub DivisorsAndPrimeTest()
        Using main As formMain = OpenedAt("tabpDelit")
            main.txtDelitCislo.Text = "12"
            main.btnDelitCelociselne.PerformClick()
            Assert.AreEqual("1, 2, 3, 4, 6, 12", main.txtDelitCelociselnyDelitel.Text)
            Assert.AreEqual(delitNeniPrvocislo, main.lblDelitPrvocislo.Text)
            main.txtDelitCislo.Text = "13"
            main.btnDelitCelociselne.PerformClick()
            Assert.AreEqual("1, 13", main.txtDelitCelociselnyDelitel.Text)
            Assert.AreEqual(delitJePrvocislo, main.lblDelitPrvocislo.Text)
            ' 1 yields only itself as a divisor, since its square root pairs with itself. It
            ' counts as not prime because primality needs a number above 1.
            main.txtDelitCislo.Text = "1"
            main.btnDelitCelociselne.PerformClick()
            Assert.AreEqual("1", main.txtDelitCelociselnyDelitel.Text)
            Assert.AreEqual(delitNeniPrvocislo, main.lblDelitPrvocislo.Text)
            ' An empty number clears both the divisor list and the verdict label.
            main.txtDelitCislo.Text = ""
            main.btnDelitCelociselne.PerformClick()
            Assert.AreEqual("", main.txtDelitCelociselnyDelitel.Text)
            Assert.AreEqual("", main.lblDelitPrvocislo.Text)
        End Using
    End Sub

    <Test>
    Public Sub PrimesInARange()
        Using main As formMain = OpenedAt("tabpDelit")
            ' Both ends of the range are included, and 10 to 30 holds six primes.
            main.txtRozsahOd.Text = "10"
            main.txtRozsahDo.Text = "30"
            main.btnRozsah.PerformClick()
            Assert.AreEqual("11, 13, 17, 19, 23, 29", main.txtRozsahVysledek.Text)
        End Using
    End Sub

    <Test>
    Public Sub PrimeFactorisation()
        Using main As formMain = OpenedAt("tabpDelit")
            main.txtFactorNumber.Text = "360"
            main.btnFactor.PerformClick()
            Assert.AreEqual("2 · 2 · 2 · 3 · 3 · 5", main.txtFactorResult.Text)
            ' 1 has no factor from 2 up, so the result is the number itself. Text that is not a
            ' number leaves the result empty.
            main.txtFactorNumber.Text = "1"
            main.btnFactor.PerformClick()
            Assert.AreEqual("1", main.txtFactorResult.Text)
            main.txtFactorNumber.Text = "x"
            main.btnFactor.PerformClick()
            Assert.AreEqual("", main.txtFactorResult.Text)
        End Using
    End Sub
End Class
