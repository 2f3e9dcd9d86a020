''' <summary>
''' Converts a mass between eleven units in two steps. First the input unit's size in kilograms
''' scales the typed value to kilograms. Then HMOTNOSTtoX turns that into the output unit, either by
''' multiplying by units per kilogram or by dividing by the unit's kilogram size. The output text
''' box is overwritten. An unmatched combo index on either side leaves it untouched.
''' </summary>
Module mass
    Public Sub prev_mass(ByVal vstupCislo As System.Windows.Forms.TextBox, ByRef vystupCislo As System.Windows.Forms.TextBox, ByVal vstupTyp As System.Windows.Forms.ComboBox, ByVal vystupTyp As System.Windows.Forms.ComboBox)
        Select Case vstupTyp.SelectedIndex
            ' Each factor is how many kilograms one input unit weighs, so a gram is 1 / 1000.
            Case 0 : HMOTNOSTtoX(vystupTyp, vstupCislo, vystupCislo, 1) 'Kilogram
            Case 1 : HMOTNOSTtoX(vystupTyp, vstupCislo, vystupCislo, 1 / 1000) 'Gram
            Case 2 : HMOTNOSTtoX(vystupTyp, vstupCislo, vystupCislo, 1 / 1000000) 'Miligram
            Case 3 : HMOTNOSTtoX(vystupTyp, vstupCislo, vystupCislo, 100) 'Quintal
            Case 4 : HMOTNOSTtoX(vystupTyp, vstupCislo, vystupCislo, 1000) 'Metric ton
            Case 5 : HMOTNOSTtoX(vystupTyp, vstupCislo, vystupCislo, 0.3732417216) 'Troy pound
            Case 6 : HMOTNOSTtoX(vystupTyp, vstupCislo, vystupCislo, 0.45359237) 'Pound
            Case 7 : HMOTNOSTtoX(vystupTyp, vstupCislo, vystupCislo, 0.028349523125) 'Ounce
            Case 8 : HMOTNOSTtoX(vystupTyp, vstupCislo, vystupCislo, 0.000205196548333) 'Carat
            Case 9 : HMOTNOSTtoX(vystupTyp, vstupCislo, vystupCislo, 0.0002) 'Metric carat
            Case 10 : HMOTNOSTtoX(vystupTyp, vstupCislo, vystupCislo, 1.660538782E-27) 'Atomic mass unit
        End Select
    End Sub
    Public Sub HMOTNOSTtoX(ByVal vystupTyp As System.Windows.Forms.ComboBox, ByVal vstupCislo As System.Windows.Forms.TextBox, ByRef vystupCislo As System.Windows.Forms.TextBox, ByVal K As Double)
        Select Case vystupTyp.SelectedIndex
            ' The typed text is converted to Double implicitly, so text that is not a number
            ' throws rather than producing output.
            Case 0 : vystupCislo.Text = vstupCislo.Text * K 'Kilogram
            Case 1 : vystupCislo.Text = vstupCislo.Text * 1000 * K 'Gram
            Case 2 : vystupCislo.Text = vstupCislo.Text * 1000000 * K 'Miligram
            ' Multiplying by 0.01 and 0.001 equals dividing by the 100 and 1000 kilograms that the
            ' input table gives quintal and ton, so these rows must change together with those
            ' factors.
            Case 3 : vystupCislo.Text = vstupCislo.Text * 0.01 * K ' Quintal
            Case 4 : vystupCislo.Text = vstupCislo.Text * 0.001 * K 'Metric Ton
            Case 5 : vystupCislo.Text = vstupCislo.Text * 1 / 0.3732417216 * K 'Troy pound
            Case 6 : vystupCislo.Text = vstupCislo.Text * 1 / 0.45359237 * K 'Pound
            ' For example, 3 pounds to ounces gives 3 / 0.028349523125 * 0.45359237 = 48, since a
            ' pound is 16 ounces.
            Case 7 : vystupCislo.Text = vstupCislo.Text * 1 / 0.028349523125 * K 'Ounce
            Case 8 : vystupCislo.Text = vstupCislo.Text * 1 / 0.000205196548333 * K 'Carat
            Case 9 : vystupCislo.Text = vstupCislo.Text * 1 / 0.0002 * K 'Metric carat
            Case 10 : vystupCislo.Text = vstupCislo.Text * 1 / 1.660538782E-27 * K 'Atomic mass unit
        End Select
    End Sub

End Module
