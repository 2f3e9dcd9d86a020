''' <summary>
''' Converts energy between joules, BTU, calories, Celsius heat units, electronvolts, hartrees and
''' kilowatt-hours, using the joule as the base. prev_energy picks the input unit's size in joules
''' as K, and ENERGIEtoX divides by the output unit's size.
''' </summary>
Module energy
    Sub prev_energy(ByVal vstupCislo As TextBox, ByRef vystupCislo As TextBox, ByVal vstupTyp As ComboBox, ByVal vystupTyp As ComboBox)
        Select Case vstupTyp.SelectedIndex
            Case 0 ' J
                ENERGIEtoX(vystupTyp, vstupCislo, vystupCislo, 1.0)
            Case 1 ' BTU
                ENERGIEtoX(vystupTyp, vstupCislo, vystupCislo, 1054.5)
            Case 2 ' kalorie
                ENERGIEtoX(vystupTyp, vstupCislo, vystupCislo, 4.185)
            Case 3 ' Celsius heat unit
                ENERGIEtoX(vystupTyp, vstupCislo, vystupCislo, 1899.100534716)
            Case 4 ' eV
                ENERGIEtoX(vystupTyp, vstupCislo, vystupCislo, 0.000000000000000000160217733)
            Case 5 ' Hartree
                ENERGIEtoX(vystupTyp, vstupCislo, vystupCislo, 0.000000000000000004359744)
            Case 6 ' kWh
                ' 3600 s times 1000 W gives 3,600,000 J per kWh, so 1 kWh to BTU is 3600000 /
                ' 1054.5 ≈ 3413.94.
                ENERGIEtoX(vystupTyp, vstupCislo, vystupCislo, 3600.0 * 1000.0)
        End Select
    End Sub
    ''' <summary>
    ''' Dividing by the tiny eV and hartree factors yields very large values; for example, 1 J
    ''' becomes about 6.24e18 eV. Non-numeric input makes CDbl throw before anything is written.
    ''' </summary>
    Sub ENERGIEtoX(ByVal vystupTyp As ComboBox, ByVal vstupCislo As TextBox, ByRef vystupCislo As TextBox, ByVal K As Double)
        Select Case vystupTyp.SelectedIndex
            Case 0 ' J
                vystupCislo.Text = CDbl(vstupCislo.Text) * K
            Case 1 ' BTU
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / 1054.5 * K
            Case 2 ' kalorie
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / 4.185 * K
            Case 3 ' Celsius heat unit
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / 1899.100534716 * K
            Case 4 ' eV
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / 0.000000000000000000160217733 * K
            Case 5 ' Hartree
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / 0.000000000000000004359744 * K
            Case 6 ' kWh
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / (3600.0 * 1000.0) * K
        End Select
    End Sub
End Module
