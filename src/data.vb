''' <summary>
''' Converts amounts of information between bits, decimal bytes (kB to TB), binary bytes (KiB to
''' TiB) and a J/K entry, using the bit as the base. prev_data sets K to the input unit's size in
''' bits, and DATAtoX divides by the output unit's size.
''' </summary>
Module data
    Sub prev_data(ByVal vstupCislo As TextBox, ByRef vystupCislo As TextBox, ByVal vstupTyp As ComboBox, ByVal vystupTyp As ComboBox)
        Select Case vstupTyp.SelectedIndex
            Case 0 ' bit
                DATAtoX(vystupTyp, vstupCislo, vystupCislo, 1.0)
            Case 1 ' J/K
                ' This entry is handled like any other unit: one J/K counts as this many bits, and
                ' DATAtoX divides by the same constant to convert back.
                DATAtoX(vystupTyp, vstupCislo, vystupCislo, 1.0449386307542158E+23)
            Case 2 ' byte
                DATAtoX(vystupTyp, vstupCislo, vystupCislo, 8.0)
            Case 3 ' kB
                DATAtoX(vystupTyp, vstupCislo, vystupCislo, 1000 * 8.0)
            Case 4 ' MB
                DATAtoX(vystupTyp, vstupCislo, vystupCislo, 1000 * 1000 * 8.0)
            Case 5 ' GB
                ' 1000 * 1000 * 1000 still fits in an Integer before the Double multiply. The TB
                ' line starts with 1000.0 so that its fourth factor of 1000 is multiplied as a
                ' Double, since 1e12 would not fit in an Integer.
                DATAtoX(vystupTyp, vstupCislo, vystupCislo, 1000 * 1000 * 1000 * 8.0)
            Case 6 ' TB
                DATAtoX(vystupTyp, vstupCislo, vystupCislo, 1000.0 * 1000 * 1000 * 1000 * 8.0)
            Case 7 ' KiB
                DATAtoX(vystupTyp, vstupCislo, vystupCislo, 1024 * 8.0)
            Case 8 ' MiB
                DATAtoX(vystupTyp, vstupCislo, vystupCislo, 1024 * 1024 * 8.0)
            Case 9 ' GiB
                DATAtoX(vystupTyp, vstupCislo, vystupCislo, 1024 * 1024 * 1024 * 8.0)
            Case 10 ' TiB
                DATAtoX(vystupTyp, vstupCislo, vystupCislo, 1024.0 * 1024 * 1024 * 1024 * 8.0)
        End Select
    End Sub
    ''' <summary>
    ''' For example, 1 MiB to kB gives 1 * 1 / 8000 * 8388608 = 1048.576. An output index that is
    ''' not listed leaves the text box as it was.
    ''' </summary>
    Sub DATAtoX(ByVal vystupTyp As ComboBox, ByVal vstupCislo As TextBox, ByRef vystupCislo As TextBox, ByVal K As Double)
        Select Case vystupTyp.SelectedIndex
            Case 0 ' bit
                vystupCislo.Text = CDbl(vstupCislo.Text) * K
            Case 1 ' J/K
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / 1.0449386307542158E+23 * K
            Case 2 ' byte
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / 8.0 * K
            Case 3 ' kB
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / (1000 * 8.0) * K
            Case 4 ' MB
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / (1000 * 1000 * 8.0) * K
            Case 5 ' GB
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / (1000 * 1000 * 1000 * 8.0) * K
            Case 6 ' TB
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / (1000.0 * 1000 * 1000 * 1000 * 8.0) * K
            Case 7 ' KiB
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / (1024 * 8.0) * K
            Case 8 ' MiB
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / (1024 * 1024 * 8.0) * K
            Case 9 ' GiB
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / (1024 * 1024 * 1024 * 8.0) * K
            Case 10 ' TiB
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / (1024.0 * 1024 * 1024 * 1024 * 8.0) * K
        End Select
    End Sub
End Module
