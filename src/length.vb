''' <summary>
''' Converts a length typed in one text box into the unit picked in a second combo box and writes
''' the result to another text box. The input unit picks a factor, its size in meters, which is
''' passed to DELKAtoX. DELKAtoX then divides by the meter size of the output unit. Both combo boxes
''' must list the units in the same index order for these two tables to match.
''' </summary>
Module length
    Public Sub prev_length(ByVal vstupCislo As System.Windows.Forms.TextBox, ByRef vystupCislo As System.Windows.Forms.TextBox, ByVal vstupTyp As System.Windows.Forms.ComboBox, ByVal vystupTyp As System.Windows.Forms.ComboBox)
        Select Case vstupTyp.SelectedIndex
            ' An index outside 0 to 9, such as -1 when nothing is selected, matches no case and
            ' leaves the output box unchanged.
            Case 0 : DELKAtoX(vystupTyp, vstupCislo, vystupCislo, 1) 'Meter
            Case 1 : DELKAtoX(vystupTyp, vstupCislo, vystupCislo, 0.01) 'Centimeter
            Case 2 : DELKAtoX(vystupTyp, vstupCislo, vystupCislo, 1000) 'Kilometer
            Case 3 : DELKAtoX(vystupTyp, vstupCislo, vystupCislo, 1609.344) 'Mile
            Case 4 : DELKAtoX(vystupTyp, vstupCislo, vystupCislo, 149597871464) 'Astronomical unit
            Case 5 : DELKAtoX(vystupTyp, vstupCislo, vystupCislo, 1E-15) 'Femtometer
            Case 6 : DELKAtoX(vystupTyp, vstupCislo, vystupCislo, 0.3048) 'Foot
            Case 7 : DELKAtoX(vystupTyp, vstupCislo, vystupCislo, 0.0254) 'Inch
            Case 8 : DELKAtoX(vystupTyp, vstupCislo, vystupCislo, 1852) 'Nautical mile
            Case 9 : DELKAtoX(vystupTyp, vstupCislo, vystupCislo, 0.9144) 'Yard
        End Select

    End Sub
    Public Sub DELKAtoX(ByVal vystupTyp As System.Windows.Forms.ComboBox, ByVal vstupCislo As System.Windows.Forms.TextBox, ByRef vystupCislo As System.Windows.Forms.TextBox, ByVal K As Double)
        Select Case vystupTyp.SelectedIndex ' K = koeficient m ktery prevadi na SI
            ' The text is converted to Double implicitly, so non-numeric input throws an
            ' InvalidCastException instead of giving a result.
            Case 0 : vystupCislo.Text = vstupCislo.Text * K ' do stejneho
            Case 1 : vystupCislo.Text = vstupCislo.Text * 100 * K ' do Centimetru
            Case 2 : vystupCislo.Text = vstupCislo.Text * 1 / 1000 * K 'Kilometer
            Case 3 : vystupCislo.Text = vstupCislo.Text * 1 / 1609.344 * K 'Mile
            Case 4 : vystupCislo.Text = vstupCislo.Text * 1 / 149597871464 * K 'Astronomical unit
            Case 5 : vystupCislo.Text = vstupCislo.Text * 1 / 1E-15 * K 'Femtometer
            ' For example, 2 miles to feet gives 2 / 0.3048 * 1609.344 = 10560.
            Case 6 : vystupCislo.Text = vstupCislo.Text * 1 / 0.3048 * K 'Foot
            Case 7 : vystupCislo.Text = vstupCislo.Text * 1 / 0.0254 * K 'Inch
            Case 8 : vystupCislo.Text = vstupCislo.Text * 1 / 1852 * K 'Nautical mile
            Case 9 : vystupCislo.Text = vstupCislo.Text * 1 / 0.9144 * K 'Yard
        End Select

    End Sub


End Module
